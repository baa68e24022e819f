' Edits a batch ledger and its cost table, both held in one VistaDB file and shown in two
' DevExpress grids bound to the JuiceData and JuiceCosts tables of JLDataSet. Shown picks the file
' from AM.LFA, points both table adapters at it and fills them, then restores saved grid layouts
' and applies read-only locks; FormClosing writes those layouts back to the same XML files. Edits
' stay in the DataSet until btnSave (F5) or btnSave2 (F6) pushes one table back after a license
' check. A timer counts ticks, and once the count reaches AM.JFA a BackgroundWorker marshals a
' full refill to the UI thread, which replaces unsaved edits. Other handlers copy values in from
' DataEntryForm and EnterCostScreen, export the grids, and back up, pack, repair or export the
' database file.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner
Imports LogicNP.CryptoLicensing
Imports VistaDB
Imports VistaDB.DDA

Public NotInheritable Class WarningScreenWithTextEntry

    ''' <summary>
    ''' Read once in Shown from AM.LedgersReadOnly and tested through late binding as a Boolean.
    ''' When true, Shown locks both grids, the save buttons, the buttons that open DataEntryForm and
    ''' EnterCostScreen, reporting and XML export. The preview, print and file-export handlers below
    ''' then also do nothing.
    ''' </summary>
    Public ViewOnly As Object
    ''' <summary>
    ''' Tick counter for NetworkUpdateTimer, compared with AM.JFA. NetworkUpdateTimer_Tick adds one
    ''' per tick and sets it back to 0 only when a background reload is started.
    ''' </summary>
    Public UpdateTimer As Object

