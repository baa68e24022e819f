' Stand-in for NetOffice.ExcelApi, the NetOffice wrapper that drives Microsoft Excel through COM.
' Excel is a host program that can't be had here, so this is a plain stand-in: it records what
' the program writes (the workbooks, their sheets and the cell values, with the fonts set on
' them), and when the program saves a workbook it writes the cells to that file: an XML
' Spreadsheet 2003 (SpreadsheetML) file, or comma- or tab-separated text for the text formats.
' Only the members the program calls are here.
Imports System.Globalization
Imports System.Linq
Imports System.IO
Imports System.Text
Imports System.Xml

Namespace NetOffice

    ''' <summary>The base of every wrapped Excel object: releases the object.</summary>
    Public Class COMObject
        Implements IDisposable

        Public Overridable Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace

Namespace NetOffice.ExcelApi.Enums

    ''' <summary>The file formats of Workbook.SaveAs, with Excel's numbers.</summary>
    Public Enum XlFileFormat
        xlCSV = 6
        xlTextWindows = 20
        xlUnicodeText = 42
        xlXMLSpreadsheet = 46
        xlExcel12 = 50
        xlOpenXMLWorkbook = 51
        xlExcel8 = 56
        xlWorkbookNormal = -4143
        xlCurrentPlatformText = -4158
    End Enum

End Namespace

