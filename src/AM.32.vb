' Draws one printed page each time the print document raises its page event: a receipt title, a
' fixed balance block, a list of two-line entries with indexes up to 500, wrapped notes and item
' pictures, spread over as many pages as needed. The two Select branches run the same flow. They
' differ in which value columns the balance block prints, and an entry overflow in the False
' branch also sets HFA. State carried between pages lives in fields: BFA marks a continuation
' page, DFA the last entry drawn, UFA the notes still to print, and TFA that the notes are
' finished. Each overflow sets HasMorePages and returns. The closing block clears that state once
' a page ends without more pages, so the next print starts again from the first page.
Partial Public NotInheritable Class AM
    Inherits Form

    Private Sub MLW(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)

        ' FontName takes the family name of AZA, so the 14-point bold title font built later has
        ' the same family as the body text.
        Dim FontName As String = AZA.Name
        Dim g As Graphics = e.Graphics
        Dim bounds As Rectangle = e.PageBounds

        Static PrintCount As Integer = 0

        'Setup X and Y coordinates of the printable portion of the page.
        Dim X As Integer = 0
        Dim Y As Integer = 0
        Dim TopY As Single = bounds.Top
        Dim PageWidth As Single = bounds.Width
        Dim LeftX As Single = bounds.Left
        Dim RightX As Single = bounds.Right
        Dim LineHeight As Single = AZA.GetHeight(g)

        'Setup a Printing Page Width and Length
        'between the page margins.
        With Me.PrintDocument1.DefaultPageSettings
            ' X becomes the usable width and Y the usable height in hundredths of an inch; an 850
            ' by 1100 sheet with 100 on each margin gives X = 650 and Y = 900.
            X = .PaperSize.Width - .Margins.Left - .Margins.Right
            Y = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            Dim TopMargin As Single = .Margins.Top
            Dim LeftMargin As Single = .Margins.Left
        End With

        'Swap X and Y for a landscape orientation.
        If Me.PrintDocument1.DefaultPageSettings.Landscape Then
            ' PaperSize keeps its portrait dimensions when Landscape is set, so the two values are
            ' exchanged here; the example above becomes X = 900 and Y = 650.
            Dim SwapX As Integer = X
            X = Y
            Y = SwapX
        End If

        ' The menu item's checked state chooses the layout: True prints an extra value column on
        ' each row of the balance block, and False leaves it out and moves the later columns 100
        ' units left.
        Select Case Me.PrintTitleToolStripMenuItem.Checked
            Case True

                Dim TitleText As String = Me.TextBox18.Text
                ' An empty title box falls back to a fixed heading.
                If TitleText = "" Then
                    TitleText = "Payment Receipt"
                End If
                ' The width measured here decides between the wrapped title and the single-line
                ' title below.
                Dim TitleSize As SizeF = e.Graphics.MeasureString(Me.TextBox18.Text, AZA)
                Dim LeftJustX As Single = e.MarginBounds.Left + 10.0F
                ' The page frame is a rectangle inset 5 units inside the margin bounds on every
                ' side, drawn first so everything else lies on top of it.
                e.Graphics.DrawRectangle(Pens.Black, e.MarginBounds.Left + 5.0F, e.MarginBounds.Top + 5.0F, e.MarginBounds.Width - 10.0F, e.MarginBounds.Height - 10.0F)

                ' A title wider than Y goes into a 40-unit-high box at the top with centered word
                ' wrapping; a shorter one is centered on one line with a thin bar under it at 60.
                If TitleSize.Width > Y Then
                    ' TitleBounds starts at y 20 and spans the margin width less 20;
                    ' HorizontalCenter centers the text and WordBreak wraps it inside that box.
                    Dim TitleBounds As New Rectangle(CInt(LeftJustX), 20, CInt(e.MarginBounds.Width - 20.0F), 40)
                    Dim TitleFlags As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.WordBreak
                    Using TitleFont As New Font(FontName, 14.0F, FontStyle.Bold)
                        TextRenderer.DrawText(e.Graphics, TitleText, AZA, TitleBounds, Color.Black, TitleFlags)
                    End Using
                    e.Graphics.DrawRectangle(Pens.Black, Rectangle.Round(TitleBounds))
                Else
                    ' The bar is a rectangle 2 units high, running across the margin width less 20
                    ' at y 60, just under the single-line title.
                    e.Graphics.DrawRectangle(Pens.Black, LeftJustX, 60.0F, e.MarginBounds.Width - 20.0F, 2.0F)
                    Using TitleFont As New Font(FontName, 14.0F, FontStyle.Bold)
                        ' TitleX centers the text on half the margin width: with a width of 650
                        ' and a measured title of 200, TitleX = 325 - 100 = 225.
                        Dim TitleX As Single = Convert.ToSingle(e.MarginBounds.Width / 2 - e.Graphics.MeasureString(TitleText, TitleFont).Width / 2.0F)
                        e.Graphics.DrawString(TitleText, TitleFont, Brushes.Black, TitleX, 30.0F)
                    End Using
                End If

                'Set the default font.
                Dim BoldFont As New Font(AZA, FontStyle.Bold)
                ' LabelX is the left edge for the labels and for the entry list below, 10 units
                ' inside the left margin.
                Dim LabelX As Single = e.MarginBounds.Left + 10.0F

                'Print the Labels here.
                If Not Me.BFA Then
                    ' The balance block is drawn only on the first page; continuation pages,
                    ' marked by BFA, skip it and use the freed space for entries.
                    e.Graphics.DrawString("Balance Due:", BoldFont, Brushes.Black, LabelX, 80.0F)
                    e.Graphics.DrawString("Line 1:", AZA, Brushes.Black, LabelX, 110.0F)
                    e.Graphics.DrawString("Line 2:", AZA, Brushes.Black, LabelX + 20.0F, 130.0F)
                    ' Values sit 100 units right of their labels, each with a trailing space or a
                    ' separator such as " - " or " $" added to the text.
                    e.Graphics.DrawString(Me.TextBox1.Text & " ", AZA, Brushes.Black, LabelX + 100.0F, 130.0F)
                    e.Graphics.DrawString("Line 3:", AZA, Brushes.Black, LabelX + 20.0F, 150.0F)
                    e.Graphics.DrawString(Me.TextBox2.Text & " ", AZA, Brushes.Black, LabelX + 100.0F, 150.0F)
                    e.Graphics.DrawString(Me.TextBox3.Text & " - ", AZA, Brushes.Black, LabelX + 300.0F, 150.0F)
                    e.Graphics.DrawString("Check Number:", AZA, Brushes.Black, LabelX, 180.0F)
                    e.Graphics.DrawString(Me.TextBox4.Text & " - ", AZA, Brushes.Black, 200.0F, 180.0F)
                    e.Graphics.DrawString("Date:", AZA, Brushes.Black, LabelX, 200.0F)
                    e.Graphics.DrawString(Me.TextBox5.Text & " $", AZA, Brushes.Black, 200.0F, 200.0F)
                    e.Graphics.DrawString("Line 4:", AZA, Brushes.Black, LabelX, 220.0F)
                    e.Graphics.DrawString(Me.TextBox6.Text & " ", AZA, Brushes.Black, 200.0F, 220.0F)
                    ' The second block places its rows at 280 to 340 in steps of 20, with value
                    ' columns every 100 units starting at 160.
                    e.Graphics.DrawString("Balance Due After Payment:", BoldFont, Brushes.Black, 60.0F, 250.0F)
                    e.Graphics.DrawString("Line 1:", AZA, Brushes.Black, 60.0F, 280.0F)
                    e.Graphics.DrawString(Me.Label1.Text & " $", AZA, Brushes.Black, 160.0F, 280.0F)
                    e.Graphics.DrawString(Me.Label2.Text & " /", AZA, Brushes.Black, 260.0F, 280.0F)
                    e.Graphics.DrawString(Me.Label3.Text & " %", AZA, Brushes.Black, 360.0F, 280.0F)
                    e.Graphics.DrawString(Me.Label4.Text & " ", AZA, Brushes.Black, 460.0F, 280.0F)
                    e.Graphics.DrawString("Line 2:", AZA, Brushes.Black, 60.0F, 300.0F)
                    e.Graphics.DrawString(Me.Label5.Text & " $", AZA, Brushes.Black, 160.0F, 300.0F)
                    e.Graphics.DrawString(Me.Label6.Text & " /", AZA, Brushes.Black, 260.0F, 300.0F)
                    e.Graphics.DrawString(Me.TextBox7.Text & " ", AZA, Brushes.Black, 360.0F, 300.0F)
                    e.Graphics.DrawString(Me.Label7.Text & " %", AZA, Brushes.Black, 460.0F, 300.0F)
                    e.Graphics.DrawString(Me.Label8.Text & " ", AZA, Brushes.Black, 560.0F, 300.0F)
                    e.Graphics.DrawString("Line 3:", AZA, Brushes.Black, 60.0F, 320.0F)
                    e.Graphics.DrawString(Me.TextBox8.Text & " ", AZA, Brushes.Black, 160.0F, 320.0F)
                    e.Graphics.DrawString(Me.Label9.Text & " $", AZA, Brushes.Black, 260.0F, 320.0F)
                    e.Graphics.DrawString(Me.Label10.Text & " /", AZA, Brushes.Black, 360.0F, 320.0F)
                    e.Graphics.DrawString(Me.Label11.Text & " %", AZA, Brushes.Black, 460.0F, 320.0F)
                    e.Graphics.DrawString(Me.Label12.Text & " ", AZA, Brushes.Black, 560.0F, 320.0F)
                    e.Graphics.DrawString("Line 4:", AZA, Brushes.Black, 60.0F, 340.0F)
                    e.Graphics.DrawString(Me.Label13.Text & " $", AZA, Brushes.Black, 160.0F, 340.0F)
                    e.Graphics.DrawString(Me.Label14.Text & " /", AZA, Brushes.Black, 260.0F, 340.0F)
                    e.Graphics.DrawString(Me.Label15.Text & " %", AZA, Brushes.Black, 360.0F, 340.0F)
                    e.Graphics.DrawString(Me.Label16.Text & " ", AZA, Brushes.Black, 460.0F, 340.0F)
                    ' The rule at 370 closes the fixed block, and the entry list starts 20 below
                    ' it at 390.
                    Dim LinePen As New Pen(Color.Black, 2.0F)
                    Dim LineStart As New Point(CInt(LabelX), 370)
                    Dim LineEnd As New Point(CInt(e.MarginBounds.Right - 10.0F), 370)
                    e.Graphics.DrawLine(LinePen, LineStart, LineEnd)
                End If

                Dim RowY As Integer
                ' Continuation pages start the list at 60 and move DFA past the entry last drawn
                ' on the previous page; the first page starts at 390, under the rule.
                If Me.BFA Then
                    RowY = 60
                    Me.DFA += 1
                Else
                    RowY = 390
                End If

                ' Each entry takes two 20-unit lines, HDW(Row) and then EDW(Row, 1). With a margin
                ' bottom of 1000, rows print while RowY is below 960: the first page fits entries
                ' at 390 through 950, which is 15 of them, and a continuation page fits 60 through
                ' 940, which is 23.
                For Row As Integer = Me.DFA To 500
                    ' A DFA of -1 at this point leaves the list out and goes straight on to the
                    ' notes.
                    If Me.DFA = -1 Then Exit For

                    If RowY < e.MarginBounds.Bottom - 40.0F Then
                        ' CStr turns each value into text, which is drawn 2 units below the
                        ' current RowY.
                        e.Graphics.DrawString(CStr(Me.HDW(Row)), AZA, Brushes.Black, LabelX, RowY + 2.0F)
                        RowY = CInt(RowY + 20.0F)
                        e.Graphics.DrawString(CStr(Me.EDW(Row, 1)), AZA, Brushes.Black, LabelX, RowY + 2.0F)
                        RowY = CInt(RowY + 20.0F)
                    Else
                        ' An entry that would reach past 40 units above the margin bottom is left
                        ' for the next page: HasMorePages requests another page event, and BFA
                        ' marks that page as a continuation.
                        e.HasMorePages = True
                        Me.BFA = True
                        Exit Sub
                    End If
                    ' After each entry is drawn, DFA holds it, which the +1 at the start of the
                    ' next page turns into the next entry.
                    Me.DFA = Row
                Next

                ' Notes print only while CLA is False, the rich text box holds text, and TFA shows
                ' they have not been completed yet.
                If Not CLA Then
                    If Me.RichTextBox1.Text <> "" AndAlso Not Me.TFA Then
                        ' On a continuation page RowY is raised to at least 60, the top of the
                        ' body area.
                        If RowY < 60.0F AndAlso Me.BFA Then
                            RowY = 60
                        End If
                        ' If fewer than 60 units remain above the margin bottom, the notes start
                        ' on the next page instead.
                        If RowY > e.MarginBounds.Bottom - 60.0F Then
                            e.HasMorePages = True
                            Me.BFA = True
                            Exit Sub
                        End If

                        ' UFA holds the notes still to print; when it is empty it is seeded with a
                        ' "(Continued) " prefix and the full text, and later pages take whatever
                        ' remains in it.
                        If Me.UFA = "" Then
                            Me.UFA = "(Continued) " & Me.RichTextBox1.Text
                        End If
                        Dim NotesFormat As New StringFormat()
                        Dim NotesFont As Font = AZA
                        ' NotesRect runs from 10 below the last row down to the margin bottom, 10
                        ' units inside each side.
                        Dim NotesRect As New RectangleF(e.MarginBounds.Left + 10.0F, RowY + 10.0F, e.MarginBounds.Width - 20.0F, e.MarginBounds.Bottom - RowY - 10.0F)
                        ' The measuring area is one font line shorter than NotesRect, so the
                        ' characters counted as fitting stay clear of the bottom edge.
                        Dim NotesSize As New SizeF(NotesRect.Width, NotesRect.Height - NotesFont.GetHeight(e.Graphics))
                        NotesFormat.Trimming = StringTrimming.Word
                        Dim LinesFilled As Integer
                        ' MeasureString writes into RFA how many characters of UFA fit the
                        ' measuring area, breaking at a word boundary because of
                        ' StringTrimming.Word.
                        e.Graphics.MeasureString(Me.UFA, NotesFont, NotesSize, NotesFormat, Me.RFA, LinesFilled)
                        ' Only that many characters are drawn; for a 1500-character UFA of which
                        ' 900 fit, the first 900 print and the other 600 become UFA for the next
                        ' page.
                        Dim PrintedNotes As String = Me.UFA.Substring(0, CInt(Me.RFA))
                        e.Graphics.DrawString(PrintedNotes, NotesFont, Brushes.Black, NotesRect, NotesFormat)
                        ' A fitted count below the length means text remains, so this page ends
                        ' with HasMorePages set.
                        If Me.RFA < Me.UFA.Length Then
                            Me.UFA = Me.UFA.Substring(CInt(Me.RFA))
                            e.HasMorePages = True
                            Me.BFA = True
                            Exit Sub
                        End If
                        ' All notes have printed: TFA keeps them from repeating on any later page,
                        ' and UFA is emptied so the next print seeds it again.
                        e.HasMorePages = False
                        Me.TFA = True
                        Me.UFA = ""
                        ' GFA keeps the size of the last notes chunk as drawn, and RowY moves
                        ' to 20 below its bottom.
                        Me.GFA = e.Graphics.MeasureString(PrintedNotes, AZA, NotesSize, NotesFormat)
                        RowY = CInt(NotesRect.Top + Me.GFA.Height + 20.0F)
                    End If
                End If

                ' The picture section needs at least 100 units above the margin bottom; otherwise
                ' it moves to a new page.
                If Me.KLA Then
                    Try
                        If Me.BFA Then
                            If RowY < 60.0F Then
                                RowY = 60
                            End If
                        End If

                        If RowY < e.MarginBounds.Bottom - 100 Then
                            ' This page is marked as the last before the pictures are drawn, so
                            ' the reset at the end runs after them.
                            e.HasMorePages = False
                            RowY = CInt(RowY + 20.0F)
                            ' Pictures are drawn only when VMA is True.
                            If Me.VMA Then
                                If Not Me.JLA Then
                                    ' IMA stays False while the pictures are loaded and drawn, and
                                    ' is set True afterwards.
                                    IMA = False
                                    My.Forms.SM.Show()
                                    My.Forms.SM.Refresh()
                                    ' The print thread waits in 100 ms steps until SM.U turns
                                    ' True, so the image files are read only after that.
                                    Do Until My.Forms.SM.U = True
                                        Threading.Thread.Sleep(100)
                                    Loop
                                    ' Both files come from the Icons folder under the user's
                                    ' Documents folder; the overlay file is read only when HMA is
                                    ' True.
                                    Dim ItemImage As Image = OV.Z(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Icons\item.png")
                                    Dim ItemOverlay As Image = Nothing
                                    If HMA = True Then
                                        ItemOverlay = OV.Z(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Icons\item_overlay.png")
                                    End If
                                    ' The item image's top-left corner is at x 40 and the
                                    ' overlay's at x 300, both at the current RowY, 20 below the
                                    ' last row or the notes.
                                    e.Graphics.DrawImage(ItemImage, 40.0F, RowY)
                                    If HMA = True Then
                                        e.Graphics.DrawImage(ItemOverlay, 300.0F, RowY)
                                    End If
                                    IMA = True
                                    ' HMA is cleared after use, so a later print draws the overlay
                                    ' only if HMA is set again.
                                    HMA = False
                                    My.Forms.SM.Close()
                                Else
                                    IMA = False
                                    My.Forms.SM.Show()
                                    My.Forms.SM.Refresh()
                                    Do Until My.Forms.SM.U = True
                                        Threading.Thread.Sleep(100)
                                    Loop
                                    Dim ItemImage As Image = OV.Z(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Icons\item.png")
                                    Dim ItemOverlay As Image = Nothing
                                    If HMA = True Then
                                        ItemOverlay = OV.Z(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Icons\item_overlay.png")
                                    End If
                                    e.Graphics.DrawImage(ItemImage, 40.0F, RowY)
                                    If HMA = True Then
                                        e.Graphics.DrawImage(ItemOverlay, 300.0F, RowY)
                                    End If
                                    IMA = True
                                    HMA = False
                                    My.Forms.SM.Close()
                                End If
                            End If
                        Else
                            ' With too little room, the pictures move to a new page, where BFA
                            ' raises RowY to at least 60 before they are drawn.
                            e.HasMorePages = True
                            Me.BFA = True
                            Exit Sub
                        End If
                    Catch ex As Exception
                        ' Failures while loading or drawing pictures are logged and shown. No
                        ' more pages follow, and the reset below readies the next print.
                        OV.QA("Error while printing the page.", ex)
                        MsgBox("Printing failed: " & ex.Message, MsgBoxStyle.Critical)
                        Exit Select
                    End Try
                End If

            ' Same flow as the True case; the balance block below leaves out the Label2, Label6,
            ' Label10 and Label14 columns, and an entry overflow also sets HFA.
            Case False

                Dim TitleText As String = Me.TextBox18.Text
                If TitleText = "" Then
                    TitleText = "Payment Receipt"
                End If
                Dim TitleSize As SizeF = e.Graphics.MeasureString(Me.TextBox18.Text, AZA)
                Dim LeftJustX As Single = e.MarginBounds.Left + 10.0F
                e.Graphics.DrawRectangle(Pens.Black, e.MarginBounds.Left + 5.0F, e.MarginBounds.Top + 5.0F, e.MarginBounds.Width - 10.0F, e.MarginBounds.Height - 10.0F)

                If TitleSize.Width > Y Then
                    Dim TitleBounds As New Rectangle(CInt(LeftJustX), 20, CInt(e.MarginBounds.Width - 20.0F), 40)
                    Dim TitleFlags As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.WordBreak
                    Using TitleFont As New Font(FontName, 14.0F, FontStyle.Bold)
                        TextRenderer.DrawText(e.Graphics, TitleText, AZA, TitleBounds, Color.Black, TitleFlags)
                    End Using
                    e.Graphics.DrawRectangle(Pens.Black, Rectangle.Round(TitleBounds))
                Else
                    e.Graphics.DrawRectangle(Pens.Black, LeftJustX, 60.0F, e.MarginBounds.Width - 20.0F, 2.0F)
                    Using TitleFont As New Font(FontName, 14.0F, FontStyle.Bold)
                        Dim TitleX As Single = Convert.ToSingle(e.MarginBounds.Width / 2 - e.Graphics.MeasureString(TitleText, TitleFont).Width / 2.0F)
                        e.Graphics.DrawString(TitleText, TitleFont, Brushes.Black, TitleX, 30.0F)
                    End Using
                End If

                'Set the default font.
                Dim BoldFont As New Font(AZA, FontStyle.Bold)
                Dim LabelX As Single = e.MarginBounds.Left + 10.0F

                'Print the Labels here.
                If Not Me.BFA Then
                    e.Graphics.DrawString("Balance Due:", BoldFont, Brushes.Black, LabelX, 80.0F)
                    e.Graphics.DrawString("Line 1:", AZA, Brushes.Black, LabelX, 110.0F)
                    e.Graphics.DrawString("Line 2:", AZA, Brushes.Black, LabelX + 20.0F, 130.0F)
                    e.Graphics.DrawString(Me.TextBox1.Text & " ", AZA, Brushes.Black, LabelX + 100.0F, 130.0F)
                    e.Graphics.DrawString("Line 3:", AZA, Brushes.Black, LabelX + 20.0F, 150.0F)
                    e.Graphics.DrawString(Me.TextBox2.Text & " ", AZA, Brushes.Black, LabelX + 100.0F, 150.0F)
                    e.Graphics.DrawString(Me.TextBox3.Text & " - ", AZA, Brushes.Black, LabelX + 300.0F, 150.0F)
                    e.Graphics.DrawString("Check Number:", AZA, Brushes.Black, LabelX, 180.0F)
                    e.Graphics.DrawString(Me.TextBox4.Text & " - ", AZA, Brushes.Black, 200.0F, 180.0F)
                    e.Graphics.DrawString("Date:", AZA, Brushes.Black, LabelX, 200.0F)
                    e.Graphics.DrawString(Me.TextBox5.Text & " $", AZA, Brushes.Black, 200.0F, 200.0F)
                    e.Graphics.DrawString("Line 4:", AZA, Brushes.Black, LabelX, 220.0F)
                    e.Graphics.DrawString(Me.TextBox6.Text & " ", AZA, Brushes.Black, 200.0F, 220.0F)
                    e.Graphics.DrawString("Balance Due After Payment:", BoldFont, Brushes.Black, 60.0F, 250.0F)
                    e.Graphics.DrawString("Line 1:", AZA, Brushes.Black, 60.0F, 280.0F)
                    e.Graphics.DrawString(Me.Label1.Text & " $", AZA, Brushes.Black, 160.0F, 280.0F)
                    ' Without the dropped column, each row's later values move one 100-unit step
                    ' left; Label3, for example, goes from 360 to 260.
                    e.Graphics.DrawString(Me.Label3.Text & " %", AZA, Brushes.Black, 260.0F, 280.0F)
                    e.Graphics.DrawString(Me.Label4.Text & " ", AZA, Brushes.Black, 360.0F, 280.0F)
                    e.Graphics.DrawString("Line 2:", AZA, Brushes.Black, 60.0F, 300.0F)
                    e.Graphics.DrawString(Me.Label5.Text & " $", AZA, Brushes.Black, 160.0F, 300.0F)
                    e.Graphics.DrawString(Me.TextBox7.Text & " ", AZA, Brushes.Black, 260.0F, 300.0F)
                    e.Graphics.DrawString(Me.Label7.Text & " %", AZA, Brushes.Black, 360.0F, 300.0F)
                    e.Graphics.DrawString(Me.Label8.Text & " ", AZA, Brushes.Black, 460.0F, 300.0F)
                    e.Graphics.DrawString("Line 3:", AZA, Brushes.Black, 60.0F, 320.0F)
                    e.Graphics.DrawString(Me.TextBox8.Text & " ", AZA, Brushes.Black, 160.0F, 320.0F)
                    e.Graphics.DrawString(Me.Label9.Text & " $", AZA, Brushes.Black, 260.0F, 320.0F)
                    e.Graphics.DrawString(Me.Label11.Text & " %", AZA, Brushes.Black, 360.0F, 320.0F)
                    e.Graphics.DrawString(Me.Label12.Text & " ", AZA, Brushes.Black, 460.0F, 320.0F)
                    e.Graphics.DrawString("Line 4:", AZA, Brushes.Black, 60.0F, 340.0F)
                    e.Graphics.DrawString(Me.Label13.Text & " $", AZA, Brushes.Black, 160.0F, 340.0F)
                    e.Graphics.DrawString(Me.Label15.Text & " %", AZA, Brushes.Black, 260.0F, 340.0F)
                    e.Graphics.DrawString(Me.Label16.Text & " ", AZA, Brushes.Black, 360.0F, 340.0F)
                    Dim LinePen As New Pen(Color.Black, 2.0F)
                    Dim LineStart As New Point(CInt(LabelX), 370)
                    Dim LineEnd As New Point(CInt(e.MarginBounds.Right - 10.0F), 370)
                    e.Graphics.DrawLine(LinePen, LineStart, LineEnd)
                End If

                Dim RowY As Integer
                ' As in the True case, continuation pages start at 60 and step DFA past the last
                ' entry drawn, while the first page starts at 390.
                If Me.BFA Then
                    RowY = 60
                    Me.DFA += 1
                Else
                    RowY = 390
                End If

                ' RowIndex has no declared type, so each use converts it with CInt.
                Dim RowIndex
                For RowIndex = Me.DFA To 500
                    If Me.DFA = -1 Then Exit For

                    If RowY < e.MarginBounds.Bottom - 40.0F Then
                        e.Graphics.DrawString(CStr(Me.HDW(CInt(RowIndex))), AZA, Brushes.Black, LabelX, RowY + 2.0F)
                        RowY = CInt(RowY + 20.0F)
                        e.Graphics.DrawString(CStr(Me.EDW(CInt(RowIndex), 1)), AZA, Brushes.Black, LabelX, RowY + 2.0F)
                        RowY = CInt(RowY + 20.0F)
                    Else
                        e.HasMorePages = True
                        Me.BFA = True
                        ' Unlike the True case, an entry overflow here also sets HFA, which the
                        ' reset at the end clears.
                        Me.HFA = True
                        Exit Sub
                    End If
                    Me.DFA = CInt(RowIndex)
                Next

                If Not CLA Then
                    If Me.RichTextBox1.Text <> "" AndAlso Not Me.TFA Then
                        If RowY < 60.0F AndAlso Me.BFA Then
                            RowY = 60
                        End If
                        ' Fewer than 60 units left above the margin bottom pushes the notes to the
                        ' next page here as well.
                        If RowY > e.MarginBounds.Bottom - 60.0F Then
                            e.HasMorePages = True
                            Me.BFA = True
                            Exit Sub
                        End If

                        If Me.UFA = "" Then
                            Me.UFA = "(Continued) " & Me.RichTextBox1.Text
                        End If
                        Dim NotesFormat As New StringFormat()
                        Dim NotesFont As Font = AZA
                        Dim NotesRect As New RectangleF(e.MarginBounds.Left + 10.0F, RowY + 10.0F, e.MarginBounds.Width - 20.0F, e.MarginBounds.Bottom - RowY - 10.0F)
                        Dim NotesSize As New SizeF(NotesRect.Width, NotesRect.Height - NotesFont.GetHeight(e.Graphics))
                        NotesFormat.Trimming = StringTrimming.Word
                        Dim LinesFilled As Integer
                        ' As in the True case, RFA receives the count of characters that fit, and
                        ' any remainder carries over in UFA.
                        e.Graphics.MeasureString(Me.UFA, NotesFont, NotesSize, NotesFormat, Me.RFA, LinesFilled)
                        Dim PrintedNotes As String = Me.UFA.Substring(0, CInt(Me.RFA))
                        e.Graphics.DrawString(PrintedNotes, NotesFont, Brushes.Black, NotesRect, NotesFormat)
                        If Me.RFA < Me.UFA.Length Then
                            Me.UFA = Me.UFA.Substring(CInt(Me.RFA))
                            e.HasMorePages = True
                            Me.BFA = True
                            Exit Sub
                        End If
                        e.HasMorePages = False
                        Me.TFA = True
                        Me.UFA = ""
                        Me.GFA = e.Graphics.MeasureString(PrintedNotes, AZA, NotesSize, NotesFormat)
                        RowY = CInt(NotesRect.Top + Me.GFA.Height + 20.0F)
                    End If
                End If

                If Me.KLA Then
                    Try
                        If Me.BFA Then
                            If RowY < 60.0F Then
                                RowY = 60
                            End If
                        End If

                        ' The same 100-unit check as in the True case; pictures that do not fit
                        ' move to the next page.
                        If RowY < e.MarginBounds.Bottom - 100 Then
                            e.HasMorePages = False
                            RowY = CInt(RowY + 20.0F)
                            If Me.VMA Then
                                If Not Me.JLA Then
                                    IMA = False
                                    My.Forms.SM.Show()
                                    My.Forms.SM.Refresh()
                                    Do Until My.Forms.SM.U = True
                                        Threading.Thread.Sleep(100)
                                    Loop
                                    Dim ItemImage As Image = OV.Z(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Icons\item.png")
                                    Dim ItemOverlay As Image = Nothing
                                    If HMA = True Then
                                        ItemOverlay = OV.Z(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Icons\item_overlay.png")
                                    End If
                                    e.Graphics.DrawImage(ItemImage, 40.0F, RowY)
                                    If HMA = True Then
                                        e.Graphics.DrawImage(ItemOverlay, 300.0F, RowY)
                                    End If
                                    IMA = True
                                    HMA = False
                                    My.Forms.SM.Close()
                                Else
                                    IMA = False
                                    My.Forms.SM.Show()
                                    My.Forms.SM.Refresh()
                                    Do Until My.Forms.SM.U = True
                                        Threading.Thread.Sleep(100)
                                    Loop
                                    Dim ItemImage As Image = OV.Z(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Icons\item.png")
                                    Dim ItemOverlay As Image = Nothing
                                    If HMA = True Then
                                        ItemOverlay = OV.Z(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Icons\item_overlay.png")
                                    End If
                                    e.Graphics.DrawImage(ItemImage, 40.0F, RowY)
                                    If HMA = True Then
                                        e.Graphics.DrawImage(ItemOverlay, 300.0F, RowY)
                                    End If
                                    IMA = True
                                    HMA = False
                                    My.Forms.SM.Close()
                                End If
                            End If
                        Else
                            e.HasMorePages = True
                            Me.BFA = True
                            Exit Sub
                        End If
                    Catch ex As Exception
                        ' Failures are logged and shown, and Exit Select jumps to the reset below.
                        OV.QA("Error while printing the page.", ex)
                        MsgBox("Printing failed: " & ex.Message, MsgBoxStyle.Critical)
                        Exit Select
                    End Try
                End If

        End Select

        'Reset the paging state once the last page is printed.
        If Not e.HasMorePages Then
            ' Runs after every page that requests no further page, error exits included, and
            ' returns the counter and flags to their first-page values, so the next print starts
            ' again with the balance block and entry 0.
            Me.DFA = 0
            Me.BFA = False
            Me.GFA = Nothing
            Me.TFA = False
            Me.HFA = False
        End If

    End Sub

End Class
