' Splits a details-view ListView into a grid of printed pages and draws them through a
' PrintDocument shown in a maximized print preview. The constructor stores the layout options and
' measures the caption height. The BeginPrint handler cuts the columns into horizontal slices and
' the rows into vertical bands, and records each page's column and row range in a dictionary keyed
' by page number. The PrintPage handler then draws one dictionary entry per call. Pages are
' numbered band by band, so each band takes columnPageCount consecutive keys, one per column
' slice.
Imports System.Drawing.Printing
Imports System.Windows.Forms

''' <summary>
''' Class to print a ListView in DetailsView Mode
''' </summary>
Public NotInheritable Class ListViewPrintHandler
    Private listViewToPrint As ListView
    Private location As Point
    Private drawFrame As Boolean
    Private printGroups As Boolean
    Private caption As String
    Private captionHeight As Integer ' Height of Caption
    Private WithEvents pd As PrintDocument = New PrintDocument()
    ''' <summary>
    ''' Maps each page number to its column range, row range and group-start indices; it is rebuilt
    ''' on every BeginPrint.
    ''' </summary>
    Private pages As Dictionary(Of Integer, PageInfo)
    Private columnPageCount As Integer
    Private rowPageCount As Integer
    ''' <summary>
    ''' Items in the order BeginPrint counted them (group by group when printing groups), so the row
    ''' indices stored in pages index straight into this array.
    ''' </summary>
    Private items As ListViewItem()
    ''' <summary>
    ''' Set by BeginPrint so the first PrintPage call of a new pass starts again at page 0.
    ''' </summary>
    Private restartPages As Boolean

    ''' <summary>
    ''' Prints an ListView in DetailViews
    ''' </summary>
    ''' <param name="listViewToPrint">ListView which should be printed (only DetailView)</param>
    ''' <param name="location">Drawing.Point to specified where to print</param>
    ''' <param name="drawFrame">Indicates if a frame is drawn around the printed rows</param>
    ''' <param name="printGroups">Indicates if the ListView contains Groups and the groups should be printed</param>
    ''' <param name="caption">Text which will be used as Caption</param>
    Public Sub New(ByVal listViewToPrint As ListView, ByVal location As Point, ByVal drawFrame As Boolean, ByVal printGroups As Boolean, Optional ByVal caption As String = "")
        Me.listViewToPrint = listViewToPrint
        Me.location = location
        Me.drawFrame = drawFrame
        Me.printGroups = printGroups
        Me.caption = caption
        ' An empty caption still reserves 50 units above the table; otherwise the height is the
        ' caption measured in a 12-point font of the ListView's family.
        If caption = "" Then
            Me.captionHeight = 50
        Else
            Using g As Graphics = listViewToPrint.CreateGraphics(), captionFont As New Font(listViewToPrint.Font.FontFamily, 12)
                Me.captionHeight = g.MeasureString(caption, captionFont).ToSize().Height
            End Using
        End If
    End Sub

    Public Sub PrintPreview(ByVal page As Integer)
        ' The preview dialog renders the document, which raises BeginPrint and then PrintPage once
        ' per page.
        Using PP As PrintPreviewDialog = New PrintPreviewDialog()
            PP.Document = pd
            PP.WindowState = FormWindowState.Maximized
            PP.ShowDialog()
        End Using
    End Sub

    Private Sub pd_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles pd.BeginPrint
        ' Because the origin is not moved to the margins, PrintPage draws at location itself; the
        ' margins only mirror location into the page settings.
        pd.OriginAtMargins = False
        Me.restartPages = True
        pd.DefaultPageSettings.Margins = New Margins(Me.location.X, 0, Me.location.Y, 0)
        Me.pages = New Dictionary(Of Integer, PageInfo)
        ' Usable width and height, each less 5 units of slack; the height also loses the caption
        ' and the 5-unit gap below it.
        Dim maxWidth As Integer = CInt(pd.DefaultPageSettings.PrintableArea.Width) - 5
        Dim maxHeight As Integer = CInt(pd.DefaultPageSettings.PrintableArea.Height - (Me.captionHeight + 5)) - 5

        Dim pageIndex As Integer = 0
        ' Page 0 exists before any column is seen, so the first column always has a page to join.
        Me.pages.Add(pageIndex, New PageInfo() With {.GroupStarts = New List(Of Integer)})
        Dim Counter As Integer = 0
        Dim y As Integer = 0

        ' A column, with its 4 units of cell padding, starts a new page when adding it would reach
        ' maxWidth. Example: with widths 300, 300 and 300 and maxWidth 795, page 0 gets columns 0
        ' and 1 (608), and page 1 starts at column 2 with y = 304.
        For col As Integer = 0 To Me.listViewToPrint.Columns.Count - 1
            If y + Me.listViewToPrint.Columns(col).Width + 4 < maxWidth Then
                y += Me.listViewToPrint.Columns(col).Width + 4
                Counter += 1
            Else
                ' Closing a page writes its final column count; PageInfo is a structure, so the
                ' dictionary entry is replaced rather than edited in place.
                Me.pages(pageIndex) = New PageInfo() With {.ColumnCount = Counter, .RowCount = 0, .FirstColumn = Me.pages(pageIndex).FirstColumn, .GroupStarts = Me.pages(pageIndex).GroupStarts}
                y = Me.listViewToPrint.Columns(col).Width + 4
                Counter = 1
                pageIndex += 1
                Me.pages.Add(pageIndex, New PageInfo() With {.FirstColumn = col, .GroupStarts = New List(Of Integer)})
            End If

            If col = Me.listViewToPrint.Columns.Count - 1 Then
                ' The last open page still has ColumnCount 0 here, so it receives the number of
                ' columns gathered since it began.
                If Me.pages(pageIndex).ColumnCount = 0 Then
                    Me.pages(pageIndex) = New PageInfo() With {.ColumnCount = Counter, .RowCount = 0, .FirstColumn = Me.pages(pageIndex).FirstColumn, .GroupStarts = Me.pages(pageIndex).GroupStarts}
                End If
            End If
        Next

        Me.columnPageCount = Me.pages.Keys.Max() + 1
        pageIndex = 0
        Dim rowCounter As Integer = 0
        Dim itemCounter As Integer = 0

        ' Every row is sized by the first item's height plus 5, as drawn. The header row is counted from the start.
        Dim Center As Integer = If(Me.listViewToPrint.Items.Count > 0, Me.listViewToPrint.GetItemRect(0).Height, Me.listViewToPrint.Font.Height) + 5
        ' HGroups holds the height used so far on the current band and starts with the header row.
        Dim HGroups As Integer = Center
        If Me.printGroups Then
            For G As Integer = 0 To Me.listViewToPrint.Groups.Count - 1
                ' Each group heading uses one row height plus 10.
                HGroups += Center + 10
                ' Stores the flattened index of this group's first item in the GroupStarts list of
                ' the current band's first page.
                Me.pages(pageIndex).GroupStarts.Add(itemCounter)

                For R As Integer = 0 To Me.listViewToPrint.Groups(G).Items.Count - 1
                    itemCounter += 1

                    ' Example with Center 20 and maxHeight 120: header 20, heading 50, then items
                    ' reach 70, 90 and 110; the fourth item would make 130, so it opens a new
                    ' band.
                    If HGroups + Center < maxHeight Then
                        HGroups += Center
                        rowCounter += 1
                    Else
                        ' The band is full. Every column page of the band gets the row count, the
                        ' band's first row and the band's shared GroupStarts list, so group
                        ' headings also appear on each column slice.
                        Me.pages(pageIndex) = New PageInfo() With {.ColumnCount = Me.pages(pageIndex).ColumnCount, .RowCount = rowCounter, .FirstColumn = Me.pages(pageIndex).FirstColumn, .FirstRow = Me.pages(pageIndex).FirstRow, .GroupStarts = Me.pages(pageIndex).GroupStarts}

                        For k As Integer = 0 To Me.columnPageCount - 1
                            Me.pages(pageIndex + k) = New PageInfo() With {.ColumnCount = Me.pages(pageIndex + k).ColumnCount, .RowCount = rowCounter, .FirstColumn = Me.pages(pageIndex + k).FirstColumn, .FirstRow = Me.pages(pageIndex).FirstRow, .GroupStarts = Me.pages(pageIndex).GroupStarts}
                        Next

                        pageIndex += Me.columnPageCount

                        For k As Integer = 0 To Me.columnPageCount - 1
                            ' In the new band, the column layout is copied from the first band's
                            ' pages, and FirstRow is the zero-based index of the item that did not
                            ' fit.
                            Me.pages.Add(pageIndex + k, New PageInfo() With {.ColumnCount = Me.pages(k).ColumnCount, .RowCount = 0, .FirstColumn = Me.pages(k).FirstColumn, .FirstRow = itemCounter - 1, .GroupStarts = New List(Of Integer)})
                        Next

                        ' The new band already holds the header row, the group heading repeated at
                        ' its first row, and the item that overflowed.
                        HGroups = Center * 2 + Center + 10
                        rowCounter = 1
                    End If

                    ' After the last item of all groups, pages of the final band that still have
                    ' RowCount 0 get the rows counted since the band began.
                    If itemCounter = Me.listViewToPrint.Groups.Cast(Of ListViewGroup)().Sum(Function(grpItem) grpItem.Items.Count) Then
                        For k As Integer = 0 To Me.columnPageCount - 1
                            If Me.pages(pageIndex + k).RowCount = 0 Then
                                Me.pages(pageIndex + k) = New PageInfo() With {.ColumnCount = Me.pages(pageIndex + k).ColumnCount, .RowCount = rowCounter, .FirstColumn = Me.pages(pageIndex + k).FirstColumn, .FirstRow = Me.pages(pageIndex + k).FirstRow, .GroupStarts = Me.pages(pageIndex).GroupStarts}
                            End If
                        Next
                    End If
                Next
            Next
        Else
            For R As Integer = 0 To Me.listViewToPrint.Items.Count - 1
                itemCounter += 1

                ' Example with Center 20 and maxHeight 100: header 20, then items reach 40, 60 and
                ' 80; the fourth would reach 100, so band 0 gets 3 rows and band 1 starts at
                ' FirstRow 3.
                If HGroups + Center < maxHeight Then
                    HGroups += Center
                    rowCounter += 1
                Else
                    Me.pages(pageIndex) = New PageInfo() With {.ColumnCount = Me.pages(pageIndex).ColumnCount, .RowCount = rowCounter, .FirstColumn = Me.pages(pageIndex).FirstColumn, .FirstRow = Me.pages(pageIndex).FirstRow}

                    For k As Integer = 0 To Me.columnPageCount - 1
                        Me.pages(pageIndex + k) = New PageInfo() With {.ColumnCount = Me.pages(pageIndex + k).ColumnCount, .RowCount = rowCounter, .FirstColumn = Me.pages(pageIndex + k).FirstColumn, .FirstRow = Me.pages(pageIndex).FirstRow}
                    Next

                    pageIndex += Me.columnPageCount

                    For k As Integer = 0 To Me.columnPageCount - 1
                        Me.pages.Add(pageIndex + k, New PageInfo() With {.ColumnCount = Me.pages(k).ColumnCount, .RowCount = 0, .FirstColumn = Me.pages(k).FirstColumn, .FirstRow = itemCounter - 1})
                    Next

                    ' Header row plus the item that overflowed.
                    HGroups = Center * 2
                    rowCounter = 1
                End If

                If itemCounter = Me.listViewToPrint.Items.Count Then
                    For k As Integer = 0 To Me.columnPageCount - 1
                        If Me.pages(pageIndex + k).RowCount = 0 Then
                            Me.pages(pageIndex + k) = New PageInfo() With {.ColumnCount = Me.pages(pageIndex + k).ColumnCount, .RowCount = rowCounter, .FirstColumn = Me.pages(pageIndex + k).FirstColumn, .FirstRow = Me.pages(pageIndex + k).FirstRow}
                        End If
                    Next
                End If
            Next
        End If

        Me.rowPageCount = Me.pages.Count \ Me.columnPageCount
        If Me.printGroups Then
            ' Groups are concatenated in order, so indices match itemCounter as counted above.
            Me.items = New ListViewItem() {}
            For Each grp As ListViewGroup In Me.listViewToPrint.Groups
                Me.items = Me.items.Concat(grp.Items.Cast(Of ListViewItem)().ToArray()).ToArray()
            Next
        Else
            Me.items = Me.listViewToPrint.Items.Cast(Of ListViewItem)().ToArray()
        End If
    End Sub

    ''' <summary>
    ''' One printed page: FirstColumn and ColumnCount index the ListView's columns, FirstRow and
    ''' RowCount index items, and GroupStarts is read only when groups are printed.
    ''' </summary>
    Private Structure PageInfo
        Public ColumnCount, RowCount, FirstColumn, FirstRow As Integer
        Public GroupStarts As List(Of Integer)
    End Structure

    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles pd.PrintPage
        Dim sf As StringFormat = New StringFormat()
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        Dim fnt As Font = New Font(PV.A(7425), 12)
        ' The caption width is the sum of the raw widths of page 0's columns, without padding, so
        ' on every page the caption is centred over the first column slice.
        Dim captionRect As Rectangle = New Rectangle(Me.location, New Size(Me.listViewToPrint.Columns.Cast(Of ColumnHeader)().Skip(Me.pages(0).FirstColumn).Take(Me.pages(0).ColumnCount).Sum(Function(g) g.Width), Me.captionHeight))
        Using captionFont As New Font(fnt.FontFamily, 14)
            e.Graphics.DrawString(Me.caption, captionFont, Brushes.Black, captionRect, sf)
        End Using
        sf.Alignment = StringAlignment.Near

        Dim nx As Integer = Me.location.X
        Dim cy As Integer = Me.location.Y + Me.captionHeight + 5
        ' Static keeps the next page to draw between PrintPage calls, since each call draws one
        ' page and returns.
        Static startPage As Integer = 0
        If Me.restartPages Then
            startPage = 0
            Me.restartPages = False
        End If

        ' Uses the same height formula as BeginPrint so that drawn rows match the pagination.
        Dim rowHeight As Integer = If(Me.listViewToPrint.Items.Count > 0, Me.listViewToPrint.GetItemRect(0).Height, Me.listViewToPrint.Font.Height) + 5

        For i As Integer = startPage To Me.pages.Count - 1
            nx = Me.location.X
            cy = Me.location.Y + Me.captionHeight + 5

            For c As Integer = Me.pages(i).FirstColumn To (Me.pages(i).FirstColumn + Me.pages(i).ColumnCount) - 1
                ' Header cells include the 4 units of padding that BeginPrint counted when
                ' splitting columns.
                Dim r As New Rectangle(nx, cy, Me.listViewToPrint.Columns(c).Width + 4, rowHeight)
                e.Graphics.FillRectangle(Brushes.LightGray, r)
                e.Graphics.DrawRectangle(Pens.Black, r)
                e.Graphics.DrawString(Me.listViewToPrint.Columns(c).Text, fnt, Brushes.Black, r, sf)
                nx += Me.listViewToPrint.Columns(c).Width + 4
            Next

            cy += rowHeight

            nx = Me.location.X

            For ig As Integer = Me.pages(i).FirstRow To (Me.pages(i).FirstRow + Me.pages(i).RowCount) - 1

                nx = Me.location.X

                If Me.printGroups Then
                    ' A heading is drawn at the top of every band and at each group start, taking
                    ' rowHeight + 10 as BeginPrint allowed.
                    If ig = Me.pages(i).FirstRow Or Me.pages(i).GroupStarts.Contains(ig) Then
                        Dim r As New Rectangle(nx + 5, cy + 5, Me.listViewToPrint.Columns.Cast(Of ColumnHeader)().Skip(Me.pages(i).FirstColumn).Take(Me.pages(i).ColumnCount).Sum(Function(g) g.Width), rowHeight)
                        Using boldFont As New Font(fnt, FontStyle.Bold), linePen As New Pen(Color.DarkBlue, 2)
                            e.Graphics.DrawString(Me.items(ig).Group.Header, boldFont, Brushes.DarkBlue, r, sf)

                            Dim headerSize As SizeF = e.Graphics.MeasureString(Me.items(ig).Group.Header, boldFont)
                            ' The rule runs from just past the header text to 20 units short of
                            ' the heading's right edge, at its vertical middle.
                            e.Graphics.DrawLine(linePen, nx + 20 + headerSize.Width + 5, r.Top + r.Height \ 2, r.Right - 20, r.Top + r.Height \ 2)
                        End Using

                        cy += rowHeight + 10
                    End If
                End If

                For i2 As Integer = Me.pages(i).FirstColumn To (Me.pages(i).FirstColumn + Me.pages(i).ColumnCount) - 1
                    Dim r As New Rectangle(nx, cy, Me.listViewToPrint.Columns(i2).Width + 4, rowHeight)
                    ' Items with fewer subitems than there are columns print an empty cell.
                    e.Graphics.DrawString(If(i2 < Me.items(ig).SubItems.Count, Me.items(ig).SubItems(i2).Text, ""), fnt, Brushes.Black, r, sf)

                    If Me.listViewToPrint.GridLines Then
                        e.Graphics.DrawRectangle(Pens.Black, r)
                    End If

                    nx += Me.listViewToPrint.Columns(i2).Width + 4
                Next

                cy += rowHeight

                ' On the page's last row, the frame runs from location to the bottom-right of that
                ' row, so it encloses the caption, the header and the rows.
                If ig = Me.pages(i).FirstRow + Me.pages(i).RowCount - 1 Then

                    Dim Bottom As Point = New Point(nx, cy)

                    If Me.drawFrame Then
                        e.Graphics.DrawRectangle(Pens.Black, New Rectangle(Me.location, New Size(Bottom.X - Me.location.X, Bottom.Y - Me.location.Y)))
                    End If

                End If

            Next

            ' When pages remain, the next index is kept and HasMorePages makes the document raise
            ' PrintPage again; the font and format are released before returning.
            If i <> Me.pages.Count - 1 Then
                startPage = i + 1
                e.HasMorePages = True
                fnt.Dispose()
                sf.Dispose()
                Return
            End If

            ' After the last page, startPage goes back to 0 so a later pass without BeginPrint
            ' still starts at the first page.
            startPage = 0
        Next
        fnt.Dispose()
        sf.Dispose()
    End Sub

End Class
