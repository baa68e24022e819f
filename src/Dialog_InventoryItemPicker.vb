' Builds a shopping list in ListView1 from the IngredientsInventory table of InvDBDataset1. On
' load it checks that the InvDB.vdb5 file exists, points the table adapter at it and fills the
' table. Two add-all buttons then scan that table and list active products that are at or below
' their reorder point or have expired, skipping names already in the list. When the network
' database is used, a timer counts ticks and periodically starts a background worker that refills
' the table. inventoryTableLock is held by both the refill and the scans, so a scan never reads
' the table while it is being cleared and refilled. The list can be sorted by column, printed or
' saved as text.
Imports System.IO

Public NotInheritable Class Dialog_InventoryItemPicker
    ''' <summary>
    ''' These fields have no As clause, so they are Object. PickItem adds whatever
    ''' InventoryItemSelected holds as a new list row.
    ''' </summary>
    Public InventoryItemSelected, Too
    Private lastColumnSorted As Integer = 9
    ''' <summary>
    ''' Counts timer ticks since the last refill was started. It starts as Nothing, which the
    ''' late-bound += treats as zero.
    ''' </summary>
    Public NetworkUpdateTimer_LastUpdate As Object
    ''' <summary>
    ''' Guards InvDBDataset1.IngredientsInventory between the background refill and the add-all
    ''' scans on the UI thread.
    ''' </summary>
    Private ReadOnly inventoryTableLock As New Object

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub Dialog_InventoryItemPicker_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The file is checked under My.Forms.AM.NFA only for a network database with LFA 2 or 3.
        ' Every other case checks under AM.UOA, which matches the connection paths chosen below.
        If My.Forms.AM.UseNetworkDatabase Then
            NetworkUpdateTimer.Start()
            If My.Forms.AM.LFA = 2 Or My.Forms.AM.LFA = 3 Then
                If Not My.Computer.FileSystem.FileExists(My.Forms.AM.NFA & "\InvDB.vdb5") Then
                    MsgBox("The shared inventory database could not be found.", MsgBoxStyle.Exclamation)
                    Me.Close()
                    Exit Sub
                End If
            ElseIf Not My.Computer.FileSystem.FileExists(CStr(AM.UOA & "\InvDB.vdb5")) Then
                MsgBox("The inventory database could not be found.", MsgBoxStyle.Exclamation)
                Me.Close()
                Exit Sub
            End If
        ElseIf Not My.Computer.FileSystem.FileExists(CStr(AM.UOA & "\InvDB.vdb5")) Then
            MsgBox("The inventory database could not be found.", MsgBoxStyle.Exclamation)
            Me.Close()
            Exit Sub
        End If

        Try
            If My.Forms.AM.UseNetworkDatabase Then
                ' LFA 1 opens the file under AM.UOA for read-write. LFA 2 opens the file under NFA
                ' for read-write, and LFA 3 opens it read-only. Any other value leaves the adapter
                ' unchanged and loads nothing.
                Select Case My.Forms.AM.LFA
                    Case 1
                        IngredientsInventoryTableAdapter1.Connection.ConnectionString = CStr("Data Source=" & AM.UOA & "\InvDB.vdb5;Open Mode=NonexclusiveReadWrite")
                        IngredientsInventoryTableAdapter1.Fill(InvDBDataset1.IngredientsInventory)
                    Case 2
                        IngredientsInventoryTableAdapter1.Connection.ConnectionString = "Data Source=" & My.Forms.AM.NFA & "\InvDB.vdb5;Open Mode=NonexclusiveReadWrite"
                        IngredientsInventoryTableAdapter1.Fill(InvDBDataset1.IngredientsInventory)
                    Case 3
                        IngredientsInventoryTableAdapter1.Connection.ConnectionString = "Data Source=" & My.Forms.AM.NFA & "\InvDB.vdb5;Open Mode=SharedReadOnly"
                        IngredientsInventoryTableAdapter1.Fill(InvDBDataset1.IngredientsInventory)
                End Select
            Else
                IngredientsInventoryTableAdapter1.Connection.ConnectionString = CStr("Data Source=" & AM.UOA & "\InvDB.vdb5;Open Mode=NonexclusiveReadWrite")
                IngredientsInventoryTableAdapter1.Fill(InvDBDataset1.IngredientsInventory)
            End If
        Catch ex As Exception
            Utilities.LogError("Could not load the inventory.", ex)
            MsgBox("The inventory could not be loaded: " & ex.Message, MsgBoxStyle.Critical)
            Me.Close()
        End Try

        ' Resizable forms get a sizable border and a minimum size of 330 by 160 through Resizer1.
        ' Otherwise the form sizes itself to its contents as a tool window.
        If My.Settings.ResizableForms Then
            Me.AutoSize = False
            Me.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowOnly
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Me.MaximizeBox = True
            Resizer1.MinimumSize = New Size(330, 160)
            Resizer1.Enabled = True
            Utilities.ApplyDpiScaling(Me)
        Else
            Me.AutoSize = True
            Resizer1.Enabled = False
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.SizableToolWindow
            Me.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
            Me.MaximizeBox = False
        End If
        ' When ScaleResizableForms is set, automatic scaling is turned off so that only
        ' Utilities.ApplyDpiScaling scales the form.
        If My.Settings.ScaleResizableForms Then
            Me.AutoScaleMode = Windows.Forms.AutoScaleMode.None
            Utilities.ApplyDpiScaling(Me)
        End If
        Me.ActiveControl = btnClose
    End Sub

    Private Sub btnAddAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddAll.Click
        Dim InventoryReorderPoint As Double

        SyncLock inventoryTableLock
        For towerrofsubs = 0 To InvDBDataset1.Tables("IngredientsInventory").Rows.Count - 1
            Dim prodname = InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("Product")
            ' FindItemWithText with prefix search off matches the whole name, ignoring case, so
            ' already listed products are not added twice. It throws on an empty list, which has
            ' nothing to match.
            If ListView1.Items.Count = 0 OrElse ListView1.FindItemWithText(prodname, True, 0, False) Is Nothing Then
                Dim Inventorynumrows As Double = InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("SRQ")
                InventoryReorderPoint = InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("ReOrderPoint")
                ' A reorder point equal to the stock still counts as due. For example, with
                ' ReOrderPoint 5, an SRQ of 5 or 2 is added and an SRQ of 6 is skipped.
                If Inventorynumrows <= InventoryReorderPoint Then
                    ' The index is read back from the added item, so it points at that row even
                    ' after a sorter moves it, and its unit goes on that row.
                    Dim newIndex As Integer = ListView1.Items.Count
                    If CBool(InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("Active").ToString) Then
                        newIndex = ListView1.Items.Add(InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("Product")).Index
                        If IsDBNull(InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("Units")) Then
                            ' A missing unit still gets an empty subitem, so every listed row has
                            ' a second column for saving and sorting.
                            ListView1.Items(newIndex).SubItems.Add("")
                        Else
                            ListView1.Items(newIndex).SubItems.Add(InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("Units"))
                        End If
                    End If
                End If
            End If
        Next
        End SyncLock
    End Sub

    Private Sub RemoveSelected(sender As Object, e As EventArgs) Handles Button1.Click
        ' The loop runs backwards because RemoveAt shifts later items down. Going forwards with
        ' items 1 and 2 selected, removing item 1 would move item 2 to index 1 and skip it.
        For count = ListView1.Items.Count - 1 To 0 Step -1
            If ListView1.Items(count).Selected = True Then
                ListView1.Items.RemoveAt(count)
            End If
        Next
    End Sub

    Private Sub ClearGrid1(sender As Object, e As EventArgs) Handles Button2.Click
        ListView1.Items.Clear()
    End Sub

    Private Sub PrintShoppingListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintShoppingListToolStripMenuItem.Click
        If ListView1.Items.Count = 0 Then

            '' If nothing to print then you don't need to show the print dialog
            MsgBox("No Entries to Print.")
            Exit Sub

        End If

        ListView1.FitToPage = False

        ListView1.Title = "DoNOTOverwriteThisMagicIDComment"

        ListView1.Print()
    End Sub

    Private Sub ShoppingListToPrinterToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SaveToTextFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToTextFileToolStripMenuItem.Click
        If ListView1.Items.Count = 0 Then

            '' If nothing to save then you don't need to show the save dialog
            MsgBox("No Entries to save.")
            Exit Sub

        End If

        ' Each row is written as "Header: text; " for every subitem, with the header taken from
        ' the column at the same index. For example, a row Apples / kg under headers A and B
        ' becomes "A: Apples; B: kg; ".
        Dim swFile As StreamWriter
        Dim tmpColumnHeaders As ListView.ColumnHeaderCollection

        '' Show it and wait for OK.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            '' Create text file.
            swFile = File.CreateText(SaveFileDialog1.FileName)

            '' Write it to text file.
            swFile.WriteLine()
            swFile.WriteLine("*** ShoppingList from Juice Grinder ***")
            swFile.WriteLine("----------------------------------------")
            swFile.WriteLine()
            tmpColumnHeaders = ListView1.Columns

            For Each listviewline As ListViewItem In ListView1.Items

                Dim FullTextString As String = ""

                For subnumber = 0 To listviewline.SubItems.Count - 1 Step 1

                    FullTextString += "" & tmpColumnHeaders.Item(subnumber).Text & ": " & listviewline.SubItems(subnumber).Text & "; "

                Next

                swFile.WriteLine(FullTextString)
            Next
            '' Close file
            swFile.Close()

        End If

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp("ShoppingList", Me, "")
        ' An empty rectangle removes any cursor confinement, so the pointer can move over the
        ' whole screen once help is shown.
        System.Windows.Forms.Cursor.Clip = New Rectangle(0, 0, 0, 0)
    End Sub

    Private Sub AddInventoryItemToShoppingListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddInventoryItemToShoppingListToolStripMenuItem.Click
        ' "Add product to inventory" opens the inventory window.
        My.Forms.InventoryForm.ShowDialog()
    End Sub

    Private Sub ManuallyTypeItemForShoppingListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManuallyTypeItemForShoppingListToolStripMenuItem.Click
        Dim dgitemname As String
        ' InputBox returns an empty string on Cancel, so cancelling the name ends here without
        ' asking for a unit.
        dgitemname = InputBox("Ingredient", "Shopping List", "")
        If Len(dgitemname) <> 0 Then
            Dim dgitemunit As String
            dgitemunit = InputBox("Unit", "Shopping List", "")
            ' Names that are only a placeholder such as "0", "-", "?" or "none" are dropped
            ' without a message.
            If Not (dgitemname = "" Or dgitemname = "0" Or dgitemname = "-" Or dgitemname = "?" Or dgitemname = "none") Then
                ' The duplicate check uses the trimmed name and a whole-name match that ignores
                ' case, the same rule the add-all scans use.
                If ListView1.Items.Count = 0 OrElse ListView1.FindItemWithText(Trim(dgitemname), True, 0, False) Is Nothing Then
                    Dim newItem As ListViewItem = ListView1.Items.Add(Trim(dgitemname))
                    newItem.SubItems.Add(Trim(dgitemunit))
                    ' Leaving here on success means the error message below is shown only for a
                    ' duplicate.
                    Exit Sub
                End If
                MsgBox("Error, ingredient already in the ingredientlist", MsgBoxStyle.Exclamation)
            End If
        End If
    End Sub

    Public Sub PickItem()

        ' The row gets no unit subitem, so it has a single column.
        ListView1.Items.Add(InventoryItemSelected)

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Stopping the timer first keeps a refill from being started as the form closes.
        NetworkUpdateTimer.Stop()
        Me.Close()
    End Sub

    Private Sub btnAddAllExpired_Click(sender As Object, e As EventArgs) Handles btnAddAllExpired.Click
        Dim expirationDate As Object

        SyncLock inventoryTableLock
        For towerrofsubs = 0 To InvDBDataset1.Tables("IngredientsInventory").Rows.Count - 1
            Dim prodname = InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("Product")
            If ListView1.Items.Count = 0 OrElse ListView1.FindItemWithText(prodname, True, 0, False) Is Nothing Then
                expirationDate = InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("ExpirationDate")
                If Not IsDBNull(expirationDate) Then
                    ' The round trip through ToShortDateString drops the time of day, so an item
                    ' expiring today counts as expired and one expiring tomorrow does not. Rows
                    ' with no expiration date were skipped above.
                    If CDate(Now.ToShortDateString) >= CDate(expirationDate) Then
                        Dim newIndex As Integer = ListView1.Items.Count
                        If CBool(InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("Active").ToString) Then
                            newIndex = ListView1.Items.Add(InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("Product")).Index
                            If IsDBNull(InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("Units")) Then
                                ListView1.Items(newIndex).SubItems.Add("")
                            Else
                                ListView1.Items(newIndex).SubItems.Add(InvDBDataset1.Tables("IngredientsInventory").Rows(towerrofsubs)("Units"))
                            End If
                        End If
                    End If
                End If
            End If
        Next
        End SyncLock
    End Sub

    Private Sub ResultsList_ColumnClick(sender As Object, e As ColumnClickEventArgs) Handles ListView1.ColumnClick
        ' Each column's Tag remembers the last order used on that column. Ascending flips to
        ' descending, and any other value sorts ascending. Tags on other columns are left as they
        ' are, so each column toggles independently.
        Dim lastSortOrder As Integer = CInt(ListView1.Columns(e.Column).Tag)
        Dim tmpListViewItemSorter As New ListViewColumnSorter()

        If lastSortOrder = ListViewHeaderStyle.ColumnSortOrder.Ascending Then
            ListView1.Columns(e.Column).Tag = ListViewHeaderStyle.ColumnSortOrder.Descending
            ListViewHeaderStyle.SetSortIcon(ListView1, e.Column, ListViewHeaderStyle.ColumnSortOrder.Descending)
            tmpListViewItemSorter.Order = ListViewHeaderStyle.ColumnSortOrder.Descending
        Else
            ListView1.Columns(e.Column).Tag = ListViewHeaderStyle.ColumnSortOrder.Ascending
            ListViewHeaderStyle.SetSortIcon(ListView1, e.Column, ListViewHeaderStyle.ColumnSortOrder.Ascending)
            tmpListViewItemSorter.Order = ListViewHeaderStyle.ColumnSortOrder.Ascending
        End If

        tmpListViewItemSorter.SortColumn = e.Column

        ' Assigning a new sorter makes the ListView re-sort its items at once.
        ListView1.ListViewItemSorter = tmpListViewItemSorter
    End Sub

    Private Sub NetworkUpdateTimer_Tick(sender As Object, e As EventArgs) Handles NetworkUpdateTimer.Tick
        NetworkUpdateTimer_LastUpdate += 1
        ' With AM.JFA at 5, the fifth tick after a reset starts the refill. If the worker is still
        ' busy, RunWorkerAsync throws. The counter is then not reset, so a start is tried again on
        ' every following tick.
        If NetworkUpdateTimer_LastUpdate >= My.Forms.AM.JFA Then
            Me.Cursor = Cursors.WaitCursor
            Try
                NetworkUpdateDataset.RunWorkerAsync()
                NetworkUpdateTimer_LastUpdate = 0
            Catch ex As Exception
                Utilities.LogError("The network update could not be started.", ex)
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    Private Sub NetworkUpdateDataset_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles NetworkUpdateDataset.DoWork
        Try
            ' Clearing before the fill makes the refreshed rows replace the old ones instead of
            ' being merged into them.
            IngredientsInventoryTableAdapter1.ClearBeforeFill = True

            ' Holding the lock for the whole fill keeps the add-all scans from seeing a
            ' half-cleared table.
            SyncLock inventoryTableLock
                Dim tmpsuccess As Integer = IngredientsInventoryTableAdapter1.Fill(InvDBDataset1.IngredientsInventory)
            End SyncLock
        Catch ex As Exception
            MsgBox("The inventory could not be refreshed: " & ex.ToString, MsgBoxStyle.RetryCancel)
        End Try
    End Sub

    Private Sub NetworkUpdateDataset_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles NetworkUpdateDataset.RunWorkerCompleted
        ' This runs after every refill attempt, because DoWork catches its own errors. The wait
        ' cursor set in the tick handler is therefore always restored.
        Me.Cursor = Cursors.Default
    End Sub
End Class
