' Shows the archived sales rows in an editable grid. On load, AM.LFA picks the database file and
' its open mode. JuiceSalesTableAdapter fills JlSales1.JuiceSales, the saved grid layout is
' restored, and editing is locked when ReadOnlyMode is set or LFA is 3. Edits stay in the dataset
' until btnSave passes a license check and writes them back through the same adapter. A one-second
' timer counts ticks in RefreshTicks and, while no cell is being edited, starts
' NetworkUpdateDataset to refill the table on the window's thread. Menu items back up, pack,
' repair or export the same file, export the grid's rows, or open a report designer bound to
' JlSales1.
Imports System.ComponentModel
Imports System.IO
Imports LogicNP.CryptoLicensing
Imports VistaDB
Imports VistaDB.DDA
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner

''' <summary>
''' Archived sales list bound to JlSales1.JuiceSales. The data comes from JuiceSales.vdb5 under
''' AM.UOA or AM.NFA depending on AM.LFA, and is reloaded on a timer.
''' </summary>
Public NotInheritable Class AA

    ''' <summary>
    ''' Declared as Object, so it holds a Boolean only through late binding. AA_Load overwrites it
    ''' from IsArchiveReadOnly before anything reads it, and both AA_Load and btnSave_Click test it
    ''' with an implicit conversion to Boolean.
    ''' </summary>
    Public ReadOnlyMode As Object = False
    ''' <summary>
    ''' Starts as Nothing, and late-bound Nothing + 1 gives 1, so no initial value is needed. It
    ''' counts 1000 ms timer ticks. With AM.JFA = 30, a reload starts about every 30 seconds.
    ''' </summary>
    Public RefreshTicks As Object

    ''' <summary>
    ''' The license is rebuilt from license.lic under AM.UOA and the string AM.LMA on every click,
    ''' so a license file replaced while the form is open counts at the next save.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Update licensing information.
        Dim license As CryptoLicense = New CryptoLicense(LicenseStorageMode.ToFile, CStr(AM.UOA & "\license.lic"), CStr(My.Forms.AM.LMA))
        Dim valid As Boolean = license.ValidateSignature()
        Dim licenseStatus As LicenseStatus = license.Status

        ' Only LicenseStatus.Valid passes without a message. Any other status shows a message,
        ' closes the form and saves nothing.
        Select Case licenseStatus
            ' A valid status does nothing here and falls through to the save below.
            Case LicenseStatus.Valid
            ' SignatureInvalid gets its own message; every other status value shares strTrialMode.
            Case LicenseStatus.SignatureInvalid
                MsgBox(strInvalidLicense, MsgBoxStyle.OkOnly)
                Me.Close()
                Exit Sub
            Case Else
                MsgBox(strTrialMode, MsgBoxStyle.OkOnly)
                Me.Close()
                Exit Sub
        End Select

        Try
            ' Update writes the table's added, changed and deleted rows back through the adapter's
            ' connection. When ReadOnlyMode is True, nothing is written and no message is shown.
            If Not ReadOnlyMode Then
                JuiceSalesTableAdapter.Update(JlSales1.JuiceSales)
            End If
        Catch ex As DBConcurrencyException
            MsgBox(strUnableToSaveData + vbNewLine + ex.Message(), MsgBoxStyle.OkOnly)
        Catch ex As Exception
            ' Every other failure is reported under the strErrorLoadingForm heading, followed by
            ' the exception text.
            MsgBox(strErrorLoadingForm + vbNewLine + ex.Message(), MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the layout to the same ArchivedSchema.dat path that AA_Load restores from, so column
    ''' order, widths and grouping carry over to the next opening.
    ''' </summary>
    Private Sub ArchivedSalesList_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        grid.MainView.SaveLayoutToXml(CStr(AM.UOA & "\Datasets\ArchivedSchema.dat"))
        JuiceSalesTableAdapter.Connection.Close()
    End Sub

    Private Sub ArchivedSalesList_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        If My.Forms.AM.SZA Then
            ' KeyPreview is on, so this sees keys before the focused control. When AM.SZA is set,
            ' every comma typed anywhere on the form arrives as a point.
            If e.KeyChar = ","c Then e.KeyChar = "."c
        End If
    End Sub

    ''' <summary>
    ''' Whether the sales records are only to be looked at: the main window's flag for its ledgers.
    ''' </summary>
    Private Function IsArchiveReadOnly() As Boolean
        Return CBool(AM.LedgersReadOnly)
    End Function

    ''' <summary>
    ''' The order matters here. ReadOnlyMode is set first, and the file is opened and filled before
    ''' the timer starts. The read-only block runs last, so it also turns off Button1 and Button2,
    ''' which neither the LFA 3 block nor the OV.EA check touches.
    ''' </summary>
    Private Sub AA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The print worker sets Cursor off the UI thread. This switches off the cross-thread check
        ' that would otherwise throw there.
        CheckForIllegalCrossThreadCalls = False
        ' With CancelButton set, Esc clicks Button5, which stops the reload timer before closing.
        Me.CancelButton = Button5
        ReadOnlyMode = IsArchiveReadOnly()

        ' LFA 1 reads the file under AM.UOA, and 2 and 3 read the one under AM.NFA. Any other
        ' value skips this check and the connection setup below.
        Select Case My.Forms.AM.LFA
            Case 1
                ' On a missing file the form closes and Load exits before any connection string is
                ' set, so Fill never runs against that path.
                If Not My.Computer.FileSystem.FileExists(CStr(AM.UOA & "\JuiceSales.vdb5")) Then
                    MsgBox(strViewOnlyAccessMessage, vbExclamation + vbOKOnly)
                    Me.Close()
                    Exit Sub
                End If
            ' Cases 2 and 3 test the same path and show the same message; they differ only in the
            ' open mode chosen below.
            Case 2
                If Not My.Computer.FileSystem.FileExists(My.Forms.AM.NFA & "\JuiceSales.vdb5") Then
                    MsgBox(strLevel4Message, vbExclamation + vbOKOnly)
                    Me.Close()
                    Exit Sub
                End If
            Case 3
                If Not My.Computer.FileSystem.FileExists(My.Forms.AM.NFA & "\JuiceSales.vdb5") Then
                    MsgBox(strLevel4Message, vbExclamation + vbOKOnly)
                    Me.Close()
                    Exit Sub
                End If
        End Select

        ' Each case points the adapter's connection at the chosen file before Fill. Cases 1 and 2
        ' share the file for writing. Case 3 opens it read-only and also turns off grid editing,
        ' XML export, Save and reporting.
        Try
            Select Case My.Forms.AM.LFA
                Case 1
                    JuiceSalesTableAdapter.Connection.ConnectionString = CStr("Data Source=" & AM.UOA & "\JuiceSales.vdb5;Open Mode=NonexclusiveReadWrite")
                    JuiceSalesTableAdapter.Fill(JlSales1.JuiceSales)
                Case 2
                    JuiceSalesTableAdapter.Connection.ConnectionString = "Data Source=" & My.Forms.AM.NFA & "\JuiceSales.vdb5;Open Mode=NonexclusiveReadWrite"
                    JuiceSalesTableAdapter.Fill(JlSales1.JuiceSales)
                Case 3
                    JuiceSalesTableAdapter.Connection.ConnectionString = "Data Source=" & My.Forms.AM.NFA & "\JuiceSales.vdb5;Open Mode=NonexclusiveReadOnly"
                    JuiceSalesTableAdapter.Fill(JlSales1.JuiceSales)
                    GridView1.OptionsBehavior.AllowAddRows = DefaultBoolean.False
                    GridView1.OptionsBehavior.AllowDeleteRows = DefaultBoolean.False
                    GridView1.OptionsBehavior.Editable = False
                    GridView1.OptionsBehavior.ReadOnly = True
                    ExportDatabaseToXMLToolStripMenuItem.Enabled = False
                    btnSave.Enabled = False
                    BetterSplitButtonReporting.Enabled = False
            End Select
        Catch ex As Exception
            ' A failed open is only reported. The form stays up with whatever the table holds, and
            ' the timer below still starts, so later reloads call Fill again on the same
            ' connection.
            MsgBox("Unable to open the sales database" + vbNewLine + ex.Message, MsgBoxStyle.OkOnly)
        End Try

        ' Button5_Click is the only place in this form that stops this timer.
        NetworkUpdateTimer.Start()

        ' When AM.WMA is set, the form is resizable with an 800x600 minimum. Otherwise it is fixed
        ' and sizes to its content.
        If My.Forms.AM.WMA Then
            Me.AutoSize = False
            Resizer1.MinimumSize = New Size(800, 600)
            Resizer1.Enabled = True
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
            Me.MaximizeBox = True
            ' DPI scaling applies only in the resizable layout. With AM.FIA set, the form switches
            ' to Dpi auto-scaling before Utilities.ApplyDpiScaling adjusts it.
            If My.Forms.AM.FIA Then
                Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
                Utilities.ApplyDpiScaling(Me)
            End If
        Else
            Me.AutoSize = True
            Resizer1.Enabled = False
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
            Me.MaximizeBox = False
        End If

        Try
            ' A missing or unreadable layout file, as on a first opening before any close has
            ' saved one, is ignored, and the designed layout stays.
            grid.MainView.RestoreLayoutFromXml(CStr(AM.UOA & "\Datasets\ArchivedSchema.dat"))
        Catch ex As Exception
        End Try

        ' When OV.EA() returns False, Button1, which starts the Word print job, is disabled.
        ' ToolTip1 then shows its tips only while the form is active.
        If Not OV.EA() Then
            Button1.Enabled = False
            ToolTip1.ShowAlways = False
        End If

        ' Read-only mode repeats the LFA 3 lock-down. It also disables Button1 and Button2, which
        ' blocks the Word print job and the showing of My.Forms.MS.
        If ReadOnlyMode Then
            GridView1.OptionsBehavior.AllowAddRows = DefaultBoolean.False
            GridView1.OptionsBehavior.AllowDeleteRows = DefaultBoolean.False
            GridView1.OptionsBehavior.Editable = False
            GridView1.OptionsBehavior.ReadOnly = True
            ExportDatabaseToXMLToolStripMenuItem.Enabled = False
            btnSave.Enabled = False
            BetterSplitButtonReporting.Enabled = False
            Button1.Enabled = False
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The timer is stopped before closing so no new reload starts during the close.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        NetworkUpdateTimer.Stop()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks the same license as btnSave_Click before showing My.Forms.MS; a failed check closes
    ''' this form instead.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Update licensing information.
        Dim license As CryptoLicense = New CryptoLicense(LicenseStorageMode.ToFile, CStr(AM.UOA & "\license.lic"), CStr(My.Forms.AM.LMA))
        Dim valid As Boolean = license.ValidateSignature()
        Dim licenseStatus As LicenseStatus = license.Status

        Select Case licenseStatus
            Case LicenseStatus.Valid
                ' If MS is already shown, it is brought forward and this form is only hidden.
                ' Otherwise MS opens modally, owned by AM. In both cases this form is hidden, not
                ' closed.
                If My.Forms.MS.Visible Then
                    Me.Hide()
                    My.Forms.MS.Show()
                    Exit Sub
                End If
                Me.Hide()
                ' ShowDialog blocks here until MS closes, while this form stays hidden; nothing in
                ' this method shows it again.
                Dim result As System.Windows.Forms.DialogResult = My.Forms.MS.ShowDialog(My.Forms.AM)
            Case LicenseStatus.SignatureInvalid
                MsgBox(strInvalidLicense, MsgBoxStyle.OkOnly)
                Me.Close()
            Case Else
                MsgBox(strTrialMode, MsgBoxStyle.OkOnly)
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Copies the text of AM.txtRecName into the focused cell, but only when the active control is
    ''' named grid. If no control is active, ctl is Nothing, and reading its Name throws into the
    ''' Catch below.
    ''' </summary>
    Private Sub RecipeNamefromMainWindowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RecipeNamefromMainWindowToolStripMenuItem.Click
        Dim ctl As Control = Me.ActiveControl
        Try
            If ctl.Name = "grid" Then
                With GridView1
                    .SetRowCellValue(.FocusedRowHandle, .FocusedColumn, My.Forms.AM.txtRecName.Text)
                End With
            End If
        Catch ex As Exception
            Utilities.LogError("Insert value into the selected cell", ex)
            MsgBox("Unable to insert the value into the selected cell.", MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub BackupDatabaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupDatabaseToolStripMenuItem.Click
        ' The folder dialog opens at the database's own folder, so accepting it unchanged aims the
        ' copy at the folder holding the master file.
        Dim resp As MsgBoxResult = MsgBox("Warning: this has the potential to overwrite the current master database. Do you want to continue", MsgBoxStyle.YesNo)

        If resp = vbYes Then
            ' LFA 2 or 3 selects the AM.NFA folder, and any other value, 0 included, falls back to
            ' AM.UOA. Pack, repair and XML export use the same test.
            If My.Forms.AM.LFA = 2 Or My.Forms.AM.LFA = 3 Then
                VistaFolderBrowserDialog1.SelectedPath = My.Forms.AM.NFA
            Else
                VistaFolderBrowserDialog1.SelectedPath = CStr(AM.UOA)
            End If

            Dim result As System.Windows.Forms.DialogResult = VistaFolderBrowserDialog1.ShowDialog()
            If result = System.Windows.Forms.DialogResult.OK Then
                Try
                    If My.Forms.AM.LFA = 2 Or My.Forms.AM.LFA = 3 Then
                        ' The third argument True lets the copy replace a JuiceSales.vdb5 already
                        ' in the chosen folder.
                        My.Computer.FileSystem.CopyFile(My.Forms.AM.NFA & "\JuiceSales.vdb5", VistaFolderBrowserDialog1.SelectedPath & "\JuiceSales.vdb5", True)
                    Else
                        My.Computer.FileSystem.CopyFile(CStr(AM.UOA & "\JuiceSales.vdb5"), VistaFolderBrowserDialog1.SelectedPath & "\JuiceSales.vdb5", True)
                    End If
                Catch ex As Exception
                    Utilities.LogError("Backup database", ex)
                    MsgBox("Unable to back up the database" + vbNewLine + ex.Message, MsgBoxStyle.OkOnly)
                End Try
            End If
        End If
    End Sub

    Private Sub PackDatabaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PackDatabaseToolStripMenuItem.Click
        'Pack removes only the rows in the database that have been marked as deleted. 
        Dim resp As MsgBoxResult = MsgBox("Pack database not implemented", MsgBoxStyle.OkOnly)

        ' The Using block disposes the DDA connection even when PackDatabase throws. Only success
        ' reaches the closing message, because the Catch exits first.
        Try
            Using conOverload As IVistaDBDDA = VistaDBEngine.Connections.OpenDDA()
                If My.Forms.AM.LFA = 2 Or My.Forms.AM.LFA = 3 Then
                    conOverload.PackDatabase(My.Forms.AM.NFA & "\JuiceSales.vdb5")
                Else
                    conOverload.PackDatabase(CStr(AM.UOA & "\JuiceSales.vdb5"))
                End If
            End Using
        Catch ex As Exception
            Utilities.LogError("Pack database", ex)
            MsgBox("error" + vbNewLine + ex.Message, MsgBoxStyle.OkOnly)
            Exit Sub
        End Try
        MsgBox("database packed", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub RepairDatabaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RepairDatabaseToolStripMenuItem.Click
        Dim resp As MsgBoxResult = MsgBox(strYesNoRepairDatabase, MsgBoxStyle.YesNo)

        ' btnSave and reporting are turned off as the repair starts and stay off if it fails. A
        ' successful repair closes the form, so the next opening fills from the repaired file.
        If resp = vbYes Then
            Try
                Using conOverload As IVistaDBDDA = VistaDBEngine.Connections.OpenDDA()
                    btnSave.Enabled = False
                    BetterSplitButtonReporting.Enabled = False
                    If My.Forms.AM.LFA = 2 Or My.Forms.AM.LFA = 3 Then
                        conOverload.RepairDatabase(My.Forms.AM.NFA & "\JuiceSales.vdb5")
                    Else
                        conOverload.RepairDatabase(CStr(AM.UOA & "\JuiceSales.vdb5"))
                    End If
                End Using
            Catch ex As Exception
                Utilities.LogError("Repair database", ex)
                MsgBox("error" & vbNewLine & ex.Message, MsgBoxStyle.OkOnly)
                Exit Sub
            End Try
            MsgBox("database repaired", MsgBoxStyle.OkOnly)
            Me.Close()
        End If
    End Sub

    Private Sub ExportDatabaseToXMLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportDatabaseToXMLToolStripMenuItem.Click
        ' schema starts as Nothing so the Finally can tell whether OpenDatabase succeeded before
        ' closing and disposing it.
        Dim schema As IVistaDBDatabase = Nothing
        Dim oldFileName As String = SaveFileDialog2.FileName
        Dim xmlfilename As String = SaveFileDialog2.FileName
        ' The dialog always starts in AM.UOA, even when the database is read from AM.NFA.
        SaveFileDialog2.InitialDirectory = CStr(AM.UOA)
        Dim resp As System.Windows.Forms.DialogResult = SaveFileDialog2.ShowDialog()
        If resp = System.Windows.Forms.DialogResult.OK Then
            xmlfilename = SaveFileDialog2.FileName
            Try
                If My.Forms.AM.LFA = 2 Or My.Forms.AM.LFA = 3 Then
                    schema = VistaDBEngine.Connections.OpenDDA().OpenDatabase(My.Forms.AM.NFA & "\JuiceSales.vdb5", VistaDBDatabaseOpenMode.ExclusiveReadOnly, Nothing)
                Else
                    schema = VistaDBEngine.Connections.OpenDDA().OpenDatabase(CStr(AM.UOA & "\JuiceSales.vdb5"), VistaDBDatabaseOpenMode.ExclusiveReadOnly, Nothing)
                End If

                ' The transfer list is cleared, then every table name is queued, so ExportXml in
                ' mode All writes all the file's tables into the one XML file.
                schema.ClearXmlTransferList()
                For Each name As String In schema.GetTableNames()
                    schema.AddToXmlTransferList(name)
                Next

                Dim XmldataLength As Long = schema.ExportXml(xmlfilename, VistaDBXmlWriteMode.All)

                ' Both this Close and the one in Finally check IsClosed, so the success path
                ' closes once here and Finally only disposes.
                If Not schema.IsClosed Then
                    schema.Close()
                End If

                MsgBox("database exported to xml", MsgBoxStyle.OkOnly)
                Exit Sub
            Catch ex As Exception
                Utilities.LogError("Export database to XML", ex)
                MsgBox("error" + vbNewLine + ex.Message, MsgBoxStyle.OkOnly)
                Exit Sub
            Finally
                If schema IsNot Nothing Then
                    If Not schema.IsClosed Then
                        schema.Close()
                    End If
                    schema.Dispose()
                End If
            End Try
        End If
    End Sub

    Private Sub SearchControl1_BeforeShowMenu(sender As Object, e As DevExpress.XtraEditors.Controls.BeforeShowMenuEventArgs) Handles SearchControl1.BeforeShowMenu

    End Sub

    ''' <summary>
    ''' Needs an open DateEdit editor in GridView1. It writes Now as text into that editor, not
    ''' through SetRowCellValue, so the value reaches the row only when the editor posts it.
    ''' </summary>
    Private Sub DateTimeNowToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim ctl As Control = Me.ActiveControl
        CType(GridView1.ActiveEditor, DateEdit).Text = CStr(Now)
    End Sub

    ''' <summary>
    ''' Uses the same focus test as the recipe-name item and writes the current time as a short time
    ''' string into the focused cell.
    ''' </summary>
    Private Sub TimeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TimeToolStripMenuItem.Click
        Dim ctl As Control = Me.ActiveControl
        Try
            If ctl.Name = "grid" Then
                With GridView1
                    .SetRowCellValue(.FocusedRowHandle, .FocusedColumn, Now.ToShortTimeString())
                End With
            End If
        Catch ex As Exception
            Utilities.LogError("Insert value into the selected cell", ex)
            MsgBox("Unable to insert the value into the selected cell.", MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ''' <summary>
    ''' This date item needs the same DateEdit editor as DateTimeNow, but a missing or different
    ''' editor is caught, logged and reported here.
    ''' </summary>
    Private Sub DateToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim ctl As Control = Me.ActiveControl
        Try
            CType(GridView1.ActiveEditor, DateEdit).Text = Now.ToShortDateString()
        Catch ex As Exception
            Utilities.LogError("Insert date into the active editor", ex)
            MsgBox("Unable to insert the date into the active editor.", MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Reuses the printer settings last chosen in AM.PrintDialog1 rather than asking, then prints
    ''' an image of the form.
    ''' </summary>
    Private Sub PrintAsSeenOnScreenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintAsSeenOnScreenToolStripMenuItem.Click
        PrintForm1.PrinterSettings = My.Forms.AM.PrintDialog1.PrinterSettings
        PrintForm1.Print()
    End Sub

    ''' <summary>
    ''' The three export items share SaveFileDialog1 and each sets its own Filter before showing it.
    ''' Each exports what the grid's main view shows.
    ''' </summary>
    Private Sub ExportToExcelWorkbookxlsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportToExcelWorkbookxlsToolStripMenuItem.Click
        SaveFileDialog1.Filter = "Excel Workbook (*.xls)|*.xls"
        Dim resp As System.Windows.Forms.DialogResult = SaveFileDialog1.ShowDialog()
        If resp = System.Windows.Forms.DialogResult.OK Then
            grid.ExportToXls(SaveFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' The text list comes from ExportToCsv, so the .txt file holds comma-separated values with the
    ''' header line kept, unlike the CSV export further down.
    ''' </summary>
    Private Sub SaveAsTextListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsTextListToolStripMenuItem.Click
        SaveFileDialog1.Filter = "Text files (*.txt)|*.txt"
        Dim resp As System.Windows.Forms.DialogResult = SaveFileDialog1.ShowDialog()
        If resp = System.Windows.Forms.DialogResult.OK Then
            grid.ExportToCsv(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub ExportToPDFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportToPDFToolStripMenuItem.Click
        SaveFileDialog1.Filter = "PDF files (*.pdf)|*.pdf"
        Dim resp As System.Windows.Forms.DialogResult = SaveFileDialog1.ShowDialog()
        If resp = System.Windows.Forms.DialogResult.OK Then
            grid.ExportToPdf(SaveFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' The designer shown is the one ShowReportTool builds, and OnDesignPanelLoaded supplies its
    ''' data source.
    ''' </summary>
    Private Sub CustomReportDesignerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomReportDesignerToolStripMenuItem.Click
        Dim master As XtraReport = CreateSamples()

        ShowReportTool()
    End Sub

    ''' <summary>
    ''' The designer opens on a new empty XtraReport. The handler must be attached before
    ''' ShowDesigner, because it is what gives that report JlSales1 as its data source.
    ''' </summary>
    Private Sub ShowReportTool()
        Dim MainReport As XtraReport = New XtraReport()
        MainReport.DataSource = JlSales1
        MainReport.DisplayName = "Detailed Summary Report"

        Dim ReportDesignTool As ReportDesignTool = New ReportDesignTool(New XtraReport())

        AddHandler ReportDesignTool.DesignForm.DesignMdiController.DesignPanelLoaded, New DesignerLoadedEventHandler(AddressOf OnDesignPanelLoaded)
        ' Opens the Report in the design form.

        ReportDesignTool.ShowDesigner()
    End Sub

    ''' <summary>
    ''' Runs each time a report loads into a design panel. Only a report with no data source is
    ''' bound, so a report that brings its own source keeps it.
    ''' </summary>
    Private Sub OnDesignPanelLoaded(ByVal sender As Object, ByVal e As DesignerLoadedEventArgs)
        ' Get a reference to a currently opened report.
        Dim rpt As XtraReport = CType(sender, XRDesignPanel).Report

        If IsNothing(rpt.DataSource) Then
            rpt.DataSource = JlSales1
            rpt.DisplayName = "Detailed Summary Report"
            rpt.Name = "JuiceSales"
        End If
    End Sub

    Private Function CreateSamples() As XtraReport

        ' Initialize an XtraReport instance.
        Dim myReport As XtraReport = New XtraReport()

        ' Define the name and display name for this new report.
        myReport.DisplayName = "Detailed Summary Report"
        myReport.DataSource = JlSales1
        myReport.Name = "JuiceSales"

        Return myReport
    End Function

    ''' <summary>
    ''' The print job runs on PrintBW so Word's open and print calls do not block the window. A
    ''' second click while a job is still running makes RunWorkerAsync raise
    ''' InvalidOperationException.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        PrintBW.RunWorkerAsync()
    End Sub

    Private Sub PrintBW_DoWork(sender As Object, e As DoWorkEventArgs) Handles PrintBW.DoWork
        Dim dlg As PrintDialog = New PrintDialog()
        ' Word is started before the print dialog, so it is created and then quit in Finally even
        ' when the user cancels.
        Dim wordApp As NetOffice.WordApi.Application = New NetOffice.WordApi.Application()
        Dim doc As NetOffice.WordApi.Document = New NetOffice.WordApi.Document()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The dialog is shown on the window's own thread, as a dialog needs.
            If CType(Me.Invoke(New Func(Of DialogResult)(AddressOf dlg.ShowDialog)), DialogResult) = System.Windows.Forms.DialogResult.OK Then
                ' LFA 0 or 1 reads SalesList.doc from AM.UOA, and any other value reads it from
                ' AM.NFA.
                If My.Forms.AM.LFA = 0 Or My.Forms.AM.LFA = 1 Then
                    doc = wordApp.Documents.Open(AM.UOA & "\SalesList.doc")
                Else
                    doc = wordApp.Documents.Open(My.Forms.AM.NFA & "\SalesList.doc")
                End If
                wordApp.ActivePrinter = dlg.PrinterSettings.PrinterName
                ' The dialog's copy count drives the loop: with 3 copies, PrintOut runs three
                ' times.
                For i As Integer = 1 To dlg.PrinterSettings.Copies
                    doc.PrintOut()
                Next
                doc.Close()
                doc = Nothing
                Me.Cursor = Cursors.Default
            End If
            Exit Sub
        Catch ex As Exception
            MsgBox("Unable to print the sales list" + vbNewLine + ex.Message, MsgBoxStyle.OkOnly)
            Me.Cursor = Cursors.Default
            Exit Sub
        Finally
            ' Word is quit however the job ends, cancelled or failed too, which closes its document.
            wordApp.Quit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Asks first, then flattens the grid so the CSV holds plain record rows. The cleared grouping
    ''' stays on screen and is saved into the layout when the form closes.
    ''' </summary>
    Private Sub ExportSalesRecordsToCSVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportSalesRecordsToCSVToolStripMenuItem.Click
        Dim resp As System.Windows.Forms.DialogResult = MessageBox.Show("Export the sales records to a CSV file?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If resp <> System.Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        SaveFileDialog3.Title = "Export Sales Records"
        SaveFileDialog3.Filter = "CSV files (*.csv)|*.csv"
        Try
            Me.DialogResult = SaveFileDialog3.ShowDialog()
            If Me.DialogResult = System.Windows.Forms.DialogResult.OK Then
                Me.Cursor = Cursors.AppStarting
                GridView1.ClearGrouping()
                GridView1.ExpandAllGroups()
                GridView1.BestFitColumns()
                grid.ExportToCsv(SaveFileDialog3.FileName)
                ' ExportToCsv writes a column header line first, and this rewrite drops it: a
                ' header plus 120 records reads as 121 lines and is written back as 120. An empty
                ' file makes RemoveAt throw into the Catch.
                Dim lines As List(Of String) = File.ReadAllLines(SaveFileDialog3.FileName).ToList()
                lines.RemoveAt(0)
                File.WriteAllLines(SaveFileDialog3.FileName, lines.ToArray())
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Utilities.LogError("Export sales records to CSV", ex)
            MsgBox("Unable to export the sales records" + vbNewLine + ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Control.Invoke passes an exception from the delegate back to this thread, so a failed Fill
    ''' lands in this Catch. The message then shows the full exception text, stack included.
    ''' </summary>
    Private Sub NetworkUpdateDataset_DoWork(sender As Object, e As DoWorkEventArgs) Handles NetworkUpdateDataset.DoWork
        Try
            ' The table is bound to the grid, so the reload changes both on the window's thread.
            Me.Invoke(New MethodInvoker(Sub()
                                            JuiceSalesTableAdapter.Fill(JlSales1.JuiceSales)
                                            grid.RefreshDataSource()
                                            grid.Refresh()
                                        End Sub))
        Catch ex As Exception
            MsgBox("Unable to refresh the sales records" + vbNewLine + ex.ToString(), MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the wait cursor that NetworkUpdateTimer_Tick sets before starting the worker.
    ''' </summary>
    Private Sub NetworkUpdateDataset_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles NetworkUpdateDataset.RunWorkerCompleted
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' With AM.JFA at 30, ticks 1 to 29 only count. Tick 30 sets the wait cursor and, if no cell is
    ''' being edited, starts the reload and resets the count to 0. Otherwise the count stays at 30
    ''' or more, and every later tick retries.
    ''' </summary>
    Private Sub NetworkUpdateTimer_Tick(sender As Object, e As EventArgs) Handles NetworkUpdateTimer.Tick
        RefreshTicks = RefreshTicks + 1
        If RefreshTicks >= My.Forms.AM.JFA Then
            Me.Cursor = Cursors.WaitCursor
            Try
                If Not GridView1.IsEditing Then
                    ' If the worker is still busy, RunWorkerAsync throws before RefreshTicks is
                    ' reset, so the Catch logs the error, restores the cursor, and the next tick
                    ' tries again.
                    NetworkUpdateDataset.RunWorkerAsync()
                    RefreshTicks = 0
                End If
            Catch ex As Exception
                Utilities.LogError("Network update timer", ex)
                ' The cursor goes back to default here and in RunWorkerCompleted. When editing
                ' blocks the reload, the wait cursor set above stays until one of those runs.
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
End Class
