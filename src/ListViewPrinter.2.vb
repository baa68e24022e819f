' Splits a ListView into printed pages and draws them through a PrintDocument, which ShowPreview
' shows in a preview dialog. The constructor stores the list, position, border and group options,
' and measures the title. BeginPrint runs when a preview or print starts. It divides the columns
' into slices that fit the page width, then divides the rows into bands that fit the page height,
' and stores each page as a PageSegment keyed by page number. PrintPage then draws one segment per
' call, resuming from a static counter that BeginPrint resets. Pages run band by band, so every
' column slice of one set of rows prints before the next rows.
Imports System.Drawing.Printing

Public NotInheritable Class ListViewPrinter

#Region "ClassMembers"
    Private sourceList As ListView
    Private printLocation As Point
    Private drawBorder As Boolean
    Private groupMode As Boolean
    Private title As String
    ''' <summary>
    ''' Pixel height of the title, measured once in the constructor and zero without a title;
    ''' BeginPrint subtracts it from the page height and PrintPage adds it to the table's y.
    ''' </summary>
    Private titleHeight As Int32

    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind BeginPrint and PrintPage to this document.
    ''' </summary>
    Private WithEvents pd As New PrintDocument
    ''' <summary>
    ''' Keys run consecutively from 0; each run of segmentsPerRow keys is one band of rows sharing
    ''' FirstRow and RowCount, with each key holding a different column slice.
    ''' </summary>
    Private segments As Dictionary(Of Int32, PageSegment)
    ''' <summary>
    ''' Number of column slices, which is also the key distance between one band and the next.
    ''' </summary>
    Private segmentsPerRow As Int32
    Private pageCount As Int32
    ''' <summary>
    ''' Items in print order; FirstRow and GroupStarts index into this array, not into the
    ''' ListView's Items.
    ''' </summary>
    Private printItems() As ListViewItem
    ''' <summary>
    ''' Set by BeginPrint so PrintPage's static startSegment returns to 0 for each new print run.
    ''' </summary>
    Private restartSegments As Boolean
#End Region

#Region "Initializer"
    ''' <summary>
    ''' Prints a listview control to the specified location.
    ''' </summary>
    ''' <param name="list">The listview to print.</param>
    ''' <param name="location">The location to print it to.</param>
    ''' <param name="drawBorder">True to draw a border around the printed list.</param>
    ''' <param name="groupMode">True if printing in group mode.</param>
    ''' <param name="title">An optional title that is printed above the list.</param>
    Public Sub New(ByVal list As ListView, ByVal location As Point, ByVal drawBorder As Boolean, ByVal groupMode As Boolean, Optional ByVal title As String = "")

        Me.sourceList = list
        Me.printLocation = location
        Me.drawBorder = drawBorder
        Me.groupMode = groupMode
        Me.title = title
        ' VB compares Nothing as equal to "", so a null title also gives height 0 and skips
        ' measuring.
        If title = "" Then
            Me.titleHeight = 0
        Else
            ' Measured on the control's screen surface with a 14-point font of the list's family;
            ' the result feeds both the available page height and the table's vertical offset.
            Using g As Graphics = Graphics.FromHwnd(list.Handle), titleFont As New Font(list.Font.Name, 14)
                Me.titleHeight = g.MeasureString(title, titleFont).ToSize().Height
            End Using
        End If

    End Sub
#End Region


#Region "Public Methods"
    ''' <summary>
    ''' Displays preview of the report.
    ''' </summary>
    Public Sub ShowPreview(ByVal copies As Int32)

        ' Showing the dialog makes pd raise BeginPrint and then PrintPage once per preview page.
        Using tx As New PrintPreviewDialog
            tx.Document = Me.pd
            tx.WindowState = FormWindowState.Maximized

            Dim r As DialogResult = tx.ShowDialog()
        End Using

    End Sub

