' Validates input, toggles fields, and prints or exports the record shown on this form. The
' percentage and target handlers check that text is numeric and at most 100. NumericKeyPress
' filters keystrokes, and a zero original target disables the repeat target while PreviousValue
' keeps its old value. CheckBox1 switches between the form's own two metal-strip fields and the 20
' strips on MetalStripForm, and the CSV export follows the same switch. The export writes a
' temporary Record.csv, reads it back into CSVData and CSVFullText, then previews or prints it;
' PrintPageGB consumes CSVData page by page and restores it afterwards. Each of the three print
' handlers refuses to run while CurrentView is True.
Imports System.IO
Imports System.Drawing.Printing
Imports C1.Win.C1Chart
Partial Public Class BQ
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public CSVData
    ''' <summary>
    ''' Untyped, so the comparisons with True below use late-bound Object comparison; a True value
    ''' blocks all three print handlers.
    ''' </summary>
    Public CurrentView
    ''' <summary>
    ''' Holds the FMGERepeatTarget value saved when the original target was set to zero, so
    ''' CheckOriginalTarget can put it back once the target becomes nonzero.
    ''' </summary>
    Public PreviousValue
    ''' <summary>
    ''' Untouched copy of the exported text; PrintPageGB shortens CSVData as it prints and copies
    ''' this back when the last page is done.
    ''' </summary>
    Private CSVFullText As String

    ''' <summary>
    ''' Only warns and leaves the text as typed; empty text is skipped, and 100 itself passes
    ''' because the test is strictly greater than 100, while "150" shows the larger-than-100
    ''' message.
    ''' </summary>
    Private Sub PercentSpecies(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If VGSize.Text <> "" AndAlso VGSize.Text <> Nothing Then
            If IsNumeric(VGSize.Text) = False Then
                MessageBox.Show("Value is not a number")
            Else
                If CDec(VGSize.Text) > CDec(100) Then
                    MessageBox.Show("Value is larger than 100")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same checks as PercentSpecies, applied to TypeGPFLM, so a change to the range rule has to be
    ''' made in both places.
    ''' </summary>
    Private Sub VegTypePercent(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TypeGPFLM.Text <> "" AndAlso TypeGPFLM.Text <> Nothing Then
            If IsNumeric(TypeGPFLM.Text) = False Then
                MessageBox.Show("Value is not a number")
            Else
                If CDec(TypeGPFLM.Text) > CDec(100) Then
                    MessageBox.Show("Value is larger than 100")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the report modally with this form as owner and disposes it as soon as the dialog
    ''' closes.
    ''' </summary>
    Private Sub ProductionReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim result As DialogResult = ReportViewer.ShowDialog(Me)
        ReportViewer.Dispose()
    End Sub

    ''' <summary>
    ''' Prints the form image: the print dialog chooses the printer, and cancelling it returns
    ''' before anything is sent.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When CurrentView is True, the form is not printed and only the ListView message is shown.
        If CurrentView <> True Then
            'Print Current View
            Dim printResult As DialogResult = PrintDialog1.ShowDialog()
            If printResult <> DialogResult.OK Then
                Exit Sub
            End If
            ' The chosen printer settings have to be copied before Print, or PrintForm1 would
            ' print with its own settings.
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.Print()
        Else
            Dim Result As MsgBoxResult = MsgBox("You cannot print the ListView", MsgBoxStyle.OkOnly, g_StrAppName)
        End If
    End Sub

    ''' <summary>
    ''' Prints the chart scaled so it fits on one page, under the same CurrentView rule as the other
    ''' print handlers.
    ''' </summary>
    Private Sub SaveToolStripMenuItemListView_Click(sender As Object, e As EventArgs)
        If CurrentView <> True Then
            C1Chart1.PrintChart(PrintScaleEnum.ScaleToFit)
        Else
            Dim Result As MsgBoxResult = MsgBox("You cannot print the ListView", MsgBoxStyle.OkOnly, g_StrAppName)
        End If
    End Sub

    ''' <summary>
    ''' Builds a comma-separated text record from the form's fields, prints or previews it as plain
    ''' text, then deletes the temporary file.
    ''' </summary>
    Private Sub SaveToolStripMenuItemCSV_Click(sender As Object, e As EventArgs)
        If CurrentView <> True Then
            Try
                Dim folderresult As DialogResult
                Dim FileOpen As System.IO.StreamWriter
                Dim ExportFilename As String

                ' The print dialog is shown before any file work, so cancelling it leaves nothing
                ' written and the printer it returns is reused below.
                folderresult = PrintDialog1.ShowDialog()
                If folderresult <> DialogResult.OK Then
                    Exit Sub
                End If
                ' The path in the temp folder is fixed, and False below overwrites rather than
                ' appends, so each export starts from an empty Record.csv.
                ExportFilename = My.Computer.FileSystem.SpecialDirectories.Temp & "\Record.csv"

                FileOpen = My.Computer.FileSystem.OpenTextFileWriter(ExportFilename, False)

                FileOpen.WriteLine("Vegetable Grinder Test Record")
                FileOpen.WriteLine("Field, Original, Repeat")
                FileOpen.WriteLine("Original Target, " & Me.FMGEOriginalTarget.Text & " %")
                FileOpen.WriteLine("Repeat Target, " & Me.FMGERepeatTarget.Text & " %")
                FileOpen.WriteLine("Volume, " & Me.FMGEOriginalVolume.Text & ",")
                FileOpen.WriteLine("Vegetable Type, " & Me.TypeGPFLM.Text)
                FileOpen.WriteLine("Start Date, " & Me.FMGEStartDate.Text & ", End Date, " & Me.FMGEEndDate.Text & ",")
                FileOpen.WriteLine("")
                FileOpen.WriteLine("Row 1, " & Me.FMConcOZConcentrationMgL1.Text & ", " & Me.FMConcORConcentrationMgL1.Text & ",")
                FileOpen.WriteLine("Row 2, " & Me.FMConcOZConcentrationMgL2.Text & ", " & Me.FMConcORConcentrationMgL2.Text & ",")
                FileOpen.WriteLine("Row 3, " & Me.FMConcOZConcentrationMgL3.Text & ", " & Me.FMConcORConcentrationMgL3.Text & ",")

                ' Follows the same switch as UpdateReceipt: checked writes the 20 response and
                ' reading pairs from MetalStripForm, unchecked writes one row from FMMetalStrip1
                ' and FMMetalStrip2.
                If CheckBox1.Checked Then
                    FileOpen.WriteLine("Metal Strip 1, " & MetalStripForm.MetalStrip1Response.Text & ", " & MetalStripForm.MetalStrip1Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 2, " & MetalStripForm.MetalStrip2Response.Text & ", " & MetalStripForm.MetalStrip2Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 3, " & MetalStripForm.MetalStrip3Response.Text & ", " & MetalStripForm.MetalStrip3Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 4, " & MetalStripForm.MetalStrip4Response.Text & ", " & MetalStripForm.MetalStrip4Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 5, " & MetalStripForm.MetalStrip5Response.Text & ", " & MetalStripForm.MetalStrip5Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 6, " & MetalStripForm.MetalStrip6Response.Text & ", " & MetalStripForm.MetalStrip6Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 7, " & MetalStripForm.MetalStrip7Response.Text & ", " & MetalStripForm.MetalStrip7Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 8, " & MetalStripForm.MetalStrip8Response.Text & ", " & MetalStripForm.MetalStrip8Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 9, " & MetalStripForm.MetalStrip9Response.Text & ", " & MetalStripForm.MetalStrip9Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 10, " & MetalStripForm.MetalStrip10Response.Text & ", " & MetalStripForm.MetalStrip10Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 11, " & MetalStripForm.MetalStrip11Response.Text & ", " & MetalStripForm.MetalStrip11Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 12, " & MetalStripForm.MetalStrip12Response.Text & ", " & MetalStripForm.MetalStrip12Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 13, " & MetalStripForm.MetalStrip13Response.Text & ", " & MetalStripForm.MetalStrip13Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 14, " & MetalStripForm.MetalStrip14Response.Text & ", " & MetalStripForm.MetalStrip14Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 15, " & MetalStripForm.MetalStrip15Response.Text & ", " & MetalStripForm.MetalStrip15Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 16, " & MetalStripForm.MetalStrip16Response.Text & ", " & MetalStripForm.MetalStrip16Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 17, " & MetalStripForm.MetalStrip17Response.Text & ", " & MetalStripForm.MetalStrip17Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 18, " & MetalStripForm.MetalStrip18Response.Text & ", " & MetalStripForm.MetalStrip18Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 19, " & MetalStripForm.MetalStrip19Response.Text & ", " & MetalStripForm.MetalStrip19Reading.Text & ",")
                    FileOpen.WriteLine("Metal Strip 20, " & MetalStripForm.MetalStrip20Response.Text & ", " & MetalStripForm.MetalStrip20Reading.Text & ",")
                Else
                    FileOpen.WriteLine("Row 4, " & Me.FMMetalStrip1.Text & ", " & Me.FMMetalStrip2.Text & ",")
                End If

                FileOpen.WriteLine("")
                FileOpen.WriteLine("Results")
                FileOpen.WriteLine("Row, Original, Repeat")
                FileOpen.WriteLine("Row 1, " & Me.FMResultOriginal1.Text & "," & Me.FMResultRepeat1.Text & ",")
                FileOpen.WriteLine("Row 2, " & Me.FMResultOriginal2.Text & "," & Me.FMResultRepeat2.Text & ",")
                FileOpen.WriteLine("Row 3, " & Me.FMResultOriginal3.Text & "," & Me.FMResultRepeat3.Text & ",")
                FileOpen.WriteLine("Row 4, " & Me.FMResultOriginal4.Text & "," & Me.FMResultRepeat4.Text & ",")
                FileOpen.WriteLine("")
                FileOpen.WriteLine("Vegetable Notes, " & Me.FMVegetableNotes.Text)
                FileOpen.WriteLine("Total Volume, " & Me.FMGEOriginalVolume.Text & ", Units, " & Me.FMGEVolumeUnits.Text)
                FileOpen.WriteLine("")
                FileOpen.WriteLine("Set Features")
                FileOpen.WriteLine("Calibration, " & Me.FMSetFeatureCalibration.Text)
                FileOpen.WriteLine("Fulfilled By Juiceline, " & Me.FMSetFeatureFulfilledByJuiceline.Text)
                FileOpen.WriteLine("Water Only Flush At Startup, " & Me.FMJuicelineWaterOnlyFlushAtStartup.Text)
                FileOpen.WriteLine("Proper Seating Of Sealing Rings, " & Me.FMPropperSeatingOfSealingRings.Text)
                ' Closing flushes the writer and releases the file, which must happen before the
                ' FileStream below opens the same path for reading.
                FileOpen.Close()

                ' The document name is the full temp path, so that path is the name the print job
                ' carries.
                PageToPrint.DocumentName = ExportFilename
                ' The nested Try blocks close the reader and the stream even if reading throws, so
                ' the file is not left open when the delete runs.
                Dim myFileStream As New FileStream(ExportFilename, FileMode.Open)
                Try
                    Dim myReader As New StreamReader(myFileStream)
                    Try
                        ' CSVData is the working copy that the page handler shortens; CSVFullText
                        ' keeps the whole text for restoring it.
                        CSVData = myReader.ReadToEnd()
                        CSVFullText = CSVData
                    Finally
                        myReader.Close()
                        myReader.Dispose()
                    End Try
                Finally
                    myFileStream.Close()
                End Try

                Try
                    ' Both branches give PageToPrint the printer picked at the start and a new
                    ' PageSettings; the preview branch opens maximized at 100 percent zoom instead
                    ' of printing at once.
                    If Options.ShowPrintPreview Then
                        PageToPrint.PrinterSettings = PrintDialog1.PrinterSettings
                        PageToPrint.DefaultPageSettings = New PageSettings()
                        PrintPreviewDialog1.Document = PageToPrint
                        PrintPreviewDialog1.WindowState = FormWindowState.Maximized
                        PrintPreviewDialog1.StartPosition = FormStartPosition.CenterScreen
                        PrintPreviewDialog1.ShowIcon = False
                        PrintPreviewDialog1.Size = New Size(800, 600)
                        PrintPreviewDialog1.PrintPreviewControl.Zoom = 1.0
                        Dim previewResult As DialogResult = PrintPreviewDialog1.ShowDialog()
                    Else
                        PageToPrint.PrinterSettings = PrintDialog1.PrinterSettings
                        PageToPrint.DefaultPageSettings = New PageSettings()
                        PageToPrint.Print()
                    End If
                Catch ex As Exception
                    TopExceptionHandler("Error printing the CSV record", ex)
                    Dim ResultX As MsgBoxResult = MsgBox("Unable to Save CVS Format; " & ex.Message, MsgBoxStyle.OkOnly, g_StrAppName)
                End Try

                ' Runs only when the writing and reading above succeeded; if they throw, the outer
                ' handler skips this line and Record.csv stays in the temp folder until the next
                ' export overwrites it.
                My.Computer.FileSystem.DeleteFile(ExportFilename)
            Catch ex As Exception
                Dim ResultX As MsgBoxResult = MsgBox("Unable to Save CVS Format; " & ex.Message, MsgBoxStyle.OkOnly, g_StrAppName)
            End Try
        Else
            Dim Result As MsgBoxResult = MsgBox("You cannot print the ListView", MsgBoxStyle.OkOnly, g_StrAppName)
        End If
    End Sub

    'Used to open International settings.
    Private Sub Button1_Click(sender As Object, e As LinkLabelLinkClickedEventArgs)
        ' Takes LinkLabelLinkClickedEventArgs, so it is a link-label click handler despite its
        ' name.
        OpenChildForm("International", Me, "0")
        DisplayViews.Show(New Rectangle(0, 0, 1024, 768))
    End Sub

    ''' <summary>
    ''' Worked example: with 5000 characters in CSVData and 3200 fitting the margins, page one
    ''' prints them and leaves 1800, so HasMorePages is True. Page two takes the remaining 1800,
    ''' leaving CSVData empty, so printing stops and the full text is copied back.
    ''' </summary>
    Private Sub PrintPageGB(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim charactersOnPage As Integer = 0
        Dim linesPerPage As Integer = 0
        ' A new font is created on every page call and disposed at the end of the same call.
        Dim myFont As New System.Drawing.Font("Times New Roman", 10)

        ' Figure out how many characters and lines will actually fit
        ' into the margin bounds of the page.
        ' charactersOnPage and linesPerPage are of type int.

        ' By default, this method assumes we want to print all the text in
        ' Data to the PrintPage and returns the values of charactersonPage
        ' and linesPerPage to tell us how many characters and lines will fit.

        Dim SizeF As SizeF = e.Graphics.MeasureString(CSVData, myFont, e.MarginBounds.Size, StringFormat.GenericTypographic, charactersOnPage, linesPerPage)

        ' Now that the Graphics.MeasureString method has returned the
        ' values we wanted for charactersOnPage and linesPerPage, print the
        ' text to the PrintPage using the Graphics.DrawString method.

        e.Graphics.DrawString(CSVData, myFont, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)

        ' CSVData is used up page by page. Each page drops the characters that fit, so after a
        ' full print or preview pass it is empty and is restored from CSVFullText so PageToPrint
        ' can produce output again.
        CSVData = CSVData.Substring(charactersOnPage)

        ' When e.HasMorePages is set to true, the PrintDocument thinks there's more to print
        ' and triggers the event again. This allows us to loop through the Data and add pages
        ' until we have gone through the entire thing.

        ' When e.HasMorePages is set to false, then the event stops firing and the printing stops.
        e.HasMorePages = (CSVData.Length > 0)
        If Not e.HasMorePages Then
            CSVData = CSVFullText
        End If
        myFont.Dispose()

    End Sub

    ''' <summary>
    ''' Lets through digits, backspace (ChrW(8)) and the period, and replaces any other key with the
    ''' null character so it is not entered; the number of periods is not limited here.
    ''' </summary>
    Private Sub NumericKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) Then
            If e.KeyChar <> ChrW(8) Then
                If e.KeyChar <> "."c Then
                    e.KeyChar = ChrW(0)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only nonzero values up to 100 restore the repeat field; a value over 100 shows a message and
    ''' leaves the repeat field as it was. Example: repeat 40 with the original set to 0 saves 40,
    ''' zeroes and disables the repeat field, and a later original of 25 brings back 40.
    ''' </summary>
    Private Sub CheckOriginalTarget(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If FMGEOriginalTarget.Text <> "" Then
            If Not IsNumeric(FMGEOriginalTarget.Text) Then
                MessageBox.Show(FMGEOriginalTarget, "Value is not a number")
            ElseIf CDbl(FMGEOriginalTarget.Text) > 100 Then
                MessageBox.Show(FMGEOriginalTarget, "Value is larger than 100")
            ElseIf CDbl(FMGEOriginalTarget.Text) = 0 Then
                PreviousValue = FMGERepeatTarget.Value
                FMGERepeatTarget.Value = 0
                FMGERepeatTarget.Enabled = False
            ElseIf Not FMGERepeatTarget.Enabled Then
                ' A nonzero target within range, while the repeat field is disabled, puts back the
                ' value saved when the target last went to zero, and re-enables the repeat field.
                FMGERepeatTarget.Value = PreviousValue
                FMGERepeatTarget.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the strip dialog modally without disposing it, so its text boxes stay readable when
    ''' the CSV export reads them.
    ''' </summary>
    Private Sub OpenMetalStrips(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim result As DialogResult = MetalStripForm.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Checked hands metal-strip entry to the MetalStripForm dialog by disabling FMMetalStrip1,
    ''' FMMetalStrip2 and VGSize and showing MetalStripsButton; unchecked reverses all four.
    ''' </summary>
    Private Sub UpdateReceipt(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CheckBox1.Checked Then
            FMMetalStrip1.Enabled = False
            FMMetalStrip2.Enabled = False
            VGSize.Enabled = False
            MetalStripsButton.Visible = True
        Else
            FMMetalStrip1.Enabled = True
            FMMetalStrip2.Enabled = True
            VGSize.Enabled = True
            MetalStripsButton.Visible = False
        End If
    End Sub

End Class
