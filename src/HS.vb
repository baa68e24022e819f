''' <summary>
''' Compares what a year of one product costs when bought by the bottle against another bought by
''' the pack. Button1 fills per-day, week, month and year costs for both, plus whole-bottle purchase
''' totals and the yearly difference; Button2 closes the form.
''' </summary>
Public NotInheritable Class HS
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            rcSavings.ForeColor = Color.Green

            ' Price per ounce is cost divided by bottle size; cost 10 and size 20 give 0.5, so 4
            ' used per day gives a day value of 2 and a year value of 730. A zero bottle size
            ' throws a Decimal division error, which the Catch reports.
            Dim perOunce As Decimal = CDec(Val(cCost.Value)) / CDec(Val(cBotSize.Value))
            rDay.Value = perOunce * cUsedDay.Value
            rWeek.Value = perOunce * cUsedDay.Value * 7
            rMonth.Value = perOunce * cUsedDay.Value * 30
            rYear.Value = perOunce * cUsedDay.Value * 365

            ' Bottle counts are passed through RoundUp with zero digits before being multiplied by
            ' the bottle cost.
            Dim weekBottles As Double = RoundUp(CDbl(cUsedDay.Value / cBotSize.Value * 7), 0)
            Dim monthBottles As Double = RoundUp(CDbl(cUsedDay.Value / cBotSize.Value * 30), 0)
            Dim yearBottles As Double = RoundUp(CDbl(cUsedDay.Value / cBotSize.Value * 365), 0)

            cWeekRet.Value = weekBottles * cCost.Value
            cMonthRet.Value = monthBottles * cCost.Value
            cYearRet.Value = yearBottles * cCost.Value

            ' The pack cost is spread over 30 days.
            Dim packPerDay As Object = rcPackCost.Value / 30
            rcDay.Value = rcPerDay.Value * packPerDay
            rcWeek.Value = rcPerDay.Value * packPerDay * 7
            rcMonth.Value = rcPerDay.Value * packPerDay * 30
            rcYear.Value = rcPerDay.Value * packPerDay * 365

            ' Savings are forced to 0 when either pack input is zero, rather than showing a
            ' negative difference.
            If rcPackCost.Value = 0 Or rcPerDay.Value = 0 Then
                rcSavings.Value = 0
            Else
                rcSavings.Value = rcYear.Value - rYear.Value
            End If

            ' The colour is reset to green at the start of each click, so red appears only while
            ' the formatted savings text contains a dollar sign.
            If rcSavings.Text.Contains("$") Then
                rcSavings.ForeColor = Color.Red
            End If

        Catch eX As Exception
            Dim answer As MsgBoxResult = MsgBox("error:::" & eX.Message, MsgBoxStyle.Critical)
            LogError("HS.Button1_Click", eX)

        End Try
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp("A", Me, "RunCalculator")

    End Sub
    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Dim g As DialogResult = A.V.L.InfoForm.ShowDialog(Me)
    End Sub

    Private Sub HS_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If My.Settings.DisableEnterKey Then
            ' While the setting is on, character code 94 is replaced with 13, a carriage return.
            If AscW(e.KeyChar) = 94 Then
                e.KeyChar = Chr(13)
            End If
        End If
    End Sub

    Private Sub HS_Load(sender As Object, e As EventArgs) Handles Me.Load
        AcceptButton = Button1
        CancelButton = Button2
        If My.Settings.ScaleResizableForms Then
            ' Automatic scaling is turned off before ApplyDpiScaling runs.
            AutoScaleMode = AutoScaleMode.None
            Utilities.ApplyDpiScaling(Me)
        End If

    End Sub
End Class
