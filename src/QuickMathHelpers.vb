Option Explicit On

Friend NotInheritable Class QuickMathHelpers

    ''' <summary>
    ''' Updates current in place through ByRef. inputBox is only read for "%", which leaves current
    ''' to DollarAmountFix. An operator that is not matched leaves current unchanged, and dividing
    ''' by 0 gives Infinity or NaN instead of throwing.
    ''' </summary>
    Public Shared Sub QuickMath(ByVal inputBox As TextBox, ByRef current As Double, ByVal operand As Double, ByVal mathOperator As String)

        Select Case mathOperator
            Case "+"
                current += operand
            Case "-"
                current -= operand
            Case "/"
                current /= operand
            Case "*"
                current *= operand
            Case "%"
                Call DollarAmountFix(inputBox.Text, current)
        End Select

    End Sub

    ''' <summary>
    ''' Does the math with Dollar Amounts for Quick Math
    ''' </summary>
    ''' <param name="result">Resulting Dollar Amount</param>
    ''' <param name="current">Current Double</param>
    ''' <param name="operand">Double to operate On</param>
    ''' <param name="mathOperator">Math Operator</param>
    ''' <remarks></remarks>
    Public Shared Sub QuickMath(ByRef result As String, ByVal current As Double, ByVal operand As Double, ByVal mathOperator As String)

        ' If the operator is not matched, result is never assigned and keeps whatever the caller
        ' passed in.
        Select Case mathOperator
            Case "+"
                result = DollarAmount(current + operand)
            Case "-"
                result = DollarAmount(current - operand)
            Case "/"
                result = DollarAmount(current / operand)
            Case "*"
                result = DollarAmount(current * operand)
        End Select

    End Sub

    Public Shared Function QuickMath(ByRef result As String, ByVal current As Double, ByVal operand As Double, ByVal mathOperator As String, ByVal returnValue As Boolean) As Boolean

        'Method overloading an existing function, but specifically for Percentages

        Select Case mathOperator
            Case "+"
                ' The operand is a percent of current. For example, current 200 and operand 10
                ' give 200 + 20 = 220.
                result = DollarAmount(current + (current * (operand / 100)))
            Case "-"
                result = DollarAmount(current - (current * (operand / 100)))
            Case "/"
                ' This divides by a percent of current itself. For example, 200 / (200 * 0.5) = 2.
                result = DollarAmount(current / (current * (operand / 100)))
            Case "*"
                result = DollarAmount(current * (current * (operand / 100)))
        End Select

        'Value is never actually 'Changed', simply just the math is done, and the return value is the same as the input
        Return returnValue

    End Function

    ''' <summary>
    ''' Undoes the math with Doubles for Quick Math
    ''' </summary>
    ''' <param name="current">Current Double</param>
    ''' <param name="operand">Double that was operated with</param>
    ''' <param name="mathOperator">Math Operator to undo</param>
    ''' <remarks></remarks>
    Public Shared Sub QuickMath(ByRef current As Double, ByVal operand As Double, ByVal mathOperator As String)

        ' Each case applies the inverse of the matching forward operation, so it only restores
        ' current when given the same operand. "%" is not handled here.
        Select Case mathOperator
            Case "+"
                current -= operand
            Case "-"
                current += operand
            Case "/"
                current *= operand
            Case "*"
                current /= operand
        End Select

    End Sub

End Class
