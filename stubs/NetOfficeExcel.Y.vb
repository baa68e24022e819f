' Stand-in for NetOffice's Excel automation (NetOffice.ExcelApi), the members the batch production
' sheet Y uses for its export; Microsoft Excel is a host program that can't be had here. A plain
' stand-in that lets the code run: the workbook keeps its sheets and cell values, and SaveAs writes
' each sheet's cells to the file as "address<TAB>value" lines. The classes are Partial so that the
' members the main window's export uses (stubs/NetOfficeExcel.vb) join them.
Imports System.IO

Namespace NetOffice.ExcelApi

    Partial Public Class Application
        Implements IDisposable

        Private ReadOnly _workbooks As New Workbooks()

        Public Property Visible As Boolean

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        Public Sub Quit()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Partial Public Class Workbooks
        Public Function Add() As Workbook
            Return New Workbook()
        End Function
    End Class

    Partial Public Class Workbook
        Private ReadOnly _sheets As New Sheets()

        ' A new workbook holds one sheet.
        Public ReadOnly Property Worksheets As Sheets
            Get
                Return _sheets
            End Get
        End Property

        Public Sub SaveAs(fileName As Object)
            Using writer As New StreamWriter(CStr(fileName))
                For Each sheet As Worksheet In _sheets.List
                    writer.WriteLine("[" & sheet.Name & "]")
                    For Each cell As KeyValuePair(Of String, Range) In sheet.CellList
                        writer.WriteLine(cell.Key & vbTab & CStr(cell.Value.Value))
                    Next
                Next
            End Using
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Partial Public Class Sheets
        Friend ReadOnly List As New List(Of Worksheet) From {New Worksheet()}

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        ' Sheets are counted from 1, as in Excel.
        Default Public ReadOnly Property Item(index As Object) As Object
            Get
                Return List(CInt(index) - 1)
            End Get
        End Property
    End Class

    Partial Public Class Worksheet
        Friend ReadOnly CellList As New SortedDictionary(Of String, Range)(StringComparer.OrdinalIgnoreCase)

        Public Property Name As String = "Sheet1"

        ' The cell or cells at an address such as "A1".
        Public ReadOnly Property Range(cell As Object) As Range
            Get
                Dim address As String = CStr(cell)
                If Not CellList.ContainsKey(address) Then CellList(address) = New Range()
                Return CellList(address)
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range()
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range()
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range()
            End Get
        End Property

        Public Sub Delete()
        End Sub
    End Class

    Partial Public Class Range
        Private ReadOnly _font As New Font()

        Public Property Value As Object

        Public ReadOnly Property Font As Font
            Get
                Return _font
            End Get
        End Property

        Public Function [Select]() As Object
            Return True
        End Function

        Public Function AutoFit() As Object
            Return True
        End Function
    End Class

    Partial Public Class Font
        Public Property Name As Object
        Public Property Size As Object
        Public Property Bold As Object
    End Class

End Namespace