#Region "Form Shown and Closing"

    ''' <summary>
    ''' Saves each grid view's layout to the two XML files under AM.UOA that Shown restores, so the
    ''' user's column arrangement carries over to the next opening. The adapters' connections are
    ''' closed after that.
    ''' </summary>
    Private Sub WarningScreenWithTextEntry_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.grid.MainView.SaveLayoutToXml(CStr(AM.UOA & "\BatchListGridView.xml"))
        Me.grid2.MainView.SaveLayoutToXml(CStr(AM.UOA & "\BatchCostGridView.xml"))
        Me.JuiceCostsTableAdapter.Connection.Close()
        Me.JuiceDataTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' F5 and F6 go through PerformClick, so the keys reach the same handlers, with the same
    ''' license check and ViewOnly test, as clicking btnSave and btnSave2.
    ''' </summary>
    Private Sub WarningScreenWithTextEntry_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then
            btnSave.PerformClick()
        End If
        If e.KeyCode = Keys.F6 Then
            btnSave2.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Character 27 is Escape. With KeyPreview on, the form sees it first and replaces it with 0
    ''' when My.Settings.SuppressEscapeKey is set.
    ''' </summary>
    Private Sub WarningScreenWithTextEntry_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If My.Settings.SuppressEscapeKey Then
            If e.KeyChar = ChrW(27) Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs when the form first appears, in a fixed order. The file is checked, the adapters are
    ''' pointed at it and filled, and the window sizing is set. Saved grid layouts are then
    ''' restored, and last the ViewOnly locks are applied on top of whatever the mode already
    ''' locked.
    ''' </summary>
    Private Sub WarningScreenWithTextEntry_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The setting is process-wide. This form's reload no longer needs it: it changes the tables
        ' and grids through Invoke.
        Control.CheckForIllegalCrossThreadCalls = False
        ' Escape, or anything else that triggers the cancel button, clicks Button5, whose handler
        ' closes the form.
        Me.CancelButton = Button5
        ' Captured only here, so a change to AM.LedgersReadOnly after the form opens has no effect
        ' on this instance.
        ViewOnly = AM.LedgersReadOnly

        ' Mode 1 uses JuiceLedger.vdb5 in the local data folder. Modes 2 and 3 use
        ' AM.NFA; mode 3 opens that file read-only. Close is followed by Return
        ' so no Fill is attempted against a missing file.
        Select Case My.Forms.AM.LFA
            Case 1
                ' A value of AM.LFA other than 1, 2 or 3 matches no case here and none in the next
                ' Select either. In that case both adapters keep their designer connection strings
                ' and no Fill runs.
                If Not My.Computer.FileSystem.FileExists(CStr(AM.UOA & "\JuiceLedger.vdb5")) Then
                    MsgBox("The database file could not be found.", MsgBoxStyle.Critical)
                    Me.Close()
                    Return
                End If
            Case 2
                If Not My.Computer.FileSystem.FileExists(My.Forms.AM.NFA & "\JuiceLedger.vdb5") Then
                    MsgBox("The network database file could not be found.", MsgBoxStyle.Critical)
                    Me.Close()
                    Return
                End If
            Case 3
                If Not My.Computer.FileSystem.FileExists(My.Forms.AM.NFA & "\JuiceLedger.vdb5") Then
                    MsgBox("The network database file could not be found.", MsgBoxStyle.Critical)
                    Me.Close()
                    Return
                End If
        End Select

        ' A Fill failure is reported but does not close the form, and the rest of Shown still
        ' runs. If the JuiceData Fill throws, JuiceCosts is never filled and its grid stays empty.
        Try
            Select Case My.Forms.AM.LFA
                Case 1
                    ' Both adapters get the same connection string. It has to be in place before
                    ' Fill, which opens the connection from it; Fill returns the number of rows it
                    ' added.
                    Me.JuiceCostsTableAdapter.Connection.ConnectionString = CStr("Data Source=" & AM.UOA & "\JuiceLedger.vdb5;Open Mode=NonexclusiveReadWrite")
                    Me.JuiceDataTableAdapter.Connection.ConnectionString = CStr("Data Source=" & AM.UOA & "\JuiceLedger.vdb5;Open Mode=NonexclusiveReadWrite")
                    Dim dataRowsLocal As Integer = Me.JuiceDataTableAdapter.Fill(Me.JLDataSet.JuiceData)
                    Dim costRowsLocal As Integer = Me.JuiceCostsTableAdapter.Fill(Me.JLDataSet.JuiceCosts)
                Case 2
                    Me.JuiceCostsTableAdapter.Connection.ConnectionString = "Data Source=" & My.Forms.AM.NFA & "\JuiceLedger.vdb5;Open Mode=NonexclusiveReadWrite"
                    Me.JuiceDataTableAdapter.Connection.ConnectionString = "Data Source=" & My.Forms.AM.NFA & "\JuiceLedger.vdb5;Open Mode=NonexclusiveReadWrite"
                    Dim dataRowsNetwork As Integer = Me.JuiceDataTableAdapter.Fill(Me.JLDataSet.JuiceData)
                    Dim costRowsNetwork As Integer = Me.JuiceCostsTableAdapter.Fill(Me.JLDataSet.JuiceCosts)
                Case 3
                    ' Both adapters open the shared file without write access, so any later Update
                    ' through them cannot succeed.
                    Me.JuiceCostsTableAdapter.Connection.ConnectionString = "Data Source=" & My.Forms.AM.NFA & "\JuiceLedger.vdb5;Open Mode=NonexclusiveReadOnly"
                    Me.JuiceDataTableAdapter.Connection.ConnectionString = "Data Source=" & My.Forms.AM.NFA & "\JuiceLedger.vdb5;Open Mode=NonexclusiveReadOnly"
                    Dim dataRowsReadOnly As Integer = Me.JuiceDataTableAdapter.Fill(Me.JLDataSet.JuiceData)
                    Dim costRowsReadOnly As Integer = Me.JuiceCostsTableAdapter.Fill(Me.JLDataSet.JuiceCosts)
                    ' Mode 3 also locks both grids and disables saving, XML export, reporting and
                    ' the copy buttons Button1 and Button8, matching the read-only connection. The
                    ' ViewOnly block further down disables Button2 and Button3 instead of Button1
                    ' and Button8, so a form in both states has all four off.
                    GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
                    GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
                    GridView1.OptionsBehavior.Editable = False
                    GridView1.OptionsBehavior.ReadOnly = True
                    GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
                    GridView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
                    GridView2.OptionsBehavior.Editable = False
                    GridView2.OptionsBehavior.ReadOnly = True
                    ExportDatabaseToXMLToolStripMenuItem.Enabled = False
                    btnSave.Enabled = False
                    btnSave2.Enabled = False
                    Button1.Enabled = False
                    Button8.Enabled = False
                    BetterSplitButtonReporting.Enabled = False
            End Select
        Catch ex As Exception
            MsgBox("Error loading data: " & ex.Message, MsgBoxStyle.Critical)
        End Try

        ' With ResizableForms the window can be resized and maximised, Resizer1 is given a 1280 by
        ' 900 minimum, and GrowOnly keeps the form from shrinking on its own. Otherwise the form
        ' sizes itself to its contents, cannot be resized or maximised, and Resizer1 is off.
        If My.Settings.ResizableForms Then
            Me.AutoSize = False
            Resizer1.MinimumSize = New Size(1280, 900)
            Resizer1.Enabled = True
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
            Me.MaximizeBox = True
            ' Utilities.ApplyDpiScaling runs only on the resizable path. AutoScaleMode is set to
            ' None first, so WinForms' own automatic scaling is off while it runs.
            If My.Settings.ScaleResizableForms Then
                Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
                Utilities.ApplyDpiScaling(Me)
            End If
        Else
            Me.AutoSize = True
            Resizer1.Enabled = False
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
            Me.MaximizeBox = False
        End If

        ' Both restores share one Try. If the first restore throws, the exception is ignored, both
        ' grids keep their designer layout, and the second restore is never attempted.
        Try
            Me.grid.MainView.RestoreLayoutFromXml(CStr(AM.UOA & "\BatchListGridView.xml"))
            Me.grid2.MainView.RestoreLayoutFromXml(CStr(AM.UOA & "\BatchCostGridView.xml"))
        Catch ex As Exception
        End Try

        ' Runs after the mode branch. In mode 3 these settings repeat what was already set; in
        ' modes 1 and 2 this is the only place the grids are locked.
        If ViewOnly Then
            GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
            GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
            GridView1.OptionsBehavior.Editable = False
            GridView1.OptionsBehavior.ReadOnly = True
            GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
            GridView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
            GridView2.OptionsBehavior.Editable = False
            GridView2.OptionsBehavior.ReadOnly = True
            ExportDatabaseToXMLToolStripMenuItem.Enabled = False
            btnSave.Enabled = False
            btnSave2.Enabled = False
            BetterSplitButtonReporting.Enabled = False
            Button3.Enabled = False
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The license is re-read from License.lic on every save, and nothing is saved without a valid
    ''' one. The Update writes only JuiceData; cost edits need btnSave2.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The license file sits under AM.UOA, and AM.LMA is passed as the third constructor
        ' argument. The Boolean from Load does not decide the outcome: Status is read afterwards,
        ' and anything but Valid ends the handler with an expired or invalid message.
        Dim license As CryptoLicense = New CryptoLicense(LicenseStorageMode.ToFile, CStr(AM.UOA & "\License.lic"), CStr(My.Forms.AM.LMA))
        Dim licenseLoaded As Boolean = license.Load()
        Dim status As LicenseStatus = license.Status
        If status <> LicenseStatus.Valid Then
            If status = LicenseStatus.Expired Then
                MsgBox("Your license has expired.", MsgBoxStyle.Critical)
                Me.Close()
            Else
                MsgBox("Your license is not valid.", MsgBoxStyle.Critical)
                Me.Close()
            End If
            ' Me.Close does not leave the handler. This Return is what keeps the Update below from
            ' running after a failed check.
            Return
        End If

        Try
            ' In view-only mode the click does nothing once the license check has passed.
            If Not ViewOnly Then
                ' Update writes every added, changed and deleted JuiceData row back through the
                ' adapter's commands. If a row's update or delete affects no database rows,
                ' ADO.NET raises the DBConcurrencyException caught below.
                Dim updatedRows As Integer = Me.JuiceDataTableAdapter.Update(Me.JLDataSet.JuiceData)
            End If
        Catch ex As DBConcurrencyException
            MsgBox("Another user has changed this data. Please reload before saving: " & ex.Message, MsgBoxStyle.Exclamation)
        Catch ex As Exception
            MsgBox("Error saving data: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSave2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave2.Click
        ' Same license check and flow as btnSave, but the Update sends only JuiceCosts changes, so
        ' ledger edits still need btnSave.
        Dim license As CryptoLicense = New CryptoLicense(LicenseStorageMode.ToFile, CStr(AM.UOA & "\License.lic"), CStr(My.Forms.AM.LMA))
        Dim licenseLoaded As Boolean = license.Load()
        Dim status As LicenseStatus = license.Status
        If status <> LicenseStatus.Valid Then
            If status = LicenseStatus.Expired Then
                MsgBox("Your license has expired.", MsgBoxStyle.Critical)
                Me.Close()
            Else
                MsgBox("Your license is not valid.", MsgBoxStyle.Critical)
                Me.Close()
            End If
            Return
        End If

        Try
            If Not ViewOnly Then
                Dim updatedRows As Integer = Me.JuiceCostsTableAdapter.Update(Me.JLDataSet.JuiceCosts)
            End If
        Catch ex As DBConcurrencyException
            MsgBox("Another user has changed this data. Please reload before saving: " & ex.Message, MsgBoxStyle.Exclamation)
        Catch ex As Exception
            MsgBox("Error saving data: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Copies the batch values currently on DataEntryForm into the focused ledger row,
        ' comparing the quantity through late binding. A quantity of 0 or below shows the message
        ' and leaves the row unchanged. The values reach the database only when the ledger is
        ' saved with btnSave or F5, and a background reload before that discards them.
        If DataEntryForm.SpinEditBatchQuantity.EditValue > 0 Then
            Try
                GridView1.SetRowCellValue(GridView1.FocusedRowHandle, colBatchQuantity, DataEntryForm.SpinEditBatchQuantity.EditValue)
                ' Total bottles is taken from the text box's Text, so the cell is given a string.
                GridView1.SetRowCellValue(GridView1.FocusedRowHandle, colTotalBottles, DataEntryForm.TextBoxTotalBottles.Text)
            Catch ex As Exception
                MsgBox("Error copying batch values: " & ex.Message, MsgBoxStyle.Critical)
            End Try
        Else
            MsgBox("No batch quantity available.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Only the total operations cost is checked for DBNull. When it has a value, all seven
        ' cost cells of the focused JuiceCosts row are overwritten with whatever the other
        ' EnterCostScreen editors hold. The row stays in memory only until btnSave2 or F6 saves it
        ' or a reload replaces it.
        If Not IsDBNull(EnterCostScreen.TextEditTotalOpsCost.EditValue) Then
            Try
                GridView2.SetRowCellValue(GridView2.FocusedRowHandle, colRawMatCost, EnterCostScreen.TextEditRawMaterialCost.EditValue)
                GridView2.SetRowCellValue(GridView2.FocusedRowHandle, colBulkProdCost, EnterCostScreen.TextEditBulkProductionCost.EditValue)
                GridView2.SetRowCellValue(GridView2.FocusedRowHandle, colFinishingOpsCost, EnterCostScreen.TextEditFinishingOpsCost.EditValue)
                GridView2.SetRowCellValue(GridView2.FocusedRowHandle, colTotalOpsCost, EnterCostScreen.TextEditTotalOpsCost.EditValue)
                GridView2.SetRowCellValue(GridView2.FocusedRowHandle, colMarkup, EnterCostScreen.SpinEditMarkup.EditValue)
                GridView2.SetRowCellValue(GridView2.FocusedRowHandle, colMarkedUpBatch, EnterCostScreen.TextEditMarkedUpBatch.EditValue)
                GridView2.SetRowCellValue(GridView2.FocusedRowHandle, colMarkedUpBottle, EnterCostScreen.TextEditMarkedUpBottle.EditValue)
            Catch ex As Exception
                Utilities.LogError("Cost copy error", ex)
                MsgBox("Error copying cost values: " & ex.Message, MsgBoxStyle.Critical)
            End Try
        Else
            MsgBox("No costs calculated.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub LedgerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerToolStripMenuItem.Click
        ' The preview, like each file export below, is skipped entirely in view-only mode.
        If Not ViewOnly Then
            grid.ShowPrintPreview()
        End If
    End Sub

    Private Sub CostsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CostsToolStripMenuItem.Click
        If Not ViewOnly Then
            grid2.ShowPrintPreview()
        End If
    End Sub

    Private Sub LedgerToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerToolStripMenuItem2.Click
        If Not ViewOnly Then
            ' SaveFileDialog1 is shared by the Excel, text and PDF exports, so each handler sets
            ' its own filter before showing it. Cancelling writes no file.
            SaveFileDialog1.Filter = "Excel Workbook (*.xls)|*.xls"
            Dim result As DialogResult = SaveFileDialog1.ShowDialog()
            If result = DialogResult.OK Then
                grid.ExportToXls(SaveFileDialog1.FileName)
            End If
        End If
    End Sub

    Private Sub CostsToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CostsToolStripMenuItem2.Click
        If Not ViewOnly Then
            ' Same as the ledger Excel export, writing grid2 instead.
            SaveFileDialog1.Filter = "Excel Workbook (*.xls)|*.xls"
            Dim result As DialogResult = SaveFileDialog1.ShowDialog()
            If result = DialogResult.OK Then
                grid2.ExportToXls(SaveFileDialog1.FileName)
            End If
        End If
    End Sub

    Private Sub LedgerToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerToolStripMenuItem3.Click
        If Not ViewOnly Then
            ' Text export of the ledger grid to the chosen path.
            SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
            Dim result As DialogResult = SaveFileDialog1.ShowDialog()
            If result = DialogResult.OK Then
                grid.ExportToText(SaveFileDialog1.FileName)
            End If
        End If
    End Sub

    Private Sub CostsToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CostsToolStripMenuItem4.Click
        If Not ViewOnly Then
            ' Text export of the costs grid, using the shared dialog with its filter reset.
            SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
            Dim result As DialogResult = SaveFileDialog1.ShowDialog()
            If result = DialogResult.OK Then
                grid2.ExportToText(SaveFileDialog1.FileName)
            End If
        End If
    End Sub

    Private Sub LedgerToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerToolStripMenuItem4.Click
        If Not ViewOnly Then
            ' PDF export of the ledger grid.
            SaveFileDialog1.Filter = "PDF Files (*.pdf)|*.pdf"
            Dim result As DialogResult = SaveFileDialog1.ShowDialog()
            If result = DialogResult.OK Then
                grid.ExportToPdf(SaveFileDialog1.FileName)
            End If
        End If
    End Sub

    Private Sub CostsToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CostsToolStripMenuItem3.Click
        If Not ViewOnly Then
            ' PDF export of the costs grid.
            SaveFileDialog1.Filter = "PDF Files (*.pdf)|*.pdf"
            Dim result As DialogResult = SaveFileDialog1.ShowDialog()
            If result = DialogResult.OK Then
                grid2.ExportToPdf(SaveFileDialog1.FileName)
            End If
        End If
    End Sub

    Private Sub grid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grid.Click
    End Sub

    Private Sub ControlNavigator1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlNavigator1.Click
    End Sub

    Private Sub BackupDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupDatabaseToolStripMenuItem.Click
        ' Nothing happens unless the user answers Yes.
        Dim objResult As MsgBoxResult = MsgBox("Are you sure that you want to Backup your database?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
        If objResult <> MsgBoxResult.Yes Then
            Return
        End If

        ' LFA 2 or 3 selects the file under AM.NFA; every other value, not only 1, uses the file
        ' under AM.UOA. The folder dialog opens on that source folder.
        If My.Forms.AM.LFA = 2 Or My.Forms.AM.LFA = 3 Then
            VistaFolderBrowserDialog1.SelectedPath = My.Forms.AM.NFA
        Else
            VistaFolderBrowserDialog1.SelectedPath = CStr(AM.UOA)
        End If

        Dim folderResult As DialogResult = VistaFolderBrowserDialog1.ShowDialog()
        If folderResult = DialogResult.OK Then
            Try
                If My.Forms.AM.LFA = 2 Or My.Forms.AM.LFA = 3 Then
                    ' The copy keeps the name JuiceLedger.vdb5 and replaces a file of that name
                    ' already in the chosen folder. Errors are logged and shown, and no message
                    ' follows a successful copy.
                    My.Computer.FileSystem.CopyFile(My.Forms.AM.NFA & "\JuiceLedger.vdb5", VistaFolderBrowserDialog1.SelectedPath & "\JuiceLedger.vdb5", True)
                Else
                    My.Computer.FileSystem.CopyFile(CStr(AM.UOA & "\JuiceLedger.vdb5"), VistaFolderBrowserDialog1.SelectedPath & "\JuiceLedger.vdb5", True)
                End If
            Catch genEx As Exception
                Utilities.LogError("Database backup error", genEx)
                MsgBox("Database backup encountered Error: " & genEx.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub PackDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PackDatabaseToolStripMenuItem.Click
        ' The notice has only an OK button, so packing follows it with no way to cancel.
        Dim objResult As MsgBoxResult = MsgBox("The database will now be packed. This may take a while.", MsgBoxStyle.Information)
        Try
            ' A DDA connection is opened just for the pack and disposed by Using. The file is
            ' picked by the same LFA rule as the backup.
            Using connection As IVistaDBDDA = VistaDBEngine.Connections.OpenDDA()
                If My.Forms.AM.LFA = 2 Or My.Forms.AM.LFA = 3 Then
                    connection.PackDatabase(My.Forms.AM.NFA & "\JuiceLedger.vdb5")
                Else
                    connection.PackDatabase(CStr(AM.UOA & "\JuiceLedger.vdb5"))
                End If
            End Using
        Catch genEx As Exception
            Utilities.LogError("Database pack error", genEx)
            MsgBox("Database pack encountered Error: " & genEx.Message, MsgBoxStyle.Critical)
            ' Returning here keeps the completion message for the success path only.
            Return
        End Try
        MsgBox("Database pack complete", MsgBoxStyle.Information)
    End Sub

    Private Sub RepairDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepairDatabaseToolStripMenuItem.Click
        Dim objResult As MsgBoxResult = MsgBox("Are you sure that you want to repair and optimize your database?" & vbNewLine & " This will significantly increase the load time for runing report with search criteria.", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
        If objResult = MsgBoxResult.Yes Then
            Try
                Using connection As IVistaDBDDA = VistaDBEngine.Connections.OpenDDA()
                    ' Saving and reporting are switched off before the repair starts, and no
                    ' handler here turns them back on. After a successful repair the form closes;
                    ' after a failed one it stays open with those buttons disabled.
                    btnSave.Enabled = False
                    btnSave2.Enabled = False
                    BetterSplitButtonReporting.Enabled = False
                    If My.Forms.AM.LFA = 2 Or My.Forms.AM.LFA = 3 Then
                        connection.RepairDatabase(My.Forms.AM.NFA & "\JuiceLedger.vdb5")
                    Else
                        connection.RepairDatabase(CStr(AM.UOA & "\JuiceLedger.vdb5"))
                    End If
                End Using
            Catch genEx As Exception
                Utilities.LogError("Database repair error", genEx)
                MsgBox("Repair and optimize your database encountered Error: " & genEx.Message, MsgBoxStyle.Critical)
                Return
            End Try
            MsgBox("Repair  & Optimize complete", MsgBoxStyle.Information)
            Me.Close()
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp("UserGuide.pdf", Me, "User Guide")
        Cursor.Clip = New Rectangle(84, 28, 138, 32)
    End Sub

    Private Sub ExportDatabaseToXMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportDatabaseToXMLToolStripMenuItem.Click
        ' The database is opened nonexclusive and read-only, so the export reads the file without
        ' taking it over from other connections.
        Dim database As IVistaDBDatabase = Nothing
        Dim previousFileName As String = SaveFileDialog2.FileName
        Dim xmlFilename As String = SaveFileDialog2.FileName
        If My.Forms.AM.LFA = 2 Or My.Forms.AM.LFA = 3 Then
            ' The dialog's FileName is preset to the database folder chosen by the same LFA rule
            ' as the backup.
            SaveFileDialog2.FileName = My.Forms.AM.NFA
        Else
            SaveFileDialog2.FileName = CStr(AM.UOA)
        End If
        Dim result As DialogResult = SaveFileDialog2.ShowDialog()
        If result = DialogResult.OK Then
            Try
                If My.Forms.AM.LFA = 2 Or My.Forms.AM.LFA = 3 Then
                    database = VistaDBEngine.Connections.OpenDDA().OpenDatabase(My.Forms.AM.NFA & "\JuiceLedger.vdb5", VistaDBDatabaseOpenMode.NonexclusiveReadOnly, Nothing)
                Else
                    database = VistaDBEngine.Connections.OpenDDA().OpenDatabase(CStr(AM.UOA & "\JuiceLedger.vdb5"), VistaDBDatabaseOpenMode.NonexclusiveReadOnly, Nothing)
                End If
                ' The transfer list is cleared and then every table name in the file is added, so
                ' the export covers all tables whatever an earlier list held.
                database.ClearXmlTransferList()
                For Each tableName As String In database.GetTableNames()
                    database.AddToXmlTransferList(tableName)
                Next
                Dim export As Long = database.ExportXml(SaveFileDialog2.FileName, VistaDBXmlWriteMode.All)
                ' Close is tried here and again in Finally, and the IsClosed test keeps the second
                ' call from repeating it. Finally runs after the Return and after an error as
                ' well, so the database is closed and disposed on every path once it has been
                ' opened.
                If Not database.IsClosed Then
                    database.Close()
                End If
                MsgBox("DB Export Complete", MsgBoxStyle.Information)
                Return
            Catch genEx As Exception
                Utilities.LogError("DB Export Error", genEx)
                MsgBox("Database Export encountered Error: " & genEx.Message, MsgBoxStyle.Critical)
                Return
            Finally
                If database IsNot Nothing Then
                    If Not database.IsClosed Then
                        database.Close()
                    End If
                    database.Dispose()
                End If
            End Try
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Like the save buttons, this handler returns after a failed license check. If DataEntryForm
    ''' is already open, this form hides and activates it instead of opening a second modal
    ''' instance.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim license As CryptoLicense = New CryptoLicense(LicenseStorageMode.ToFile, CStr(AM.UOA & "\License.lic"), CStr(My.Forms.AM.LMA))
        Dim licenseLoaded As Boolean = license.Load()
        Dim status As LicenseStatus = license.Status
        If status <> LicenseStatus.Valid Then
            If status = LicenseStatus.Expired Then
                MsgBox("Your license has expired.", MsgBoxStyle.Critical)
                Me.Close()
            Else
                MsgBox("Your license is not valid.", MsgBoxStyle.Critical)
                Me.Close()
            End If
            Return
        End If

        ' Without AM.PermissionShowScreens only the message is shown, and this form stays visible.
        If My.Forms.AM.PermissionShowScreens Then
            If DataEntryForm.Visible Then
                Me.Hide()
                DataEntryForm.Activate()
                Return
            End If
            ' This form hides before the modal dialog, and nothing here shows it again when
            ' DataEntryForm closes. The dialog is owned by AM rather than by the hidden form.
            Me.Hide()
            Dim result As DialogResult = DataEntryForm.ShowDialog(My.Forms.AM)
            Return
        End If
        MsgBox("You do not possess permissions to use this account feature. Please contact your God", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same license check and early return as the save buttons.
        Dim license As CryptoLicense = New CryptoLicense(LicenseStorageMode.ToFile, CStr(AM.UOA & "\License.lic"), CStr(My.Forms.AM.LMA))
        Dim licenseLoaded As Boolean = license.Load()
        Dim status As LicenseStatus = license.Status
        If status <> LicenseStatus.Valid Then
            If status = LicenseStatus.Expired Then
                MsgBox("Your license has expired.", MsgBoxStyle.Critical)
                Me.Close()
            Else
                MsgBox("Your license is not valid.", MsgBoxStyle.Critical)
                Me.Close()
            End If
            Return
        End If

        ' Works like Button2, but for EnterCostScreen, the screen that Button8 later copies costs
        ' from.
        If My.Forms.AM.PermissionShowScreens Then
            If EnterCostScreen.Visible Then
                Me.Hide()
                EnterCostScreen.Activate()
                Return
            End If
            Me.Hide()
            Dim result As DialogResult = EnterCostScreen.ShowDialog(My.Forms.AM)
            Return
        End If
        MsgBox("You do not possess permissions to use this account feature. Please contact your God", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub TodaysDateToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TodaysDateToolStripMenuItem.Click
        ' If no control is active, reading its Name throws, and the Catch shows the message.
        Dim workControl As Control = Me.ActiveControl
        Dim datString As String
        Dim datWork As Date = DateTime.Now

        ' ToShortDateString formats by the current culture, so the cell receives a string, not a
        ' Date.
        datString = datWork.ToShortDateString()

        Try
            ' The value goes into whichever column has focus in the focused row. For grid the name
            ' is matched by a case-sensitive String.Compare.
            If String.Compare(workControl.Name, "grid", False) = 0 Then
                GridView1.SetFocusedRowCellValue(GridView1.FocusedColumn, datString)
            End If
            If workControl.Name Is "grid2" Then
                GridView2.SetFocusedRowCellValue(GridView2.FocusedColumn, datString)
            End If
        Catch ex As Exception
            Utilities.LogError("preventer", ex)
            MsgBox("Could not insert the date.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the recipe name shown in the main window's txtRecName into the focused cell of the
    ''' focused grid.
    ''' </summary>
    Private Sub RecipeNamefromMainWindowToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecipeNamefromMainWindowToolStripMenuItem.Click
        ' Uses the same active-control test as the date item, so the recipe name lands in whatever
        ' column has focus.
        Dim workControl As Control = Me.ActiveControl

        Try
            If String.Compare(workControl.Name, "grid", False) = 0 Then
                GridView1.SetFocusedRowCellValue(GridView1.FocusedColumn, My.Forms.AM.txtRecName.Text)
            End If
            If workControl.Name Is "grid2" Then
                GridView2.SetFocusedRowCellValue(GridView2.FocusedColumn, My.Forms.AM.txtRecName.Text)
            End If
        Catch ex As Exception
            Utilities.LogError("Error Message 7700a", ex)
            MsgBox("Could not insert the recipe name.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub CurrentTimeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentTimeToolStripMenuItem.Click
        Dim workControl As Control = Me.ActiveControl

        Try
            If String.Compare(workControl.Name, "grid", False) = 0 Then
                ' The current time, formatted as a short time string in the current culture.
                GridView1.SetFocusedRowCellValue(GridView1.FocusedColumn, DateTime.Now.ToShortTimeString())
            End If
            If workControl.Name Is "grid2" Then
                GridView2.SetFocusedRowCellValue(GridView2.FocusedColumn, DateTime.Now.ToShortTimeString())
            End If
        Catch ex As Exception
            Utilities.LogError("Error Message 7702", ex)
            MsgBox("Could not insert the time.", MsgBoxStyle.Exclamation)
        End Try
    End Sub
#End Region


#Region "Report Buttons"

    Private Sub CustomReportDesignerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomReportDesignerToolStripMenuItem.Click
        ' A bound report is built first, then the designer opens; the designer's own report gets
        ' its data source from rt_DesignerLoaded.
        Dim report As XtraReport = CreateBatchReport()
        ReportCustomDesign()
    End Sub

    Private Sub ReportCustomDesign()
        Dim report As XtraReport = New XtraReport()
        report.DataSource = Me.JLDataSet
        report.Name = "BatchReport"
        ' The designer is given its own new blank XtraReport. The handler is attached before
        ' ShowRibbonDesignerDialog, which shows the designer modally, so the first load is already
        ' seen by rt_DesignerLoaded.
        Dim rt As ReportDesignTool = New ReportDesignTool(New XtraReport())
        AddHandler rt.DesignRibbonForm.DesignMdiController.DesignerLoaded, AddressOf rt_DesignerLoaded
        rt.ShowRibbonDesignerDialog()
    End Sub

    Private Sub rt_DesignerLoaded(sender As Object, e As DesignerLoadedEventArgs)
        ' The sender is the design panel. A report that already has a DataSource, for example one
        ' opened from a file with its own binding, is left as it is.
        Dim report As XtraReport = CType(sender, XRDesignPanel).Report
        If IsNothing(report.DataSource) Then
            report.DataSource = Me.JLDataSet
            report.Name = "BatchReport"
            report.DisplayName = "Batch Report"
        End If
    End Sub

    Private Function CreateBatchReport() As XtraReport
        ' Binds the whole JLDataSet. No DataMember is set here, so both JuiceData and JuiceCosts
        ' stay reachable from the report.
        Dim report As XtraReport = New XtraReport()
        report.Name = "BatchReport"
        report.DataSource = Me.JLDataSet
        report.DisplayName = "Batch Report"
        Return report
    End Function

#End Region


#Region "Export Buttons"
    Private Sub ExportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportToolStripMenuItem.Click
        ' The chosen .html file is written by ExportToText. Its first line is then removed by
        ' reading the whole file back and rewriting it. An export that leaves the file empty makes
        ' RemoveAt(0) throw, and the Catch reports that.
        Dim resultVBoxExport As DialogResult = MessageBox.Show("Do you want to export the current Batch List to .html tables file.", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If resultVBoxExport <> DialogResult.Yes Then
            Return
        End If

        SaveFileDialog3.Title = "Export Batches"
        SaveFileDialog3.Filter = "Web Page (HTML)|*.html"
        Try
            Me.DialogResult = SaveFileDialog3.ShowDialog()
            If Me.DialogResult = DialogResult.OK Then
                Me.Cursor = Cursors.WaitCursor
                ' Groups are expanded, columns best-fitted and the data refreshed before the
                ' export, so the exported text is based on fully expanded groups.
                GridView1.ExpandAllGroups()
                GridView1.BestFitColumns()
                GridView1.RefreshData()
                grid.ExportToText(SaveFileDialog3.FileName)
                Dim lines As List(Of String) = File.ReadAllLines(SaveFileDialog3.FileName).ToList()
                lines.RemoveAt(0)
                File.WriteAllLines(SaveFileDialog3.FileName, lines.ToArray())
                ' The cursor is reset on both the success and the error path. No completion
                ' message is shown here, unlike the costs export below.
                Me.Cursor = Cursors.Default
            End If
        Catch genEx As Exception
            Me.Cursor = Cursors.Default
            Utilities.LogError("Export error", genEx)
            MsgBox("Export encountered Error: " & genEx.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ExportBatchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportBatchToolStripMenuItem.Click
        ' Same steps as the export above, but on grid2 and GridView2, with a completion message at
        ' the end.
        Dim resultVBoxExport As DialogResult = MessageBox.Show("Do you want to export the current Batch List to .html tables file.", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If resultVBoxExport <> DialogResult.Yes Then
            Return
        End If

        SaveFileDialog3.Title = "Export Batches"
        SaveFileDialog3.Filter = "Web Page (HTML)|*.html"
        Try
            Me.DialogResult = SaveFileDialog3.ShowDialog()
            If Me.DialogResult = DialogResult.OK Then
                Me.Cursor = Cursors.WaitCursor
                GridView2.ExpandAllGroups()
                GridView2.BestFitColumns()
                GridView2.RefreshData()
                grid2.ExportToText(SaveFileDialog3.FileName)
                Dim lines As List(Of String) = File.ReadAllLines(SaveFileDialog3.FileName).ToList()
                lines.RemoveAt(0)
                File.WriteAllLines(SaveFileDialog3.FileName, lines.ToArray())
                Me.Cursor = Cursors.Default
                MsgBox("Export complete", MsgBoxStyle.Information)
            End If
        Catch genEx As Exception
            Me.Cursor = Cursors.Default
            Utilities.LogError("Export error", genEx)
            MsgBox("Export encountered Error: " & genEx.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

#End Region


#Region "Printing Buttons"
    Private Sub PrintAsSeenOnScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAsSeenOnScreenToolStripMenuItem.Click
        ' Prints through PrintForm1 using the printer settings of AM.PrintDocument1, so the
        ' printer chosen there is used here. Skipped in view-only mode.
        If Not ViewOnly Then
            PrintForm1.PrinterSettings = My.Forms.AM.PrintDocument1.PrinterSettings
            PrintForm1.Print()
        End If
    End Sub

    Private Sub SaveAsTextListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsTextListToolStripMenuItem.Click
    End Sub

    Private Sub ExportToPDFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToPDFToolStripMenuItem.Click
    End Sub

    Private Sub ExportToExcelWorkbookxlsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToExcelWorkbookxlsToolStripMenuItem.Click
        Try
            Dim result As DialogResult = SaveFileDialog1.ShowDialog()
        Catch genEx As Exception
            Utilities.LogError("Excel export error", genEx)
            MsgBox("Excel export encountered Error: " & genEx.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

#End Region

#Region "Network help functions"

    ''' <summary>
    ''' Runs every 2000 ms (the timer's Interval). For example, with AM.JFA =
    ''' 5, a reload starts about every 10 seconds. The counter resets only when a reload actually
    ''' starts, so while GridView1 is being edited it keeps climbing, and the reload fires on the
    ''' first tick after editing ends.
    ''' </summary>
    Private Sub NetworkUpdateTimer_Tick(sender As Object, e As EventArgs) Handles NetworkUpdateTimer.Tick
        ' UpdateTimer is an Object, so the addition and the comparison with AM.JFA are late-bound.
        UpdateTimer = UpdateTimer + 1
        If UpdateTimer >= My.Forms.AM.JFA Then
            ' The AppStarting cursor is set on every tick at or past the threshold, even while
            ' GridView1 is editing. It returns to default only in BkgndWorkCompleted or the Catch,
            ' so during a long edit it stays on.
            Me.Cursor = Cursors.AppStarting
            Try
                If Not GridView1.IsEditing Then
                    ' RunWorkerAsync throws InvalidOperationException while the previous reload is
                    ' still running. The Catch then logs it, resets the cursor and leaves the
                    ' counter unchanged, so the next tick tries again.
                    NetworkUpdateDataset.RunWorkerAsync()
                    UpdateTimer = 0
                End If
            Catch ex As Exception
                Utilities.LogError("Error Message 7702 timer internal error", ex)
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs on the BackgroundWorker thread. Both adapters have ClearBeforeFill = True, so each Fill
    ''' empties its table before reloading it, and any edits not yet saved with F5/F6 are dropped.
    ''' The tables are bound to grid and grid2, so the Fills and the grid calls run on the UI thread
    ''' through Invoke, which passes any exception back here to the Catch.
    ''' </summary>
    Private Sub BkgndNetworkUpdateData(sender As Object, e As DoWorkEventArgs) Handles NetworkUpdateDataset.DoWork
        ' Invoke blocks the worker thread until the UI thread has run the delegate. The worker
        ' therefore stays busy, which is what the timer's RunWorkerAsync check sees, for the whole
        ' refill.
        Try
            Me.Invoke(New MethodInvoker(Sub()
                                            Dim dataRows As Integer = Me.JuiceDataTableAdapter.Fill(Me.JLDataSet.JuiceData)
                                            Dim costRows As Integer = Me.JuiceCostsTableAdapter.Fill(Me.JLDataSet.JuiceCosts)
                                            ' RefreshDataSource makes each grid re-read its bound
                                            ' table after the Fill, and Refresh repaints it.
                                            grid.RefreshDataSource()
                                            grid2.RefreshDataSource()
                                            grid.Refresh()
                                            grid2.Refresh()
                                        End Sub))
        Catch ex As Exception
            ' The message shows the full exception text with its stack trace and is raised on the
            ' worker thread. Because the exception is caught here, RunWorkerCompleted still runs
            ' and resets the cursor.
            MsgBox("Error Message in 'Server latest data download': " & ex.ToString(), MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BkgndWorkCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles NetworkUpdateDataset.RunWorkerCompleted
        ' Raised on the UI thread that started the worker, this ends the AppStarting cursor set by
        ' NetworkUpdateTimer_Tick.
        Me.Cursor = Cursors.Default
    End Sub

#End Region

End Class
