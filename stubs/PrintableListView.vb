' Stand-in for PrintableListView, which can't be had here: a ListView that prints its rows under a
' title, as plain lines of text (the columns one after another, a page at a time), through the
' framework's PrintDocument. A printer is a device: with none installed, Print does nothing.
' Only the members the program calls are here.
Imports System.Drawing.Printing

Namespace PrintableListView

    Public Class PrintableListView
        Inherits ListView

        ''' <summary>The heading printed above the rows.</summary>
        Public Property Title As String = ""

        ''' <summary>Whether the columns are narrowed together to fit the page's width.</summary>
        Public Property FitToPage As Boolean

        ''' <summary>Whether the user may reorder and resize the columns.</summary>
        Public Property AllowUserControl As Boolean
            Get
                Return AllowColumnReorder
            End Get
            Set(value As Boolean)
                AllowColumnReorder = value
            End Set
        End Property

        ''' <summary>Prints the title, the column headers and every row on the default printer.</summary>
        Public Sub Print()
            If PrinterSettings.InstalledPrinters.Count = 0 Then Return
            Dim nextRow As Integer = -1
            Using document As New PrintDocument()
                document.DocumentName = Title
                AddHandler document.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Dim bounds As Rectangle = e.MarginBounds
                        Dim y As Single = bounds.Top
                        Dim lineHeight As Single = Font.GetHeight(e.Graphics)
                        If nextRow = -1 Then
                            Using bold As New Font(Font, FontStyle.Bold)
                                e.Graphics.DrawString(Title, bold, Brushes.Black, bounds.Left, y)
                            End Using
                            y += lineHeight * 2
                            nextRow = 0
                        End If
                        y = PrintRow(e.Graphics, Nothing, bounds, y, True)
                        While nextRow < Items.Count AndAlso y + lineHeight <= bounds.Bottom
                            y = PrintRow(e.Graphics, Items(nextRow), bounds, y, False)
                            nextRow += 1
                        End While
                        e.HasMorePages = nextRow < Items.Count
                    End Sub
                document.Print()
            End Using
        End Sub

        ''' <summary>Draws the headers (item Nothing) or one row, cell by cell in column widths.</summary>
        Private Function PrintRow(g As Graphics, item As ListViewItem, bounds As Rectangle, y As Single, header As Boolean) As Single
            Dim total As Integer = 0
            For Each column As ColumnHeader In Columns
                total += column.Width
            Next
            Dim scale As Single = If(FitToPage AndAlso total > 0, CSng(bounds.Width / total), 1.0F)
            Dim x As Single = bounds.Left
            For i As Integer = 0 To Columns.Count - 1
                Dim text As String = If(header, Columns(i).Text, If(item IsNot Nothing AndAlso i < item.SubItems.Count, item.SubItems(i).Text, ""))
                Dim width As Single = Columns(i).Width * scale
                g.DrawString(text, Font, Brushes.Black, New RectangleF(x, y, width, Font.GetHeight(g)))
                x += width
            Next
            Return y + Font.GetHeight(g)
        End Function
    End Class

End Namespace
