' Writes the form's current report to a text file in the user's temp folder, reads that file back
' into ReportBuffer, and then either shows ReportDocument in the preview dialog or prints it to
' the printer chosen in cboPrinter. The report holds the title, a header line, the totals rows,
' and one row for each filled item slot, each with an optional note. Three checks run first: mail
' availability, at least one installed printer, and a valid selected printer. ShowDetailColumns
' picks one of two row layouts, and PrintItemNotes decides per slot whether a note is written. The
' temp file links the two halves: it is written and closed, then reread into the shared
' ReportBuffer field before ReportDocument is previewed or printed.
Imports System.IO

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

#Region "Print To File Methods"
    ''' <summary>
    ''' Click handler that builds and outputs the report; sender and e are not read. The three guard
    ''' checks run in a fixed order, and each one exits before any file is written or any printer is
    ''' touched. The file path is built from the same expression in three places, so all three must
    ''' name the same file. Otherwise the write, the name shown for the document and the reread
    ''' would disagree.
    ''' </summary>
    Private Sub PrintPreviewToFile_Click(sender As System.Object, e As System.EventArgs)
        ' When IsMailAvailable is False the handler shows a critical message and returns at once,
        ' before the printer checks. The MsgBoxResult is stored but never read, so the box only
        ' informs the user.
        If IsMailAvailable = False Then
            Dim MailAvailableError As MsgBoxResult = MsgBox(ResourceText(209784), MsgBoxStyle.Critical, AppInfo.Title)
            Exit Sub
        End If

        ' With no installed printers at all, the handler stops here with its own message, which is
        ' separate from the invalid-printer message shown in the final Else branch.
        If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            Dim InstalledError As MsgBoxResult = MsgBox(ResourceText(209877), MsgBoxStyle.Critical, AppInfo.Title)
            Exit Sub
        End If

        ' A fresh PrinterSettings is used only to test the name selected in cboPrinter. The
        ' printer is actually assigned to ReportDocument later through SetPrinter, not through
        ' this object.
        Dim PrinterSettings As New System.Drawing.Printing.PrinterSettings
        PrinterSettings.PrinterName = CStr(cboPrinter.SelectedItem)

        ' IsValid reports whether the assigned PrinterName matches a usable printer. When it is
        ' False, nothing is written, read or printed, and only the exclamation message in the Else
        ' branch appears.
        If PrinterSettings.IsValid() Then
            Try
                ' The False argument opens the writer in overwrite mode, so each run replaces the
                ' previous report instead of appending to it. The writer stays open until the
                ' Close call after all rows are written.
                Dim ReportWriter As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(My.Computer.FileSystem.SpecialDirectories.Temp & ResourceText(165404), False)
                ' The first line of the file is the report title exactly as typed in
                ' txtReportTitle. A fixed header line from the resources follows it.
                ReportWriter.WriteLine(txtReportTitle.Text)
                ReportWriter.WriteLine(ResourceText(245814))

                ' There are twenty quantity strings, one per item slot. Slot N pairs txtQuantityN
                ' with lblItemN, lblAmountN or lblDetailAmountN, and index N-1 of PrintItemNotes.
                Dim Quantity1 As String
                Dim Quantity2 As String
                Dim Quantity3 As String
                Dim Quantity4 As String
                Dim Quantity5 As String
                Dim Quantity6 As String
                Dim Quantity7 As String
                Dim Quantity8 As String
                Dim Quantity9 As String
                Dim Quantity10 As String
                Dim Quantity11 As String
                Dim Quantity12 As String
                Dim Quantity13 As String
                Dim Quantity14 As String
                Dim Quantity15 As String
                Dim Quantity16 As String
                Dim Quantity17 As String
                Dim Quantity18 As String
                Dim Quantity19 As String
                Dim Quantity20 As String
                ' Each quantity falls back to the same resource text only when the box's Text is
                ' Nothing. An empty string is not Nothing, so a blank box gives an empty quantity,
                ' while "3" gives Quantity1 = "3".
                If IsNothing(txtQuantity1.Text) Then
                    Quantity1 = ResourceText(246199)
                Else
                    Quantity1 = txtQuantity1.Text
                End If
                If IsNothing(txtQuantity2.Text) Then
                    Quantity2 = ResourceText(246199)
                Else
                    Quantity2 = txtQuantity2.Text
                End If
                If IsNothing(txtQuantity3.Text) Then
                    Quantity3 = ResourceText(246199)
                Else
                    Quantity3 = txtQuantity3.Text
                End If
                If IsNothing(txtQuantity4.Text) Then
                    Quantity4 = ResourceText(246199)
                Else
                    Quantity4 = txtQuantity4.Text
                End If
                If IsNothing(txtQuantity5.Text) Then
                    Quantity5 = ResourceText(246199)
                Else
                    Quantity5 = txtQuantity5.Text
                End If
                If IsNothing(txtQuantity6.Text) Then
                    Quantity6 = ResourceText(246199)
                Else
                    Quantity6 = txtQuantity6.Text
                End If
                If IsNothing(txtQuantity7.Text) Then
                    Quantity7 = ResourceText(246199)
                Else
                    Quantity7 = txtQuantity7.Text
                End If
                If IsNothing(txtQuantity8.Text) Then
                    Quantity8 = ResourceText(246199)
                Else
                    Quantity8 = txtQuantity8.Text
                End If
                If IsNothing(txtQuantity9.Text) Then
                    Quantity9 = ResourceText(246199)
                Else
                    Quantity9 = txtQuantity9.Text
                End If
                ' The fallback is resolved for all twenty slots before any row is written, even
                ' for slots whose item label is empty and whose row will be skipped.
                If IsNothing(txtQuantity10.Text) Then
                    Quantity10 = ResourceText(246199)
                Else
                    Quantity10 = txtQuantity10.Text
                End If
                If IsNothing(txtQuantity11.Text) Then
                    Quantity11 = ResourceText(246199)
                Else
                    Quantity11 = txtQuantity11.Text
                End If
                If IsNothing(txtQuantity12.Text) Then
                    Quantity12 = ResourceText(246199)
                Else
                    Quantity12 = txtQuantity12.Text
                End If
                If IsNothing(txtQuantity13.Text) Then
                    Quantity13 = ResourceText(246199)
                Else
                    Quantity13 = txtQuantity13.Text
                End If
                If IsNothing(txtQuantity14.Text) Then
                    Quantity14 = ResourceText(246199)
                Else
                    Quantity14 = txtQuantity14.Text
                End If
                If IsNothing(txtQuantity15.Text) Then
                    Quantity15 = ResourceText(246199)
                Else
                    Quantity15 = txtQuantity15.Text
                End If
                If IsNothing(txtQuantity16.Text) Then
                    Quantity16 = ResourceText(246199)
                Else
                    Quantity16 = txtQuantity16.Text
                End If
                If IsNothing(txtQuantity17.Text) Then
                    Quantity17 = ResourceText(246199)
                Else
                    Quantity17 = txtQuantity17.Text
                End If
                If IsNothing(txtQuantity18.Text) Then
                    Quantity18 = ResourceText(246199)
                Else
                    Quantity18 = txtQuantity18.Text
                End If
                If IsNothing(txtQuantity19.Text) Then
                    Quantity19 = ResourceText(246199)
                Else
                    Quantity19 = txtQuantity19.Text
                End If
                ' This is the last slot. Both layouts below read these twenty values, so the
                ' fallback rule is set in one place for both.
                If IsNothing(txtQuantity20.Text) Then
                    Quantity20 = ResourceText(246199)
                Else
                    Quantity20 = txtQuantity20.Text
                End If

                ' An empty line separates the title and header from the totals block that follows.
                ReportWriter.WriteLine("")

                ' Both branches write the same order: totals 1 to 3 always, total 4 only when it
                ' has a caption, then item slots 1 to 20. Every written row is followed by the
                ' ResourceText(451) line. The detail branch adds the lblTotalDetailN text to each
                ' total and uses lblDetailAmountN with a different closing piece for item rows.
                If ShowDetailColumns Then
                    ' In this layout a total row joins a leading piece, the caption, the separator
                    ' ResourceText(246256), the detail text, the separator ResourceText(262126),
                    ' the total and ResourceText(262133). With caption "Tax", detail "5%" and
                    ' total "2.50", the three values appear in that order between the fixed
                    ' pieces.
                    ReportWriter.WriteLine(ResourceText(246233) & lblTotalCaption1.Text & ResourceText(246256) & lblTotalDetail1.Text & ResourceText(262126) & lblTotal1.Text & ResourceText(262133))
                    ' The separator line follows every row written in this method, including the
                    ' first three totals, which are never skipped.
                    ReportWriter.WriteLine(ResourceText(451))
                    ReportWriter.WriteLine(ResourceText(246314) & lblTotalCaption2.Text & ResourceText(246256) & lblTotalDetail2.Text & ResourceText(262126) & lblTotal2.Text & ResourceText(262133))
                    ReportWriter.WriteLine(ResourceText(451))
                    ' Total rows 1 to 4 each use a different leading resource piece,
                    ' ResourceText(246233), ResourceText(246314), ResourceText(97468) and
                    ' ResourceText(246325), while the middle and end pieces are shared.
                    ReportWriter.WriteLine(ResourceText(97468) & lblTotalCaption3.Text & ResourceText(246256) & lblTotalDetail3.Text & ResourceText(262126) & lblTotal3.Text & ResourceText(262133))
                    ReportWriter.WriteLine(ResourceText(451))
                    ' The fourth total is optional. An empty lblTotalCaption4 suppresses both its
                    ' row and its separator, so the item rows follow directly after total 3.
                    If lblTotalCaption4.Text <> "" Then
                        ' In the detail layout the fourth total row carries its caption, detail
                        ' label and amount, like the other totals.
                        ReportWriter.WriteLine(ResourceText(246325) & lblTotalCaption4.Text & ResourceText(246256) & lblTotalDetail4.Text & ResourceText(262126) & lblTotal4.Text & ResourceText(262133))
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    ' An item row is written only when its lblItem label has text. Empty slots
                    ' leave no line at all, so if only slots 1 and 4 are filled, the file shows
                    ' those two rows back to back.
                    If lblItem1.Text <> "" Then
                        ' An item row starts with the quantity, then ResourceText(97496), the item
                        ' name, ResourceText(246256), the detail amount and ResourceText(262148).
                        ' This closing piece differs from the ResourceText(262133) used by the
                        ' totals.
                        ReportWriter.WriteLine(Quantity1 & ResourceText(97496) & lblItem1.Text & ResourceText(246256) & lblDetailAmount1.Text & ResourceText(262148))
                        ' PrintItemNotes is indexed from zero, so slot 1 reads index 0 and slot 20
                        ' reads index 19. Shifting an index would attach one slot's note flag to
                        ' its neighbour.
                        If PrintItemNotes(0) Then
                            ' The note text comes from the quantity box's Tag, not its Text. It is
                            ' written, behind the ResourceText(246170) prefix, only when the
                            ' slot's flag is set and the Tag holds non-empty text.
                            If txtQuantity1.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity1.Tag))
                            End If
                        End If
                        ' The separator comes after the optional note, so a note stays grouped
                        ' with its item row.
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    ' Slot 2 repeats the slot 1 pattern with index 1 and txtQuantity2. Every slot
                    ' in both layouts is written out by hand, so a format change has to be made in
                    ' all forty item blocks.
                    If lblItem2.Text <> "" Then
                        ReportWriter.WriteLine(Quantity2 & ResourceText(97496) & lblItem2.Text & ResourceText(246256) & lblDetailAmount2.Text & ResourceText(262148))
                        If PrintItemNotes(1) Then
                            If txtQuantity2.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity2.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem3.Text <> "" Then
                        ReportWriter.WriteLine(Quantity3 & ResourceText(97496) & lblItem3.Text & ResourceText(246256) & lblDetailAmount3.Text & ResourceText(262148))
                        If PrintItemNotes(2) Then
                            If txtQuantity3.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity3.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem4.Text <> "" Then
                        ReportWriter.WriteLine(Quantity4 & ResourceText(97496) & lblItem4.Text & ResourceText(246256) & lblDetailAmount4.Text & ResourceText(262148))
                        If PrintItemNotes(3) Then
                            If txtQuantity4.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity4.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem5.Text <> "" Then
                        ' This row uses the detail-layout separators and the lblDetailAmount label,
                        ' like its neighbours in the detail layout.
                        ReportWriter.WriteLine(Quantity5 & ResourceText(97496) & lblItem5.Text & ResourceText(246256) & lblDetailAmount5.Text & ResourceText(262148))
                        If PrintItemNotes(4) Then
                            If txtQuantity5.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity5.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem6.Text <> "" Then
                        ReportWriter.WriteLine(Quantity6 & ResourceText(97496) & lblItem6.Text & ResourceText(246256) & lblDetailAmount6.Text & ResourceText(262148))
                        If PrintItemNotes(5) Then
                            If txtQuantity6.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity6.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    ' Slot 7 uses index 6 of PrintItemNotes. Each block reads only its own
                    ' controls, so slots are independent and the order of rows follows the slot
                    ' number, not the order in which they were filled.
                    If lblItem7.Text <> "" Then
                        ReportWriter.WriteLine(Quantity7 & ResourceText(97496) & lblItem7.Text & ResourceText(246256) & lblDetailAmount7.Text & ResourceText(262148))
                        If PrintItemNotes(6) Then
                            If txtQuantity7.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity7.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem8.Text <> "" Then
                        ReportWriter.WriteLine(Quantity8 & ResourceText(97496) & lblItem8.Text & ResourceText(246256) & lblDetailAmount8.Text & ResourceText(262148))
                        If PrintItemNotes(7) Then
                            If txtQuantity8.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity8.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem9.Text <> "" Then
                        ReportWriter.WriteLine(Quantity9 & ResourceText(97496) & lblItem9.Text & ResourceText(246256) & lblDetailAmount9.Text & ResourceText(262148))
                        If PrintItemNotes(8) Then
                            If txtQuantity9.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity9.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    ' Slot 10 uses index 9. Its quantity comes from Quantity10, which was resolved
                    ' above from txtQuantity10.
                    If lblItem10.Text <> "" Then
                        ReportWriter.WriteLine(Quantity10 & ResourceText(97496) & lblItem10.Text & ResourceText(246256) & lblDetailAmount10.Text & ResourceText(262148))
                        If PrintItemNotes(9) Then
                            If txtQuantity10.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity10.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem11.Text <> "" Then
                        ReportWriter.WriteLine(Quantity11 & ResourceText(97496) & lblItem11.Text & ResourceText(246256) & lblDetailAmount11.Text & ResourceText(262148))
                        If PrintItemNotes(10) Then
                            If txtQuantity11.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity11.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem12.Text <> "" Then
                        ReportWriter.WriteLine(Quantity12 & ResourceText(97496) & lblItem12.Text & ResourceText(246256) & lblDetailAmount12.Text & ResourceText(262148))
                        If PrintItemNotes(11) Then
                            If txtQuantity12.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity12.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem13.Text <> "" Then
                        ReportWriter.WriteLine(Quantity13 & ResourceText(97496) & lblItem13.Text & ResourceText(246256) & lblDetailAmount13.Text & ResourceText(262148))
                        If PrintItemNotes(12) Then
                            If txtQuantity13.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity13.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    ' Slot 14 uses index 13 of PrintItemNotes and reads its note from
                    ' txtQuantity14.Tag.
                    If lblItem14.Text <> "" Then
                        ReportWriter.WriteLine(Quantity14 & ResourceText(97496) & lblItem14.Text & ResourceText(246256) & lblDetailAmount14.Text & ResourceText(262148))
                        If PrintItemNotes(13) Then
                            If txtQuantity14.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity14.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem15.Text <> "" Then
                        ' This row uses the detail-layout separators and the lblDetailAmount label,
                        ' like its neighbours in the detail layout.
                        ReportWriter.WriteLine(Quantity15 & ResourceText(97496) & lblItem15.Text & ResourceText(246256) & lblDetailAmount15.Text & ResourceText(262148))
                        If PrintItemNotes(14) Then
                            If txtQuantity15.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity15.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem16.Text <> "" Then
                        ReportWriter.WriteLine(Quantity16 & ResourceText(97496) & lblItem16.Text & ResourceText(246256) & lblDetailAmount16.Text & ResourceText(262148))
                        If PrintItemNotes(15) Then
                            If txtQuantity16.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity16.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem17.Text <> "" Then
                        ReportWriter.WriteLine(Quantity17 & ResourceText(97496) & lblItem17.Text & ResourceText(246256) & lblDetailAmount17.Text & ResourceText(262148))
                        If PrintItemNotes(16) Then
                            If txtQuantity17.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity17.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    ' Slot 18 uses index 17. As in every slot, an empty lblItem18 skips both the
                    ' note check and the separator.
                    If lblItem18.Text <> "" Then
                        ReportWriter.WriteLine(Quantity18 & ResourceText(97496) & lblItem18.Text & ResourceText(246256) & lblDetailAmount18.Text & ResourceText(262148))
                        If PrintItemNotes(17) Then
                            If txtQuantity18.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity18.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem19.Text <> "" Then
                        ReportWriter.WriteLine(Quantity19 & ResourceText(97496) & lblItem19.Text & ResourceText(246256) & lblDetailAmount19.Text & ResourceText(262148))
                        If PrintItemNotes(18) Then
                            If txtQuantity19.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity19.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    ' Slot 20 is the last one and uses index 19 of PrintItemNotes. No slot beyond
                    ' 20 is written, whatever the form holds.
                    If lblItem20.Text <> "" Then
                        ReportWriter.WriteLine(Quantity20 & ResourceText(97496) & lblItem20.Text & ResourceText(246256) & lblDetailAmount20.Text & ResourceText(262148))
                        If PrintItemNotes(19) Then
                            If txtQuantity20.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity20.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                Else
                    ' In the summary layout a total row drops the detail text and joins the
                    ' caption and total with the single separator ResourceText(262169). It keeps
                    ' the same leading and closing pieces as the detail layout, so caption "Tax"
                    ' and total "2.50" give the leading piece, "Tax", the separator, "2.50" and
                    ' the closing piece.
                    ReportWriter.WriteLine(ResourceText(246233) & lblTotalCaption1.Text & ResourceText(262169) & lblTotal1.Text & ResourceText(262133))
                    ReportWriter.WriteLine(ResourceText(451))
                    ReportWriter.WriteLine(ResourceText(246314) & lblTotalCaption2.Text & ResourceText(262169) & lblTotal2.Text & ResourceText(262133))
                    ReportWriter.WriteLine(ResourceText(451))
                    ReportWriter.WriteLine(ResourceText(97468) & lblTotalCaption3.Text & ResourceText(262169) & lblTotal3.Text & ResourceText(262133))
                    ReportWriter.WriteLine(ResourceText(451))
                    ' As in the detail layout, the fourth total and its separator are written only
                    ' when lblTotalCaption4 has text.
                    If lblTotalCaption4.Text <> "" Then
                        ReportWriter.WriteLine(ResourceText(246325) & lblTotalCaption4.Text & ResourceText(262169) & lblTotal4.Text & ResourceText(262133))
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    ' The summary layout keeps the same skip rule for empty item labels and the
                    ' same note handling as the detail layout.
                    If lblItem1.Text <> "" Then
                        ' Summary item rows use lblAmount1 instead of lblDetailAmount1, and they
                        ' end with ResourceText(262133), the same closing piece as the totals,
                        ' instead of ResourceText(262148).
                        ReportWriter.WriteLine(Quantity1 & ResourceText(97496) & lblItem1.Text & ResourceText(262169) & lblAmount1.Text & ResourceText(262133))
                        ' The note check is the same as in the detail branch: index 0 for slot 1
                        ' and text taken from txtQuantity1.Tag.
                        If PrintItemNotes(0) Then
                            If txtQuantity1.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity1.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem2.Text <> "" Then
                        ReportWriter.WriteLine(Quantity2 & ResourceText(97496) & lblItem2.Text & ResourceText(262169) & lblAmount2.Text & ResourceText(262133))
                        If PrintItemNotes(1) Then
                            If txtQuantity2.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity2.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem3.Text <> "" Then
                        ReportWriter.WriteLine(Quantity3 & ResourceText(97496) & lblItem3.Text & ResourceText(262169) & lblAmount3.Text & ResourceText(262133))
                        If PrintItemNotes(2) Then
                            If txtQuantity3.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity3.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem4.Text <> "" Then
                        ReportWriter.WriteLine(Quantity4 & ResourceText(97496) & lblItem4.Text & ResourceText(262169) & lblAmount4.Text & ResourceText(262133))
                        If PrintItemNotes(3) Then
                            If txtQuantity4.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity4.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    ' Slot 5 uses index 4. Its amount comes from lblAmount5 and it uses the
                    ' summary-layout separators.
                    If lblItem5.Text <> "" Then
                        ReportWriter.WriteLine(Quantity5 & ResourceText(97496) & lblItem5.Text & ResourceText(262169) & lblAmount5.Text & ResourceText(262133))
                        If PrintItemNotes(4) Then
                            If txtQuantity5.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity5.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem6.Text <> "" Then
                        ReportWriter.WriteLine(Quantity6 & ResourceText(97496) & lblItem6.Text & ResourceText(262169) & lblAmount6.Text & ResourceText(262133))
                        If PrintItemNotes(5) Then
                            If txtQuantity6.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity6.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem7.Text <> "" Then
                        ReportWriter.WriteLine(Quantity7 & ResourceText(97496) & lblItem7.Text & ResourceText(262169) & lblAmount7.Text & ResourceText(262133))
                        If PrintItemNotes(6) Then
                            If txtQuantity7.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity7.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem8.Text <> "" Then
                        ReportWriter.WriteLine(Quantity8 & ResourceText(97496) & lblItem8.Text & ResourceText(262169) & lblAmount8.Text & ResourceText(262133))
                        If PrintItemNotes(7) Then
                            If txtQuantity8.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity8.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem9.Text <> "" Then
                        ReportWriter.WriteLine(Quantity9 & ResourceText(97496) & lblItem9.Text & ResourceText(262169) & lblAmount9.Text & ResourceText(262133))
                        If PrintItemNotes(8) Then
                            If txtQuantity9.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity9.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    ' Slot 10 uses index 9 and reads lblAmount10. The quantity, item and note
                    ' sources are the same ones the detail branch uses for this slot.
                    If lblItem10.Text <> "" Then
                        ReportWriter.WriteLine(Quantity10 & ResourceText(97496) & lblItem10.Text & ResourceText(262169) & lblAmount10.Text & ResourceText(262133))
                        If PrintItemNotes(9) Then
                            If txtQuantity10.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity10.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem11.Text <> "" Then
                        ReportWriter.WriteLine(Quantity11 & ResourceText(97496) & lblItem11.Text & ResourceText(262169) & lblAmount11.Text & ResourceText(262133))
                        If PrintItemNotes(10) Then
                            If txtQuantity11.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity11.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem12.Text <> "" Then
                        ReportWriter.WriteLine(Quantity12 & ResourceText(97496) & lblItem12.Text & ResourceText(262169) & lblAmount12.Text & ResourceText(262133))
                        If PrintItemNotes(11) Then
                            If txtQuantity12.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity12.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem13.Text <> "" Then
                        ReportWriter.WriteLine(Quantity13 & ResourceText(97496) & lblItem13.Text & ResourceText(262169) & lblAmount13.Text & ResourceText(262133))
                        If PrintItemNotes(12) Then
                            If txtQuantity13.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity13.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem14.Text <> "" Then
                        ReportWriter.WriteLine(Quantity14 & ResourceText(97496) & lblItem14.Text & ResourceText(262169) & lblAmount14.Text & ResourceText(262133))
                        If PrintItemNotes(13) Then
                            If txtQuantity14.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity14.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    ' Slot 15 uses index 14 of PrintItemNotes, with lblAmount15 and the
                    ' ResourceText(262169) separator.
                    If lblItem15.Text <> "" Then
                        ReportWriter.WriteLine(Quantity15 & ResourceText(97496) & lblItem15.Text & ResourceText(262169) & lblAmount15.Text & ResourceText(262133))
                        If PrintItemNotes(14) Then
                            If txtQuantity15.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity15.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem16.Text <> "" Then
                        ReportWriter.WriteLine(Quantity16 & ResourceText(97496) & lblItem16.Text & ResourceText(262169) & lblAmount16.Text & ResourceText(262133))
                        If PrintItemNotes(15) Then
                            If txtQuantity16.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity16.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem17.Text <> "" Then
                        ReportWriter.WriteLine(Quantity17 & ResourceText(97496) & lblItem17.Text & ResourceText(262169) & lblAmount17.Text & ResourceText(262133))
                        If PrintItemNotes(16) Then
                            If txtQuantity17.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity17.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem18.Text <> "" Then
                        ReportWriter.WriteLine(Quantity18 & ResourceText(97496) & lblItem18.Text & ResourceText(262169) & lblAmount18.Text & ResourceText(262133))
                        If PrintItemNotes(17) Then
                            If txtQuantity18.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity18.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    If lblItem19.Text <> "" Then
                        ReportWriter.WriteLine(Quantity19 & ResourceText(97496) & lblItem19.Text & ResourceText(262169) & lblAmount19.Text & ResourceText(262133))
                        If PrintItemNotes(18) Then
                            If txtQuantity19.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity19.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                    ' Slot 20 is the last one in this layout and uses index 19.
                    If lblItem20.Text <> "" Then
                        ReportWriter.WriteLine(Quantity20 & ResourceText(97496) & lblItem20.Text & ResourceText(262169) & lblAmount20.Text & ResourceText(262133))
                        If PrintItemNotes(19) Then
                            If txtQuantity20.Tag <> "" Then
                                ReportWriter.WriteLine(ResourceText(246170) & CStr(txtQuantity20.Tag))
                            End If
                        End If
                        ReportWriter.WriteLine(ResourceText(451))
                    End If
                End If
                ' Closing the writer flushes the buffered text and releases the file, so the
                ' FileStream opened in FileMode.Open below can read the complete report. The read
                ' must come after this call.
                ReportWriter.Close()

            Catch PrintException As Exception
                ' Any failure while opening or writing the file is logged under
                ' ResourceText(262178) and shown to the user. Execution then carries on past this
                ' handler, so the read below runs against whatever the temp file holds at that
                ' point.
                Common.LogException(ResourceText(262178), PrintException)
                ' The message joins the ResourceText(166899) prefix with the exception's own text.
                ' OkOnly allows a single acknowledgement, and the result is not used.
                Dim PrintError As MsgBoxResult = MsgBox(ResourceText(166899) & PrintException.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, AppInfo.Title)
            End Try

            ' DocumentName is set to the full temp file path. This is the name the printing system
            ' shows for the job.
            ReportDocument.DocumentName = My.Computer.FileSystem.SpecialDirectories.Temp & ResourceText(165404)
            ' FileMode.Open needs the file to already exist. This block is not inside a Try, so an
            ' error while opening or reading goes straight to the caller of this handler.
            Using ReportFile As New FileStream(My.Computer.FileSystem.SpecialDirectories.Temp & ResourceText(165404), FileMode.Open)
                Using ReportStream As New StreamReader(ReportFile)
                    ' ReadToEnd loads the whole report into the form-level ReportBuffer field,
                    ' which is filled before ReportDocument is previewed or printed below.
                    ReportBuffer = ReportStream.ReadToEnd
                    ReportStream.Close()
                End Using
            End Using

            Try
                ' PreviewBeforePrint is converted with CBool and decides between the modal preview
                ' dialog and a direct print. Both paths assign the printer and the print
                ' controller first, so the same device settings apply either way.
                If CBool(PreviewBeforePrint) Then
                    ' SetPrinter receives ReportDocument and the raw selected item from
                    ' cboPrinter, the same entry that was checked with IsValid above.
                    SetPrinter(ReportDocument, cboPrinter.SelectedItem)
                    ' A StandardPrintController prints without the page-progress status dialog
                    ' that Windows Forms shows by default.
                    ReportDocument.PrintController = New System.Drawing.Printing.StandardPrintController()
                    ' The preview dialog is reused, and its settings are applied again on every
                    ' run: normal window state, centred on screen, antialiased rendering, and a
                    ' size from Common.GetPreviewSize converted to a Size.
                    ReportPreviewDialog.Document = ReportDocument
                    ReportPreviewDialog.WindowState = FormWindowState.Normal
                    ReportPreviewDialog.StartPosition = FormStartPosition.CenterScreen
                    ReportPreviewDialog.UseAntiAlias = True
                    ReportPreviewDialog.Size = CType(Common.GetPreviewSize(), System.Drawing.Size)
                    ' A Zoom of 1 shows the page at 100 percent instead of fitting it to the
                    ' window.
                    ReportPreviewDialog.PrintPreviewControl.Zoom = 1
                    ' ShowDialog blocks until the preview is closed. Any printing started from the
                    ' preview's own toolbar happens inside this call, and the returned
                    ' DialogResult is not used.
                    Dim PreviewResult As DialogResult = ReportPreviewDialog.ShowDialog()
                Else
                    SetPrinter(ReportDocument, cboPrinter.SelectedItem)
                    ReportDocument.PrintController = New System.Drawing.Printing.StandardPrintController()
                    ' Print renders ReportDocument straight to the assigned printer with no
                    ' preview step.
                    ReportDocument.Print()
                End If
            Catch ShowCreateException As Exception
                ' Preview or print failures are logged under the same ResourceText(262178) key as
                ' write failures and use the same message prefix, so the two kinds of failure look
                ' alike to the user.
                Common.LogException(ResourceText(262178), ShowCreateException)
                Dim ShowError As MsgBoxResult = MsgBox(ResourceText(166899) & ShowCreateException.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, AppInfo.Title)
            End Try

        Else
            ' This is reached only when IsValid rejects the selected printer name. No file is
            ' written, no buffer is loaded and nothing is printed.
            Dim PrintCancelled As MsgBoxResult = MsgBox(ResourceText(210175), MsgBoxStyle.Exclamation, AppInfo.Title)
        End If
    End Sub

#End Region

End Class
