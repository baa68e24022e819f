''' <summary>
''' Number and money helpers of the calculators.
''' </summary>
Friend Module Helpers

    ''' <summary>
    ''' The number in text rounded to the given number of decimal places, as text.
    ''' </summary>
    Friend Function RoundValue(text As String, digits As Integer) As String
        Return CStr(Math.Round(Val(text), digits))
    End Function

    ''' <summary>
    ''' The amount as money in the user's currency format.
    ''' </summary>
    Friend Function DollarAmount(amount As Double) As String
        Return amount.ToString("C")
    End Function

    ''' <summary>
    ''' Reads an amount of money typed as text, with or without its currency sign, into amount.
    ''' </summary>
    Friend Sub DollarAmountFix(text As String, ByRef amount As Double)
        amount = Double.Parse(text, Globalization.NumberStyles.Currency)
    End Sub

End Module
