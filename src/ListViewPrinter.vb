' Prints a WinForms ListView across as many pages as its columns and rows need, using a
' PrintDocument shown in a print preview dialog. BeginPrint runs first for each job. It packs the
' columns into column pages by width, then splits the items, grouped or not, into row bands by
' height. It records each page's column and row ranges in ItemIndexDictionary and flattens the
' items into mItems in the same order. PrintPage then draws one dictionary entry per call and
' keeps its place in a Static counter, which mRestartPages resets at the start of each job. Pages
' are numbered band by band, so all column pages of one row band come before the next band.
Imports System.Drawing.Printing

Public NotInheritable Class ListViewPrinter

    ''' <summary>
    ''' Describes one printed page. Despite their names, EndColumn and EndRow are counts, not
    ''' indices: the page covers columns StartColumn to StartColumn + EndColumn - 1 and rows
    ''' StartRow to StartRow + EndRow - 1 of mItems.
    ''' </summary>
    Private Structure ItemBoundary

        Dim EndColumn As Integer
        Dim EndRow As Integer
        Dim StartColumn As Integer
        Dim StartRow As Integer
        ''' <summary>
        ''' Indices into mItems of the first item of each group that begins on this page; PrintPage
        ''' draws a group header above each of them. Read only when mShowGroups is True, and once a
        ''' band is closed all its column pages share its first page's list.
        ''' </summary>
        Dim SubRows As List(Of Integer)

    End Structure


    Private mListView As ListView
    ''' <summary>
    ''' Top-left corner of the title and table on every page; BeginPrint also uses it as the left
    ''' and top margin.
    ''' </summary>
    Private mStartPosition As Point
    ''' <summary>
    ''' When True, PrintPage frames each page's title and table in one outer rectangle after the
    ''' last row.
    ''' </summary>
    Private mIncludesHeader As Boolean
    Private mShowGroups As Boolean
    Private mTitle As String
    ''' <summary>
    ''' Height reserved for the title; the table starts 15 units below it.
    ''' </summary>
    Private mTitleHeight As Integer

    ''' <summary>
    ''' Key is the page number in print order. Entries are added band by band, so key = band *
    ''' mColumnPageCount + column page. Rebuilt by every BeginPrint.
    ''' </summary>
    Private ItemIndexDictionary As Dictionary(Of Integer, ItemBoundary)
    ''' <summary>
    ''' Number of column pages each row band is split into; at least 1, since page 0 always exists.
    ''' </summary>
    Private mColumnPageCount As Integer
    ''' <summary>
    ''' Number of row bands, exact because every band adds mColumnPageCount entries.
    ''' </summary>
    Private mRowPageCount As Integer
    ''' <summary>
    ''' Items in the order that row indices refer to: grouped items in group order, otherwise the
    ''' ListView's own item order.
    ''' </summary>
    Private mItems As ListViewItem()
    ''' <summary>
    ''' Set by BeginPrint so the next PrintPage starts again at page 0 rather than where the
    ''' previous job stopped.
    ''' </summary>
    Private mRestartPages As Boolean

    ''' <summary>
    ''' Draws the page whose key is held in the Static currentItemIndex and sets HasMorePages until
    ''' the last key has been drawn. Every page repeats the title, then the header row for its
    ''' columns, then its rows.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles pd.PrintPage

        Dim sf As New StringFormat

        ' The title is centered horizontally and set on the bottom edge of its rectangle.
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Far

        Dim printFont As Font = New Font("Verdana", 7)

        ' The title width is the sum of page 0's column widths without the 15 padding, and page
        ' 0's range is used on every page. Example: page 0 with columns of 100 and 120 gives a
        ' title box 220 wide.
        Dim titleRect As New Rectangle(mStartPosition, _
            New Size(mListView.Columns.Cast(Of ColumnHeader).Skip(ItemIndexDictionary(0).StartColumn).Take(ItemIndexDictionary(0).EndColumn).Sum(Function(X) X.Width), mTitleHeight))
        Using titleFont As New Font(printFont.FontFamily, 10)
            e.Graphics.DrawString(mTitle, titleFont, Brushes.Black, titleRect, sf)
        End Using
        ' Only the horizontal alignment changes; LineAlignment stays Far, so header and cell text
        ' sit on the bottom edge of their cells.
        sf.Alignment = StringAlignment.Near

        Dim CurrentX As Integer = mStartPosition.X
        ' The table starts 15 below the title, the same 15 that BeginPrint subtracts from the
        ' available height.
        Dim CurrentY As Integer = mStartPosition.Y + mTitleHeight + 15

        Dim iHeaderItemFont As New Font("Calibri", 11, FontStyle.Bold)
        Dim iGroupHeaderFont As New Font("Calibri", 10, FontStyle.Underline)

        ' Static locals keep their value between PrintPage calls on this instance, which is how
        ' the page position carries from one page to the next.
        Static currentItemIndex As Integer = 0
        If mRestartPages Then
            currentItemIndex = 0
            mRestartPages = False
        End If

        Static currentItemDrawingIndex As Integer = 0

        If currentItemDrawingIndex = 0 Then

            ' An empty list has no item to measure, so its font height is used instead, here and
            ' in BeginPrint.
            Dim itemHeight As Integer = If(mListView.Items.Count > 0, mListView.GetItemRect(0).Height, mListView.Font.Height) + 2

            ' The loop body draws one page and then leaves the method unless that page is the
            ' last, so each call handles a single key starting at currentItemIndex.
            For pageIndex As Integer = currentItemIndex To ItemIndexDictionary.Count - 1

                CurrentX = mStartPosition.X
                CurrentY = mStartPosition.Y + mTitleHeight + 15

                ' Each header cell is its column width plus 15, the same width BeginPrint used
                ' when packing columns.
                For j As Integer = ItemIndexDictionary(pageIndex).StartColumn To (ItemIndexDictionary(pageIndex).StartColumn + ItemIndexDictionary(pageIndex).EndColumn) - 1

                    Dim headerRect As New Rectangle(CurrentX, CurrentY, mListView.Columns(j).Width + 15, itemHeight)
                    e.Graphics.FillRectangle(Brushes.LightGray, headerRect)
                    e.Graphics.DrawRectangle(Pens.Black, headerRect)
                    e.Graphics.DrawString(mListView.Columns(j).Text, printFont, Brushes.Black, headerRect, sf)
                    CurrentX += mListView.Columns(j).Width + 15

                Next

                CurrentY += itemHeight
                CurrentX = mStartPosition.X

                ' Rows index mItems. With no items EndRow stays 0, so each page shows only its
                ' header row.
                For i As Integer = ItemIndexDictionary(pageIndex).StartRow To (ItemIndexDictionary(pageIndex).StartRow + ItemIndexDictionary(pageIndex).EndRow) - 1

                    CurrentX = mStartPosition.X

                    If mShowGroups Then

                        ' A group header is drawn at the first row of every page, even in the
                        ' middle of a group, and at each group's first item; BeginPrint reserved
                        ' itemHeight + 5 for each of these.
                        If i = ItemIndexDictionary(pageIndex).StartRow Or ItemIndexDictionary(pageIndex).SubRows.Contains(i) Then

                            Dim GroupHeaderRect As New Rectangle(CurrentX + 15, CurrentY + 5, mListView.Columns.Cast(Of ColumnHeader).Skip(ItemIndexDictionary(pageIndex).StartColumn).Take(ItemIndexDictionary(pageIndex).EndColumn).Sum(Function(X) X.Width), itemHeight)
                            Using underlineFont As New Font(printFont, FontStyle.Underline)
                                e.Graphics.DrawString(mItems(i).Group.Header, underlineFont, Brushes.Navy, GroupHeaderRect, sf)
                                ' The gray rule runs from 5 past the measured header text to 5
                                ' short of the rectangle's right edge, at its vertical middle plus
                                ' 2.
                                e.Graphics.DrawLine(Pens.Gray, CurrentX + 15 + e.Graphics.MeasureString(mItems(i).Group.Header, underlineFont).Width + 5, GroupHeaderRect.Y + 2 + GroupHeaderRect.Height \ 2, GroupHeaderRect.Right - 5, GroupHeaderRect.Y + 2 + GroupHeaderRect.Height \ 2)
                            End Using

                            CurrentY += itemHeight + 5

                        End If

                    End If

                    For j As Integer = ItemIndexDictionary(pageIndex).StartColumn To (ItemIndexDictionary(pageIndex).StartColumn + ItemIndexDictionary(pageIndex).EndColumn) - 1

                        Dim itemBoundingRectangle As New Rectangle(CurrentX, CurrentY, mListView.Columns(j).Width + 15, itemHeight)
                        ' An item with fewer subitems than columns prints its missing cells empty.
                        e.Graphics.DrawString(If(j < mItems(i).SubItems.Count, mItems(i).SubItems(j).Text, ""), printFont, Brushes.Black, itemBoundingRectangle, sf)

                        ' Cell borders follow the ListView's own GridLines setting.
                        If mListView.GridLines Then

                            e.Graphics.DrawRectangle(Pens.Black, itemBoundingRectangle)

                        End If

                        CurrentX += mListView.Columns(j).Width + 15

                    Next

                    CurrentY += itemHeight

                    ' After the last row, CurrentX and CurrentY mark the bottom-right corner of
                    ' the table.
                    If i = (ItemIndexDictionary(pageIndex).StartRow + ItemIndexDictionary(pageIndex).EndRow) - 1 Then

                        Dim rowBoundary As New Point(CurrentX, CurrentY)

                        If mIncludesHeader Then

                            ' The frame starts at mStartPosition, so it encloses the title as well
                            ' as the table.
                            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(mStartPosition, New Size(rowBoundary.X - mStartPosition.X, rowBoundary.Y - mStartPosition.Y)))

                        End If

                    End If

                Next

                ' When this is not the last page, the next key is stored and another page is
                ' requested. The drawing objects are released first, since they are created anew
                ' on each call.
                If pageIndex <> ItemIndexDictionary.Count - 1 Then

                    currentItemIndex = pageIndex + 1
                    e.HasMorePages = True
                    sf.Dispose()
                    printFont.Dispose()
                    iHeaderItemFont.Dispose()
                    iGroupHeaderFont.Dispose()
                    Exit Sub

                End If

                ' Reached only after the last page, so the next job starts at key 0 even without
                ' mRestartPages.
                currentItemIndex = 0

            Next

            ' HasMorePages False ends the job after the last key.
            e.HasMorePages = False
            currentItemDrawingIndex = 0
            sf.Dispose()
            printFont.Dispose()
            iHeaderItemFont.Dispose()
            iGroupHeaderFont.Dispose()

            Exit Sub

        End If

        ' Draws a fixed layout of headings and labels at set coordinates, with values from
        ' Common.Globals.CurrentRecord converted by CStr in the column at x 220, then ends the job
        ' after this single page.
        e.Graphics.DrawString("Heading 1", iHeaderItemFont, Brushes.Black, 50, 50)
        e.Graphics.DrawString("Field 1:", iGroupHeaderFont, Brushes.Black, 70, 75)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value1), iGroupHeaderFont, Brushes.Black, 220, 75)
        e.Graphics.DrawString("Field 2:", iGroupHeaderFont, Brushes.Black, 70, 95)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value2), iGroupHeaderFont, Brushes.Black, 220, 95)
        e.Graphics.DrawString("Field 3:", iGroupHeaderFont, Brushes.Black, 70, 115)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value3), iGroupHeaderFont, Brushes.Black, 220, 115)
        e.Graphics.DrawString("Field 4:", iGroupHeaderFont, Brushes.Black, 70, 135)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value4), iGroupHeaderFont, Brushes.Black, 220, 135)
        e.Graphics.DrawString("Heading 2", iHeaderItemFont, Brushes.Black, 50, 165)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value5), iGroupHeaderFont, Brushes.Black, 220, 165)
        e.Graphics.DrawString("Heading 3", iHeaderItemFont, Brushes.Black, 50, 195)
        e.Graphics.DrawString("Field 5:", iGroupHeaderFont, Brushes.Black, 70, 220)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value6), iGroupHeaderFont, Brushes.Black, 220, 220)
        e.Graphics.DrawString("Field 2:", iGroupHeaderFont, Brushes.Black, 70, 240)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value7), iGroupHeaderFont, Brushes.Black, 220, 240)
        e.Graphics.DrawString("Field 3:", iGroupHeaderFont, Brushes.Black, 70, 260)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value3), iGroupHeaderFont, Brushes.Black, 220, 260)
        e.Graphics.DrawString("Field 6:", iGroupHeaderFont, Brushes.Black, 70, 280)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value8), iGroupHeaderFont, Brushes.Black, 220, 280)
        e.Graphics.DrawString("Field 7:", iGroupHeaderFont, Brushes.Black, 70, 300)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value9), iGroupHeaderFont, Brushes.Black, 220, 300)
        e.Graphics.DrawString("Heading 4", iHeaderItemFont, Brushes.Black, 50, 330)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value10), iGroupHeaderFont, Brushes.Black, 220, 330)
        e.Graphics.DrawString("Heading 5", iHeaderItemFont, Brushes.Black, 50, 360)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value11), iGroupHeaderFont, Brushes.Black, 220, 360)
        e.Graphics.DrawString("Heading 6", iHeaderItemFont, Brushes.Black, 50, 390)
        e.Graphics.DrawString("Field 8:", iGroupHeaderFont, Brushes.Black, 70, 415)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value12), iGroupHeaderFont, Brushes.Black, 220, 415)
        e.Graphics.DrawString("Field 9:", iGroupHeaderFont, Brushes.Black, 70, 435)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value13), iGroupHeaderFont, Brushes.Black, 220, 435)
        e.Graphics.DrawString("Field 10:", iGroupHeaderFont, Brushes.Black, 70, 455)
        e.Graphics.DrawString(CStr(Common.Globals.CurrentRecord.Value14), iGroupHeaderFont, Brushes.Black, 220, 455)

        e.HasMorePages = False

        currentItemDrawingIndex = 0
        sf.Dispose()
        printFont.Dispose()
        iHeaderItemFont.Dispose()
        iGroupHeaderFont.Dispose()

    End Sub

    ''' <summary>
    ''' Rebuilds the layout before each job: column pages by width, then row bands by height, then
    ''' mItems in the matching order. PrintPage reads all three, and PrintDocument raises BeginPrint
    ''' before the first PrintPage.
    ''' </summary>
    Private Sub pd_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles pd.BeginPrint

        ' With OriginAtMargins False, drawing coordinates are not offset by the margins, so the
        ' margins set below do not shift mStartPosition.
        pd.OriginAtMargins = False
        mRestartPages = True
        pd.DefaultPageSettings.Margins = New Margins(mStartPosition.X, 50, mStartPosition.Y, 50)
        ItemIndexDictionary = New Dictionary(Of Integer, ItemBoundary)

        Dim availableWidth, availableHeight, pageIndex, columnCount, pageWidth, rowCount, itemCount, itemHeight, pageHeight As Integer

        ' 50 is held back from both width and height, and the height also loses the title and its
        ' 15 gap.
        availableWidth = CInt(pd.DefaultPageSettings.PrintableArea.Width) - 50
        availableHeight = CInt(pd.DefaultPageSettings.PrintableArea.Height - (mTitleHeight + 15)) - 50
        pageIndex = 0
        ItemIndexDictionary.Add(pageIndex, New ItemBoundary With {.SubRows = New List(Of Integer)})
        columnCount = 0
        pageWidth = 0

        ' Columns are packed left to right while the running width, each column plus its 15 cell
        ' padding, stays below availableWidth.
        ' Example: with availableWidth 777 and widths 300, 300, 300, the third column gives 945,
        ' so page 0 gets 2 columns and page 1 starts at column 2 with 1.
        For c As Integer = 0 To mListView.Columns.Count - 1

            If pageWidth + mListView.Columns(c).Width + 15 < availableWidth Then

                pageWidth += mListView.Columns(c).Width + 15
                columnCount += 1

            Else

                ' A column that does not fit closes the current page with its column count and
                ' opens the next page at that column; the column's own width starts the new
                ' running width.
                ItemIndexDictionary(pageIndex) = New ItemBoundary With {.EndColumn = columnCount, .EndRow = 0, .StartColumn = ItemIndexDictionary(pageIndex).StartColumn, .SubRows = ItemIndexDictionary(pageIndex).SubRows}
                pageWidth = mListView.Columns(c).Width + 15
                columnCount = 1
                pageIndex += 1
                ItemIndexDictionary.Add(pageIndex, New ItemBoundary With {.StartColumn = c, .SubRows = New List(Of Integer)})

            End If

            If c = mListView.Columns.Count - 1 Then

                ' The page still open at the last column has EndColumn 0 and gets its column count
                ' here.
                If ItemIndexDictionary(pageIndex).EndColumn = 0 Then

                    ItemIndexDictionary(pageIndex) = New ItemBoundary With {.EndColumn = columnCount, .EndRow = 0, .StartColumn = ItemIndexDictionary(pageIndex).StartColumn, .SubRows = ItemIndexDictionary(pageIndex).SubRows}

                End If

            End If

        Next

        ' Before any row split the keys run from 0 to the column page count minus 1, so this
        ' yields that count.
        mColumnPageCount = ItemIndexDictionary.Keys.Max + 1

        pageIndex = 0
        rowCount = 0
        itemCount = 0
        ' Row height is the first item's height plus 2, or the font height plus 2 when the list is
        ' empty, the same figure PrintPage uses.
        itemHeight = If(mListView.Items.Count > 0, mListView.GetItemRect(0).Height, mListView.Font.Height) + 2
        ' pageHeight starts with one row for the column headers.
        pageHeight = itemHeight

        If mShowGroups Then

            For g As Integer = 0 To mListView.Groups.Count - 1

                pageHeight += itemHeight + 5
                ' Each group reserves its header height and records the index its first item will
                ' have in mItems; itemCount has not yet been incremented for that item.
                ItemIndexDictionary(pageIndex).SubRows.Add(itemCount)

                For r As Integer = 0 To mListView.Groups(g).Items.Count - 1

                    itemCount += 1

                    If pageHeight + itemHeight < availableHeight Then

                        pageHeight += itemHeight
                        rowCount += 1

                    Else

                        ' Closing a band gives every column page in it the same row count, the
                        ' same StartRow and the group header list of the band's first page.
                        ItemIndexDictionary(pageIndex) = New ItemBoundary With {.EndColumn = ItemIndexDictionary(pageIndex).EndColumn, .EndRow = rowCount, .StartColumn = ItemIndexDictionary(pageIndex).StartColumn, .StartRow = ItemIndexDictionary(pageIndex).StartRow, .SubRows = ItemIndexDictionary(pageIndex).SubRows}

                        For k As Integer = 1 To mColumnPageCount - 1

                            ItemIndexDictionary(pageIndex + k) = New ItemBoundary With {.EndColumn = ItemIndexDictionary(pageIndex + k).EndColumn, .EndRow = rowCount, .StartColumn = ItemIndexDictionary(pageIndex + k).StartColumn, .StartRow = ItemIndexDictionary(pageIndex).StartRow, .SubRows = ItemIndexDictionary(pageIndex).SubRows}

                        Next

                        pageIndex += mColumnPageCount

                        For k As Integer = 0 To mColumnPageCount - 1

                            ' The new band copies its column ranges from band 0 (keys 0 to count -
                            ' 1) and starts at the item that did not fit, index itemCount - 1.
                            ItemIndexDictionary.Add(pageIndex + k, New ItemBoundary With {.EndColumn = ItemIndexDictionary(k).EndColumn, .EndRow = 0, .StartColumn = ItemIndexDictionary(k).StartColumn, .StartRow = itemCount - 1, .SubRows = New List(Of Integer)})

                        Next

                        ' The new page already holds the header row, the item that overflowed and
                        ' the group header that PrintPage draws at every page's first row.
                        pageHeight = itemHeight * 2 + itemHeight + 5
                        rowCount = 1

                    End If

                    ' On the last grouped item, any column page of the current band still at
                    ' EndRow 0 gets its row count. In this mode only items that belong to a group
                    ' are counted.
                    If itemCount = mListView.Groups.Cast(Of ListViewGroup).Sum(Function(grp) grp.Items.Count) Then

                        For k As Integer = 0 To mColumnPageCount - 1

                            If ItemIndexDictionary(pageIndex + k).EndRow = 0 Then

                                ItemIndexDictionary(pageIndex + k) = New ItemBoundary With {.EndColumn = ItemIndexDictionary(pageIndex + k).EndColumn, .EndRow = rowCount, .StartColumn = ItemIndexDictionary(pageIndex + k).StartColumn, .StartRow = ItemIndexDictionary(pageIndex + k).StartRow, .SubRows = ItemIndexDictionary(pageIndex).SubRows}

                            End If

                        Next

                    End If

                Next

            Next

        Else

            For r As Integer = 0 To mListView.Items.Count - 1

                itemCount += 1

                ' Example with itemHeight 20 and availableHeight 100: pageHeight goes 20, 40, 60,
                ' 80 for three items. The fourth gives 100, which is not below 100, so the band
                ' closes with EndRow 3 and the next band starts at StartRow 3.
                If pageHeight + itemHeight < availableHeight Then

                    pageHeight += itemHeight
                    rowCount += 1

                Else

                    ItemIndexDictionary(pageIndex) = New ItemBoundary With {.EndColumn = ItemIndexDictionary(pageIndex).EndColumn, .EndRow = rowCount, .StartColumn = ItemIndexDictionary(pageIndex).StartColumn, .StartRow = ItemIndexDictionary(pageIndex).StartRow}

                    For k As Integer = 1 To mColumnPageCount - 1

                        ItemIndexDictionary(pageIndex + k) = New ItemBoundary With {.EndColumn = ItemIndexDictionary(pageIndex + k).EndColumn, .EndRow = rowCount, .StartColumn = ItemIndexDictionary(pageIndex + k).StartColumn, .StartRow = ItemIndexDictionary(pageIndex).StartRow}

                    Next

                    pageIndex += mColumnPageCount

                    For k As Integer = 0 To mColumnPageCount - 1

                        ItemIndexDictionary.Add(pageIndex + k, New ItemBoundary With {.EndColumn = ItemIndexDictionary(k).EndColumn, .EndRow = 0, .StartColumn = ItemIndexDictionary(k).StartColumn, .StartRow = itemCount - 1})

                    Next

                    ' The new page holds the header row plus the item that overflowed.
                    pageHeight = itemHeight * 2
                    rowCount = 1

                End If

                ' On the last item, column pages of the current band still at EndRow 0 receive the
                ' final row count.
                If itemCount = mListView.Items.Count Then

                    For k As Integer = 0 To mColumnPageCount - 1

                        If ItemIndexDictionary(pageIndex + k).EndRow = 0 Then

                            ItemIndexDictionary(pageIndex + k) = New ItemBoundary With {.EndColumn = ItemIndexDictionary(pageIndex + k).EndColumn, .EndRow = rowCount, .StartColumn = ItemIndexDictionary(pageIndex + k).StartColumn, .StartRow = ItemIndexDictionary(pageIndex + k).StartRow}

                        End If

                    Next

                End If

            Next

        End If

        mRowPageCount = ItemIndexDictionary.Count \ mColumnPageCount

        If mShowGroups Then

            mItems = New ListViewItem() {}

            For Each lvGroup As ListViewGroup In mListView.Groups

                ' Groups are concatenated in order so that indices match the itemCount values used
                ' in the pagination above.
                mItems = mItems.Concat(lvGroup.Items.Cast(Of ListViewItem).ToArray).ToArray

            Next

        Else

            mItems = mListView.Items.Cast(Of ListViewItem).ToArray

        End If

    End Sub


    ''' <summary>
    ''' Stores the settings and fixes the title height once: 15 for an empty title, otherwise the
    ''' height of the title measured on the ListView's window in its font family at 13 points.
    ''' </summary>
    Public Sub New(ByVal listViewToPrint As ListView, ByVal startPosition As Point, ByVal includesHeader As Boolean, ByVal printGroups As Boolean, Optional title As String = "")

        mListView = listViewToPrint
        mStartPosition = startPosition
        mIncludesHeader = includesHeader
        mShowGroups = printGroups
        mTitle = title

        If title = "" Then

            mTitleHeight = 15

        Else

            Using titleGraphics As Graphics = Graphics.FromHwnd(listViewToPrint.Handle), titleFont As New Font(listViewToPrint.Font.FontFamily, 13)
                mTitleHeight = titleGraphics.MeasureString(title, titleFont).ToSize.Height
            End Using

        End If

    End Sub

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses on pd_BeginPrint and pd_PrintPage attach to it;
    ''' every preview runs this same document.
    ''' </summary>
    Private WithEvents pd As New PrintDocument

    ''' <summary>
    ''' Showing the dialog makes the PrintDocument raise BeginPrint and then PrintPage for each page
    ''' to render the preview. The dialog is disposed once it closes.
    ''' </summary>
    Public Sub PrintPreview()

        Dim ppv As PrintPreviewDialog = New PrintPreviewDialog
        ppv.Document = Me.pd
        ppv.WindowState = FormWindowState.Maximized
        ppv.ShowDialog()
        ppv.Dispose()

    End Sub

End Class
