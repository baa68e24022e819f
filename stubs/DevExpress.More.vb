' More of the stand-in for DevExpress WinForms (DevExpress.vb): the members that the inventory
' pick-list (UA), the sales records (AA) and the inventory (InventoryForm) call beyond the Batches
' window's.
' - A grid's DataSource may be a DataSet with the table named by DataMember.
' - The view's CustomRowFilter event is asked about each row of the bound list whenever the find
'   box filters the rows, and can show or hide a row whatever the find text says. The rows it
'   overrules are named in the list's filter by their unique column (the table's primary key or a
'   column that is unique), which the stand-in needs for it.
' - A row handle stays the row's place in the rows shown; GetDataSourceRowIndex gives the row's
'   place in its table.
' - The grid's clicks, double-clicks, key and mouse events reach the grid and its view, as in
'   DevExpress, where the grid is one control.
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Globalization
Imports System.Linq
Imports DxGridColumn = DevExpress.XtraGrid.Columns.GridColumn
Imports DxGridControl = DevExpress.XtraGrid.GridControl

Namespace DevExpress.XtraGrid

    Partial Public Class GridControl

        Private _dataMember As String = ""
        Private _eventsJoined As Boolean

        ''' <summary>The table of a DataSet data source that the grid shows.</summary>
        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Table.DataMember = _dataMember
                MainView?.LayoutChanged()
            End Set
        End Property

        ''' <summary>The fields of the rows the grid shows, or Nothing while it has no data source.</summary>
        Friend Function Fields() As PropertyDescriptorCollection
            If DataSource Is Nothing Then Return Nothing
            If _dataMember = "" Then Return ListBindingHelper.GetListItemProperties(DataSource)
            Return ListBindingHelper.GetListItemProperties(ListBindingHelper.GetList(DataSource, _dataMember))
        End Function

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _eventsJoined Then Return
            _eventsJoined = True
            AddHandler Table.Click, Sub(sender, args) OnClick(args)
            AddHandler Table.DoubleClick,
                Sub(sender, args)
                    OnDoubleClick(args)
                    TryCast(MainView, Views.Grid.GridView)?.OnDoubleClick(args)
                End Sub
            AddHandler Table.KeyUp, Sub(sender, args) OnKeyUp(args)
            TryCast(MainView, Views.Grid.GridView)?.JoinTableEvents(Table)
            AddHandler Table.MouseUp,
                Sub(sender, args)
                    OnMouseUp(args)
                    TryCast(MainView, Views.Grid.GridView)?.OnMouseUp(args)
                End Sub
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>
    ''' Asks whether one row of the view's DataSource (its index ListSourceRow) is shown. Setting
    ''' Handled makes Visible the answer, whatever the find text says.
    ''' </summary>
    Public Class RowFilterEventArgs
        Inherits EventArgs

        Public Sub New(listSourceRow As Integer, visible As Boolean)
            Me.ListSourceRow = listSourceRow
            Me.Visible = visible
        End Sub

        Public ReadOnly Property ListSourceRow As Integer
        Public Property Visible As Boolean
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub RowFilterEventHandler(sender As Object, e As RowFilterEventArgs)

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        [Default]
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
    End Class

    Partial Public Class GridOptionsView
        ''' <summary>The stand-in has no row for filtering by column; the find box filters.</summary>
        Public Property ShowAutoFilterRow As Boolean
    End Class

    Partial Public Class GridView

        Public ReadOnly Property OptionsMenu As New GridOptionsMenu()
        Public Property FocusRectStyle As DrawFocusRectStyle

        ''' <summary>Raised for each row of the bound list as the find box filters the rows.</summary>
        Public Event CustomRowFilter As Base.RowFilterEventHandler
        Public Event DoubleClick As EventHandler
        Public Event MouseUp As MouseEventHandler

        ''' <summary>The list the grid shows: for a table, a DataView of it.</summary>
        Public ReadOnly Property DataSource As Object
            Get
                Return Manager()?.List
            End Get
        End Property

        ''' <summary>
        ''' The rows selected: with MultiSelect, the rows holding a selected cell; otherwise the
        ''' focused row, if there is one.
        ''' </summary>
        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                If _grid Is Nothing Then Return 0
                If OptionsSelection.MultiSelect Then
                    Return _grid.Table.SelectedCells.Cast(Of DataGridViewCell)().Select(Function(c) c.RowIndex).Distinct().Count()
                End If
                Return If(FocusedRowHandle >= 0, 1, 0)
            End Get
        End Property

        ''' <summary>The row's index in its table (its place in the unfiltered list), or -1 for no row.</summary>
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Dim row As DataRowView = RowOf(rowHandle)
            If row Is Nothing Then Return -1
            Return row.Row.Table.Rows.IndexOf(row.Row)
        End Function

        ''' <summary>The text the row's field shows, in its column's format; "" for no row or field.</summary>
        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Dim row As DataRowView = RowOf(rowHandle)
            If row Is Nothing OrElse Not row.Row.Table.Columns.Contains(fieldName) Then Return ""
            Dim column As DxGridColumn = Columns.FirstOrDefault(Function(c) c.FieldName = fieldName)
            If column IsNot Nothing Then Return column.DisplayFormat.Format(row(fieldName))
            Return Convert.ToString(row(fieldName), CultureInfo.CurrentCulture)
        End Function

        Friend Sub OnDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Friend Sub OnMouseUp(e As MouseEventArgs)
            RaiseEvent MouseUp(Me, e)
        End Sub

        ''' <summary>
        ''' Filters the list by the find box's expression ("" for all rows), then lets
        ''' CustomRowFilter show or hide each row.
        ''' </summary>
        Friend Sub SetFindFilter(view As IBindingListView, expression As String)
            If CustomRowFilterEvent Is Nothing Then
                If expression = "" Then view.RemoveFilter() Else view.Filter = expression
                Return
            End If
            Dim passing As New HashSet(Of DataRow)
            If expression <> "" Then view.Filter = expression
            For Each shown As Object In DirectCast(view, IList)
                passing.Add(DirectCast(shown, DataRowView).Row)
            Next
            view.RemoveFilter()
            Dim rows As IList = view
            Dim overruled As New List(Of DataRow)
            For i As Integer = 0 To rows.Count - 1
                Dim row As DataRow = DirectCast(rows(i), DataRowView).Row
                Dim e As New Base.RowFilterEventArgs(i, passing.Contains(row))
                RaiseEvent CustomRowFilter(Me, e)
                If e.Handled AndAlso e.Visible <> passing.Contains(row) Then overruled.Add(row)
            Next
            If overruled.Count = 0 Then
                If expression <> "" Then view.Filter = expression
                Return
            End If
            Dim table As DataTable = overruled(0).Table
            Dim key As DataColumn = If(table.PrimaryKey.Length = 1, table.PrimaryKey(0), table.Columns.Cast(Of DataColumn)().FirstOrDefault(Function(c) c.Unique))
            If key Is Nothing Then Throw New NotSupportedException("CustomRowFilter overrules rows of a table with no unique column: " & table.TableName)
            Dim name As String = "[" & key.ColumnName.Replace("]", "\]") & "]"
            Dim shownRows As String = String.Join(", ", overruled.Where(Function(r) Not passing.Contains(r)).Select(Function(r) Literal(r(key))))
            Dim hiddenRows As String = String.Join(", ", overruled.Where(Function(r) passing.Contains(r)).Select(Function(r) Literal(r(key))))
            Dim filter As String = If(expression = "", "true", "(" & expression & ")")
            If hiddenRows <> "" Then filter = "(" & filter & " AND NOT " & name & " IN (" & hiddenRows & "))"
            If shownRows <> "" Then filter = filter & " OR " & name & " IN (" & shownRows & ")"
            view.Filter = filter
        End Sub

        ''' <summary>A value as a filter expression writes it.</summary>
        Private Shared Function Literal(value As Object) As String
            If TypeOf value Is String Then Return "'" & CStr(value).Replace("'", "''") & "'"
            If TypeOf value Is Date Then Return "#" & CDate(value).ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "#"
            Return Convert.ToString(value, CultureInfo.InvariantCulture)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Enum ShowDefaultButtonsMode
        [Default]
        Always
        AutoShowClear
        AutoChangeSearchToClear
    End Enum

    Partial Public Class ClearButton
        Public Sub New()
            MyBase.New(Controls.ButtonPredefines.Clear)
        End Sub
    End Class

    Partial Public Class SearchButton
        Public Sub New()
            MyBase.New(Controls.ButtonPredefines.Search)
        End Sub
    End Class

    Partial Public Class RepositoryItemSearchControl
        ''' <summary>Milliseconds between typing and finding; the stand-in finds at once.</summary>
        Public Property FindDelay As Integer = 1000
        Public Property ShowDefaultButtonsMode As ShowDefaultButtonsMode
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>A level of a grid's detail tree; the stand-in shows the top level only.</summary>
    Public Class GridLevelNode
        Public Property RelationName As String = ""
        Public ReadOnly Property Nodes As New GridLevelNodeCollection()
    End Class

    Public Class GridLevelNodeCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridLevelNode)

        Public Sub AddRange(nodes As GridLevelNode())
            For Each node As GridLevelNode In nodes
                Add(node)
            Next
        End Sub
    End Class

    Partial Public Class GridControl
        ''' <summary>The detail levels under the grid's rows.</summary>
        Public ReadOnly Property LevelTree As New GridLevelNode()
        ''' <summary>The editors the grid's columns use.</summary>
        Public ReadOnly Property RepositoryItems As New XtraEditors.Repository.RepositoryItemCollection()
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumnFilter
        Public Property AllowFilterModeChanging As Utils.DefaultBoolean = Utils.DefaultBoolean.Default
    End Class

    Partial Public Class GridColumn
        ''' <summary>The editor of the column's cells; the stand-in edits every cell as text.</summary>
        Public Property ColumnEdit As XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter()

        ''' <summary>
        ''' The header the column shows: its Caption, or without one its field name in words
        ''' ("Flavor_Name" and "FlavorName" show "Flavor Name").
        ''' </summary>
        Friend Function ShownCaption() As String
            If Caption <> "" Then Return Caption
            Dim words As New Text.StringBuilder()
            For i As Integer = 0 To FieldName.Length - 1
                Dim ch As Char = FieldName(i)
                If ch = "_"c Then
                    words.Append(" "c)
                Else
                    If Char.IsUpper(ch) AndAlso i > 0 AndAlso Char.IsLower(FieldName(i - 1)) Then words.Append(" "c)
                    words.Append(ch)
                End If
            Next
            Return String.Join(" ", words.ToString().Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Partial Public Class GridOptionsBehavior
        Public Property AllowFixedGroups As Utils.DefaultBoolean = Utils.DefaultBoolean.Default
        Public Property AllowIncrementalSearch As Boolean
    End Class

    Partial Public Class GridOptionsSelection
        Public Property ShowCheckBoxSelectorInColumnHeader As Utils.DefaultBoolean = Utils.DefaultBoolean.Default
        Public Property ShowCheckBoxSelectorInGroupRow As Utils.DefaultBoolean = Utils.DefaultBoolean.Default
        Public Property ShowCheckBoxSelectorInPrintExport As Utils.DefaultBoolean = Utils.DefaultBoolean.Default
    End Class

    Partial Public Class GridView
        ''' <summary>Where the column chooser opens; the stand-in has none.</summary>
        Public Property CustomizationFormBounds As Rectangle

        ''' <summary>The editor of the cell being edited, or Nothing.</summary>
        Public ReadOnly Property ActiveEditor As Control
            Get
                Return _grid?.Table.EditingControl
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>A date box: a text box holding a date.</summary>
    Public Class DateEdit
        Inherits TextEdit
    End Class

    Partial Public Class SearchControl
        ''' <summary>Raised as the box's menu is about to open (on a right click).</summary>
        Public Event BeforeShowMenu As Controls.BeforeShowMenuEventHandler

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Button = MouseButtons.Right Then RaiseEvent BeforeShowMenu(Me, New Controls.BeforeShowMenuEventArgs(e.Location))
            MyBase.OnMouseDown(e)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Class BeforeShowMenuEventArgs
        Inherits EventArgs

        Public Sub New(point As Point)
            Me.Point = point
        End Sub

        ''' <summary>Where the menu opens, in the box's coordinates.</summary>
        Public ReadOnly Property Point As Point
    End Class

    Public Delegate Sub BeforeShowMenuEventHandler(sender As Object, e As BeforeShowMenuEventArgs)

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The settings of an editor that a grid's columns share.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Buttons As New Controls.EditorButtonCollection()
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Public Sub AddRange(items As RepositoryItem())
            For Each item As RepositoryItem In items
                Add(item)
            Next
        End Sub
    End Class

    ''' <summary>The input mask of an editor.</summary>
    Public Class MaskProperties
        Public Property EditMask As String = ""
    End Class

    ''' <summary>The settings of a date editor and of its calendar's time part.</summary>
    Public Class RepositoryItemDateEdit
        Inherits RepositoryItem

        Public ReadOnly Property Mask As New MaskProperties()
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItem()
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    Partial Public Class GridControl
        ''' <summary>
        ''' Writes the view's visible columns of all its rows as comma-separated values, a header row
        ''' of captions first; a value holding a comma, quote or line break is quoted.
        ''' </summary>
        Public Sub ExportToCsv(filePath As String)
            Dim quoted As Func(Of String, String) =
                Function(t) If(t.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0, """" & t.Replace("""", """""") & """", t)
            IO.File.WriteAllLines(GridExport.PathOf(filePath),
                                  GridExport.Cells(DirectCast(MainView, Views.Grid.GridView)).Select(Function(r) String.Join(",", r.Select(quoted))))
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Partial Public Class GridView
        ''' <summary>The stand-in doesn't group rows: there is no grouping to clear.</summary>
        Public Sub ClearGrouping()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraReports.UI

    Partial Public Class ReportDesignTool
        ''' <summary>The designer's standard (non-ribbon) window.</summary>
        Public ReadOnly Property DesignForm As New UserDesigner.XRDesignForm()

        ''' <summary>
        ''' Opens the standard designer on the report: the designer is a host program, so this
        ''' raises DesignPanelLoaded with the report and shows nothing.
        ''' </summary>
        Public Sub ShowDesigner()
            DesignForm.DesignMdiController.OnDesignPanelLoaded(New UserDesigner.XRDesignPanel(Report))
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraReports.UserDesigner

    Public Class XRDesignForm
        Public ReadOnly Property DesignMdiController As New XRDesignMdiController()
    End Class

    Partial Public Class XRDesignMdiController
        ''' <summary>Raised as a report is loaded into a panel of the designer.</summary>
        Public Event DesignPanelLoaded As DesignerLoadedEventHandler

        Friend Sub OnDesignPanelLoaded(panel As XRDesignPanel)
            RaiseEvent DesignPanelLoaded(panel, New DesignerLoadedEventArgs())
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Partial Public Class UserLookAndFeel
        ''' <summary>The look that controls use by default.</summary>
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel()
    End Class

End Namespace

Namespace DevExpress.Skins

    ''' <summary>The colours of a skin; the stand-in draws with the system's colours.</summary>
    Public Class SkinColors
    End Class

    Public Class Skin
        Public ReadOnly Property Colors As New SkinColors()
    End Class

    Public NotInheritable Class CommonSkins
        Private Sub New()
        End Sub

        Public Shared Function GetSkin(lookAndFeel As LookAndFeel.UserLookAndFeel) As Skin
            Return New Skin()
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Partial Public Class GridColumnCollection
        ''' <summary>The column showing the field, or Nothing.</summary>
        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) c.FieldName = fieldName)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>A cell of a view: its row and column.</summary>
    Public Class GridCell
        Public Sub New(rowHandle As Integer, column As DxGridColumn)
            Me.RowHandle = rowHandle
            Me.Column = column
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As DxGridColumn
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    ''' <summary>What lies at a point of a grid: a row cell, with its row and column, or nothing.</summary>
    Public Class GridHitInfo
        Public Property InRowCell As Boolean
        Public Property RowHandle As Integer = DxGridControl.InvalidRowHandle
        Public Property Column As DxGridColumn
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class InitNewRowEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle As Integer
    End Class

    Public Delegate Sub InitNewRowEventHandler(sender As Object, e As InitNewRowEventArgs)

    ''' <summary>How a cell is drawn.</summary>
    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property ForeColor As Color
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As DxGridColumn, appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As DxGridColumn
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)

    Public Class GridOptionsCustomization
        ''' <summary>Whether a click on a column header sorts the rows by it.</summary>
        Public Property AllowSort As Boolean = True
    End Class

    Partial Public Class GridView

        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization()

        ''' <summary>Raised before a cell is edited; Cancel keeps it from being edited.</summary>
        Public Event ShowingEditor As CancelEventHandler
        ''' <summary>Raised when a cell's editing ends.</summary>
        Public Event HiddenEditor As EventHandler
        ''' <summary>Raised for a row added by AddNewRow, to give it its first values.</summary>
        Public Event InitNewRow As InitNewRowEventHandler
        ''' <summary>Raised as each cell is drawn, to give it its colours.</summary>
        Public Event RowCellStyle As RowCellStyleEventHandler
        ''' <summary>Raised when rows are added to or removed from those shown.</summary>
        Public Event RowCountChanged As EventHandler

        ''' <summary>The rows shown.</summary>
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        ''' <summary>The value of the focused cell, or Nothing.</summary>
        Public ReadOnly Property FocusedValue As Object
            Get
                Dim column As DxGridColumn = FocusedColumn
                If column Is Nothing Then Return Nothing
                Return GetRowCellValue(FocusedRowHandle, column)
            End Get
        End Property

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim row As DataRowView = RowOf(rowHandle)
            If row Is Nothing OrElse Not row.Row.Table.Columns.Contains(fieldName) Then Return Nothing
            Return row(fieldName)
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim column As DxGridColumn = Columns.ColumnByFieldName(fieldName)
            If column Is Nothing Then column = New DxGridColumn() With {.FieldName = fieldName}
            SetRowCellValue(rowHandle, column, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        ''' <summary>Adds a row to the bound list, focuses it and raises InitNewRow for it.</summary>
        Public Sub AddNewRow()
            Dim current As CurrencyManager = Manager()
            If current Is Nothing Then Return
            current.AddNew()
            RaiseEvent InitNewRow(Me, New InitNewRowEventArgs(FocusedRowHandle))
        End Sub

        ''' <summary>Whether the row is one just added and not yet ended (the stand-in's new item row).</summary>
        Public Function IsNewItemRow(rowHandle As Integer) As Boolean
            Dim row As DataRowView = RowOf(rowHandle)
            Return row IsNot Nothing AndAlso row.IsNew
        End Function

        ''' <summary>Gives up the edit of the focused row.</summary>
        Public Sub CancelUpdateCurrentRow()
            Manager()?.CancelCurrentEdit()
        End Sub

        ''' <summary>The selected cells; without any, the focused cell.</summary>
        Public Function GetSelectedCells() As Base.GridCell()
            If _grid Is Nothing Then Return New Base.GridCell() {}
            Dim cells = _grid.Table.SelectedCells.Cast(Of DataGridViewCell)().
                Select(Function(c) New Base.GridCell(c.RowIndex, TryCast(_grid.Table.Columns(c.ColumnIndex).Tag, DxGridColumn))).ToList()
            If cells.Count = 0 AndAlso FocusedRowHandle >= 0 Then cells.Add(New Base.GridCell(FocusedRowHandle, FocusedColumn))
            Return cells.OrderBy(Function(c) c.RowHandle).ToArray()
        End Function

        ''' <summary>The handles of the rows that hold a selected cell (or the focused row).</summary>
        Public Function GetSelectedRows() As Integer()
            Return GetSelectedCells().Select(Function(c) c.RowHandle).Distinct().ToArray()
        End Function

        ''' <summary>Removes the selected rows from the bound list.</summary>
        Public Sub DeleteSelectedRows()
            Dim rows As List(Of DataRowView) = GetSelectedRows().Select(Function(h) RowOf(h)).Where(Function(r) r IsNot Nothing).ToList()
            For Each row As DataRowView In rows
                row.Delete()
            Next
        End Sub

        ''' <summary>Selects every cell.</summary>
        Public Sub SelectAll()
            _grid?.Table.SelectAll()
        End Sub

        ''' <summary>The stand-in filters only through the find box: there is no column filter to clear.</summary>
        Public Sub ClearColumnsFilter()
        End Sub

        ''' <summary>Shows the rows in the bound list's own order again.</summary>
        Public Sub ClearSorting()
            Dim list As IBindingList = TryCast(Manager()?.List, IBindingList)
            If list IsNot Nothing AndAlso list.SupportsSorting Then list.RemoveSort()
        End Sub

        ''' <summary>The row cell (if any) at a point of the grid.</summary>
        Public Function CalcHitInfo(point As Point) As ViewInfo.GridHitInfo
            Dim info As New ViewInfo.GridHitInfo()
            If _grid Is Nothing Then Return info
            Dim hit As DataGridView.HitTestInfo = _grid.Table.HitTest(point.X, point.Y)
            If hit.Type = DataGridViewHitTestType.Cell Then
                info.InRowCell = True
                info.RowHandle = hit.RowIndex
                info.Column = TryCast(_grid.Table.Columns(hit.ColumnIndex).Tag, DxGridColumn)
            End If
            Return info
        End Function

        ''' <summary>Makes the column's cell of the focused row the grid's current cell.</summary>
        Private Sub FocusColumn(column As DxGridColumn)
            If _grid Is Nothing OrElse column Is Nothing Then Return
            Dim shown As DataGridViewColumn = _grid.Table.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(c) c.Tag Is column)
            Dim row As Integer = If(_grid.Table.CurrentCell Is Nothing, 0, _grid.Table.CurrentCell.RowIndex)
            If shown IsNot Nothing AndAlso row < _grid.Table.Rows.Count Then _grid.Table.CurrentCell = _grid.Table(shown.Index, row)
        End Sub

        ''' <summary>Joins the grid's editing, drawing and row events to the view's.</summary>
        Friend Sub JoinTableEvents(table As DataGridView)
            AddHandler table.CellBeginEdit,
                Sub(sender, e)
                    Dim args As New CancelEventArgs()
                    RaiseEvent ShowingEditor(Me, args)
                    e.Cancel = args.Cancel
                End Sub
            AddHandler table.CellEndEdit, Sub(sender, e) RaiseEvent HiddenEditor(Me, EventArgs.Empty)
            AddHandler table.CellFormatting,
                Sub(sender, e)
                    If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
                    Dim appearance As New AppearanceObject() With {.BackColor = e.CellStyle.BackColor, .ForeColor = e.CellStyle.ForeColor}
                    RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(e.RowIndex, TryCast(table.Columns(e.ColumnIndex).Tag, DxGridColumn), appearance))
                    e.CellStyle.BackColor = appearance.BackColor
                    e.CellStyle.ForeColor = appearance.ForeColor
                End Sub
            AddHandler table.RowsAdded, Sub(sender, e) RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            AddHandler table.RowsRemoved, Sub(sender, e) RaiseEvent RowCountChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsFind
        ''' <summary>Whether the view shows its own find panel; the stand-in finds through a SearchControl.</summary>
        Public Property AllowFindPanel As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        ''' <summary>Whether a new row is focused when it is added (AddNewRow always focuses it).</summary>
        Public Property AutoFocusNewRow As Boolean
    End Class

    Partial Public Class GridOptionsPrint
        Public Property PrintFilterInfo As Boolean
    End Class

    Partial Public Class GridView
        Public ReadOnly Property OptionsFind As New GridOptionsFind()
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation()
        ''' <summary>The title of the view, printed above it.</summary>
        Public Property ViewCaption As String = ""
    End Class

End Namespace
