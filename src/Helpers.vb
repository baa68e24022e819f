''' <summary>
''' Number helpers of the calculators.
''' </summary>
Friend Module Helpers

    ''' <summary>
    ''' The number in text rounded to the given number of decimal places, as text.
    ''' </summary>
    Friend Function RoundValue(text As String, digits As Integer) As String
        Return CStr(Math.Round(Val(text), digits))
    End Function

End Module