#End Region

    Private Sub pd_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles pd.BeginPrint

        ' With zero margins and OriginAtMargins, coordinates start at the page's corner, so
        ' printLocation is placed from there.
        Me.pd.OriginAtMargins = True
        Me.restartSegments = True
        Me.pd.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
        Me.segments = New Dictionary(Of Int32, PageSegment)
        Dim availableWidth, availableHeight As Int32
        availableWidth = CInt(Me.pd.DefaultPageSettings.PrintableArea.Width) - 100
        availableHeight = CInt(Me.pd.DefaultPageSettings.PrintableArea.Height - (Me.titleHeight + 20)) - 150

        Dim page As Int32 = 0
        ' Page 0 is always present, so Keys.Max below has a key even when the list has no columns.
        Me.segments.Add(page, New PageSegment With {.GroupStarts = New List(Of Int32)})

        Dim segmentColumns, segmentWidth As Int32
        segmentColumns = 0       ' Columns in the current segment
        segmentWidth = 0         ' Width of current segment

        ' Example: with availableWidth 750 and widths 300, 300, 200, totals 305 and 610 fit but
        ' 815 does not, so segment 0 closes with two columns and segment 1 starts at column 2 with
        ' width 205.
        For column As Int32 = 0 To Me.sourceList.Columns.Count - 1

            ' Strict comparison: a column, with its 5 units of cell padding, that would make the
            ' slice reach availableWidth starts a new segment.
            If segmentWidth + Me.sourceList.Columns(column).Width + 5 < availableWidth Then
                segmentWidth += Me.sourceList.Columns(column).Width + 5
                segmentColumns += 1
            Else
                ' PageSegment is a structure, so a dictionary entry is replaced whole rather than
                ' edited in place.
                Me.segments(page) = New PageSegment With {.ColumnCount = segmentColumns, .RowCount = 0, .FirstColumn = Me.segments(page).FirstColumn, .GroupStarts = Me.segments(page).GroupStarts}
                segmentWidth = Me.sourceList.Columns(column).Width + 5
                segmentColumns = 1
                page += 1
                Me.segments.Add(page, New PageSegment With {.FirstColumn = column, .GroupStarts = New List(Of Int32)})
            End If

            ' A slice's column count is written only when a later column overflows, so the final
            ' slice is written here (the only slice when everything fits); in the example segment
            ' 1 gets ColumnCount 1.
            If column = Me.sourceList.Columns.Count - 1 Then
                If Me.segments(page).ColumnCount = 0 Then       ' Broke into new page with last column still not added.
                    Me.segments(page) = New PageSegment With {.ColumnCount = segmentColumns, .RowCount = 0, .FirstColumn = Me.segments(page).FirstColumn, .GroupStarts = Me.segments(page).GroupStarts}
                End If
            End If

        Next

        ' Keys are 0 to n-1 for n slices at this point, so this gives the slice count.
        Me.segmentsPerRow = Me.segments.Keys.Max() + 1

        page = 0
        Dim rowsOnPage As Int32 = 0
        Dim itemIndex As Int32 = 0

        ' Calculate the sizes of each page
        Dim rowHeight As Int32 = If(Me.sourceList.Items.Count > 0, Me.sourceList.GetItemRect(0).Height, Me.sourceList.Font.Height) + 4
        ' Starts at one row for the column-caption row printed at the top of every page.
        Dim usedHeight As Int32 = rowHeight

        If Me.groupMode Then

            For groupIndex As Int32 = 0 To Me.sourceList.Groups.Count - 1

                ' Each group header costs rowHeight + 8, matching PrintPage's y advance, and is
                ' counted before the group's items are tested for fit.
                usedHeight += rowHeight + 8
                ' Group starts are flat item indices recorded on the band's first segment only;
                ' the band's other segments get the same list when the band closes.
                Me.segments(page).GroupStarts.Add(itemIndex)

                For groupItem As Int32 = 0 To Me.sourceList.Groups(groupIndex).Items.Count - 1
                    ' itemIndex rises before the test, so itemIndex - 1 is the 0-based index of
                    ' the current item.
                    itemIndex += 1

                    If usedHeight + rowHeight < availableHeight Then
                        usedHeight += rowHeight
                        rowsOnPage += 1
                    Else
                        ' Every segment in the closing band takes the RowCount, FirstRow and
                        ' GroupStarts list of the band's first segment.
                        Me.segments(page) = New PageSegment With {.ColumnCount = Me.segments(page).ColumnCount, .RowCount = rowsOnPage, .FirstColumn = Me.segments(page).FirstColumn, .FirstRow = Me.segments(page).FirstRow, .GroupStarts = Me.segments(page).GroupStarts}
                        For segment As Int32 = 0 To Me.segmentsPerRow - 1
                            Me.segments(page + segment) = New PageSegment With {.ColumnCount = Me.segments(page + segment).ColumnCount, .RowCount = rowsOnPage, .FirstColumn = Me.segments(page + segment).FirstColumn, .FirstRow = Me.segments(page).FirstRow, .GroupStarts = Me.segments(page).GroupStarts}
                        Next

                        page = page + Me.segmentsPerRow

                        For segment As Int32 = 0 To Me.segmentsPerRow - 1
                            ' The new band copies the column layout of band 0 and starts at the
                            ' overflowing item, which is why rowsOnPage restarts at 1.
                            Me.segments.Add(page + segment, New PageSegment With {.ColumnCount = Me.segments(segment).ColumnCount, .RowCount = 0, .FirstColumn = Me.segments(segment).FirstColumn, .FirstRow = itemIndex - 1, .GroupStarts = New List(Of Int32)})
                        Next

                        usedHeight = (rowHeight * 5) + rowHeight + 1
                        rowsOnPage = 1
                    End If

                    ' Only the last grouped item closes the final band. Segments whose RowCount is
                    ' still 0 belong to the open band.
                    If itemIndex = Me.sourceList.Groups.Cast(Of ListViewGroup)().Sum(Function(listGroup) listGroup.Items.Count) Then
                        For segment As Int32 = 0 To Me.segmentsPerRow - 1
                            If Me.segments(page + segment).RowCount = 0 Then
                                Me.segments(page + segment) = New PageSegment With {.ColumnCount = Me.segments(page + segment).ColumnCount, .RowCount = rowsOnPage, .FirstColumn = Me.segments(page + segment).FirstColumn, .FirstRow = Me.segments(page).FirstRow, .GroupStarts = Me.segments(page).GroupStarts}
                            End If
                        Next
                    End If
                Next

            Next

        Else

            'Calculate the sizes of each page if no groups
            For item As Int32 = 0 To Me.sourceList.Items.Count - 1
                itemIndex += 1
                ' Example with rowHeight 21 and availableHeight 880: after k items usedHeight is
                ' 21 × (k + 1), so 40 items fit and the 41st opens a new band with FirstRow 40.
                If usedHeight + rowHeight < availableHeight Then
                    usedHeight += rowHeight
                    rowsOnPage += 1
                Else
                    Me.segments(page) = New PageSegment With {.ColumnCount = Me.segments(page).ColumnCount, .RowCount = rowsOnPage, .FirstColumn = Me.segments(page).FirstColumn, .FirstRow = Me.segments(page).FirstRow}
                    For segment As Int32 = 0 To Me.segmentsPerRow - 1
                        Me.segments(page + segment) = New PageSegment With {.ColumnCount = Me.segments(page + segment).ColumnCount, .RowCount = rowsOnPage, .FirstColumn = Me.segments(page + segment).FirstColumn, .FirstRow = Me.segments(page).FirstRow}
                    Next

                    page = page + Me.segmentsPerRow

                    For segment As Int32 = 0 To Me.segmentsPerRow - 1
                        ' Same as the grouped case but without GroupStarts, which non-group
                        ' printing never reads.
                        Me.segments.Add(page + segment, New PageSegment With {.ColumnCount = Me.segments(segment).ColumnCount, .RowCount = 0, .FirstColumn = Me.segments(segment).FirstColumn, .FirstRow = itemIndex - 1})
                    Next
                    usedHeight = (rowHeight * 3)
                    rowsOnPage = 1
                End If

                ' Closes the last band; with no items this never runs, so band 0 keeps RowCount 0
                ' and prints only column captions.
                If itemIndex = Me.sourceList.Items.Count Then

                    For segment As Int32 = 0 To Me.segmentsPerRow - 1
                        If Me.segments(page + segment).RowCount = 0 Then
                            Me.segments(page + segment) = New PageSegment With {.ColumnCount = Me.segments(page + segment).ColumnCount, .RowCount = rowsOnPage, .FirstColumn = Me.segments(page + segment).FirstColumn, .FirstRow = Me.segments(page + segment).FirstRow}
                        End If
                    Next

                End If
            Next
        End If

        ' Number of row bands.
        Me.pageCount = Me.segments.Count \ Me.segmentsPerRow

        If Me.groupMode Then
            Me.printItems = CType(New ListViewItem() {}, ListViewItem())
            ' Groups are joined in group order so the flat indices match those counted in the
            ' group loop; items outside every group are left out.
            For Each listGroup As ListViewGroup In Me.sourceList.Groups
                Me.printItems = Me.printItems.Concat(listGroup.Items.Cast(Of ListViewItem)().ToArray()).ToArray()
            Next
        Else
            Me.printItems = Me.sourceList.Items.Cast(Of ListViewItem)().ToArray()
        End If

    End Sub

    ''' <summary>
    ''' Each call prints one segment as one page: title, column captions, then the segment's rows,
    ''' setting HasMorePages until the last segment.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles pd.PrintPage

        Dim titleArea As Rectangle
        Dim tableEnd As Point
        Dim cell As Rectangle

        Dim format As New StringFormat
        format.Alignment = StringAlignment.Near
        format.LineAlignment = StringAlignment.Near

        ' Fonts and format are made per page and disposed on both exit paths below.
        Dim printFont As New Font("Microsoft Sans Serif", 9.25F)
        Dim titleFont As New Font("Microsoft Sans Serif", 11)
        Dim boldFont As New Font("Microsoft Sans Serif", 9.25F, FontStyle.Bold)

        ' The title box is as wide as the first slice's columns, without cell padding.
        titleArea = New Rectangle(Me.printLocation, New Size(Me.sourceList.Columns.Cast(Of ColumnHeader)().Skip(Me.segments(0).FirstColumn).Take(Me.segments(0).ColumnCount).Sum(Function(header) header.Width), Me.titleHeight))

        e.Graphics.DrawString(Me.title, titleFont, Brushes.Black, titleArea, format)

        ' Cells below are right-aligned, while the title above was drawn left-aligned.
        format.Alignment = StringAlignment.Far

        Dim x As Int32 = Me.printLocation.X
        Dim y As Int32 = Me.printLocation.Y + Me.titleHeight + 5

        ' A VB Static local in an instance method keeps its value between calls, carrying the next
        ' segment index from one PrintPage event to the next.
        Static startSegment As Int32 = 0
        If Me.restartSegments Then
            startSegment = 0
            Me.restartSegments = False
        End If

        ' Printed rows include 4 units of padding, as does the row height used to paginate in BeginPrint.
        Dim rowHeight As Int32 = If(Me.sourceList.Items.Count > 0, Me.sourceList.GetItemRect(0).Height, Me.sourceList.Font.Height) + 4

        ' Unless this is the last segment, the body runs once and exits, so each event prints one
        ' page.
        For segment As Int32 = startSegment To Me.segments.Count - 1

            x = Me.printLocation.X
            ' The extra 20 matches the title allowance subtracted in BeginPrint.
            y = Me.printLocation.Y + Me.titleHeight + 20

            With Me.segments(segment)

                For column As Int32 = .FirstColumn To .FirstColumn + .ColumnCount - 1

                    ' Set the location and print the ListView column text.
                    cell = New Rectangle(x, y, Me.sourceList.Columns(column).Width + 5, rowHeight)

                    e.Graphics.FillRectangle(Brushes.White, cell)

                    e.Graphics.DrawRectangle(Pens.Black, cell)

                    e.Graphics.DrawString(Me.sourceList.Columns(column).Text, printFont, Brushes.Black, cell, format)

                    x += Me.sourceList.Columns(column).Width + 5

                Next

                ' Increment the start of the grid area to the next line.
                y += rowHeight

                x = Me.printLocation.X

                For row As Int32 = .FirstRow To .FirstRow + .RowCount - 1

                    x = Me.printLocation.X
                    If Me.groupMode Then
                        ' A group header is drawn at each group start and again at the top of
                        ' every page, so a group continued onto a new page is labelled again.
                        If row = .FirstRow Or .GroupStarts.Contains(row) Then

                            cell = New Rectangle(x + 5, y + 4, Me.sourceList.Columns.Cast(Of ColumnHeader)().Skip(.FirstColumn).Take(.ColumnCount).Sum(Function(header) header.Width), rowHeight)

                            ' Print the group header.
                            e.Graphics.DrawString(Me.printItems(row).Group.Header, boldFont, Brushes.SteelBlue, cell, format)

                            Dim headerSize As SizeF = e.Graphics.MeasureString(Me.printItems(row).Group.Header, boldFont)
                            ' The rule starts just past the measured header text and stops 7 short
                            ' of the cell's right edge.
                            e.Graphics.DrawLine(Pens.SteelBlue, CSng(x + 5) + headerSize.Width + 1.0F, (cell.Y + 8) + cell.Height \ 2, cell.Right - 7, (cell.Y + 8) + cell.Height \ 2)

                            y += rowHeight + 8

                        End If

                    End If

                    For column As Int32 = .FirstColumn To .FirstColumn + .ColumnCount - 1

                        cell = New Rectangle(x, y, Me.sourceList.Columns(column).Width + 5, rowHeight)

                        ' An item with fewer subitems than columns prints its missing cells empty.
                        e.Graphics.DrawString(If(column < Me.printItems(row).SubItems.Count, Me.printItems(row).SubItems(column).Text, ""), printFont, Brushes.Black, cell, format)

                        If Me.sourceList.GridLines Then
                            e.Graphics.DrawRectangle(Pens.Black, cell)
                        End If

                        x += Me.sourceList.Columns(column).Width + 5

                    Next

                    y += rowHeight

                    ' Draw the border after the last row of the page.
                    If row = .FirstRow + .RowCount - 1 Then

                        ' tableEnd is the bottom-right corner after the last row; the border
                        ' starts at printLocation, so it also encloses the title area.
                        tableEnd = New Point(x, y)
                        If Me.drawBorder Then
                            e.Graphics.DrawRectangle(Pens.Black, New Rectangle(Me.printLocation, New Size(tableEnd.X - Me.printLocation.X, tableEnd.Y - Me.printLocation.Y)))
                        End If

                    End If

                Next

            End With

            ' A segment that is not the last stores the next index and returns, so the print
            ' system calls again for the next page.
            If segment <> Me.segments.Count - 1 Then

                startSegment = segment + 1
                e.HasMorePages = True
                format.Dispose()
                printFont.Dispose()
                titleFont.Dispose()
                boldFont.Dispose()

                Exit Sub

            End If

            ' Reached only on the last segment, leaving the counter at 0 for a later run.
            startSegment = 0

        Next

        format.Dispose()
        printFont.Dispose()
        titleFont.Dispose()
        boldFont.Dispose()

    End Sub

    ''' <summary>
    ''' One page's layout: a slice of columns and a band of rows into printItems, plus, in group
    ''' mode, the flat indices where groups begin.
    ''' </summary>
    Private Structure PageSegment
        Public ColumnCount As Int32
        Public RowCount As Int32
        Public FirstColumn As Int32
        Public FirstRow As Int32
        Public GroupStarts As List(Of Int32)
    End Structure

End Class
