' Charts step-motor figures read from the text boxes of the StepMotorData form. Chart 1 shows four
' stall values plus the sum of the twenty step values, and OtherChart shows each step value under
' its step name. Load fills each chart inside its own Try, so a parse failure in one still lets
' the other draw, adds a value label above each series and can auto-save PNG copies to Documents.
' Radio buttons pick which chart shows, the check box hides the picked one, and print and export
' act on whichever chart is visible. The combo box switches chart 1 between column, line and pie.
Imports System.Drawing.Imaging
Public NotInheritable Class SM
    ''' <summary>
    ''' These three fields are declared without a type, so they hold Object. ImportFileName becomes
    ''' True only when Load has filled chart 1's five values without an error.
    ''' </summary>
    Public ImportFileName
    ''' <summary>
    ''' Set True by every close, through FormClosing, and by the Finally of the auto-save block in
    ''' Load.
    ''' </summary>
    Public Cancel
    Public Incomplete

    ''' <summary>
    ''' Sets the Cancel field, not e.Cancel, so the form still closes. Whatever reads Cancel sees
    ''' True after any close.
    ''' </summary>
    Private Sub SM_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Cancel = True
    End Sub

    Private Sub SM_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Sits outside any Try, so an empty Items list throws here and stops Load before either
        ' chart is filled.
        ComboBoxPie.Text = ComboBoxPie.Items(0)
        Try
            ' CInt throws on empty or non-numeric text, and rounds halves to even, so "2.5" counts
            ' as 2. With every step at 5 the sum is 100. A sum above Integer.MaxValue raises
            ' OverflowException. Any of these jumps to the Catch and leaves chart 1 without
            ' labels.
            Dim SMCount As Integer = CInt(StepMotorData.TextBoxStep1.Text) + CInt(StepMotorData.TextBoxStep2.Text) +
                          CInt(StepMotorData.TextBoxStep3.Text) + CInt(StepMotorData.TextBoxStep4.Text) +
                          CInt(StepMotorData.TextBoxStep5.Text) + CInt(StepMotorData.TextBoxStep6.Text) +
                          CInt(StepMotorData.TextBoxStep7.Text) + CInt(StepMotorData.TextBoxStep8.Text) +
                          CInt(StepMotorData.TextBoxStep9.Text) + CInt(StepMotorData.TextBoxStep10.Text) +
                          CInt(StepMotorData.TextBoxStep11.Text) + CInt(StepMotorData.TextBoxStep12.Text) +
                          CInt(StepMotorData.TextBoxStep13.Text) + CInt(StepMotorData.TextBoxStep14.Text) +
                          CInt(StepMotorData.TextBoxStep15.Text) + CInt(StepMotorData.TextBoxStep16.Text) +
                          CInt(StepMotorData.TextBoxStep17.Text) + CInt(StepMotorData.TextBoxStep18.Text) +
                          CInt(StepMotorData.TextBoxStep19.Text) + CInt(StepMotorData.TextBoxStep20.Text)
            'Chart Setup
            Chart.ChartGroups.Group0.ChartData.SeriesList(0).Y(0) = CInt(StepMotorData.TextBoxStall1.Text)
            ' Each series holds a single point, Y(0). The loop below labels point 0 only.
            Chart.ChartGroups.Group0.ChartData.SeriesList(1).Y(0) = CInt(StepMotorData.TextBoxStall2.Text)
            Chart.ChartGroups.Group0.ChartData.SeriesList(2).Y(0) = CInt(StepMotorData.TextBoxStall3.Text)
            ' The step total goes in series 3, between stall 3 and stall 4. Series indices
            ' therefore do not follow the stall text box numbers.
            Chart.ChartGroups.Group0.ChartData.SeriesList(3).Y(0) = SMCount
            Chart.ChartGroups.Group0.ChartData.SeriesList(4).Y(0) = CInt(StepMotorData.TextBoxStall4.Text)
            ImportFileName = True
            ' Set before the loop so every label that AddNewLabel creates takes this font, white
            ' opaque fill and solid border.
            Dim labelStyle As C1.Win.C1Chart.Style = Chart.ChartLabels.DefaultLabelStyle
            labelStyle.Font = New Font("Arial", 8.25!)
            labelStyle.BackColor = Color.White
            labelStyle.Opaque = True
            labelStyle.Border.BorderStyle = C1.Win.C1Chart.BorderStyleEnum.Solid
            ' 0 To 4 matches the five series filled above. Each label is tied by data index to
            ' group 0, this series, point 0, so it stays above its bar or point. For a series
            ' labelled "Total" holding 100, the text is "Total: 100 ". The text is copied once
            ' here, so later changes to Y(0) do not update it.
            For Index = 0 To 4
                Dim AL As C1.Win.C1Chart.Label = Chart.ChartLabels.LabelsCollection.AddNewLabel()
                AL.Text = Chart.ChartGroups.Group0.ChartData.SeriesList(Index).Label & ": " &
                          Chart.ChartGroups.Group0.ChartData.SeriesList(Index).Y(0) & " "
                AL.Compass = C1.Win.C1Chart.LabelCompassEnum.North
                AL.Offset = 1
                AL.Visible = True
                AL.Connected = False
                AL.AttachMethod = C1.Win.C1Chart.AttachMethodEnum.DataIndex
                Dim alp As C1.Win.C1Chart.AttachMethodData
                alp = AL.AttachMethodData
                alp.GroupIndex = 0
                alp.SeriesIndex = Index
                alp.PointIndex = 0
            Next
            Chart.ChartArea.AxisX.Visible = False
        Catch ex As Exception
            Utilities.LogError("Error plotting Step Motor Chart 1", ex)
            ' Chart 2 is still attempted after this message. Because chart 1 also parses all
            ' twenty steps, chart 2 can succeed only when the failure came from a stall value.
            Dim msgResult As MsgBoxResult = MsgBox("There was a problem plotting the chart." + vbCrLf + vbCrLf +
                   "Error Message:  " + ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, Application.ProductName)
        End Try

        'Set Chart 2 Up Properly
        Try
            ' Series 0 to 19 take steps 1 to 20 in order. A bad step value throws here and skips
            ' the names and labels below.
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(0).Y(0) = CInt(StepMotorData.TextBoxStep1.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(1).Y(0) = CInt(StepMotorData.TextBoxStep2.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(2).Y(0) = CInt(StepMotorData.TextBoxStep3.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(3).Y(0) = CInt(StepMotorData.TextBoxStep4.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(4).Y(0) = CInt(StepMotorData.TextBoxStep5.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(5).Y(0) = CInt(StepMotorData.TextBoxStep6.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(6).Y(0) = CInt(StepMotorData.TextBoxStep7.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(7).Y(0) = CInt(StepMotorData.TextBoxStep8.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(8).Y(0) = CInt(StepMotorData.TextBoxStep9.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(9).Y(0) = CInt(StepMotorData.TextBoxStep10.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(10).Y(0) = CInt(StepMotorData.TextBoxStep11.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(11).Y(0) = CInt(StepMotorData.TextBoxStep12.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(12).Y(0) = CInt(StepMotorData.TextBoxStep13.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(13).Y(0) = CInt(StepMotorData.TextBoxStep14.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(14).Y(0) = CInt(StepMotorData.TextBoxStep15.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(15).Y(0) = CInt(StepMotorData.TextBoxStep16.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(16).Y(0) = CInt(StepMotorData.TextBoxStep17.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(17).Y(0) = CInt(StepMotorData.TextBoxStep18.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(18).Y(0) = CInt(StepMotorData.TextBoxStep19.Text)
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(19).Y(0) = CInt(StepMotorData.TextBoxStep20.Text)
            Dim labelStyle As C1.Win.C1Chart.Style = OtherChart.ChartLabels.DefaultLabelStyle
            labelStyle.Font = New Font("Arial", 8.25!)
            labelStyle.BackColor = Color.White
            labelStyle.Opaque = True
            labelStyle.Border.BorderStyle = C1.Win.C1Chart.BorderStyleEnum.Solid
            ' Names must be assigned before the label loop, because each label's text is read from
            ' Label.
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(0).Label = StepMotorData.TextBoxStepName1.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(1).Label = StepMotorData.TextBoxStepName2.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(2).Label = StepMotorData.TextBoxStepName3.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(3).Label = StepMotorData.TextBoxStepName4.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(4).Label = StepMotorData.TextBoxStepName5.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(5).Label = StepMotorData.TextBoxStepName6.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(6).Label = StepMotorData.TextBoxStepName7.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(7).Label = StepMotorData.TextBoxStepName8.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(8).Label = StepMotorData.TextBoxStepName9.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(9).Label = StepMotorData.TextBoxStepName10.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(10).Label = StepMotorData.TextBoxStepName11.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(11).Label = StepMotorData.TextBoxStepName12.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(12).Label = StepMotorData.TextBoxStepName13.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(13).Label = StepMotorData.TextBoxStepName14.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(14).Label = StepMotorData.TextBoxStepName15.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(15).Label = StepMotorData.TextBoxStepName16.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(16).Label = StepMotorData.TextBoxStepName17.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(17).Label = StepMotorData.TextBoxStepName18.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(18).Label = StepMotorData.TextBoxStepName19.Text
            OtherChart.ChartGroups.Group0.ChartData.SeriesList(19).Label = StepMotorData.TextBoxStepName20.Text
            'The Following is a mass creation of labels to place above the graph to denote what the values are.
            For Index = 0 To 19
                ' Twenty labels, one per step series, each with text such as "Name: 5 ". The
                ' attachment is set up the same way as for chart 1.
                Dim AL As C1.Win.C1Chart.Label = OtherChart.ChartLabels.LabelsCollection.AddNewLabel()
                AL.Text = OtherChart.ChartGroups.Group0.ChartData.SeriesList(Index).Label & ": " &
                          OtherChart.ChartGroups.Group0.ChartData.SeriesList(Index).Y(0) & " "
                AL.Compass = C1.Win.C1Chart.LabelCompassEnum.North
                AL.Offset = 1
                AL.Visible = True
                AL.Connected = False
                AL.AttachMethod = C1.Win.C1Chart.AttachMethodEnum.DataIndex
                Dim alp As C1.Win.C1Chart.AttachMethodData
                alp = AL.AttachMethodData
                alp.GroupIndex = 0
                alp.SeriesIndex = Index
                alp.PointIndex = 0
            Next
        Catch ex As Exception
            Utilities.LogError("Error plotting Step Motor Chart 2", ex)
            Dim msgResult As MsgBoxResult = MsgBox("There was a problem plotting the chart." + vbCrLf + vbCrLf +
                   "Error Message:  " + ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, Application.ProductName)
        End Try

        ' Runs after both Try blocks, so it saves even when a chart failed to fill. With
        ' ChartSaveBoth set, both charts are saved at 1000 by 750. Otherwise only chart 1 is
        ' saved, at its default size.
        If Common.Globals.ChartAutoSave Then
            Try
                If Common.Globals.ChartSaveBoth Then
                    Chart.SaveImage(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\StepMotorChart1.png", ImageFormat.Png, New Size(1000, 750))
                    OtherChart.SaveImage(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\StepMotorChart2.png", ImageFormat.Png, New Size(1000, 750))
                Else
                    Chart.SaveImage(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\StepMotorChart1.png", ImageFormat.Png)
                End If
            Catch ex As Exception
            Finally
                ' The empty Catch drops save errors without logging them, and this Finally sets
                ' Cancel whether or not saving worked.
                Cancel = True
            End Try
        End If

        ' Button1 serves as both the accept and the cancel button, so Enter and Escape each close
        ' the form through Button1_Click.
        Me.AcceptButton = Button1
        Me.CancelButton = Button1
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Prints chart 1 whenever it is visible. Otherwise it prints OtherChart even if the check box
    ''' has hidden that chart too.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Code to print Step Motor Data.
        If Chart.Visible Then
            Chart.PrintChart(C1.Win.C1Chart.PrintScaleEnum.ScaleToFit)
            Return
        End If
        OtherChart.PrintChart(C1.Win.C1Chart.PrintScaleEnum.ScaleToFit)
    End Sub

    ''' <summary>
    ''' The chosen file is always written as PNG data, whatever extension the user types.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'Code to export Step Motor Data
        SaveFileDialog1.FileName = "Step Motor Chart"
        Dim dlgresult = SaveFileDialog1.ShowDialog
        If dlgresult = Windows.Forms.DialogResult.OK Then
            If Chart.Visible Then
                Try
                    Chart.SaveImage(SaveFileDialog1.FileName, ImageFormat.Png)
                Catch ex As Exception
                    Utilities.LogError("Error exporting Step Motor Chart 1", ex)
                    Dim saveagain = MsgBox("There was an unexpected error." + vbCrLf + vbCrLf +
                                           "Error Message:  " + ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Application.ProductName)
                End Try
            Else
                Try
                    OtherChart.SaveImage(SaveFileDialog1.FileName, ImageFormat.Png)
                Catch ex As Exception
                    Utilities.LogError("Error exporting Step Motor Chart 2", ex)
                    Dim saveagain = MsgBox("There was an unexpected error." + vbCrLf + vbCrLf +
                                           "Error Message:  " + ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Application.ProductName)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking of RadioButton2, since it never reads
    ''' RadioButton2.Checked.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Chart.Hide()
        OtherChart.Show()
        ' A ticked grid box keeps the chart hidden.
        If CheckBox1.Checked Then
            OtherChart.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors RadioButton2's handler for chart 1 and, like it, never reads its own Checked state.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Chart.Show()
        OtherChart.Hide()
        If CheckBox1.Checked Then
            Chart.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' If neither radio button is checked, nothing changes. Only the chart for the checked button
    ''' is touched.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Each branch acts on the chart that its radio button selects.
        If RadioButton1.Checked Then
            If CheckBox1.Checked Then
                Chart.Visible = False
            Else
                Chart.Visible = True
            End If
        End If

        If RadioButton2.Checked Then
            If CheckBox1.Checked Then
                OtherChart.Visible = False
                Return
            End If
            OtherChart.Visible = True
        End If
    End Sub


    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp("LinkClicked", Me, "Showing About screen")
        ' Cursor.Clip uses screen coordinates, so after the help call the mouse pointer is held
        ' inside the 450 by 300 area at the screen's top-left corner.
        Cursor.Clip = New Rectangle(0, 0, 450, 300)
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
    End Sub

    ''' <summary>
    ''' Only chart 1 is changed, and the item text must match one of the three cases exactly. Any
    ''' other item leaves the chart as it was.
    ''' </summary>
    Private Sub ComboBoxPie_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxPie.SelectedIndexChanged
        Dim comboseltext = ComboBoxPie.SelectedItem

        Select Case comboseltext
            Case "Column"
                ' ShowOutline keeps whatever value Line or Pie last set.
                Chart.ChartGroups(0).ChartType = C1.Win.C1Chart.Chart2DTypeEnum.Bar
            Case "Line"
                Chart.ChartGroups(0).ChartType = C1.Win.C1Chart.Chart2DTypeEnum.XYPlot
                Chart.ChartGroups(0).ShowOutline = True
            Case "Pie"
                Chart.ChartGroups(0).ChartType = C1.Win.C1Chart.Chart2DTypeEnum.Pie
                ' Only label 0 turns radial; labels 1 to 4 stay North. Load creates the labels
                ' only when chart 1's values parse.
                If Chart.ChartLabels.LabelsCollection.Count > 0 Then Chart.ChartLabels.LabelsCollection(0).Compass = C1.Win.C1Chart.LabelCompassEnum.Radial
                Chart.ChartGroups(0).ShowOutline = False
        End Select
    End Sub

    Private Sub Chart_Click(sender As Object, e As EventArgs) Handles Chart.Click
    End Sub
End Class
