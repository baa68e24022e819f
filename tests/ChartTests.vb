Imports System.Drawing
Imports System.IO
Imports A

''' <summary>
''' The chart windows: Step Motor Testing (SM), which charts the Step Motor data, and the graph of
''' the current record (YQ).
''' </summary>
Public Class ChartTests

    ' Fills the Step Motor data that SM reads: step n is n, named "Sn", the stalls 100 to 400.
    Private Shared Function FillStepMotorData() As StepMotorData
        Dim data = Global.A.My.MyProject.Forms.StepMotorData
        For i As Integer = 1 To 20
            CType(data.Controls("TextBoxStep" & i), TextBox).Text = CStr(i)
            CType(data.Controls("TextBoxStepName" & i), TextBox).Text = "S" & i
        Next
        For i As Integer = 1 To 4
            CType(data.Controls("TextBoxStall" & i), TextBox).Text = CStr(i * 100)
        Next
        Return data
    End Function

    <Fact>
    Public Sub StepMotorChartsTheStallsTheTotalAndTheSteps()
        FillStepMotorData()
        Using f As New SM()
            f.Show()
            Dim stalls = f.Chart.ChartGroups.Group0.ChartData.SeriesList
            Assert.Equal({100.0, 200.0, 300.0, 210.0, 400.0}, stalls.Select(Function(s) s.Y(0)).ToArray())
            Assert.Equal("Total Steps: 210 ", f.Chart.ChartLabels.LabelsCollection(3).Text)
            Dim steps = f.OtherChart.ChartGroups.Group0.ChartData.SeriesList
            Assert.Equal(20.0, steps(19).Y(0))
            Assert.Equal("S20: 20 ", f.OtherChart.ChartLabels.LabelsCollection(19).Text)
            Assert.True(f.Chart.Visible)
            f.Controls.OfType(Of RadioButton)().Single(Function(r) r.Text = "Step Data").Checked = True
            Assert.False(f.Chart.Visible)
            Assert.True(f.OtherChart.Visible)
            f.CheckBox1.Checked = True
            Assert.False(f.OtherChart.Visible)
            f.CheckBox1.Checked = False
            Assert.True(f.OtherChart.Visible)
            f.ComboBoxPie.SelectedItem = "Pie"
            Assert.Equal(C1.Win.C1Chart.Chart2DTypeEnum.Pie, f.Chart.ChartGroups(0).ChartType)
            Assert.Equal(C1.Win.C1Chart.LabelCompassEnum.Radial, f.Chart.ChartLabels.LabelsCollection(0).Compass)
        End Using
    End Sub

    <Fact>
    Public Sub StepMotorSavesBothChartsWhenItOpens()
        FillStepMotorData()
        Dim docs = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Common.Globals.ChartAutoSave = True
        Common.Globals.ChartSaveBoth = True
        Try
            Using f As New SM()
                f.Show()
                Assert.True(f.Cancel)
            End Using
            For Each name In {"\StepMotorChart1.png", "\StepMotorChart2.png"}
                Using fs = File.OpenRead(docs & name), img = Image.FromStream(fs)
                    Assert.Equal(New Size(1000, 750), img.Size)
                End Using
                File.Delete(docs & name)
            Next
        Finally
            Common.Globals.ChartAutoSave = False
            Common.Globals.ChartSaveBoth = False
        End Try
    End Sub

    <Fact>
    Public Sub StepMotorReportsAStallThatIsNoNumber()
        FillStepMotorData().TextBoxStall4.Text = "x"
        Using f As New SM()
            Dim shown = MessageBoxWatcher.TextShownBy(Sub() f.Show())
            Assert.StartsWith("There was a problem plotting the chart." & vbCrLf & vbCrLf & "Error Message:  ", shown)
            Assert.Equal(0.0, f.Chart.ChartGroups.Group0.ChartData.SeriesList(4).Y(0))
            Assert.Equal(20.0, f.OtherChart.ChartGroups.Group0.ChartData.SeriesList(19).Y(0))
            ' Chart 1 has no labels then, and Pie still changes its type.
            f.ComboBoxPie.SelectedItem = "Pie"
            Assert.Equal(C1.Win.C1Chart.Chart2DTypeEnum.Pie, f.Chart.ChartGroups(0).ChartType)
        End Using
    End Sub

    <Fact>
    Public Sub GraphPlotsTheCurrentRecord()
        Dim record = Common.Globals.CurrentRecord
        record.Value1 = " 3"
        record.Value2 = "4.5"
        record.Value3 = ""
        record.Value4 = "7 ml"
        record.Value5 = "abc"
        Using f As New YQ()
            f.Show()
            Dim y = f.OtherChart.ChartGroups.Group0.ChartData.SeriesList(0).Y
            Assert.Equal({3.0, 4.5, 0.0, 7.0, 0.0}, Enumerable.Range(0, 5).Select(Function(j) y(j)).ToArray())
            f.OKBut.PerformClick()
            Assert.False(f.Visible)
        End Using
    End Sub

End Class
