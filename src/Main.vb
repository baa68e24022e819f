''' <summary>
''' Converts an on-hand quantity and an hourly usage rate into how long the supply lasts, in hours,
''' days, weeks and months, after rejecting zero input; on load it switches to font scaling on
''' high-DPI screens.
''' </summary>
Public NotInheritable Class Main
    Private Sub button2_Click(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' Either zero is rejected, so no quotient below divides by zero.
        If numOnHand.Value = 0 Or numUsed.Value = 0 Then
            Dim result = MsgBox("Input data incorrect. Please check your numerical inputs and try again.", MsgBoxStyle.Information, "")
            Exit Sub
        End If
        Me.lblHours.Text = CStr(Math.Round(numOnHand.Value / numUsed.Value, 2)) & " hours"
        ' For example, 100 on hand at 2 per hour gives 100 / 48, which rounds to 2.08 days.
        Me.lblDays.Text = CStr(Math.Round(numOnHand.Value / (numUsed.Value * 24), 2)) & " days"
        Me.lblWeeks.Text = CStr(Math.Round(numOnHand.Value / (numUsed.Value * 168), 2)) & " weeks"
        ' A month is counted as 732 hours.
        Me.lblMonths.Text = CStr(Math.Round(numOnHand.Value / (numUsed.Value * 732), 2)) & " months"

    End Sub

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Utilities.IsHighDpi(Me) = True Then
            Me.AutoScaleMode = Windows.Forms.AutoScaleMode.Font
            Utilities.ApplyDpiScaling(Me)
        End If
    End Sub
End Class