Namespace NetOffice.ExcelApi

    ''' <summary>Excel itself: holds the open workbooks.</summary>
    Public Class Application
        Inherits COMObject

        Public Sub New()
            _Workbooks = New Workbooks()
        End Sub

        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True
        Public ReadOnly Property Workbooks As Workbooks

        ''' <summary>Closes Excel with the workbooks still open.</summary>
        Public Sub Quit()
            _Workbooks.Items.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Inherits COMObject

        Friend ReadOnly Items As New List(Of Workbook)

        Friend Sub New()
        End Sub

        ''' <summary>A new workbook with three empty sheets, as Excel makes it.</summary>
        Public Function Add() As Workbook
            Dim book As New Workbook(Me)
            Items.Add(book)
            Return book
        End Function
    End Class

    Public Class Workbook
        Inherits COMObject

        Private ReadOnly _owner As Workbooks

        Friend Sub New(owner As Workbooks)
            _owner = owner
            _Worksheets = New Sheets()
            For i As Integer = 1 To 3
                _Worksheets.Items.Add(New Worksheet(_Worksheets, "Sheet" & i))
            Next
        End Sub

        Public ReadOnly Property Worksheets As Sheets

        Public Sub SaveAs(Filename As Object)
            SaveAs(Filename, XlFileFormatDefault(CStr(Filename)))
        End Sub

        Public Sub SaveAs(Filename As Object, FileFormat As Object)
            Dim path As String = CStr(Filename)
            Dim format As Enums.XlFileFormat = CType(CInt(FileFormat), Enums.XlFileFormat)
            Select Case format
                Case Enums.XlFileFormat.xlCSV
                    File.WriteAllText(path, SheetText(ActiveSheet, ","), Encoding.UTF8)
                Case Enums.XlFileFormat.xlTextWindows, Enums.XlFileFormat.xlUnicodeText, Enums.XlFileFormat.xlCurrentPlatformText
                    File.WriteAllText(path, SheetText(ActiveSheet, vbTab), Encoding.UTF8)
                Case Else
                    WriteSpreadsheetML(path)
            End Select
        End Sub

        Public Sub Close()
            _owner.Items.Remove(Me)
        End Sub

        Private ReadOnly Property ActiveSheet As Worksheet
            Get
                Return _Worksheets.Items(0)
            End Get
        End Property

        Private Shared Function XlFileFormatDefault(path As String) As Enums.XlFileFormat
            Select Case System.IO.Path.GetExtension(path).ToLowerInvariant()
                Case ".csv"
                    Return Enums.XlFileFormat.xlCSV
                Case ".txt"
                    Return Enums.XlFileFormat.xlTextWindows
                Case Else
                    Return Enums.XlFileFormat.xlXMLSpreadsheet
            End Select
        End Function

        Private Shared Function SheetText(sheet As Worksheet, separator As String) As String
            Dim text As New StringBuilder()
            For row As Integer = 1 To sheet.LastRow
                Dim fields As New List(Of String)
                For column As Integer = 1 To sheet.LastColumn
                    Dim cell As Cell = Nothing
                    Dim value As String = If(sheet.CellAt(row, column, cell), cell.Text, "")
                    If value.Contains(separator) OrElse value.Contains("""") OrElse value.Contains(vbLf) Then
                        value = """" & value.Replace("""", """""") & """"
                    End If
                    fields.Add(value)
                Next
                text.AppendLine(String.Join(separator, fields))
            Next
            Return text.ToString()
        End Function

        Private Sub WriteSpreadsheetML(path As String)
            Const ss As String = "urn:schemas-microsoft-com:office:spreadsheet"
            Dim settings As New XmlWriterSettings With {.Indent = True, .Encoding = New UTF8Encoding(False)}
            Using xml As XmlWriter = XmlWriter.Create(path, settings)
                xml.WriteStartDocument()
                xml.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                xml.WriteStartElement("Workbook", ss)
                xml.WriteAttributeString("xmlns", "ss", Nothing, ss)
                xml.WriteStartElement("Styles", ss)
                xml.WriteStartElement("Style", ss)
                xml.WriteAttributeString("ID", ss, "Bold")
                xml.WriteStartElement("Font", ss)
                xml.WriteAttributeString("Bold", ss, "1")
                xml.WriteEndElement()
                xml.WriteEndElement()
                xml.WriteEndElement()
                For Each sheet As Worksheet In _Worksheets.Items
                    xml.WriteStartElement("Worksheet", ss)
                    xml.WriteAttributeString("Name", ss, sheet.Name)
                    xml.WriteStartElement("Table", ss)
                    For row As Integer = 1 To sheet.LastRow
                        xml.WriteStartElement("Row", ss)
                        xml.WriteAttributeString("Index", ss, row.ToString(CultureInfo.InvariantCulture))
                        For column As Integer = 1 To sheet.LastColumn
                            Dim cell As Cell = Nothing
                            If Not sheet.CellAt(row, column, cell) OrElse cell.Value Is Nothing Then Continue For
                            xml.WriteStartElement("Cell", ss)
                            xml.WriteAttributeString("Index", ss, column.ToString(CultureInfo.InvariantCulture))
                            If cell.Bold Then xml.WriteAttributeString("StyleID", ss, "Bold")
                            xml.WriteStartElement("Data", ss)
                            Dim isNumber As Boolean = TypeOf cell.Value Is Integer OrElse TypeOf cell.Value Is Double OrElse
                                TypeOf cell.Value Is Decimal OrElse TypeOf cell.Value Is Single OrElse TypeOf cell.Value Is Long
                            xml.WriteAttributeString("Type", ss, If(isNumber, "Number", "String"))
                            xml.WriteString(If(isNumber, Convert.ToString(cell.Value, CultureInfo.InvariantCulture), cell.Text))
                            xml.WriteEndElement()
                            xml.WriteEndElement()
                        Next
                        xml.WriteEndElement()
                    Next
                    xml.WriteEndElement()
                    xml.WriteEndElement()
                Next
                xml.WriteEndElement()
                xml.WriteEndDocument()
            End Using
        End Sub
    End Class

    ''' <summary>The sheets of a workbook, numbered from 1 as in Excel.</summary>
    Public Class Sheets
        Inherits COMObject

        Friend ReadOnly Items As New List(Of Worksheet)

        Friend Sub New()
        End Sub

        Default Public ReadOnly Property Item(index As Object) As Object
            Get
                Return Items(CInt(index) - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
    End Class

    ''' <summary>What the program wrote into one cell.</summary>
    Friend Class Cell
        Public Property Value As Object
        Public Property Bold As Boolean
        Public Property Size As Object
        Public Property FontName As Object

        Public ReadOnly Property Text As String
            Get
                Return If(Value Is Nothing, "", Convert.ToString(Value, CultureInfo.CurrentCulture))
            End Get
        End Property
    End Class

    Public Class Worksheet
        Inherits COMObject

        Private ReadOnly _owner As Sheets
        Private ReadOnly _cells As New Dictionary(Of Long, Cell)

        Friend Sub New(owner As Sheets, name As String)
            _owner = owner
            Me.Name = name
        End Sub

        Public Property Name As String

        ''' <summary>The cells at an A1-style address ("B3", "$B$3" or "A1:C2").</summary>
        Public ReadOnly Property Range(Cell1 As Object) As Range
            Get
                Return New Range(Me, CStr(Cell1))
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, Nothing)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Me, Nothing)
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Me, Nothing)
            End Get
        End Property

        ''' <summary>Removes the sheet from its workbook.</summary>
        Public Sub Delete()
            _owner.Items.Remove(Me)
        End Sub

        ''' <summary>The cell at a row and column (both from 1), if the program wrote to it.</summary>
        Friend Function CellAt(row As Integer, column As Integer, ByRef cell As Cell) As Boolean
            Return _cells.TryGetValue(Key(row, column), cell)
        End Function

        Friend ReadOnly Property LastRow As Integer
            Get
                Return If(_cells.Count = 0, 0, CInt(_cells.Keys.Max() \ 100000L))
            End Get
        End Property

        Friend ReadOnly Property LastColumn As Integer
            Get
                Return If(_cells.Count = 0, 0, _cells.Keys.Max(Function(k) CInt(k Mod 100000L)))
            End Get
        End Property

        Friend Function GetCell(row As Integer, column As Integer) As Cell
            Dim cell As Cell = Nothing
            If Not _cells.TryGetValue(Key(row, column), cell) Then
                cell = New Cell()
                _cells(Key(row, column)) = cell
            End If
            Return cell
        End Function

        Private Shared Function Key(row As Integer, column As Integer) As Long
            Return row * 100000L + column
        End Function
    End Class

    ''' <summary>A block of cells of one sheet; with no address, the whole sheet.</summary>
    Public Class Range
        Inherits COMObject

        Private ReadOnly _sheet As Worksheet
        Private ReadOnly _first As Point
        Private ReadOnly _last As Point
        Private ReadOnly _whole As Boolean

        Friend Sub New(sheet As Worksheet, address As String)
            _sheet = sheet
            If address Is Nothing Then
                _whole = True
                Return
            End If
            Dim corners As String() = address.Replace("$", "").Split(":"c)
            _first = ParseCell(corners(0))
            _last = If(corners.Length > 1, ParseCell(corners(1)), _first)
        End Sub

        Public WriteOnly Property Value As Object
            Set(value As Object)
                For Each cell As Cell In Each_Cell()
                    cell.Value = value
                Next
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Public Function [Select]() As Object
            Return True
        End Function

        Public Function AutoFit() As Object
            Return True
        End Function

        Friend Iterator Function Each_Cell() As IEnumerable(Of Cell)
            If _whole Then Return
            For row As Integer = Math.Min(_first.Y, _last.Y) To Math.Max(_first.Y, _last.Y)
                For column As Integer = Math.Min(_first.X, _last.X) To Math.Max(_first.X, _last.X)
                    Yield _sheet.GetCell(row, column)
                Next
            Next
        End Function

        Private Shared Function ParseCell(address As String) As Point
            Dim column As Integer = 0
            Dim i As Integer = 0
            address = address.Trim().ToUpperInvariant()
            While i < address.Length AndAlso Char.IsLetter(address(i))
                column = column * 26 + (AscW(address(i)) - AscW("A"c) + 1)
                i += 1
            End While
            Dim row As Integer
            If column = 0 OrElse Not Integer.TryParse(address.Substring(i), row) OrElse row < 1 Then
                Throw New Runtime.InteropServices.COMException("Exception from HRESULT: 0x800A03EC", &H800A03EC)
            End If
            Return New Point(column, row)
        End Function
    End Class

    ''' <summary>The font of a range: what is set on it is kept with each of its cells.</summary>
    Public Class Font
        Inherits COMObject

        Private ReadOnly _range As Range

        Friend Sub New(range As Range)
            _range = range
        End Sub

        Public WriteOnly Property Bold As Object
            Set(value As Object)
                For Each cell As Cell In _range.Each_Cell()
                    cell.Bold = CBool(value)
                Next
            End Set
        End Property

        Public WriteOnly Property Size As Object
            Set(value As Object)
                For Each cell As Cell In _range.Each_Cell()
                    cell.Size = value
                Next
            End Set
        End Property

        Public WriteOnly Property Name As Object
            Set(value As Object)
                For Each cell As Cell In _range.Each_Cell()
                    cell.FontName = value
                Next
            End Set
        End Property
    End Class

End Namespace
