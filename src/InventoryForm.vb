' Lets the user view, edit, import, export, back up and compact the ingredients inventory table in
' a DevExpress grid, and saves it to a database file chosen by settings held on the main window
' AM. Load picks the local file in AM.UOA or the shared file in AM.NFA from AM.UseNetworkDatabase
' and AM.LFA, then fills InvDBDataset1 through IngredientsInventoryTableAdapter1. In the read-only
' mode it locks the grid and the menus. Edits stay in the dataset until cmdOK or a CSV import
' calls Update; cmdOK then refills AM's own copy of the table so the main window shows the saved
' rows. The first four table rows are base ingredients, which several handlers protect either by
' position or by name. A timer and a background worker refill the table on the window's thread
' every AM.JFA ticks, while packing and backup run on threads of their own.
Imports System.IO
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

''' <summary>
''' Every setting this window reads or writes lives on the AM form reached through My.Forms: the
''' database mode, the folders, the refresh interval and the checkbox options. Changes made here are
''' therefore visible to the main window without being passed back.
''' </summary>
Public NotInheritable Class InventoryForm

    ''' <summary>
    ''' Set by GridView2_MouseUp to the column under the last mouse release that landed on a data
    ''' cell. Releases anywhere else leave the previous value in place.
    ''' </summary>
    Public HitColumn As Object
    ''' <summary>
    ''' Row handle from the same hit test as HitColumn. It is a grid row handle, not a position in
    ''' the data table.
    ''' </summary>
    Public HitRowHandle As Object
    ''' <summary>
    ''' PackInventory holds this lock for its whole run, so packs started from the menu in quick
    ''' succession run one after another rather than together.
    ''' </summary>
    Private packLock As Object = New Object
    ''' <summary>
    ''' Tick count for NetworkUpdateTimer_Tick. It is declared as Object, so it starts as Nothing
    ''' and is incremented and compared through late binding.
    ''' </summary>
    Public NetworkUpdateCounter As Object

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim bh As Integer = Me.IngredientsInventoryTableAdapter1.Fill(Me.InvDBDataset1.IngredientsInventory)
    End Sub

    ''' <summary>
    ''' Adds a row through the grid's new-item row, and GridView2_InitNewRow then fills in its
    ''' defaults. This handler runs from the menu and also from the Insert key in InvGrid_KeyUp.
    ''' </summary>
    Private Sub AddNewFlavorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddNewFlavorToolStripMenuItem.Click
        Try
            GridView2.AddNewRow()
        Catch ex As Exception
            ' Errors are logged through Utilities.LogError with a short caption and then shown to
            ' the user, as in the handlers below.
            Utilities.LogError("Error", ex)
            Dim errorResult As MsgBoxResult = MsgBox("An error occurred: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected ingredients but keeps the base ingredients. With more than one cell
    ''' selected, every selected row handle is checked against 0 to 3, and the rows are deleted
    ''' without a prompt. With a single cell selected, the focused value and column are checked by
    ''' name, and ConfirmDeleteRows asks first. This handler runs from the menu and from the Delete
    ''' key.
    ''' </summary>
    Private Sub DeleteAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteAllToolStripMenuItem.Click
        Dim cells() As GridCell = GridView2.GetSelectedCells()
        Try
            ' A SelectedRowsCount of 0 means there is nothing to delete; the ElseIf below covers
            ' every other count.
            If GridView2.SelectedRowsCount = 0 Then
                Dim noneResult As MsgBoxResult = MsgBox("No ingredient is selected.", MsgBoxStyle.Exclamation, Application.ProductName)
            ElseIf GridView2.SelectedRowsCount >= 1 Then
                Dim selectedCells() As GridCell = GridView2.GetSelectedCells()
                Dim selectedRows() As Integer = GridView2.GetSelectedRows()
                If selectedCells.Length > 1 Then
                    'The user is deleting several items at once; make sure none of them is a base ingredient.
                    For Each rowHandle As Integer In selectedRows
                        ' Row handles 0 to 3 are the first four rows the grid shows, so this check
                        ' follows the grid's current order. The first match exits, so nothing in
                        ' the selection is deleted. Example: selecting rows 2 and 7 stops at
                        ' handle 2, and neither row is removed.
                        If rowHandle = 0 Or rowHandle = 1 Or rowHandle = 2 Or rowHandle = 3 Then
                            Dim multiResult As MsgBoxResult = MsgBox("Base ingredients cannot be removed. Please change your selection.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                    Next
                    GridView2.DeleteSelectedRows()
                Else
                    ' Refuses when the focused cell holds a base ingredient name or sits in the ID
                    ' column. Only the focused cell is examined, so the result depends on which
                    ' cell of the row has focus.
                    If CStr(GridView2.FocusedValue) = "PG" Or CStr(GridView2.FocusedValue) = "VG" Or CStr(GridView2.FocusedValue) = "Distilled Water" Or CStr(GridView2.FocusedValue) = "Nicotine" Or CStr(GridView2.FocusedValue) = "(Not Applicable)" Or GridView2.FocusedColumn.Caption = "ID" Then
                        Dim inUseResult As MsgBoxResult = MsgBox("This ingredient cannot be removed.", MsgBoxStyle.Exclamation, Application.ProductName)
                        Exit Sub
                    End If
                    ' On Yes, ConfirmDeleteRows deletes every selected row; with one cell
                    ' selected, that is the focused row.
                    ConfirmDeleteRows(GridView2, Application.ProductName)
                End If
            End If
        Catch ex As Exception
            Utilities.LogError("Error Deleting", ex)
            Dim errorResult As MsgBoxResult = MsgBox("An error occurred: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the grid to a CSV file that ImportCSV can read back. Filtering and sorting are
    ''' cleared first, so every row goes out in table order. The user is asked beforehand because
    ''' those view settings are lost.
    ''' </summary>
    Private Sub ExportToCSVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportToCSVToolStripMenuItem.Click
        Dim answer As DialogResult = MessageBox.Show("All sorting and filtering will be cleared before exporting. Continue?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Only Yes continues; No, or closing the box, returns without exporting.
        Select Case answer
            Case DialogResult.Yes
            Case Else
                Exit Sub
        End Select

        SaveFileDialog1.Title = "Export to CSV"
        SaveFileDialog1.Filter = "Comma Separated Value files|*.csv|All files|*.*"
        Try
            Me.DialogResult = SaveFileDialog1.ShowDialog()
            If Me.DialogResult = DialogResult.OK Then
                Me.Cursor = Cursors.WaitCursor
                GridView2.ClearColumnsFilter()
                GridView2.ClearSorting()
                GridView2.SelectAll()
                ' ExportToCsv writes the rows as the grid currently shows them, which is why the
                ' filter and sort are cleared just before.
                InvGrid.ExportToCsv(SaveFileDialog1.FileName)
                GridView2.FocusedColumn = GridView2.Columns(0)
                GridView2.FocusedRowHandle = 0
                ' The whole file is read back and written again without its first line, so the
                ' file holds only data lines. ImportCSV treats every line, the first one included,
                ' as an ingredient. If the export is empty, RemoveAt throws and the Catch reports
                ' the error.
                Dim lines As New List(Of String)(File.ReadAllLines(SaveFileDialog1.FileName))
                lines.RemoveAt(0)
                File.WriteAllLines(SaveFileDialog1.FileName, lines.ToArray())
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            ' The cursor is reset in both Catch and Finally, so an error during the export does
            ' not leave the wait cursor showing.
            Me.Cursor = Cursors.Default
            Utilities.LogError("Error Before/While Export", ex)
            Dim errorResult As MsgBoxResult = MsgBox("An error occurred while exporting: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The Cancel button, and the form's CancelButton: it discards the edit in progress on the
    ''' current row and closes the window. Other changes in the dataset are not written, because
    ''' only cmdOK_Click and the import call Update.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        GridView2.CancelUpdateCurrentRow()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing is written unless every checked row has a name, both amounts and a Deactivated
    ''' value. The first failure shows a message and stops. After saving, the main window's
    ''' dataset is reloaded from the file chosen by the database mode, so it shows what was saved.
    ''' </summary>
    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        For iX As Integer = 0 To GridView2.RowCount - 1
            If CStr(GridView2.GetRowCellValue(iX, "IngredientName")) = "" Then
                Dim nameResult As MsgBoxResult = MsgBox("Ingredient names cannot be empty.", MsgBoxStyle.Exclamation, Application.ProductName)
                Exit Sub
            End If
            ' Amounts are compared as text, so a value of 0 becomes "0" and passes; only an empty
            ' string fails.
            If CStr(GridView2.GetRowCellValue(iX, "AmountAvailable")) = "" Then
                Dim amountResult As MsgBoxResult = MsgBox("Available amounts cannot be empty.", MsgBoxStyle.Exclamation, Application.ProductName)
                Exit Sub
            End If
            If CStr(GridView2.GetRowCellValue(iX, "NotifyAmount")) = "" Then
                Dim notifyResult As MsgBoxResult = MsgBox("Notify amounts cannot be empty.", MsgBoxStyle.Exclamation, Application.ProductName)
                Exit Sub
            End If
            If GridView2.GetRowCellValue(iX, "Deactivated") Is DBNull.Value Then
                Dim deactivatedResult As MsgBoxResult = MsgBox("Please complete the Deactivated column.", MsgBoxStyle.Exclamation, Application.ProductName)
                Exit Sub
            End If
            ' Price is optional. DBNull passes and a number passes, while blank text is turned
            ' into DBNull before saving. Example: 4.50 passes, an empty string becomes DBNull, and
            ' abc stops the save.
            If Not IsDBNull(GridView2.GetRowCellValue(iX, "Price")) Then
                If Not IsNumeric(GridView2.GetRowCellValue(iX, "Price")) Then
                    If GridView2.GetRowCellValue(iX, "Price") = "" Then
                        GridView2.SetRowCellValue(iX, "Price", DBNull.Value)
                    Else
                        Dim priceResult As MsgBoxResult = MsgBox("Prices must be numbers.", MsgBoxStyle.Exclamation, Application.ProductName)
                        Exit Sub
                    End If
                End If
            End If
        Next
        Try
            ' LFA - 1 equal to 2 is the read-only shared mode, where nothing is written; every
            ' other mode calls Update.
            If (My.Forms.AM.LFA - 1) <> 2 Then
                ' Update sends the dataset's added, changed and deleted rows to the file the
                ' adapter's connection points at, which is the one InventoryForm_Load chose.
                Dim updated As Integer = IngredientsInventoryTableAdapter1.Update(InvDBDataset1.IngredientsInventory)
                ' The connection is closed right after the write. FormClosing closes it again,
                ' which does nothing on a connection that is already closed.
                IngredientsInventoryTableAdapter1.Connection.Close()
            End If
        Catch ex As Exception
            Utilities.LogError("Primary Commit Error", ex)
            Dim commitResult As MsgBoxResult = MsgBox("An error occurred while saving: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
            ' Me.Close only asks the window to close and does not leave the method, so the reload
            ' below still runs after a failed save.
            Me.Close()
        End Try
        Try
            ' AM's adapter is a separate object with its own connection. It is closed first so
            ' that its connection string can be replaced and the table refilled from the chosen
            ' file.
            My.Forms.AM.IngredientsInventoryTableAdapter1.Connection.Close()
            ' Each mode points the main adapter at its own file before Fill. Mode 0 uses the
            ' local AM.UOA copy, 1 the shared copy in AM.NFA, and 2 the shared copy
            ' opened read-only.
            Select Case (My.Forms.AM.LFA - 1)
                Case 0
                    My.Forms.AM.IngredientsInventoryTableAdapter1.Connection.ConnectionString = CStr("Data Source=" & AM.UOA & "\InvDB.vdb5")
                    Dim localRows As Integer = My.Forms.AM.IngredientsInventoryTableAdapter1.Fill(My.Forms.AM.InvDBDataset1.IngredientsInventory)
                Case 1
                    My.Forms.AM.IngredientsInventoryTableAdapter1.Connection.ConnectionString = "Data Source=" & My.Forms.AM.NFA & "\InvDB.vdb5"
                    Dim sharedRows As Integer = My.Forms.AM.IngredientsInventoryTableAdapter1.Fill(My.Forms.AM.InvDBDataset1.IngredientsInventory)
                Case 2
                    ' The read-only mode adds Open Mode=NonexclusiveReadOnly, so AM opens the
                    ' shared file for reading only while others can still open it.
                    My.Forms.AM.IngredientsInventoryTableAdapter1.Connection.ConnectionString = "Data Source=" & My.Forms.AM.NFA & "\InvDB.vdb5;Open Mode=NonexclusiveReadOnly"
                    Dim readOnlyRows As Integer = My.Forms.AM.IngredientsInventoryTableAdapter1.Fill(My.Forms.AM.InvDBDataset1.IngredientsInventory)
            End Select
            ' The two checkbox values reach AM only here, so closing with Cancel keeps AM's
            ' earlier values.
            My.Forms.AM.NotifyLowInventory = chkNotify.Checked
            My.Forms.AM.WarnOnExpiration = chkExpired.Checked
            Me.Close()
        Catch ex As Exception
            Utilities.LogError("Secondary Commit Error", ex)
            Dim reloadResult As MsgBoxResult = MsgBox("An error occurred while reloading: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks that the needed file exists and closes the window if it does not. It then points the
    ''' adapter at the mode's file, fills the table, starts the refresh timer, and applies AM's
    ''' options to the checkboxes, the layout and the window sizing.
    ''' </summary>
    Private Sub InventoryForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The notice shows only while AM.HighResolutionWarningShown is False, and showing it sets
        ' the flag, so it is not repeated. Example: a 2560-pixel-wide primary screen triggers it,
        ' while a 1920-pixel one does not.
        If Not My.Forms.AM.HighResolutionWarningShown Then
            If Screen.PrimaryScreen.Bounds.Width > 2048 Then
                Dim resolutionResult As MsgBoxResult = MsgBox("Your screen resolution is very high. Some windows may not display correctly.", MsgBoxStyle.Information, Application.ProductName)
                My.Forms.AM.HighResolutionWarningShown = True
            End If
        End If
        SplitButton1.ContextMenuStrip = ActionsStrip

        ' This window counts the database modes from 0 (AM.LFA - 1): 0 local, 1 shared, 2 shared
        ' read-only. Modes 1 and 2 need the shared file. Mode 0, and use without a network
        ' database, need the local one.
        If My.Forms.AM.UseNetworkDatabase Then
            If (My.Forms.AM.LFA - 1) = 1 Or (My.Forms.AM.LFA - 1) = 2 Then
                If Not My.Computer.FileSystem.FileExists(My.Forms.AM.NFA & "\InvDB.vdb5") Then
                    Dim sharedMissing As MsgBoxResult = MsgBox("The shared ingredients inventory file could not be found.", MsgBoxStyle.Exclamation, Application.ProductName)
                    ' Me.Close is followed by Exit Sub, so the rest of Load is skipped: no fill,
                    ' no timer start and no option setup happen for a missing file.
                    Me.Close()
                    Exit Sub
                End If
            ElseIf Not My.Computer.FileSystem.FileExists(CStr(AM.UOA & "\InvDB.vdb5")) Then
                Dim localMissing As MsgBoxResult = MsgBox("The ingredients inventory file could not be found.", MsgBoxStyle.Exclamation, Application.ProductName)
                Me.Close()
                Exit Sub
            End If
        ElseIf Not My.Computer.FileSystem.FileExists(CStr(AM.UOA & "\InvDB.vdb5")) Then
            Dim fileMissing As MsgBoxResult = MsgBox("The ingredients inventory file could not be found.", MsgBoxStyle.Exclamation, Application.ProductName)
            Me.Close()
            Exit Sub
        End If
        ' Uses the same mode switch that cmdOK_Click uses for AM's adapter, here applied to this
        ' window's own adapter. A value of LFA - 1 outside 0 to 2 matches no case, which leaves
        ' the connection as the constructor had it.
        Try
            If My.Forms.AM.UseNetworkDatabase Then
                Select Case (My.Forms.AM.LFA - 1)
                    Case 0
                        IngredientsInventoryTableAdapter1.Connection.ConnectionString = CStr("Data Source=" & AM.UOA & "\InvDB.vdb5")
                        Dim localRows As Integer = IngredientsInventoryTableAdapter1.Fill(InvDBDataset1.IngredientsInventory)
                    Case 1
                        IngredientsInventoryTableAdapter1.Connection.ConnectionString = "Data Source=" & My.Forms.AM.NFA & "\InvDB.vdb5"
                        Dim sharedRows As Integer = IngredientsInventoryTableAdapter1.Fill(InvDBDataset1.IngredientsInventory)
                    Case 2
                        IngredientsInventoryTableAdapter1.Connection.ConnectionString = "Data Source=" & My.Forms.AM.NFA & "\InvDB.vdb5;Open Mode=NonexclusiveReadOnly"
                        Dim readOnlyRows As Integer = IngredientsInventoryTableAdapter1.Fill(InvDBDataset1.IngredientsInventory)
                        ' In read-only mode the grid refuses adds, deletes and edits, and the menu
                        ' commands that would change or pack the file are disabled. Backup stays
                        ' enabled because it only copies the local file.
                        GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False
                        GridView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False
                        GridView2.OptionsBehavior.Editable = False
                        GridView2.OptionsBehavior.ReadOnly = True
                        AddNewFlavorToolStripMenuItem.Enabled = False
                        DeleteAllToolStripMenuItem.Enabled = False
                        ImportCSVFileToolStripMenuItem.Enabled = False
                        PackInventoryFileToolStripMenuItem.Enabled = False
                        CutToolStripMenuItem.Enabled = False
                        PasteToolStripMenuItem.Enabled = False
                End Select
            Else
                ' Without a network database the local file in AM.UOA is used, whatever LFA holds.
                IngredientsInventoryTableAdapter1.Connection.ConnectionString = CStr("Data Source=" & AM.UOA & "\InvDB.vdb5")
                Dim rows As Integer = IngredientsInventoryTableAdapter1.Fill(InvDBDataset1.IngredientsInventory)
            End If
        Catch ex As Exception
            Utilities.LogError("Data Initialization Error", ex)
            Dim loadResult As MsgBoxResult = MsgBox("An error occurred while loading the inventory: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
            Me.Close()
        End Try
        ' Starts the periodic reload handled by NetworkUpdateTimer_Tick. It runs in every mode,
        ' the local one included.
        NetworkUpdateTimer.Start()
        ' The checkboxes start from AM's settings, and cmdOK_Click writes them back.
        If My.Forms.AM.NotifyLowInventory Then
            chkNotify.Checked = True
        Else
            chkNotify.Checked = False
        End If
        If My.Forms.AM.WarnOnExpiration Then
            chkExpired.Checked = True
        Else
            chkExpired.Checked = False
        End If
        ' Restores the layout that InventoryForm_FormClosing saved to InventoryLayout.xml. It also
        ' ticks the menu item so its toggle starts in step with the setting.
        If My.Forms.AM.ReuseInventoryLayout Then
            ReusePreviousLayoutOnLoadToolStripMenuItem.Checked = True
            InvGrid.MainView.RestoreLayoutFromXml(CStr(AM.UOA & "\InventoryLayout.xml"))
        End If
        ' AM.WMA chooses between two window styles. One is a resizable, maximizable window with
        ' Resizer1 active and DPI scaling applied; the other is a fixed dialog that sizes itself
        ' to its content.
        If My.Forms.AM.WMA Then
            Me.AutoSize = False
            Me.AutoSizeMode = AutoSizeMode.GrowOnly
            Me.FormBorderStyle = FormBorderStyle.Sizable
            Me.MaximizeBox = True
            Resizer1.MinimumSize = New Size(45, 41)
            Resizer1.Enabled = True
            Utilities.ApplyDpiScaling(Me)
        Else
            Me.AutoSize = True
            Resizer1.Enabled = False
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.AutoSizeMode = AutoSizeMode.GrowAndShrink
            Me.MaximizeBox = False
        End If
        ' Esc clicks Button1, which discards the current row edit and closes the window.
        Me.AcceptButton = btnOK
        Me.CancelButton = Button1
    End Sub

    ''' <summary>
    ''' Opens the DevExpress print preview for the grid, from which the user prints. Errors are
    ''' logged and shown.
    ''' </summary>
    Private Sub PrintInventoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintInventoryToolStripMenuItem.Click
        Try
            InvGrid.ShowPrintPreview()
        Catch ex As Exception
            Utilities.LogError("Error Printing", ex)
            Dim printResult As MsgBoxResult = MsgBox("An error occurred while printing: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
        End Try
    End Sub

    ''' <summary>
    ''' Decides, cell by cell, whether the grid may open an editor; setting e.Cancel keeps the cell
    ''' read-only. Three independent rules below can each cancel.
    ''' </summary>
    Private Sub GridView2_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles GridView2.ShowingEditor
        ' Cells whose value is a base ingredient name cannot be edited in any column. DBNull and
        ' Nothing values skip this name check.
        If Not IsDBNull(GridView2.FocusedValue) Then
            If GridView2.FocusedValue <> Nothing Then
                Select Case CStr(GridView2.FocusedValue)
                    Case "PG"
                        e.Cancel = True
                    Case "VG"
                        e.Cancel = True
                    Case "Nicotine"
                        e.Cancel = True
                    Case "Water"
                        e.Cancel = True
                    Case "(Not Applicable)"
                        e.Cancel = True
                End Select
            End If
        End If
        ' The three percent columns of the first four table rows are locked. GetDataSourceRowIndex
        ' gives the row's place in the data table, so sorting the grid does not change which rows
        ' are locked. Example: with table row 2 sorted to the top, its handle is 0 but its data
        ' source index is 2, so editing is cancelled.
        If Trim(GridView2.FocusedColumn.FieldName) = "VGPct" Or Trim(GridView2.FocusedColumn.FieldName) = "PGPct" Or Trim(GridView2.FocusedColumn.FieldName) = "Percent" Then
            If GridView2.GetDataSourceRowIndex(GridView2.FocusedRowHandle) = 0 Then
                e.Cancel = True
            End If
            If GridView2.GetDataSourceRowIndex(GridView2.FocusedRowHandle) = 1 Then
                e.Cancel = True
            End If
            If GridView2.GetDataSourceRowIndex(GridView2.FocusedRowHandle) = 2 Then
                e.Cancel = True
            End If
            If GridView2.GetDataSourceRowIndex(GridView2.FocusedRowHandle) = 3 Then
                e.Cancel = True
            End If
        End If
        ' LastUsedOn is never edited by hand. New rows get Never from GridView2_InitNewRow, and
        ' imports fill it from the CSV.
        If Trim(GridView2.FocusedColumn.FieldName) = "LastUsedOn" Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Saves the layout before the connection is closed. A layout failure only warns the user, and
    ''' a failure to close the connection is ignored, so neither one stops the window from closing.
    ''' </summary>
    Private Sub InventoryForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            If My.Forms.AM.ReuseInventoryLayout Then
                InvGrid.MainView.SaveLayoutToXml(CStr(AM.UOA & "\InventoryLayout.xml"))
            End If
        Catch ex As Exception
            Dim layoutResult As MsgBoxResult = MsgBox("The grid layout could not be saved: " & ex.Message, MsgBoxStyle.Exclamation, Application.ProductName)
        End Try
        Try
            IngredientsInventoryTableAdapter1.Connection.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the disclaimer topic through Utilities.ShowHelp, with this window as its owner.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp("Disclaimer", Me, "Opening the disclaimer...")
        Cursor.Clip = New Rectangle(340, 323, 24, 70)
    End Sub

    ''' <summary>
    ''' LastUsedOn is set for the row being initialized. The other defaults are set only when the
    ''' focused row is the new-item row: 0 available, 0 notify, PGPct 100, Percent 0, VGPct blank
    ''' and not Deactivated. Those defaults pass the amount, notify and Deactivated checks in
    ''' cmdOK_Click, leaving only the name for the user to fill in.
    ''' </summary>
    Private Sub GridView2_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles GridView2.InitNewRow
        GridView2.SetRowCellValue(e.RowHandle, GridView2.Columns.ColumnByFieldName("LastUsedOn"), "Never")
        If GridView2.IsNewItemRow(GridView2.FocusedRowHandle) Then
            GridView2.SetFocusedRowCellValue("VGPct", "")
            GridView2.SetFocusedRowCellValue("AmountAvailable", "0")
            GridView2.SetFocusedRowCellValue("NotifyAmount", "0")
            GridView2.SetFocusedRowCellValue("PGPct", "100")
            GridView2.SetFocusedRowCellValue("Percent", "0")
            GridView2.SetFocusedRowCellValue("Deactivated", False)
        End If
    End Sub

    ''' <summary>
    ''' Each time an editor closes on the new-item row, sorting by header click is switched off for
    ''' the view.
    ''' </summary>
    Private Sub GridView2_HiddenEditor(sender As Object, e As EventArgs) Handles GridView2.HiddenEditor
        If GridView2.IsNewItemRow(GridView2.FocusedRowHandle) Then
            GridView2.OptionsCustomization.AllowSort = False
        End If
    End Sub

    ''' <summary>
    ''' Asks for a folder and hands it to StartBackup on a new thread, so the copy runs away from
    ''' the window's thread. The thread is created before the dialog opens but is only started on
    ''' OK; Cancel leaves it unstarted.
    ''' </summary>
    Private Sub BackupInventoryFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupInventoryFileToolStripMenuItem.Click
        Dim backupThread As New Thread(AddressOf StartBackup)
        Try
            Dim TakingBackup As DialogResult = VistaFolderBrowserDialog1.ShowDialog()
            Select Case TakingBackup
                Case DialogResult.OK
                    backupThread.Start(VistaFolderBrowserDialog1.SelectedPath)
                    Me.Cursor = Cursors.AppStarting
                Case Else
                    'Oops, they didn't want to back stuff up!
            End Select
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Utilities.LogError("Error Backing Up", ex)
            Dim backupResult As MsgBoxResult = MsgBox("An error occurred while backing up: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
        End Try
    End Sub

    ''' <summary>
    ''' This always copies the local AM.UOA file, whatever the database mode is, to "InvDB
    ''' Backup.vdb5" in the chosen folder, replacing a backup already there.
    ''' </summary>
    Public Sub BackupInventory(BackupPath As String)
        Try
            Me.Cursor = Cursors.AppStarting
            My.Computer.FileSystem.CopyFile(CStr(AM.UOA & "\InvDB.vdb5"), BackupPath & "\InvDB Backup.vdb5", True)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Utilities.LogError("Error Backing Up", ex)
            Dim backupResult As MsgBoxResult = MsgBox("An error occurred while backing up: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
            ' After a failed copy the method returns before the completion message, so the user
            ' sees only the error.
            Exit Sub
        End Try
        Me.Cursor = Cursors.Default
        Dim dr As MsgBoxResult = MsgBox("The backup is complete.", MsgBoxStyle.Information, Application.ProductName)
    End Sub

    ''' <summary>
    ''' Delete and Insert run the same menu handlers, with the same checks, as the menu items do. In
    ''' read-only mode those items are disabled and PerformClick does nothing, so the keys do
    ''' nothing either.
    ''' </summary>
    Private Sub InvGrid_KeyUp(sender As Object, e As KeyEventArgs) Handles InvGrid.KeyUp
        If e.KeyCode = Keys.Delete Then
            DeleteAllToolStripMenuItem.PerformClick()
        End If
        If e.KeyCode = Keys.Insert Then
            AddNewFlavorToolStripMenuItem.PerformClick()
        End If
    End Sub

    Private Sub InvGrid_DoubleClick(sender As Object, e As EventArgs) Handles InvGrid.DoubleClick
    End Sub

    ''' <summary>
    ''' Grays the percent cells of the first four table rows, which are the same cells
    ''' GridView2_ShowingEditor locks. Like ShowingEditor, it uses the data source index; the
    ''' new-item row keeps its normal color.
    ''' </summary>
    Private Sub GridView2_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles GridView2.RowCellStyle
        If CType(sender, GridView).GetDataSourceRowIndex(e.RowHandle) < 4 Then
            If e.Column.FieldName = "VGPct" Or e.Column.FieldName = "PGPct" Or e.Column.FieldName = "Percent" Then
                Dim skinColors As DevExpress.Skins.SkinColors = DevExpress.Skins.CommonSkins.GetSkin(DevExpress.LookAndFeel.UserLookAndFeel.Default).Colors
                If Not GridView2.IsNewItemRow(e.RowHandle) Then
                    e.Appearance.BackColor = Color.LightGray
                End If
            End If
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem.Click
        GridView2.SelectAll()
    End Sub

    ''' <summary>
    ''' Cut works only when the grid itself is the active control. The focused cell's text goes to
    ''' the clipboard and the cell is then blanked. Base ingredient names are refused by the focused
    ''' value, as in the delete handler.
    ''' </summary>
    Private Sub CutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem.Click
        Dim BB As Control = Me.ActiveControl
        Try
            If BB.Name = "InvGrid" Then
                If CStr(GridView2.FocusedValue) = "PG" Or CStr(GridView2.FocusedValue) = "VG" Or CStr(GridView2.FocusedValue) = "Nicotine" Or CStr(GridView2.FocusedValue) = "(Not Applicable)" Then
                    Dim cannotEdit As MsgBoxResult = MsgBox("This ingredient cannot be edited.", MsgBoxStyle.Exclamation, Application.ProductName)
                    Exit Sub
                End If
                With GridView2
                    My.Computer.Clipboard.SetText(CStr(.GetRowCellValue(.FocusedRowHandle, .FocusedColumn)))
                    .SetRowCellValue(.FocusedRowHandle, .FocusedColumn, "")
                End With
            End If
        Catch ex As Exception
            Utilities.LogError("Clipboard Error", ex)
            Dim clipboardResult As MsgBoxResult = MsgBox("The clipboard operation could not be completed.", MsgBoxStyle.Critical, Application.ProductName)
        End Try
    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' Paste writes the clipboard text into the focused cell when the grid is the active control.
    ''' Base names are refused as in Cut. The percent columns of rows 0 to 3 are refused by row
    ''' handle, which means by visible position rather than by table index as in ShowingEditor.
    ''' </summary>
    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        Dim BB As Control = Me.ActiveControl
        Try
            If BB.Name = "InvGrid" Then
                If BB.Name = "InvGrid" Then
                    If CStr(GridView2.FocusedValue) = "PG" Or CStr(GridView2.FocusedValue) = "VG" Or CStr(GridView2.FocusedValue) = "Nicotine" Or CStr(GridView2.FocusedValue) = "(Not Applicable)" Then
                        Dim cannotEdit As MsgBoxResult = MsgBox("This value cannot be changed.", MsgBoxStyle.Exclamation, Application.ProductName)
                        Exit Sub
                    End If
                    If Trim(GridView2.FocusedColumn.FieldName) = "VGPct" Or Trim(GridView2.FocusedColumn.FieldName) = "PGPct" Or Trim(GridView2.FocusedColumn.FieldName) = "Percent" Then
                        If GridView2.FocusedRowHandle = 0 Then
                            Dim firstRow As MsgBoxResult = MsgBox("This value cannot be changed.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                        If GridView2.FocusedRowHandle = 1 Then
                            Dim secondRow As MsgBoxResult = MsgBox("This value cannot be changed.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                        If GridView2.FocusedRowHandle = 2 Then
                            Dim thirdRow As MsgBoxResult = MsgBox("This value cannot be changed.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                        If GridView2.FocusedRowHandle = 3 Then
                            Dim fourthRow As MsgBoxResult = MsgBox("This value cannot be changed.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                    Else
                        With GridView2
                            .SetRowCellValue(.FocusedRowHandle, .FocusedColumn, My.Computer.Clipboard.GetText())
                        End With
                    End If
                End If
            End If
        Catch ex As Exception
            Utilities.LogError("Clipboard Error", ex)
            Dim clipboardResult As MsgBoxResult = MsgBox("The clipboard operation could not be completed.", MsgBoxStyle.Critical, Application.ProductName)
        End Try
    End Sub

    ''' <summary>
    ''' Packing runs on a new thread so the window keeps handling input. PackInventory puts
    ''' overlapping requests in line through packLock.
    ''' </summary>
    Private Sub PackInventoryFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PackInventoryFileToolStripMenuItem.Click
        Call New Thread(AddressOf PackInventory).Start()
    End Sub

    ''' <summary>
    ''' This compacts the database file for the current mode; modes 1 and 2 both pack the shared
    ''' file in AM.NFA.
    ''' </summary>
    Public Sub PackInventory()
        ' A second pack started while one is running waits here until the first finishes, then
        ' packs the file again.
        SyncLock packLock
            Try
                Me.Cursor = Cursors.WaitCursor
                ' Opens a VistaDB direct data access handle, which Using disposes, and packs by
                ' file path rather than through this window's adapter.
                Using cn As VistaDB.DDA.IVistaDBDDA = VistaDB.DDA.VistaDBEngine.Connections.OpenDDA()
                    If My.Forms.AM.UseNetworkDatabase Then
                        Select Case (My.Forms.AM.LFA - 1)
                            Case 0
                                cn.PackDatabase(CStr(AM.UOA & "\InvDB.vdb5"))
                            Case 1
                                cn.PackDatabase(My.Forms.AM.NFA & "\InvDB.vdb5")
                            Case 2
                                cn.PackDatabase(My.Forms.AM.NFA & "\InvDB.vdb5")
                        End Select
                    Else
                        ' Without a network database the local file is packed, matching the file
                        ' that Load uses.
                        cn.PackDatabase(CStr(AM.UOA & "\InvDB.vdb5"))
                    End If
                End Using
            Catch ex As Exception
                Utilities.LogError("Error Packing", ex)
                Dim packResult As MsgBoxResult = MsgBox("An error occurred while packing the inventory file: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
                Me.Cursor = Cursors.Default
                Exit Sub
            End Try
            Me.Cursor = Cursors.Default
            Dim dr As MsgBoxResult = MsgBox("The inventory file was packed successfully.", MsgBoxStyle.Information, Application.ProductName)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Reads a comma-separated file into InputTable, one row per line, giving each row a new IID
    ''' above the highest in the current table. SQL_String chooses the layout: 0 means 12 fields per
    ''' line, 2 means 15, and any other value reads nothing. On a failure a message is shown and the
    ''' method returns, keeping the rows already added, which the caller still merges.
    ''' </summary>
    Public Sub ImportCSV(SQL_String As Integer, File_IN As String, InputTable As DataTable)
        Select Case SQL_String
            Case 0
                Dim MH As Integer = 0
                Dim i As Integer = 0
                ' TextFieldParser handles quoted fields, so a comma inside quotes stays in one
                ' field.
                Using CSVInput As New FileIO.TextFieldParser(File_IN)
                    Try
                        CSVInput.TextFieldType = FileIO.FieldType.Delimited
                        CSVInput.SetDelimiters(New String() {","})
                        ' IDs continue from the largest IID in the dataset. Example: with IIDs 1
                        ' to 40 present, MH is 40, the first imported line gets 41 and the next
                        ' gets 42.
                        For Each row As DataRow In InvDBDataset1.IngredientsInventory.Rows
                            If row("IID") > MH Then
                                MH = CInt(row("IID"))
                            End If
                        Next
                        i = MH
                    Catch ex As Exception
                        Utilities.LogError("Error Reading Inventory", ex)
                        Dim readResult As MsgBoxResult = MsgBox("An error occurred: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
                        Exit Sub
                    End Try
                    ' One pass per line of data; TextFieldParser skips blank lines by default.
                    While Not CSVInput.EndOfData
                        Try
                            'Parse the next line into an array
                            i = i + 1
                            Dim CurrentLine() As String = CSVInput.ReadFields()
                            ' A blank first field, the ingredient name, stops the import at that
                            ' line.
                            If CurrentLine(0) = "" Then
                                Dim emptyResult As MsgBoxResult = MsgBox("The CSV file could not be read.", MsgBoxStyle.Critical, Application.ProductName)
                                Exit Sub
                            End If
                            ' Fields are positional. Field 0 becomes IngredientName, 1
                            ' Manufacturer, 2 VGPct, 3 PGPct, and so on in the column order
                            ' InputTable was built with; IID is supplied separately. Blank
                            ' fields 1 to 4 are passed as Nothing, which the row stores as
                            ' DBNull, and a blank field 7, LastUsedOn, gets "Never" as a new
                            ' row does.
                            If CurrentLine(1) = "" Then CurrentLine(1) = Nothing
                            If CurrentLine(2) = "" Then CurrentLine(2) = Nothing
                            If CurrentLine(3) = "" Then CurrentLine(3) = Nothing
                            If CurrentLine(4) = "" Then CurrentLine(4) = Nothing
                            If Trim(CurrentLine(7)) = "" Then CurrentLine(7) = "Never"
                            'Remember, the first entry in the array should be column 0.
                            Dim addedRow As DataRow = InputTable.Rows.Add(New Object() {i, CurrentLine(0), CurrentLine(1), CurrentLine(2), CurrentLine(3), CurrentLine(4), CurrentLine(5), CurrentLine(6), CurrentLine(7), CurrentLine(8), CurrentLine(9), CurrentLine(10), CurrentLine(11)})
                        Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                            Utilities.LogError("Malformed CSV Line", ex)
                            Dim malformedResult As MsgBoxResult = MsgBox("The CSV file could not be imported: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
                            Exit Sub
                        Catch ex As Exception
                            Utilities.LogError("Error Importing CSV", ex)
                            Dim importResult As MsgBoxResult = MsgBox("An error occurred while importing the CSV file: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
                            Exit Sub
                        End Try
                    End While
                End Using
            ' The newer layout is handled the same way as case 0. After Location and Vendor,
            ' fields 11 to 14 fill PurchaseDate, Price, Expiration and Notes.
            Case 2
                Dim MH As Integer = 0
                Dim i As Integer = 0
                Using CSVInput As New FileIO.TextFieldParser(File_IN)
                    Try
                        CSVInput.TextFieldType = FileIO.FieldType.Delimited
                        CSVInput.SetDelimiters(New String() {","})
                        For Each row As DataRow In InvDBDataset1.IngredientsInventory.Rows
                            If row("IID") > MH Then
                                MH = CInt(row("IID"))
                            End If
                        Next
                        i = MH
                    Catch ex As Exception
                        Utilities.LogError("Error Reading Inventory", ex)
                        Dim readResult As MsgBoxResult = MsgBox("An error occurred: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
                        Exit Sub
                    End Try
                    While Not CSVInput.EndOfData
                        Try
                            'Parse the next line into an array
                            i = i + 1
                            Dim CurrentLine() As String = CSVInput.ReadFields()
                            If CurrentLine(0) = "" Then
                                Dim emptyResult As MsgBoxResult = MsgBox("The CSV file could not be read.", MsgBoxStyle.Critical, Application.ProductName)
                                Exit Sub
                            End If
                            If CurrentLine(1) = "" Then CurrentLine(1) = Nothing
                            If CurrentLine(2) = "" Then CurrentLine(2) = Nothing
                            If CurrentLine(3) = "" Then CurrentLine(3) = Nothing
                            If CurrentLine(4) = "" Then CurrentLine(4) = Nothing
                            If Trim(CurrentLine(7)) = "" Then CurrentLine(7) = "Never"
                            'Remember, the first entry in the array should be column 0.
                            Dim addedRow As DataRow = InputTable.Rows.Add(New Object() {i, CurrentLine(0), CurrentLine(1), CurrentLine(2), CurrentLine(3), CurrentLine(4), CurrentLine(5), CurrentLine(6), CurrentLine(7), CurrentLine(8), CurrentLine(9), CurrentLine(10), CurrentLine(11), CurrentLine(12), CurrentLine(13), CurrentLine(14)})
                        Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                            Utilities.LogError("Malformed CSV Line", ex)
                            Dim malformedResult As MsgBoxResult = MsgBox("The CSV file is not in the expected format: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
                            Exit Sub
                        Catch ex As Exception
                            Utilities.LogError("Error Importing CSV", ex)
                            Dim importResult As MsgBoxResult = MsgBox("An error occurred while importing the CSV file (new format): " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
                            Exit Sub
                        End Try
                    End While
                End Using
        End Select
    End Sub

    ''' <summary>
    ''' Keeps the record count label equal to the number of data rows the grid shows, after adds,
    ''' deletes, filters and refills.
    ''' </summary>
    Private Sub GridView2_RowCountChanged(sender As Object, e As EventArgs) Handles GridView2.RowCountChanged
        lblTotRecs.Text = CStr(GridView2.DataRowCount)
    End Sub

    ''' <summary>
    ''' The import dialog picks a layout. The file is parsed by ImportCSV into a fresh table shaped
    ''' for that layout and merged into the dataset. Base ingredient rows are then folded into the
    ''' first four table rows, the grid is validated, and the dataset is saved.
    ''' </summary>
    Private Sub ImportCSVFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportCSVFileToolStripMenuItem.Click
        ' Continues only when the object returned by ImportDialog.ShowDialog has the Text &OK.
        If ImportDialog.ShowDialog(Me).Text = "&OK" Then
            ' fmtJG2 selects the 12-field layout that ImportCSV reads with 0; fmtJG3 below selects
            ' the 15-field one.
            If fmtJG2.Checked Then
                Dim sFile As String = String.Empty
                Select Case OpenFileDialog1.ShowDialog()
                    Case DialogResult.OK
                        sFile = OpenFileDialog1.FileName
                        ' Only the extension is checked: a .vdb5 database is refused, and any
                        ' other file is handed to the parser.
                        If Path.GetExtension(OpenFileDialog1.FileName) = ".vdb5" Then
                            Dim wrongFile As MsgBoxResult = MsgBox("The selected file is a database file and cannot be imported.", MsgBoxStyle.Critical, Application.ProductName)
                            Exit Sub
                        End If
                    Case DialogResult.Cancel
                        Exit Sub
                End Select
                Try
                    Me.Cursor = Cursors.WaitCursor
                    GridView2.ClearColumnsFilter()
                    GridView2.ClearSorting()
                    ' The column order here must match the field order ImportCSV assumes, because
                    ' it adds rows by position. IID is the primary key, so Merge can match rows by
                    ' ID.
                    Dim NewDataTable As New DataTable
                    Dim CSVColumn_ID As DataColumn = NewDataTable.Columns.Add("IID", Type.GetType("System.Int32"))
                    NewDataTable.PrimaryKey = New DataColumn() {NewDataTable.Columns("IID")}
                    Dim CSVColumn_Name As DataColumn = NewDataTable.Columns.Add("IngredientName", Type.GetType("System.String"))
                    Dim CSVColumn_Manufacturer As DataColumn = NewDataTable.Columns.Add("Manufacturer", Type.GetType("System.String"))
                    Dim CSVColumn_VG As DataColumn = NewDataTable.Columns.Add("VGPct", Type.GetType("System.Decimal"))
                    NewDataTable.Columns("VGPct").AllowDBNull = True
                    Dim CSVColumn_PG As DataColumn = NewDataTable.Columns.Add("PGPct", Type.GetType("System.Decimal"))
                    NewDataTable.Columns("PGPct").AllowDBNull = True
                    Dim CSVColumn_Percent As DataColumn = NewDataTable.Columns.Add("Percent", Type.GetType("System.Decimal"))
                    NewDataTable.Columns("Percent").AllowDBNull = True
                    Dim CSVColumn_Amount As DataColumn = NewDataTable.Columns.Add("AmountAvailable", Type.GetType("System.Decimal"))
                    Dim CSVColumn_Notify As DataColumn = NewDataTable.Columns.Add("NotifyAmount", Type.GetType("System.Decimal"))
                    Dim CSVColumn_LastUsed As DataColumn = NewDataTable.Columns.Add("LastUsedOn", Type.GetType("System.String"))
                    Dim CSVColumn_Disused As DataColumn = NewDataTable.Columns.Add("Deactivated", Type.GetType("System.Boolean"))
                    Dim CSVColumn_Location As DataColumn = NewDataTable.Columns.Add("Location", Type.GetType("System.String"))
                    Dim CSVColumn_Vendor As DataColumn = NewDataTable.Columns.Add("Vendor", Type.GetType("System.String"))
                    Dim CSVColumn_Notes As DataColumn = NewDataTable.Columns.Add("Notes", Type.GetType("System.String"))
                    Me.ImportCSV(0, sFile, NewDataTable)
                    Dim firstImported As Integer = InvDBDataset1.IngredientsInventory.Count
                    ' firstImported, taken before Merge, is where the imported rows start. Merge
                    ' adds rows whose IIDs are not yet in the table, and ImportCSV gave every row
                    ' an IID above the current highest, so all of them are appended after the
                    ' existing rows.
                    InvDBDataset1.IngredientsInventory.Merge(NewDataTable, False, MissingSchemaAction.Add)
                    Dim baseFound As Boolean = False
                    ' Imported rows named Nicotine, PG, VG or Water, in any case, are not kept
                    ' as new rows. Their AmountAvailable is copied onto table rows 0, 1, 2 and
                    ' 3 respectively, and the imported row is deleted. This relies on the base
                    ' ingredients sitting at those four positions in that order. The first four
                    ' imported rows, where an export puts them, are checked last to first, so
                    ' a delete moves only rows already checked; once one matched, every
                    ' imported row is checked below.
                    For pass As Integer = Math.Min(3, NewDataTable.Rows.Count - 1) To 0 Step -1
                        ' Example: a table of 40 rows and 10 imported ones, so the passes read
                        ' rows 43 down to 40. If row 41 is VG, its amount goes to row 2 and the
                        ' row is removed; row 40 is checked next and is not moved by that removal.
                        ' With 2 imported rows the passes are 1 and 0; with none, the start is -1
                        ' and the loop does not run.
                        Dim rowIndex As Integer = firstImported + pass
                        Dim importedName As Object = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("IngredientName")
                        Dim removeRow As Boolean = False
                        If UCase(CStr(importedName)) = "NICOTINE" Then
                            InvDBDataset1.Tables("IngredientsInventory").Rows(0)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                            removeRow = True
                            baseFound = True
                        End If
                        If UCase(CStr(importedName)) = "PG" Then
                            InvDBDataset1.Tables("IngredientsInventory").Rows(1)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                            removeRow = True
                            baseFound = True
                        End If
                        If UCase(CStr(importedName)) = "VG" Then
                            InvDBDataset1.Tables("IngredientsInventory").Rows(2)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                            removeRow = True
                            baseFound = True
                        End If
                        If UCase(CStr(importedName)) = "WATER" Then
                            InvDBDataset1.Tables("IngredientsInventory").Rows(3)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                            removeRow = True
                            baseFound = True
                        End If
                        If removeRow Then
                            ' Merged rows are in the Added state, and Delete on such a row removes
                            ' it from Rows at once. That is why the later rows shift up.
                            InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex).Delete()
                        End If
                        removeRow = False
                    Next
                    If baseFound Then
                        ' matchIndex counts the imported rows deleted so far: each delete moves the
                        ' later rows up one place.
                        Dim matchIndex As Integer = 0
                        ' The For loop's end is read once, after the first loop's deletes. Each
                        ' delete in this loop shifts the rows after it, and j - matchIndex keeps
                        ' pointing at the next unchecked row. Example: rows 40 to 47 remain; if
                        ' row 44 is Water it is removed and matchIndex becomes 1. Then j = 45
                        ' reads index 44, the former row 45, and j = 47 reads index 46, the last
                        ' row.
                        For j As Integer = firstImported To InvDBDataset1.IngredientsInventory.Count - 1
                            Dim rowIndex As Integer = j
                            If matchIndex = 0 Then
                                rowIndex = j
                            Else
                                rowIndex = j - matchIndex
                            End If
                            Dim importedName As Object = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("IngredientName")
                            Dim removeRow As Boolean = False
                            If UCase(CStr(importedName)) = "NICOTINE" Then
                                InvDBDataset1.Tables("IngredientsInventory").Rows(0)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                                removeRow = True
                            End If
                            If UCase(CStr(importedName)) = "PG" Then
                                InvDBDataset1.Tables("IngredientsInventory").Rows(1)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                                removeRow = True
                            End If
                            If UCase(CStr(importedName)) = "VG" Then
                                InvDBDataset1.Tables("IngredientsInventory").Rows(2)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                                removeRow = True
                            End If
                            If UCase(CStr(importedName)) = "WATER" Then
                                InvDBDataset1.Tables("IngredientsInventory").Rows(3)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                                removeRow = True
                            End If
                            If removeRow Then
                                InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex).Delete()
                                matchIndex = matchIndex + 1
                            End If
                            removeRow = False
                        Next
                    End If
                    ' The same checks as cmdOK_Click, without Price, now over every grid row
                    ' including the imported ones. A failure returns before Update, leaving the
                    ' merged rows in the dataset unsaved until the user saves with OK.
                    For k As Integer = 0 To GridView2.RowCount - 1
                        If CStr(GridView2.GetRowCellValue(k, "IngredientName")) = "" Then
                            Dim nameResult As MsgBoxResult = MsgBox("Ingredient names cannot be empty.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                        If CStr(GridView2.GetRowCellValue(k, "AmountAvailable")) = "" Then
                            Dim amountResult As MsgBoxResult = MsgBox("Available amounts cannot be empty.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                        If CStr(GridView2.GetRowCellValue(k, "NotifyAmount")) = "" Then
                            Dim notifyResult As MsgBoxResult = MsgBox("Notify amounts cannot be empty.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                        If GridView2.GetRowCellValue(k, "Deactivated") Is DBNull.Value Then
                            Dim deactivatedResult As MsgBoxResult = MsgBox("Please complete the Deactivated column.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                    Next
                    Try
                        Me.Cursor = Cursors.WaitCursor
                        ' Writes the merged rows, the base amounts copied onto rows 0 to 3, and
                        ' any edits made earlier in this session.
                        Dim updated As Integer = IngredientsInventoryTableAdapter1.Update(InvDBDataset1.IngredientsInventory)
                    Catch ex As Exception
                        Me.Cursor = Cursors.Default
                        Utilities.LogError("Primary Commit Error", ex)
                        Dim commitResult As MsgBoxResult = MsgBox("An error occurred while saving: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
                    Finally
                        Me.Cursor = Cursors.Default
                    End Try
                    Dim SendInDialog As DialogResult = MessageBox.Show("The import is complete.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    Utilities.LogError("Error Importing Old Format", ex)
                    Dim importResult As MsgBoxResult = MsgBox("An error occurred while importing: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
                    Exit Sub
                End Try
            End If
            ' The second layout follows the same steps as above, with ImportCSV mode 2 and a table
            ' that adds PurchaseDate, Price and Expiration. Price is a String column here, while
            ' the amounts are Decimal.
            If fmtJG3.Checked Then
                Dim sFile As String = String.Empty
                Select Case OpenFileDialog1.ShowDialog()
                    Case DialogResult.OK
                        sFile = OpenFileDialog1.FileName
                        If Path.GetExtension(OpenFileDialog1.FileName) = ".vdb5" Then
                            Dim wrongFile As MsgBoxResult = MsgBox("The selected file is a database file and cannot be imported.", MsgBoxStyle.Critical, Application.ProductName)
                            Exit Sub
                        End If
                    Case DialogResult.Cancel
                        Exit Sub
                End Select
                Try
                    Me.Cursor = Cursors.WaitCursor
                    GridView2.ClearColumnsFilter()
                    GridView2.ClearSorting()
                    Dim NewDataTable As New DataTable
                    Dim CSVColumn_ID As DataColumn = NewDataTable.Columns.Add("IID", Type.GetType("System.Int32"))
                    NewDataTable.PrimaryKey = New DataColumn() {NewDataTable.Columns("IID")}
                    Dim CSVColumn_Name As DataColumn = NewDataTable.Columns.Add("IngredientName", Type.GetType("System.String"))
                    Dim CSVColumn_Manufacturer As DataColumn = NewDataTable.Columns.Add("Manufacturer", Type.GetType("System.String"))
                    Dim CSVColumn_VG As DataColumn = NewDataTable.Columns.Add("VGPct", Type.GetType("System.Decimal"))
                    NewDataTable.Columns("VGPct").AllowDBNull = True
                    Dim CSVColumn_PG As DataColumn = NewDataTable.Columns.Add("PGPct", Type.GetType("System.Decimal"))
                    NewDataTable.Columns("PGPct").AllowDBNull = True
                    Dim CSVColumn_Percent As DataColumn = NewDataTable.Columns.Add("Percent", Type.GetType("System.Decimal"))
                    NewDataTable.Columns("Percent").AllowDBNull = True
                    Dim CSVColumn_Amount As DataColumn = NewDataTable.Columns.Add("AmountAvailable", Type.GetType("System.Decimal"))
                    Dim CSVColumn_Notify As DataColumn = NewDataTable.Columns.Add("NotifyAmount", Type.GetType("System.Decimal"))
                    Dim CSVColumn_LastUsed As DataColumn = NewDataTable.Columns.Add("LastUsedOn", Type.GetType("System.String"))
                    Dim CSVColumn_Disused As DataColumn = NewDataTable.Columns.Add("Deactivated", Type.GetType("System.Boolean"))
                    Dim CSVColumn_Location As DataColumn = NewDataTable.Columns.Add("Location", Type.GetType("System.String"))
                    Dim CSVColumn_Vendor As DataColumn = NewDataTable.Columns.Add("Vendor", Type.GetType("System.String"))
                    Dim CSVColumn_BoughtDate As DataColumn = NewDataTable.Columns.Add("PurchaseDate", Type.GetType("System.String"))
                    Dim CSVColumn_Price As DataColumn = NewDataTable.Columns.Add("Price", Type.GetType("System.String"))
                    Dim CSVColumn_Expiration As DataColumn = NewDataTable.Columns.Add("Expiration", Type.GetType("System.String"))
                    Dim CSVColumn_Notes As DataColumn = NewDataTable.Columns.Add("Notes", Type.GetType("System.String"))
                    Me.ImportCSV(2, sFile, NewDataTable)
                    Dim firstImported As Integer = InvDBDataset1.IngredientsInventory.Count
                    InvDBDataset1.IngredientsInventory.Merge(NewDataTable, False, MissingSchemaAction.Add)
                    Dim baseFound As Boolean = False
                    ' Base ingredient rows are folded into rows 0 to 3 exactly as in the 12-field
                    ' branch, first over the first four imported rows, then over all of them.
                    For pass As Integer = Math.Min(3, NewDataTable.Rows.Count - 1) To 0 Step -1
                        Dim rowIndex As Integer = firstImported + pass
                        Dim importedName As Object = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("IngredientName")
                        Dim removeRow As Boolean = False
                        If UCase(CStr(importedName)) = "NICOTINE" Then
                            InvDBDataset1.Tables("IngredientsInventory").Rows(0)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                            removeRow = True
                            baseFound = True
                        End If
                        If UCase(CStr(importedName)) = "PG" Then
                            InvDBDataset1.Tables("IngredientsInventory").Rows(1)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                            removeRow = True
                            baseFound = True
                        End If
                        If UCase(CStr(importedName)) = "VG" Then
                            InvDBDataset1.Tables("IngredientsInventory").Rows(2)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                            removeRow = True
                            baseFound = True
                        End If
                        If UCase(CStr(importedName)) = "WATER" Then
                            InvDBDataset1.Tables("IngredientsInventory").Rows(3)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                            removeRow = True
                            baseFound = True
                        End If
                        If removeRow Then
                            InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex).Delete()
                        End If
                        removeRow = False
                    Next
                    If baseFound Then
                        ' matchIndex counts the imported rows deleted so far: each delete moves the
                        ' later rows up one place.
                        Dim matchIndex As Integer = 0
                        For j As Integer = firstImported To InvDBDataset1.IngredientsInventory.Count - 1
                            Dim rowIndex As Integer = j
                            If matchIndex = 0 Then
                                rowIndex = j
                            Else
                                rowIndex = j - matchIndex
                            End If
                            Dim importedName As Object = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("IngredientName")
                            Dim removeRow As Boolean = False
                            If UCase(CStr(importedName)) = "NICOTINE" Then
                                InvDBDataset1.Tables("IngredientsInventory").Rows(0)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                                removeRow = True
                            End If
                            If UCase(CStr(importedName)) = "PG" Then
                                InvDBDataset1.Tables("IngredientsInventory").Rows(1)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                                removeRow = True
                            End If
                            If UCase(CStr(importedName)) = "VG" Then
                                InvDBDataset1.Tables("IngredientsInventory").Rows(2)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                                removeRow = True
                            End If
                            If UCase(CStr(importedName)) = "WATER" Then
                                InvDBDataset1.Tables("IngredientsInventory").Rows(3)("AmountAvailable") = InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex)("AmountAvailable")
                                removeRow = True
                            End If
                            If removeRow Then
                                InvDBDataset1.Tables("IngredientsInventory").Rows(rowIndex).Delete()
                                matchIndex = matchIndex + 1
                            End If
                            removeRow = False
                        Next
                    End If
                    For k As Integer = 0 To GridView2.RowCount - 1
                        If CStr(GridView2.GetRowCellValue(k, "IngredientName")) = "" Then
                            Dim nameResult As MsgBoxResult = MsgBox("Ingredient names cannot be empty.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                        If CStr(GridView2.GetRowCellValue(k, "AmountAvailable")) = "" Then
                            Dim amountResult As MsgBoxResult = MsgBox("Available amounts cannot be empty.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                        If CStr(GridView2.GetRowCellValue(k, "NotifyAmount")) = "" Then
                            Dim notifyResult As MsgBoxResult = MsgBox("Notify amounts cannot be empty.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                        If GridView2.GetRowCellValue(k, "Deactivated") Is DBNull.Value Then
                            Dim deactivatedResult As MsgBoxResult = MsgBox("Please complete the Deactivated column.", MsgBoxStyle.Exclamation, Application.ProductName)
                            Exit Sub
                        End If
                    Next
                    Try
                        Me.Cursor = Cursors.WaitCursor
                        Dim updated As Integer = IngredientsInventoryTableAdapter1.Update(InvDBDataset1.IngredientsInventory)
                    Catch ex As Exception
                        Me.Cursor = Cursors.Default
                        Utilities.LogError("Primary Commit Error", ex)
                        Dim commitResult As MsgBoxResult = MsgBox("An error occurred while saving: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
                    Finally
                        Me.Cursor = Cursors.Default
                    End Try
                    Dim SendInDialog As DialogResult = MessageBox.Show("The import is complete.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.Cursor = Cursors.Default
                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    Utilities.LogError("Error Importing Old Format", ex)
                    Dim importResult As MsgBoxResult = MsgBox("An error occurred while importing: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the column and row handle under the pointer when a mouse button is released over a
    ''' data cell.
    ''' </summary>
    Private Sub GridView2_MouseUp(sender As Object, e As MouseEventArgs) Handles GridView2.MouseUp
        Dim DB As GridHitInfo = GridView2.CalcHitInfo(e.Location)
        If DB.InRowCell Then
            Me.HitColumn = DB.Column  'Get the column the user clicks on.
            HitRowHandle = DB.RowHandle 'Get the row the user clicks on.
        End If
    End Sub

    Private Sub InvGrid_Click(sender As Object, e As EventArgs) Handles InvGrid.Click
    End Sub

    Private Sub ReusePreviousLayoutOnLoadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReusePreviousLayoutOnLoadToolStripMenuItem.Click
        ' The menu check and the main window's setting are kept equal. FormClosing and Load read
        ' the setting to save and restore the layout.
        If ReusePreviousLayoutOnLoadToolStripMenuItem.Checked Then
            ReusePreviousLayoutOnLoadToolStripMenuItem.Checked = False
            My.Forms.AM.ReuseInventoryLayout = False
        Else
            ReusePreviousLayoutOnLoadToolStripMenuItem.Checked = True
            My.Forms.AM.ReuseInventoryLayout = True
        End If
    End Sub

    ''' <summary>
    ''' Sets AutoClose to False on this item's drop-down whenever its check changes, so that
    ''' drop-down stays open after a click instead of closing by itself.
    ''' </summary>
    Private Sub ReusePreviousLayoutOnLoadToolStripMenuItem_CheckedChanged(sender As Object, e As EventArgs) Handles ReusePreviousLayoutOnLoadToolStripMenuItem.CheckedChanged
        ReusePreviousLayoutOnLoadToolStripMenuItem.DropDown.AutoClose = False
    End Sub

    ''' <summary>
    ''' Clears sorting, grouping and filters, then applies DefaultInventoryLayout.xml from AM.UOA.
    ''' The file's layout replaces whatever the user arranged, and a failure to load it is reported.
    ''' </summary>
    Private Sub ResetSortingGroupingToDefaultToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetSortingGroupingToDefaultToolStripMenuItem.Click
        Try
            GridView2.ClearSorting()
            GridView2.ClearGrouping()
            GridView2.ClearColumnsFilter()
            InvGrid.MainView.RestoreLayoutFromXml(CStr(AM.UOA & "\DefaultInventoryLayout.xml"))
        Catch ex As Exception
            Utilities.LogError("Error Resetting Layout", ex)
            Dim resetResult As MsgBoxResult = MsgBox("The layout could not be reset: " & ex.Message, MsgBoxStyle.Critical, Application.ProductName)
        End Try
    End Sub

    Private Sub lblRecs_Click(sender As Object, e As EventArgs) Handles lblRecs.Click
    End Sub

    Private Sub NetworkUpdateTimer_Tick(sender As Object, e As EventArgs) Handles NetworkUpdateTimer.Tick
        ' NetworkUpdateCounter starts as Nothing, which late binding treats as 0, and counts
        ' 500 ms timer ticks. With AM.JFA at 20, a refresh starts about every
        ' 10 seconds.
        NetworkUpdateCounter += 1
        ' The counter is reset only when the worker starts. While a refresh is still running, the
        ' count keeps rising and the next tick tries again.
        If NetworkUpdateCounter >= My.Forms.AM.JFA Then
            ' The cursor shows AppStarting from here until NetworkUpdateDataset_RunWorkerCompleted
            ' resets it.
            Me.Cursor = Cursors.AppStarting
            Try
                If Not NetworkUpdateDataset.IsBusy Then
                    NetworkUpdateDataset.RunWorkerAsync()
                    Me.NetworkUpdateCounter = 0
                End If
            Catch ex As Exception
                Utilities.LogError("Error", ex)
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker's thread, but all the table work is sent back through Invoke, which waits
    ''' until the window's thread has finished the fill.
    ''' </summary>
    Private Sub NetworkUpdateDataset_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles NetworkUpdateDataset.DoWork
        Try
            ' Fill does not empty the table first. Rows read from the file are matched to existing
            ' rows by primary key or added when new, and rows no longer in the file are not
            ' removed.
            Me.IngredientsInventoryTableAdapter1.ClearBeforeFill = False
            ' The table is bound to the grid, so the reload changes both on the window's thread.
            Me.Invoke(New MethodInvoker(Sub()
                                            Dim filled As Integer = Me.IngredientsInventoryTableAdapter1.Fill(Me.InvDBDataset1.IngredientsInventory)
                                            ' The grid is told to re-read its data source and
                                            ' repaint, so the refilled values show.
                                            InvGrid.RefreshDataSource()
                                            InvGrid.Refresh()
                                        End Sub))
        Catch ex As Exception
            Dim refreshResult As MsgBoxResult = MsgBox("The inventory could not be refreshed: " & ex.ToString, MsgBoxStyle.Critical, Application.ProductName)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when DoWork ends, on the window's thread, and restores the cursor that the tick set.
    ''' </summary>
    Private Sub NetworkUpdateDataset_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles NetworkUpdateDataset.RunWorkerCompleted
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Thread entry point for the backup. Thread passes its start argument as an Object, so the
    ''' folder path is converted back to a String here.
    ''' </summary>
    Private Sub StartBackup(fPath As Object)
        BackupInventory(CStr(fPath))
    End Sub

    ''' <summary>Asks whether to delete the view's selected rows, and deletes them on Yes.</summary>
    Private Shared Sub ConfirmDeleteRows(view As GridView, title As String)
        If MsgBox("Delete the selected ingredient?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, title) = MsgBoxResult.Yes Then
            view.DeleteSelectedRows()
        End If
    End Sub

End Class
