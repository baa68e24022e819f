' Stand-in for DevExpress WinForms (XtraGrid, XtraEditors, XtraReports), a paid library that can't
' be had here. Only the types and members the program's windows call are here.
' - XtraGrid: GridControl shows the rows of the list it is bound to (a BindingSource, DataView,
'   DataTable or other list) in a DataGridView, with the columns of its GridView (field name,
'   caption, width, order, display format). The view's rows are the bound list's rows: the focused
'   row is the list's current position, and cell values are written into the bound rows. Layouts
'   are saved to and restored from an XML file of the columns. Exports write their file: text
'   (tab-separated, a header row of captions first), XLS (an Excel 2003 XML workbook) and PDF (the
'   same table as lines of text); print preview is a printer's job and does nothing here. The grid
'   has no row for a new item: rows are added with a ControlNavigator's + button.
' - XtraEditors: SearchControl filters the rows of its grid to those holding the typed text;
'   ControlNavigator moves through, adds and removes the rows of its grid; TextEdit and SpinEdit
'   are a text box and a number box with an EditValue.
' - XtraReports: the report and its end-user designer. The designer is a host program: showing it
'   only raises DesignerLoaded on the report, so the program can give the report its data.
' A path may use backslashes as folder separators, as the program writes them.
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Linq
Imports System.Xml
Imports DxBorderStyles = DevExpress.XtraEditors.Controls.BorderStyles
Imports DxGridColumn = DevExpress.XtraGrid.Columns.GridColumn
Imports DxGridColumns = DevExpress.XtraGrid.Columns.GridColumnCollection
Imports DxGridControl = DevExpress.XtraGrid.GridControl
Imports DxLookAndFeel = DevExpress.LookAndFeel.UserLookAndFeel

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    ''' <summary>How a column shows its values: a .NET format string for numbers or dates.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""

        Friend Function Format(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatType <> FormatType.None AndAlso FormatString <> "" AndAlso TypeOf value Is IFormattable Then
                Return DirectCast(value, IFormattable).ToString(FormatString, CultureInfo.CurrentCulture)
            End If
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function
    End Class

End Namespace

Namespace DevExpress.Data

    Public Enum UnboundColumnType
        Bound
        [Integer]
        [Decimal]
        [DateTime]
        [String]
        [Boolean]
        [Object]
    End Enum

End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        WindowsXP
        Skin
    End Enum

    ''' <summary>The skin settings of a control; the stand-in draws with the system's look.</summary>
    Public Class UserLookAndFeel
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property SkinName As String = ""
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    ''' <summary>A grid that shows its MainView's columns of the rows of its DataSource.</summary>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        ''' <summary>The row handle of no row.</summary>
        Public Const InvalidRowHandle As Integer = Integer.MinValue

        Friend ReadOnly Table As New DataGridView()
        Private _dataSource As Object
        Private _mainView As Views.Base.BaseView

        Public Sub New()
            Table.Dock = DockStyle.Fill
            Table.AutoGenerateColumns = False
            Table.Name = "Table"
            Controls.Add(Table)
        End Sub

        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)
        Public ReadOnly Property LookAndFeel As New DxLookAndFeel()
        Public ReadOnly Property EmbeddedNavigator As New GridControlNavigator()

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Table.DataSource = value
                MainView?.LayoutChanged()
            End Set
        End Property

        Public Property MainView As Views.Base.BaseView
            Get
                Return _mainView
            End Get
            Set(value As Views.Base.BaseView)
                _mainView = value
                If value IsNot Nothing Then value.GridControl = Me
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            MainView?.LayoutChanged()
        End Sub

        ''' <summary>Shows the bound list's rows again, as they are now.</summary>
        Public Sub RefreshDataSource()
            MainView?.RefreshData()
        End Sub

        Public Sub ExportToText(filePath As String)
            File.WriteAllLines(GridExport.PathOf(filePath), GridExport.Lines(View(), ControlChars.Tab))
        End Sub

        Public Sub ExportToXls(filePath As String)
            GridExport.WriteWorkbook(GridExport.PathOf(filePath), View())
        End Sub

        Public Sub ExportToPdf(filePath As String)
            GridExport.WritePdf(GridExport.PathOf(filePath), View())
        End Sub

        ''' <summary>The print preview belongs to a printer: nothing is shown.</summary>
        Public Sub ShowPrintPreview()
        End Sub

        Private Function View() As Views.Grid.GridView
            Return DirectCast(MainView, Views.Grid.GridView)
        End Function
    End Class

    ''' <summary>The record bar built into a grid.</summary>
    Public Class GridControlNavigator
        Public Property Margin As Padding
    End Class

    ''' <summary>The exports of a grid view: its visible columns of all its rows, as shown.</summary>
    Friend NotInheritable Class GridExport

        Friend Shared Function PathOf(filePath As String) As String
            Return filePath.Replace("\"c, Path.DirectorySeparatorChar)
        End Function

        Friend Shared Function Cells(view As Views.Grid.GridView) As List(Of String())
            Dim columns As List(Of DxGridColumn) = view.VisibleColumns()
            Dim result As New List(Of String())
            result.Add(columns.Select(Function(c) c.ShownCaption()).ToArray())
            For row As Integer = 0 To view.RowCount - 1
                Dim handle As Integer = row
                result.Add(columns.Select(Function(c) c.DisplayFormat.Format(view.GetRowCellValue(handle, c))).ToArray())
            Next
            Return result
        End Function

        Friend Shared Function Lines(view As Views.Grid.GridView, separator As String) As IEnumerable(Of String)
            Return Cells(view).Select(Function(r) String.Join(separator, r))
        End Function

        ''' <summary>An Excel 2003 XML workbook of one sheet: the header row, then the rows.</summary>
        Friend Shared Sub WriteWorkbook(filePath As String, view As Views.Grid.GridView)
            Const ss As String = "urn:schemas-microsoft-com:office:spreadsheet"
            Dim columns As List(Of DxGridColumn) = view.VisibleColumns()
            Using w As XmlWriter = XmlWriter.Create(filePath, New XmlWriterSettings With {.Indent = True})
                w.WriteStartDocument()
                w.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                w.WriteStartElement("ss", "Workbook", ss)
                w.WriteStartElement("ss", "Worksheet", ss)
                w.WriteAttributeString("Name", ss, If(view.Name, "Sheet1"))
                w.WriteStartElement("ss", "Table", ss)
                w.WriteStartElement("ss", "Row", ss)
                For Each c As DxGridColumn In columns
                    WriteCell(w, "String", c.ShownCaption())
                Next
                w.WriteEndElement()
                For row As Integer = 0 To view.RowCount - 1
                    w.WriteStartElement("ss", "Row", ss)
                    For Each c As DxGridColumn In columns
                        Dim value As Object = view.GetRowCellValue(row, c)
                        If TypeOf value Is Double OrElse TypeOf value Is Decimal OrElse TypeOf value Is Integer OrElse TypeOf value Is Long OrElse TypeOf value Is Single Then
                            WriteCell(w, "Number", Convert.ToString(value, CultureInfo.InvariantCulture))
                        Else
                            WriteCell(w, "String", c.DisplayFormat.Format(value))
                        End If
                    Next
                    w.WriteEndElement()
                Next
                w.WriteEndDocument()
            End Using
        End Sub

        Private Shared Sub WriteCell(w As XmlWriter, type As String, text As String)
            Const ss As String = "urn:schemas-microsoft-com:office:spreadsheet"
            w.WriteStartElement("ss", "Cell", ss)
            w.WriteStartElement("ss", "Data", ss)
            w.WriteAttributeString("Type", ss, type)
            w.WriteString(text)
            w.WriteEndElement()
            w.WriteEndElement()
        End Sub

        ''' <summary>
        ''' A PDF of landscape A4 pages holding the table as lines of Courier text, the columns padded
        ''' to their widest cell.
        ''' </summary>
        Friend Shared Sub WritePdf(filePath As String, view As Views.Grid.GridView)
            Dim rows As List(Of String()) = Cells(view)
            Dim widths(rows(0).Length - 1) As Integer
            For Each r As String() In rows
                For i As Integer = 0 To r.Length - 1
                    widths(i) = Math.Max(widths(i), r(i).Length)
                Next
            Next
            Dim lines As List(Of String) = rows.Select(Function(r) String.Join("  ", r.Select(Function(t, i) t.PadRight(widths(i))))).ToList()
            lines.Insert(1, New String("-"c, If(lines(0).Length = 0, 1, lines(0).Length)))
            Const perPage As Integer = 50
            Dim pages As Integer = Math.Max(1, CInt(Math.Ceiling(lines.Count / perPage)))
            Dim objects As New List(Of String)
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
            objects.Add("<< /Type /Pages /Kids [" & String.Join(" ", Enumerable.Range(0, pages).Select(Function(p) (4 + 2 * p) & " 0 R")) & "] /Count " & pages & " >>")
            objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>")
            For p As Integer = 0 To pages - 1
                ' Courier is 0.6 em wide: the font is made small enough for the longest line to fit.
                Dim size As Double = Math.Min(8, 780 / (0.6 * Math.Max(1, lines.Max(Function(l) l.Length))))
                Dim text As New StringBuilder(String.Format(CultureInfo.InvariantCulture, "BT /F1 {0:0.##} Tf {1:0.##} TL 30 560 Td", size, size * 1.25) & vbLf)
                For Each line As String In lines.Skip(p * perPage).Take(perPage)
                    text.Append("(" & line.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*" & vbLf)
                Next
                text.Append("ET")
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 842 595] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p) & " 0 R >>")
                objects.Add("<< /Length " & Latin1.GetByteCount(text.ToString()) & " >>" & vbLf & "stream" & vbLf & text.ToString() & vbLf & "endstream")
            Next
            Using stream As New FileStream(filePath, FileMode.Create)
                Dim offsets As New List(Of Long)
                Write(stream, "%PDF-1.4" & vbLf)
                For i As Integer = 0 To objects.Count - 1
                    offsets.Add(stream.Position)
                    Write(stream, (i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
                Next
                Dim xref As Long = stream.Position
                Write(stream, "xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each offset As Long In offsets
                    Write(stream, offset.ToString("D10") & " 00000 n " & vbLf)
                Next
                Write(stream, "trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            End Using
        End Sub

        Private Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding(1252)

        Private Shared Sub Write(stream As Stream, text As String)
            Dim bytes As Byte() = Latin1.GetBytes(text)
            stream.Write(bytes, 0, bytes.Length)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    ''' <summary>One column of a grid view: the field of the bound rows it shows, and how.</summary>
    Public Class GridColumn
        Inherits Component

        Private _caption As String = ""
        Private _fieldName As String = ""
        Private _visible As Boolean
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Friend View As Views.Grid.GridView

        Public Property Name As String = ""
        Public ReadOnly Property DisplayFormat As New Utils.FormatInfo()
        Public ReadOnly Property GroupFormat As New Utils.FormatInfo()
        Public Property UnboundType As Data.UnboundColumnType

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                View?.LayoutChanged()
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = value
                View?.LayoutChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                View?.LayoutChanged()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value
                View?.LayoutChanged()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                View?.LayoutChanged()
            End Set
        End Property
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly _view As Views.Grid.GridView

        Friend Sub New(view As Views.Grid.GridView)
            _view = view
        End Sub

        Public Sub AddRange(columns As GridColumn())
            For Each c As GridColumn In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            _view.LayoutChanged()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ScrollVisibility
        Never
        Always
        Auto
    End Enum

    ''' <summary>A view of a grid's rows.</summary>
    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Overridable Property GridControl As DxGridControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            LayoutChanged()
        End Sub

        Friend MustOverride Sub LayoutChanged()
        Public MustOverride Sub RefreshData()
        Public MustOverride Sub SaveLayoutToXml(xmlFile As String)
        Public MustOverride Sub RestoreLayoutFromXml(xmlFile As String)
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Class GridOptionsBehavior
        Friend View As GridView
        Private _allowAddRows As Utils.DefaultBoolean = Utils.DefaultBoolean.Default
        Private _allowDeleteRows As Utils.DefaultBoolean = Utils.DefaultBoolean.Default
        Private _editable As Boolean = True
        Private _readOnly As Boolean

        Public Property AllowPixelScrolling As Utils.DefaultBoolean = Utils.DefaultBoolean.Default

        Public Property AllowAddRows As Utils.DefaultBoolean
            Get
                Return _allowAddRows
            End Get
            Set(value As Utils.DefaultBoolean)
                _allowAddRows = value
                View?.ApplyOptions()
            End Set
        End Property

        Public Property AllowDeleteRows As Utils.DefaultBoolean
            Get
                Return _allowDeleteRows
            End Get
            Set(value As Utils.DefaultBoolean)
                _allowDeleteRows = value
                View?.ApplyOptions()
            End Set
        End Property

        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(value As Boolean)
                _editable = value
                View?.ApplyOptions()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                View?.ApplyOptions()
            End Set
        End Property
    End Class

    Public Class GridOptionsPrint
        Public Property AllowMultilineHeaders As Boolean
        Public Property AutoWidth As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
    End Class

    Public Class GridOptionsView
        Public Property ColumnAutoWidth As Boolean = True
        Public Property NewItemRowPosition As NewItemRowPosition
        Public Property ShowGroupPanel As Boolean = True
    End Class

    ''' <summary>
    ''' The rows of the grid's DataSource in the grid's columns. A row handle is the row's index in
    ''' the bound list; the focused row is the list's current position.
    ''' </summary>
    Public Class GridView
        Inherits Base.BaseView

        Private _grid As DxGridControl

        Public Sub New()
            Columns = New DxGridColumns(Me)
            OptionsBehavior.View = Me
        End Sub

        Public ReadOnly Property Columns As DxGridColumns
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior()
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint()
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection()
        Public ReadOnly Property OptionsView As New GridOptionsView()
        Public Property HorzScrollVisibility As Base.ScrollVisibility
        Public Property VertScrollVisibility As Base.ScrollVisibility

        Public Overrides Property GridControl As DxGridControl
            Get
                Return _grid
            End Get
            Set(value As DxGridControl)
                _grid = value
                If value IsNot Nothing Then
                    RemoveHandler value.Table.DataError, AddressOf TableDataError
                    AddHandler value.Table.DataError, AddressOf TableDataError
                End If
                LayoutChanged()
            End Set
        End Property

        ''' <summary>The bound list's current row, or InvalidRowHandle when it has none.</summary>
        Public Property FocusedRowHandle As Integer
            Get
                Dim current As CurrencyManager = Manager()
                If current Is Nothing OrElse current.Position < 0 Then Return DxGridControl.InvalidRowHandle
                Return current.Position
            End Get
            Set(value As Integer)
                Dim current As CurrencyManager = Manager()
                If current IsNot Nothing AndAlso value >= 0 AndAlso value < current.Count Then current.Position = value
            End Set
        End Property

        ''' <summary>The column of the grid's current cell, else the first visible column.</summary>
        Public Property FocusedColumn As DxGridColumn
            Get
                Dim cell As DataGridViewCell = If(_grid Is Nothing, Nothing, _grid.Table.CurrentCell)
                If cell IsNot Nothing Then Return TryCast(_grid.Table.Columns(cell.ColumnIndex).Tag, DxGridColumn)
                Return VisibleColumns().FirstOrDefault()
            End Get
            Set(value As DxGridColumn)
                FocusColumn(value)
            End Set
        End Property

        ''' <summary>Whether a cell of the grid is being edited.</summary>
        Public ReadOnly Property IsEditing As Boolean
            Get
                Return _grid IsNot Nothing AndAlso _grid.Table.IsCurrentCellInEditMode
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Dim rows As IList = List()
                Return If(rows Is Nothing, 0, rows.Count)
            End Get
        End Property

        Public Function GetRowCellValue(rowHandle As Integer, column As DxGridColumn) As Object
            Dim row As DataRowView = RowOf(rowHandle)
            If row Is Nothing OrElse Not row.Row.Table.Columns.Contains(column.FieldName) Then Return Nothing
            Return row(column.FieldName)
        End Function

        ''' <summary>
        ''' Writes a value into a bound row's field, converted to the field's type; Nothing is no
        ''' value. A handle of no row, or a column of no field of the rows, changes nothing.
        ''' </summary>
        Public Sub SetRowCellValue(rowHandle As Integer, column As DxGridColumn, value As Object)
            Dim row As DataRowView = RowOf(rowHandle)
            If row Is Nothing OrElse column Is Nothing OrElse Not row.Row.Table.Columns.Contains(column.FieldName) Then Return
            row.Row(column.FieldName) = If(value, DBNull.Value)
            _grid?.Table.Refresh()
        End Sub

        Public Sub SetFocusedRowCellValue(column As DxGridColumn, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        ''' <summary>The stand-in doesn't group rows: there is nothing to expand.</summary>
        Public Sub ExpandAllGroups()
        End Sub

        ''' <summary>Sizes each column to its content.</summary>
        Public Sub BestFitColumns()
            If _grid Is Nothing Then Return
            _grid.Table.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
            Dim fitted = _grid.Table.Columns.Cast(Of DataGridViewColumn)().Select(Function(shown) New With {.Column = DirectCast(shown.Tag, DxGridColumn), shown.Width}).ToList()
            For Each fit In fitted
                fit.Column.Width = fit.Width
            Next
        End Sub

        Public Overrides Sub RefreshData()
            Manager()?.Refresh()
            _grid?.Table.Refresh()
        End Sub

        ''' <summary>Writes the columns' field, caption, visibility, order and width to an XML file.</summary>
        Public Overrides Sub SaveLayoutToXml(xmlFile As String)
            Using w As XmlWriter = XmlWriter.Create(GridExport.PathOf(xmlFile), New XmlWriterSettings With {.Indent = True})
                w.WriteStartElement("GridLayout")
                w.WriteAttributeString("View", Name)
                For Each c As DxGridColumn In Columns
                    w.WriteStartElement("Column")
                    w.WriteAttributeString("FieldName", c.FieldName)
                    w.WriteAttributeString("Caption", c.Caption)
                    w.WriteAttributeString("Visible", XmlConvert.ToString(c.Visible))
                    w.WriteAttributeString("VisibleIndex", XmlConvert.ToString(c.VisibleIndex))
                    w.WriteAttributeString("Width", XmlConvert.ToString(c.Width))
                    w.WriteEndElement()
                Next
                w.WriteEndElement()
            End Using
        End Sub

        ''' <summary>
        ''' Gives the columns the visibility, order and width that SaveLayoutToXml wrote, by field
        ''' name. A missing file throws, as in DevExpress.
        ''' </summary>
        Public Overrides Sub RestoreLayoutFromXml(xmlFile As String)
            Dim layout As New XmlDocument()
            layout.Load(GridExport.PathOf(xmlFile))
            For Each saved As XmlElement In layout.SelectNodes("/GridLayout/Column")
                Dim column As DxGridColumn = Columns.FirstOrDefault(Function(c) c.FieldName = saved.GetAttribute("FieldName"))
                If column Is Nothing Then Continue For
                column.Visible = XmlConvert.ToBoolean(saved.GetAttribute("Visible"))
                column.VisibleIndex = XmlConvert.ToInt32(saved.GetAttribute("VisibleIndex"))
                column.Width = XmlConvert.ToInt32(saved.GetAttribute("Width"))
            Next
        End Sub

        Friend Function VisibleColumns() As List(Of DxGridColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        ''' <summary>Shows the visible columns in the grid, in their order.</summary>
        Friend Overrides Sub LayoutChanged()
            If _grid Is Nothing Then Return
            Dim fields As PropertyDescriptorCollection = _grid.Fields()
            _grid.Table.Columns.Clear()
            For Each c As DxGridColumn In VisibleColumns()
                Dim field As PropertyDescriptor = If(fields Is Nothing, Nothing, fields.Find(c.FieldName, False))
                Dim shown As DataGridViewColumn
                If field IsNot Nothing AndAlso field.PropertyType Is GetType(Boolean) Then
                    shown = New DataGridViewCheckBoxColumn()
                Else
                    shown = New DataGridViewTextBoxColumn()
                End If
                shown.DataPropertyName = c.FieldName
                shown.HeaderText = c.ShownCaption()
                shown.Width = Math.Max(c.Width, 5)
                shown.Tag = c
                If c.DisplayFormat.FormatType <> Utils.FormatType.None Then shown.DefaultCellStyle.Format = c.DisplayFormat.FormatString
                _grid.Table.Columns.Add(shown)
            Next
            ApplyOptions()
        End Sub

        Friend Sub ApplyOptions()
            If _grid Is Nothing Then Return
            Dim locked As Boolean = OptionsBehavior.ReadOnly OrElse Not OptionsBehavior.Editable
            _grid.Table.ReadOnly = locked
            ' Rows are added with the navigator's + button: Mono's DataGridView, while its row for a
            ' new item is current, starts a new item in the list whenever a row is added to it.
            _grid.Table.AllowUserToAddRows = False
            _grid.Table.AllowUserToDeleteRows = Not locked AndAlso OptionsBehavior.AllowDeleteRows <> Utils.DefaultBoolean.False
        End Sub

        ''' <summary>Shows only the rows that hold the text in a visible column; no text shows all.</summary>
        Friend Sub ApplyFindFilter(text As String)
            If _grid Is Nothing Then Return
            Dim view As IBindingListView = TryCast(Manager()?.List, IBindingListView)
            If view Is Nothing Then Return
            Dim fields As PropertyDescriptorCollection = _grid.Fields()
            Dim pattern As String = New String(text.SelectMany(Function(ch) If("[]*%".Contains(ch), "[" & ch & "]", If(ch = "'"c, "''", ch.ToString()))).ToArray())
            Dim terms = VisibleColumns().Where(Function(c) fields.Find(c.FieldName, False) IsNot Nothing).
                Select(Function(c) "CONVERT([" & c.FieldName.Replace("]", "\]") & "], 'System.String') LIKE '%" & pattern & "%'")
            SetFindFilter(view, If(text = "" OrElse Not terms.Any(), "", String.Join(" OR ", terms)))
        End Sub

        Friend Function Manager() As CurrencyManager
            If _grid Is Nothing OrElse _grid.DataSource Is Nothing Then Return Nothing
            Dim provider As ICurrencyManagerProvider = TryCast(_grid.DataSource, ICurrencyManagerProvider)
            If provider IsNot Nothing Then Return provider.CurrencyManager
            Return DirectCast(_grid.BindingContext(_grid.DataSource, _grid.DataMember), CurrencyManager)
        End Function

        Private Function List() As IList
            Return Manager()?.List
        End Function

        Private Function RowOf(rowHandle As Integer) As DataRowView
            Dim rows As IList = List()
            If rows Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= rows.Count Then Return Nothing
            Return TryCast(rows(rowHandle), DataRowView)
        End Function

        ''' <summary>A value typed into a cell that its field can't take is refused, with a message.</summary>
        Private Sub TableDataError(sender As Object, e As DataGridViewDataErrorEventArgs)
            MessageBox.Show(e.Exception.Message, "Invalid value", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Enum NavigatorButtonsTextLocation
        None
        Begin
        Center
        [End]
    End Enum

    ''' <summary>
    ''' A find box for a grid (its Client): the grid shows only the rows holding the typed text.
    ''' </summary>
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
            TryCast(Client?.MainView, XtraGrid.Views.Grid.GridView)?.ApplyFindFilter(Text)
        End Sub
    End Class

    ''' <summary>
    ''' A bar of buttons that moves to the first, previous, next or last row of its grid, adds a row
    ''' and removes the current one, as far as the grid's view allows.
    ''' </summary>
    Public Class ControlNavigator
        Inherits Control

        Private ReadOnly _buttons As New List(Of Button)

        Public Sub New()
            For Each caption As String In {"|<", "<", ">", ">|", "+", "-"}
                Dim button As New Button With {.Text = caption, .TabStop = False, .FlatStyle = FlatStyle.Flat}
                AddHandler button.Click, AddressOf ButtonClick
                _buttons.Add(button)
                Controls.Add(button)
            Next
        End Sub

        Public Property NavigatableControl As XtraGrid.GridControl
        Public Property BorderStyle As DxBorderStyles
        Public Property ShowToolTips As Boolean
        Public Property TextLocation As NavigatorButtonsTextLocation
        Public ReadOnly Property LookAndFeel As New DxLookAndFeel()

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim size As Integer = Math.Min(Height, Width \ _buttons.Count)
            For i As Integer = 0 To _buttons.Count - 1
                _buttons(i).SetBounds(i * size, 0, size, Height)
            Next
        End Sub

        Private Sub ButtonClick(sender As Object, e As EventArgs)
            Dim view As XtraGrid.Views.Grid.GridView = TryCast(NavigatableControl?.MainView, XtraGrid.Views.Grid.GridView)
            Dim manager As CurrencyManager = view?.Manager()
            If manager Is Nothing Then Return
            Select Case _buttons.IndexOf(DirectCast(sender, Button))
                Case 0
                    manager.Position = 0
                Case 1
                    manager.Position -= 1
                Case 2
                    manager.Position += 1
                Case 3
                    manager.Position = manager.Count - 1
                Case 4
                    If view.OptionsBehavior.Editable AndAlso Not view.OptionsBehavior.ReadOnly AndAlso view.OptionsBehavior.AllowAddRows <> Utils.DefaultBoolean.False Then manager.AddNew()
                Case 5
                    If view.OptionsBehavior.Editable AndAlso Not view.OptionsBehavior.ReadOnly AndAlso view.OptionsBehavior.AllowDeleteRows <> Utils.DefaultBoolean.False AndAlso manager.Position >= 0 Then manager.RemoveAt(manager.Position)
            End Select
        End Sub
    End Class

    ''' <summary>A text box whose EditValue is its text, or DBNull while it is empty.</summary>
    Public Class TextEdit
        Inherits TextBox

        Public Property EditValue As Object
            Get
                If Text = "" Then Return DBNull.Value
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", Convert.ToString(value, CultureInfo.CurrentCulture))
            End Set
        End Property
    End Class

    ''' <summary>A number box whose EditValue is its Decimal value.</summary>
    Public Class SpinEdit
        Inherits NumericUpDown

        Public Sub New()
            Maximum = 1000000000D
            DecimalPlaces = 2
        End Sub

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = Convert.ToDecimal(value, CultureInfo.CurrentCulture)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    ''' <summary>A button of an editor.</summary>
    ' EditorButton and EditorButtonCollection are in DevExpressColorEdit.vb.

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class ClearButton
        Inherits Controls.EditorButton
    End Class

    Public Class SearchButton
        Inherits Controls.EditorButton
    End Class

    Public Class MRUButton
        Inherits Controls.EditorButton
    End Class

    ''' <summary>The settings of a SearchControl.</summary>
    Public Class RepositoryItemSearchControl
        Implements ISupportInitialize

        Public ReadOnly Property Buttons As New Controls.EditorButtonCollection()
        Public Property Client As XtraGrid.GridControl
        Public Property ShowMRUButton As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraReports.UI

    ''' <summary>A report over a data source; the stand-in neither lays it out nor prints it.</summary>
    Public Class XtraReport
        Inherits Component

        Public Property Name As String = ""
        Public Property DisplayName As String = ""
        Public Property DataSource As Object
    End Class

    ''' <summary>
    ''' Opens the end-user report designer on a report. The designer is a host program: showing it
    ''' raises DesignerLoaded with the report and shows nothing.
    ''' </summary>
    Public Class ReportDesignTool
        Public Sub New(report As XtraReport)
            Me.Report = report
        End Sub

        Public ReadOnly Property Report As XtraReport
        Public ReadOnly Property DesignRibbonForm As New UserDesigner.XRDesignRibbonForm()

        Public Sub ShowRibbonDesignerDialog()
            DesignRibbonForm.DesignMdiController.OnDesignerLoaded(New UserDesigner.XRDesignPanel(Report))
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraReports.UserDesigner

    Public Class DesignerLoadedEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub DesignerLoadedEventHandler(sender As Object, e As DesignerLoadedEventArgs)

    Public Class XRDesignRibbonForm
        Public ReadOnly Property DesignMdiController As New XRDesignMdiController()
    End Class

    Public Class XRDesignMdiController
        Public Event DesignerLoaded As DesignerLoadedEventHandler

        Friend Sub OnDesignerLoaded(panel As XRDesignPanel)
            RaiseEvent DesignerLoaded(panel, New DesignerLoadedEventArgs())
        End Sub
    End Class

    ''' <summary>The designer's panel that holds the report being designed.</summary>
    Public Class XRDesignPanel
        Friend Sub New(report As UI.XtraReport)
            Me.Report = report
        End Sub

        Public ReadOnly Property Report As UI.XtraReport
    End Class

End Namespace
