' Prints a list view through a print preview by splitting it into panels, each panel being one
' page with a run of columns and a run of rows. Wide or long lists therefore tile across several
' pages. BeginPrint lays out the panels in a dictionary where each row-page owns a block of
' _panelsAcross consecutive keys, one per column run. It also flattens the items into the order
' the rows were counted. PrintPage then draws one panel per call from key 0 upward, using a Static
' counter that BeginPrint arranges to restart.
Imports System.Drawing.Printing

Public NotInheritable Class ListViewPanelHelper

#Region "member variables"
    Private _listView As Windows.Forms.ListView
    Private _startingPageLocation As Point
    Private _drawBorder As Boolean
    Private _printAllGroups As Boolean
    Private _heading As String
    Private _headingHeight As Integer
#End Region

#Region "constructor"
    ''' <summary>
    ''' The heading height is measured once, with a 10-point font of the list view's family on the
    ''' parent's graphics, so the list view must already have a parent. An empty heading takes no
    ''' space, and both print handlers reserve this height.
    ''' </summary>
    Public Sub New(ByVal listView As Windows.Forms.ListView,
                   ByVal startingPageLocation As Point,
                   ByVal drawBorder As Boolean,
                   ByVal printAllGroups As Boolean,
                   Optional ByVal heading As String = "")
        Me._listView = listView
        Me._startingPageLocation = startingPageLocation
        Me._drawBorder = drawBorder
        Me._printAllGroups = printAllGroups
        Me._heading = heading
        If heading = "" Then
            Me._headingHeight = 0
        Else
            Using g As Graphics = listView.Parent.CreateGraphics, headingFont As New Font(listView.Font.FontFamily, 10)
                Me._headingHeight = g.MeasureString(heading, headingFont).ToSize.Height
            End Using
        End If
    End Sub
#End Region

    Private WithEvents pd As New PrintDocument

    Public Sub Print(ByVal fontSize As Int32)

        ' Showing the preview raises BeginPrint and then PrintPage until no more pages are
        ' requested. Printing from the preview raises them again, which is why BeginPrint restarts
        ' the panel counter.
        Using p As Windows.Forms.PrintPreviewDialog = New Windows.Forms.PrintPreviewDialog

            p.Document = Me.pd
            p.WindowState = FormWindowState.Maximized

            Dim dr As Windows.Forms.DialogResult = p.ShowDialog()

        End Using

    End Sub

    ''' <summary>
    ''' Layout built by BeginPrint: the key is rowPage * _panelsAcross + columnRun, so key 0 is the
    ''' top-left panel, and keys 0 to _panelsAcross - 1 hold the column runs copied into every later
    ''' row-page.
    ''' </summary>
    Private _panels As Dictionary(Of Int32, PanelInfo)
    Private _panelsAcross As Int32
    Private _rowPages As Int32

    ''' <summary>
    ''' Items in the order the layout numbers its rows, so RowFrom and GroupStarts index straight
    ''' into this array.
    ''' </summary>
    Private _items As ListViewItem()
    ''' <summary>
    ''' Set by BeginPrint so that the next PrintPage starts at panel 0 instead of continuing from
    ''' the Static counter's last value.
    ''' </summary>
    Private _restartPanels As Boolean

    Private Sub pd_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles pd.BeginPrint

        Me.pd.OriginAtMargins = False
        Me._restartPanels = True
        ' Margins take left, right, top, bottom, with the left and top coming from the starting
        ' location.
        Me.pd.DefaultPageSettings.Margins = New Margins(Me._startingPageLocation.X, 20, Me._startingPageLocation.Y, 20)
        Me._panels = New Dictionary(Of Int32, PanelInfo)

        Dim maxWidth, maxHeight, panelIndex, columnCount, usedWidth, rowCount, rowIndex, rowHeight, usedHeight As Int32

        ' PrintableArea is in hundredths of an inch, and 40 is held back on each axis; the height
        ' also loses the heading height plus 60.
        maxWidth = CInt(Me.pd.DefaultPageSettings.PrintableArea.Width) - 40
        maxHeight = CInt(Me.pd.DefaultPageSettings.PrintableArea.Height - (Me._headingHeight + 60)) - 40

        panelIndex = 0
        ' Panel 0 exists before the column loop so that the first column run always has an entry
        ' to finalise.
        Me._panels.Add(panelIndex, New PanelInfo With {.GroupStarts = New List(Of Int32)})

        columnCount = 0
        usedWidth = 0

        ' Greedy packing: a column, with its 6 units of cell padding, joins the current panel while
        ' the total stays strictly below maxWidth. Example with maxWidth 787 and widths 300, 300,
        ' 300: panel 0 takes columns 0-1 (612), and column 2 starts panel 1 because 918 >= 787. A
        ' column wider than maxWidth still gets a panel of its own.
        For columnIndex As Int32 = 0 To Me._listView.Columns.Count - 1
            If usedWidth + Me._listView.Columns(columnIndex).Width + 6 < maxWidth Then
                usedWidth = usedWidth + Me._listView.Columns(columnIndex).Width + 6
                columnCount = columnCount + 1
            Else
                ' PanelInfo is a structure, so a dictionary entry cannot be changed field by
                ' field; each update rebuilds the whole value and copies forward the fields it
                ' keeps.
                Me._panels(panelIndex) = New PanelInfo With {.ColumnCount = columnCount,
                                                             .RowCount = 0,
                                                             .ColumnFrom = Me._panels(panelIndex).ColumnFrom,
                                                             .GroupStarts = Me._panels(panelIndex).GroupStarts}
                usedWidth = Me._listView.Columns(columnIndex).Width + 6
                columnCount = 1
                panelIndex = panelIndex + 1
                Me._panels.Add(panelIndex, New PanelInfo With {.ColumnFrom = columnIndex,
                                                               .GroupStarts = New List(Of Int32)})
            End If

            ' The panel still open when the loop reaches the last column (the final run, or the
            ' only run when everything fits) gets its column count here.
            If columnIndex = Me._listView.Columns.Count - 1 AndAlso Me._panels(panelIndex).ColumnCount = 0 Then
                Me._panels(panelIndex) = New PanelInfo With {.ColumnCount = columnCount,
                                                             .RowCount = 0,
                                                             .ColumnFrom = Me._panels(panelIndex).ColumnFrom,
                                                             .GroupStarts = Me._panels(panelIndex).GroupStarts}
            End If
        Next

        ' Keys run from 0 to n-1 at this point, so this is the number of column runs laid side by
        ' side.
        Me._panelsAcross = Me._panels.Keys.Max() + 1

        panelIndex = 0
        rowCount = 0
        rowIndex = 0
        ' Row height comes from the first item, or the font for an empty list, plus the 4 units of
        ' print padding.
        rowHeight = If(Me._listView.Items.Count > 0, Me._listView.GetItemRect(0).Height, Me._listView.Font.Height) + 4
        ' Each page starts with the column header row already counted.
        usedHeight = rowHeight

        If Me._printAllGroups Then
            For groupIndex As Int32 = 0 To Me._listView.Groups.Count - 1
                ' Each group reserves one row plus 10 for its header line. Its start is recorded
                ' as the 0-based index of its first item, which equals the number of rows seen so
                ' far.
                usedHeight = usedHeight + (rowHeight + 10)
                ' Add works through the copy the indexer returns because GroupStarts is a list
                ' reference that the stored value also holds.
                Me._panels(panelIndex).GroupStarts.Add(rowIndex)

                For itemIndex As Int32 = 0 To Me._listView.Groups(groupIndex).Items.Count - 1
                    rowIndex = rowIndex + 1

                    If usedHeight + rowHeight < maxHeight Then
                        usedHeight = usedHeight + rowHeight
                        rowCount = rowCount + 1
                    Else
                        ' Overflow closes the current row-page: the first panel stores rowCount,
                        ' and its RowFrom and GroupStarts list are copied to the other column runs
                        ' of the same row-page.
                        Me._panels(panelIndex) = New PanelInfo With {.ColumnCount = Me._panels(panelIndex).ColumnCount,
                                                                     .RowCount = rowCount,
                                                                     .ColumnFrom = Me._panels(panelIndex).ColumnFrom,
                                                                     .RowFrom = Me._panels(panelIndex).RowFrom,
                                                                     .GroupStarts = Me._panels(panelIndex).GroupStarts}

                        For panelOffset As Int32 = 1 To Me._panelsAcross - 1
                            Me._panels(panelIndex + panelOffset) = New PanelInfo With {.ColumnCount = Me._panels(panelIndex + panelOffset).ColumnCount,
                                                                                       .RowCount = rowCount,
                                                                                       .ColumnFrom = Me._panels(panelIndex + panelOffset).ColumnFrom,
                                                                                       .RowFrom = Me._panels(panelIndex).RowFrom,
                                                                                       .GroupStarts = Me._panels(panelIndex).GroupStarts}
                        Next

                        ' Stepping by _panelsAcross moves to the first key of the next row-page.
                        panelIndex = panelIndex + Me._panelsAcross

                        For panelOffset As Int32 = 0 To Me._panelsAcross - 1
                            ' The new row-page takes its column runs from keys 0 onward. RowFrom
                            ' is rowIndex - 1 because rowIndex is the 1-based count that includes
                            ' the item that did not fit.
                            Me._panels.Add(panelIndex + panelOffset, New PanelInfo With {.ColumnCount = Me._panels(panelOffset).ColumnCount,
                                                                                         .RowCount = 0,
                                                                                         .ColumnFrom = Me._panels(panelOffset).ColumnFrom,
                                                                                         .RowFrom = rowIndex - 1,
                                                                                         .GroupStarts = New List(Of Int32)})
                        Next

                        ' The new page already holds the column header, the group header that
                        ' PrintPage repeats on a panel's first row, and this item.
                        usedHeight = rowHeight * 2 + rowHeight + 10
                        rowCount = 1
                    End If

                    ' After the last item of all groups, the final row-page's panels, still at a
                    ' row count of 0, receive the rows counted so far.
                    If rowIndex = Me._listView.Groups.Cast(Of ListViewGroup).Sum(Function(listGroup) listGroup.Items.Count) Then
                        For panelOffset As Int32 = 0 To Me._panelsAcross - 1
                            If Me._panels(panelIndex + panelOffset).RowCount = 0 Then
                                Me._panels(panelIndex + panelOffset) = New PanelInfo With {.ColumnCount = Me._panels(panelIndex + panelOffset).ColumnCount,
                                                                                           .RowCount = rowCount,
                                                                                           .ColumnFrom = Me._panels(panelIndex + panelOffset).ColumnFrom,
                                                                                           .RowFrom = Me._panels(panelIndex + panelOffset).RowFrom,
                                                                                           .GroupStarts = Me._panels(panelIndex).GroupStarts}
                            End If
                        Next
                    End If
                Next
            Next
        Else
            For itemIndex As Int32 = 0 To Me._listView.Items.Count - 1
                rowIndex = rowIndex + 1

                ' Example with maxHeight 1000 and rowHeight 20: before item n, usedHeight is 20n,
                ' so items 1 to 48 fit (980 < 1000). Item 49 reaches 1000 and starts a new
                ' row-page with RowFrom 48, and usedHeight becomes 40 for the header row and this
                ' item.
                If usedHeight + rowHeight < maxHeight Then
                    usedHeight = usedHeight + rowHeight
                    rowCount = rowCount + 1
                Else
                    Me._panels(panelIndex) = New PanelInfo With {.ColumnCount = Me._panels(panelIndex).ColumnCount,
                                                                 .RowCount = rowCount,
                                                                 .ColumnFrom = Me._panels(panelIndex).ColumnFrom,
                                                                 .RowFrom = Me._panels(panelIndex).RowFrom}

                    For panelOffset As Int32 = 1 To Me._panelsAcross - 1
                        Me._panels(panelIndex + panelOffset) = New PanelInfo With {.ColumnCount = Me._panels(panelIndex + panelOffset).ColumnCount,
                                                                                   .RowCount = rowCount,
                                                                                   .ColumnFrom = Me._panels(panelIndex + panelOffset).ColumnFrom,
                                                                                   .RowFrom = Me._panels(panelIndex).RowFrom}
                    Next

                    panelIndex = panelIndex + Me._panelsAcross

                    For panelOffset As Int32 = 0 To Me._panelsAcross - 1
                        Me._panels.Add(panelIndex + panelOffset, New PanelInfo With {.ColumnCount = Me._panels(panelOffset).ColumnCount,
                                                                                     .RowCount = 0,
                                                                                     .ColumnFrom = Me._panels(panelOffset).ColumnFrom,
                                                                                     .RowFrom = rowIndex - 1})
                    Next

                    usedHeight = rowHeight * 2
                    rowCount = 1
                End If

                ' Runs only on the last item. An empty list never enters the loop, so every panel
                ' keeps a row count of 0 and prints only its header row.
                If rowIndex = Me._listView.Items.Count Then
                    For panelOffset As Int32 = 0 To Me._panelsAcross - 1
                        If Me._panels(panelIndex + panelOffset).RowCount = 0 Then
                            Me._panels(panelIndex + panelOffset) = New PanelInfo With {.ColumnCount = Me._panels(panelIndex + panelOffset).ColumnCount,
                                                                                       .RowCount = rowCount,
                                                                                       .ColumnFrom = Me._panels(panelIndex + panelOffset).ColumnFrom,
                                                                                       .RowFrom = Me._panels(panelIndex + panelOffset).RowFrom}
                        End If
                    Next
                End If
            Next
        End If

        ' Each row-page adds exactly _panelsAcross entries, so this division is exact.
        Me._rowPages = Me._panels.Count \ Me._panelsAcross

        If Me._printAllGroups Then
            Me._items = New ListViewItem() {}
            For Each group As ListViewGroup In Me._listView.Groups
                ' Groups are concatenated in group order, matching the order in which the grouped
                ' layout counted rows.
                Me._items = Me._items.Concat(group.Items.Cast(Of ListViewItem).ToArray).ToArray
            Next
        Else
            Me._items = Me._listView.Items.Cast(Of ListViewItem).ToArray
        End If

    End Sub

    ''' <summary>
    ''' Draws one panel per call: the heading, a grey column header row, then the panel's rows, and
    ''' it sets HasMorePages until the last key has been printed.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles pd.PrintPage

        Dim endPoint As Point
        Dim cellRect As Rectangle

        Dim sf As New StringFormat
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        Dim captionFont As New Font("Arial", 12)

        ' The heading is centred over the width of the first panel's columns, without their cell
        ' padding, on every page.
        Dim headingRect As New Rectangle(Me._startingPageLocation,
                                         New Size(Me._listView.Columns.Cast(Of ColumnHeader).Skip(Me._panels(0).ColumnFrom).Take(Me._panels(0).ColumnCount).Sum(Function(column) column.Width),
                                                  Me._headingHeight))

        Using headingFont As New Font(captionFont.FontFamily, 10)
            e.Graphics.DrawString(Me._heading, headingFont, Brushes.Black, headingRect, sf)
        End Using

        ' Cells below use near alignment and keep the vertical centring.
        With sf
            .Alignment = StringAlignment.Near
        End With

        Dim xPosition As Int32 = Me._startingPageLocation.X
        Dim yPosition As Int32 = Me._startingPageLocation.Y + Me._headingHeight + 20

        ' A Static local keeps its value between PrintPage calls on this instance and holds the
        ' next panel key to print.
        Static currentPanel As Int32 = 0
        If Me._restartPanels Then
            currentPanel = 0
            Me._restartPanels = False
        End If

        ' This must match the row height BeginPrint used, or rows would no longer fit the pages it
        ' laid out.
        Dim rowHeight As Int32 = If(Me._listView.Items.Count > 0, Me._listView.GetItemRect(0).Height, Me._listView.Font.Height) + 4

        ' The body returns after its first panel unless that panel is the last, so each call
        ' prints a single page.
        For panel As Int32 = currentPanel To Me._panels.Count - 1
            xPosition = Me._startingPageLocation.X
            yPosition = Me._startingPageLocation.Y + Me._headingHeight + 20

            For columnIndex As Int32 = Me._panels(panel).ColumnFrom To Me._panels(panel).ColumnFrom + Me._panels(panel).ColumnCount - 1
                ' Every cell is the column width plus 6, the same padding the column packing
                ' counted.
                cellRect = New Rectangle(xPosition, yPosition, Me._listView.Columns(columnIndex).Width + 6, rowHeight)
                e.Graphics.FillRectangle(Brushes.LightGray, cellRect)
                e.Graphics.DrawRectangle(Pens.Black, cellRect)
                e.Graphics.DrawString(Me._listView.Columns(columnIndex).Text, captionFont, Brushes.Black, cellRect, sf)
                xPosition = xPosition + (Me._listView.Columns(columnIndex).Width + 6)
            Next

            yPosition = yPosition + rowHeight
            xPosition = Me._startingPageLocation.X

            For rowNumber As Int32 = Me._panels(panel).RowFrom To Me._panels(panel).RowFrom + Me._panels(panel).RowCount - 1
                xPosition = Me._startingPageLocation.X

                If Me._printAllGroups Then
                    ' A group header is drawn at a panel's first row, so a group split across
                    ' pages is labelled again, and also at each recorded group start.
                    If rowNumber = Me._panels(panel).RowFrom Or Me._panels(panel).GroupStarts.Contains(rowNumber) Then
                        cellRect = New Rectangle(xPosition + 5,
                                                 yPosition + 5,
                                                 Me._listView.Columns.Cast(Of ColumnHeader).Skip(Me._panels(panel).ColumnFrom).Take(Me._panels(panel).ColumnCount).Sum(Function(column) column.Width),
                                                 rowHeight)
                        Using headerFont As New Font(captionFont, FontStyle.Bold), headerPen As New Pen(Color.DarkBlue, 1)
                            e.Graphics.DrawString(Me._items(rowNumber).Group.Header, headerFont, Brushes.DarkBlue, cellRect, sf)
                            ' The rule runs from just after the header text to 5 units short of
                            ' the cell's right edge, near the row's vertical middle.
                            e.Graphics.DrawLine(headerPen,
                                                xPosition + 5 + e.Graphics.MeasureString(Me._items(rowNumber).Group.Header, headerFont).Width + 5,
                                                cellRect.Y + 2 + cellRect.Height \ 2,
                                                cellRect.Right - 5,
                                                cellRect.Y + 2 + cellRect.Height \ 2)
                        End Using
                        ' Advances by the same rowHeight + 10 that the layout reserved for each
                        ' group header.
                        yPosition = yPosition + (rowHeight + 10)
                    End If
                End If

                For columnIndex As Int32 = Me._panels(panel).ColumnFrom To Me._panels(panel).ColumnFrom + Me._panels(panel).ColumnCount - 1
                    cellRect = New Rectangle(xPosition, yPosition, Me._listView.Columns(columnIndex).Width + 6, rowHeight)
                    ' Columns past the item's last subitem print as empty cells.
                    e.Graphics.DrawString(If(columnIndex < Me._items(rowNumber).SubItems.Count, Me._items(rowNumber).SubItems(columnIndex).Text, ""), captionFont, Brushes.Black, cellRect, sf)
                    If Me._listView.GridLines Then
                        e.Graphics.DrawRectangle(Pens.Black, cellRect)
                    End If
                    xPosition = xPosition + (Me._listView.Columns(columnIndex).Width + 6)
                Next

                yPosition = yPosition + rowHeight

                ' After the panel's last row, endPoint is the bottom-right of the drawn table. The
                ' border starts at the starting location, so it also encloses the heading.
                If rowNumber = Me._panels(panel).RowFrom + Me._panels(panel).RowCount - 1 Then
                    endPoint = New Point(xPosition, yPosition)
                    If Me._drawBorder Then
                        e.Graphics.DrawRectangle(Pens.Black,
                                                 New Rectangle(Me._startingPageLocation,
                                                               New Size(endPoint.X - Me._startingPageLocation.X,
                                                                        endPoint.Y - Me._startingPageLocation.Y)))
                    End If
                End If
            Next

            ' If this is not the last key, remember the next one and request another page.
            If panel <> Me._panels.Count - 1 Then
                currentPanel = panel + 1
                e.HasMorePages = True
                captionFont.Dispose()
                sf.Dispose()
                Return
            End If

            ' After the last panel the counter returns to 0 for a later run.
            currentPanel = 0
        Next
        captionFont.Dispose()
        sf.Dispose()

    End Sub


#Region "support classes"

    ''' <summary>
    ''' One page of the layout: ColumnCount columns from ColumnFrom and RowCount rows from RowFrom
    ''' into _items. In grouped printing, GroupStarts lists the row indexes where a group begins,
    ''' and the panels of a row-page share it by reference.
    ''' </summary>
    Private Structure PanelInfo
        Public ColumnCount As Integer
        Public RowCount As Integer
        Public ColumnFrom As Integer
        Public RowFrom As Integer
        Public GroupStarts As List(Of Integer)
    End Structure

#End Region

End Class
