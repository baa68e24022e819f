' Stand-in for DevExpress XtraGrid and its find box (XtraEditors SearchControl), a paid library that
' can't be had here. GridControl shows, read-only, the rows of the list it is bound to (DataSource
' and DataMember: a DataSet and table name, a DataTable or a DataView) in the visible columns of its
' GridView (field, caption, order). A SearchControl whose Client is the grid shows only the rows
' holding its text in a shown column; the view's CustomRowFilter event can overrule that row by row.
' A row handle is the row's place among the rows shown; GetDataSourceRowIndex gives its place in
' the bound list. Only the members the program's inventory pick-list (UA) calls are here.
Imports System.ComponentModel
Imports System.Data
Imports System.Linq

Namespace DevExpress.XtraGrid

    ''' <summary>A grid that shows the rows of its data source through its main view.</summary>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Friend ReadOnly Table As New DataGridView()
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _mainView As Views.Base.BaseView
        Private _list As DataView

        Public Sub New()
            Table.Dock = DockStyle.Fill
            Table.ReadOnly = True
            Table.AllowUserToAddRows = False
            Table.AllowUserToDeleteRows = False
            Table.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Table.MultiSelect = False
            Table.RowHeadersVisible = False
            AddHandler Table.Click, Sub(sender, e) OnClick(e)
            AddHandler Table.DoubleClick, Sub(sender, e) TryCast(_mainView, Views.Grid.GridView)?.RaiseDoubleClick(e)
            Controls.Add(Table)
        End Sub

        ''' <summary>The views of the grid; the designer adds its main view here.</summary>
        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Bind()
            End Set
        End Property

        ''' <summary>The table of a DataSet data source that the grid shows.</summary>
        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Bind()
            End Set
        End Property

        Public Property MainView As Views.Base.BaseView
            Get
                Return _mainView
            End Get
            Set(value As Views.Base.BaseView)
                _mainView = value
                If value IsNot Nothing AndAlso value.GridControl IsNot Me Then value.GridControl = Me
                RefreshRows()
            End Set
        End Property

        ''' <summary>The bound list as a DataView, or Nothing while the grid has no table.</summary>
        Friend ReadOnly Property List As DataView
            Get
                Return _list
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshRows()
        End Sub

        Private Sub Bind()
            If _list IsNot Nothing Then RemoveHandler _list.ListChanged, AddressOf ListChanged
            Dim table As DataTable = Nothing
            If TypeOf _dataSource Is DataSet Then
                Dim data As DataSet = DirectCast(_dataSource, DataSet)
                If data.Tables.Contains(_dataMember) Then table = data.Tables(_dataMember)
            ElseIf TypeOf _dataSource Is DataTable Then
                table = DirectCast(_dataSource, DataTable)
            End If
            _list = If(TypeOf _dataSource Is DataView, DirectCast(_dataSource, DataView), table?.DefaultView)
            If _list IsNot Nothing Then AddHandler _list.ListChanged, AddressOf ListChanged
            RefreshRows()
        End Sub

        Private Sub ListChanged(sender As Object, e As ListChangedEventArgs)
            RefreshRows()
        End Sub

        Friend Sub RefreshRows()
            TryCast(_mainView, Views.Grid.GridView)?.ShowRows()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    ''' <summary>One column of a grid view: the field of the bound rows it shows.</summary>
    Public Class GridColumn
        Inherits Component

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)

        Public Overloads Sub AddRange(columns As GridColumn())
            MyBase.AddRange(columns)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>A view of a grid's rows.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _grid As GridControl

        Public Property Name As String = ""

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                _grid = value
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _grid?.RefreshRows()
        End Sub
    End Class

    ''' <summary>
    ''' Asks whether one row of the bound list (ListSourceRow) is shown. Setting Handled makes
    ''' Visible the answer, whatever the find text says.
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
        None
        CellFocus
        RowFocus
    End Enum

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
    End Class

    Public Class GridOptionsView
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowGroupPanel As Boolean = True
    End Class

    ''' <summary>
    ''' The rows of the grid's list that pass the find text and CustomRowFilter, in the visible
    ''' columns ordered by VisibleIndex. The grid shows them read-only.
    ''' </summary>
    Public Class GridView
        Inherits Base.BaseView

        ''' <summary>The handle of no row.</summary>
        Public Const InvalidRowHandle As Integer = Integer.MinValue

        ''' <summary>For each row handle, the row's index in the bound list.</summary>
        Private ReadOnly _shown As New List(Of Integer)
        Private _findText As String = ""

        Public ReadOnly Property Columns As New Global.DevExpress.XtraGrid.Columns.GridColumnCollection()
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior()
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu()
        Public ReadOnly Property OptionsView As New GridOptionsView()
        Public Property FocusRectStyle As DrawFocusRectStyle

        Public Event CustomRowFilter As Base.RowFilterEventHandler
        Public Event DoubleClick As EventHandler

        ''' <summary>The list the rows come from.</summary>
        Public ReadOnly Property DataSource As Object
            Get
                Return GridControl?.List
            End Get
        End Property

        ''' <summary>The handle of the current row, or InvalidRowHandle when no row is current.</summary>
        Public ReadOnly Property FocusedRowHandle As Integer
            Get
                Dim row As DataGridViewRow = GridControl?.Table.CurrentRow
                If row Is Nothing Then Return InvalidRowHandle
                Return row.Index
            End Get
        End Property

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                If GridControl Is Nothing Then Return 0
                Return GridControl.Table.SelectedRows.Count
            End Get
        End Property

        ''' <summary>The index in the bound list of the row with that handle, or -1.</summary>
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            If rowHandle < 0 OrElse rowHandle >= _shown.Count Then Return -1
            Return _shown(rowHandle)
        End Function

        ''' <summary>The text that the row's field shows; "" for no row, no such field or no value.</summary>
        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Dim index As Integer = GetDataSourceRowIndex(rowHandle)
            Dim list As DataView = GridControl?.List
            If index < 0 OrElse list Is Nothing OrElse Not list.Table.Columns.Contains(fieldName) Then Return ""
            Return Convert.ToString(list(index)(fieldName))
        End Function

        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        ''' <summary>Shows only the rows holding the text in a shown column; "" shows all rows.</summary>
        Friend Sub ApplyFindText(text As String)
            _findText = If(text, "")
            ShowRows()
        End Sub

        Private Function ShownColumns() As List(Of Global.DevExpress.XtraGrid.Columns.GridColumn)
            Return Columns.Where(Function(c) c.Visible OrElse c.VisibleIndex >= 0).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        ''' <summary>Fills the grid with the rows that pass the filters, in the shown columns.</summary>
        Friend Sub ShowRows()
            Dim grid As GridControl = GridControl
            If grid Is Nothing Then Return
            Dim table As DataGridView = grid.Table
            Dim shown As List(Of Global.DevExpress.XtraGrid.Columns.GridColumn) = ShownColumns()
            _shown.Clear()
            table.Rows.Clear()
            table.Columns.Clear()
            For Each c As Global.DevExpress.XtraGrid.Columns.GridColumn In shown
                table.Columns.Add(c.FieldName, If(c.Caption = "", c.FieldName, c.Caption))
            Next
            Dim list As DataView = grid.List
            If list Is Nothing OrElse shown.Count = 0 Then Return
            For i As Integer = 0 To list.Count - 1
                Dim cells As String() = shown.Select(Function(c) If(list.Table.Columns.Contains(c.FieldName), Convert.ToString(list(i)(c.FieldName)), "")).ToArray()
                Dim visible As Boolean = _findText = "" OrElse cells.Any(Function(t) t.IndexOf(_findText, StringComparison.CurrentCultureIgnoreCase) >= 0)
                Dim e As New Base.RowFilterEventArgs(i, visible)
                RaiseEvent CustomRowFilter(Me, e)
                If e.Handled Then visible = e.Visible
                If Not visible Then Continue For
                _shown.Add(i)
                table.Rows.Add(cells)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>A find box: its Client grid shows only the rows holding the typed text.</summary>
    Public Class SearchControl
        Inherits TextBox

        Public ReadOnly Property Properties As New Repository.RepositoryItemSearchControl()

        Public Property Client As XtraGrid.GridControl
            Get
                Return Properties.Client
            End Get
            Set(value As XtraGrid.GridControl)
                Properties.Client = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            TryCast(Client?.MainView, XtraGrid.Views.Grid.GridView)?.ApplyFindText(Text)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Enum ShowDefaultButtonsMode
        [Default]
        Always
        AutoShowClear
        AutoChangeSearchToClear
    End Enum

    Public Class ClearButton
        Inherits Controls.EditorButton

        Public Sub New()
            MyBase.New(Controls.ButtonPredefines.Clear)
        End Sub
    End Class

    Public Class SearchButton
        Inherits Controls.EditorButton

        Public Sub New()
            MyBase.New(Controls.ButtonPredefines.Search)
        End Sub
    End Class

    ''' <summary>The settings of a SearchControl.</summary>
    Public Class RepositoryItemSearchControl
        Implements ISupportInitialize

        Public ReadOnly Property Buttons As New Controls.EditorButtonCollection()
        Public Property Client As XtraGrid.GridControl
        ''' <summary>Milliseconds between typing and finding; the stand-in finds at once.</summary>
        Public Property FindDelay As Integer = 1000
        Public Property ShowDefaultButtonsMode As ShowDefaultButtonsMode

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
