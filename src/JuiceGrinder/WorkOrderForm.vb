' Writes the work order shown on the form to a plain text file the user picks. SaveTextFile is an
' event handler that first asks for a path with SaveFileDialog1. It then reads the title, totals,
' twenty expense boxes, three section rows, twenty item rows and the notes straight from the
' form's controls, converting each number with CDec or Convert.ToDecimal and formatting it into
' one string. Only after that string is complete does it open the chosen file and write it in one
' call, so a bad number stops the save before the file is touched. Any failure is caught, passed
' to Log.Write and reported in a message box.
Imports A
Imports System.IO

Namespace Global.JuiceGrinder

    Partial Public Class WorkOrderForm
        Inherits Form

#Region "  E V E N T   H A N D L E R S  "

        ''' <summary>
        ''' Runs the whole save in one pass and does not read sender or e, so it only depends on the
        ''' form's controls and SaveFileDialog1. The cursor is switched to the wait cursor while the
        ''' report is built, and it is put back to Default on every path that changes it.
        ''' </summary>
        Private Sub SaveTextFile(sender As Object, e As EventArgs)

            Try
                ' Filter and start folder are reassigned on each call, so every save offers only
                ' *.txt and starts in the user's Documents folder.
                SaveFileDialog1.Filter = "Text files (*.txt)|*.txt"
                SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

                Dim result As DialogResult = SaveFileDialog1.ShowDialog()

                ' Only Cancel and OK are handled, and any other result falls through the Select
                ' without writing anything. Cancel leaves with Exit Sub, which skips the cursor
                ' resets below, but the cursor has not been changed yet at that point.
                Select Case result
                    Case DialogResult.Cancel
                        Exit Sub

                    Case DialogResult.OK
                        ' The wait cursor stays on while the report string is built. If a
                        ' conversion throws, the Catch runs instead, and the reset after End Try
                        ' restores the cursor.
                        Me.Cursor = Cursors.WaitCursor

                        ' Each row is appended by concatenation onto a new string, top to bottom,
                        ' so the order of these statements is the order of lines in the file. The
                        ' title comes first, copied exactly as typed.
                        Dim report As String = TitleTextBox.Text & vbCrLf & ""
                        ' CDec parses with the current culture and throws on an empty or
                        ' non-numeric box, which aborts the whole save. C2 formats as currency
                        ' with two decimals in that culture, e.g. 1234.5 prints as $1,234.50 under
                        ' en-US. The date boxes are copied as raw text, and two line breaks leave
                        ' a blank line after this row.
                        report = report & "Total: " & CDec(TotalTextBox.Text).ToString("C2") & "  From: " & FromDateTextBox.Text & "  To: " & ToDateTextBox.Text & vbCrLf & vbCrLf & ""
                        report = report & "Received: " & CDec(ReceivedTextBox.Text).ToString("C2") & (" " & vbCrLf & "")
                        report = report & "Paid: " & CDec(PaidTextBox.Text).ToString("C2") & (" " & vbCrLf & "")
                        ' The twenty expense boxes are summed first and formatted once, so the
                        ' report shows only their total, not each expense. For example, 10, 2.5
                        ' and eighteen zeros give 12.5, printed as $12.50. Convert.ToDecimal
                        ' throws on an empty box just as CDec does, so every expense box must hold
                        ' a number even when unused.
                        report = report & "Expenses: " & (Convert.ToDecimal(Expense01TextBox.Text) + Convert.ToDecimal(Expense02TextBox.Text) +
                            Convert.ToDecimal(Expense03TextBox.Text) + Convert.ToDecimal(Expense04TextBox.Text) +
                            Convert.ToDecimal(Expense05TextBox.Text) + Convert.ToDecimal(Expense06TextBox.Text) +
                            Convert.ToDecimal(Expense07TextBox.Text) + Convert.ToDecimal(Expense08TextBox.Text) +
                            Convert.ToDecimal(Expense09TextBox.Text) + Convert.ToDecimal(Expense10TextBox.Text) +
                            Convert.ToDecimal(Expense11TextBox.Text) + Convert.ToDecimal(Expense12TextBox.Text) +
                            Convert.ToDecimal(Expense13TextBox.Text) + Convert.ToDecimal(Expense14TextBox.Text) +
                            Convert.ToDecimal(Expense15TextBox.Text) + Convert.ToDecimal(Expense16TextBox.Text) +
                            Convert.ToDecimal(Expense17TextBox.Text) + Convert.ToDecimal(Expense18TextBox.Text) +
                            Convert.ToDecimal(Expense19TextBox.Text) + Convert.ToDecimal(Expense20TextBox.Text)).ToString("C2") & (" " & vbCrLf & "")
                        ' Hours use N2, a plain number with group separators and two decimals,
                        ' followed by a literal h, so 7.25 prints as 7.25 h.
                        report = report & "Hours: " & CDec(HoursTextBox.Text).ToString("N2") & (" h" & vbCrLf & "")
                        ' A blank line and a Breakdown heading separate the summary from the
                        ' per-row lines that follow.
                        report = report & (vbCrLf & "")
                        report = report & ("Breakdown" & vbCrLf & "")
                        report = report & ""

                        ' Each breakdown row has the same four fields in a fixed order: price as
                        ' currency, quantity with two decimals, rate with one decimal and a
                        ' literal percent sign, and total with two decimals but no currency
                        ' symbol. The three section rows carry fixed labels, while the item rows
                        ' below take their label from a name text box.
                        report = report & "Section 1: "
                        report = report & "" & CDec(Section1PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Section1QuantityLabel.Text).ToString("N2") & " | qty "
                        ' N1 does not scale the value the way the P format does, so the label must
                        ' already hold a percentage. A value of 7.5 prints as 7.5%, while 0.08
                        ' would print as 0.1%.
                        report = report & "" & CDec(Section1RateLabel.Text).ToString("N1") & ("" & "% | ")
                        ' Section and item totals use N2, so they carry no currency symbol even
                        ' though the price beside them does.
                        report = report & "" & CDec(Section1TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & "Section 2: "
                        report = report & "" & CDec(Section2PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Section2QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Section2RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Section2TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & "Section 3: "
                        ' This row reads Section3PriceLabel, so it shows the price of the
                        ' Section 3 row.
                        report = report & "" & CDec(Section3PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Section3QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Section3RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Section3TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        ' Item rows begin with whatever is typed in the item's name box, copied
                        ' verbatim. An empty name therefore yields a row that starts with a colon.
                        report = report & ("" & Item01NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item01PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item01QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item01RateLabel.Text).ToString("N1") & ("" & "% | ")
                        ' Item 1's total is suffixed total (net), as is item 11's, while the other
                        ' eighteen item rows say only total.
                        report = report & "" & CDec(Item01TotalLabel.Text).ToString("N2") & " total (net)"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        ' Items 2 through 20 repeat the same four-field pattern. Every one of
                        ' their labels must hold a number, since a single failing CDec abandons
                        ' the report and nothing is written.
                        report = report & ("" & Item02NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item02PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item02QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item02RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item02TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item03NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item03PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item03QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item03RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item03TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item04NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item04PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item04QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item04RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item04TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item05NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item05PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item05QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item05RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item05TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item06NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item06PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item06QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item06RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item06TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item07NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item07PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item07QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item07RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item07TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item08NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item08PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item08QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item08RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item08TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item09NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item09PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item09QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item09RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item09TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item10NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item10PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item10QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item10RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item10TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item11NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item11PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item11QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item11RateLabel.Text).ToString("N1") & ("" & "% | ")
                        ' Like item 1, item 11 is marked (net). The suffix is fixed text and does
                        ' not change how the value is converted or formatted.
                        report = report & "" & CDec(Item11TotalLabel.Text).ToString("N2") & " total (net)"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item12NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item12PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item12QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item12RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item12TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item13NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item13PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item13QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item13RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item13TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item14NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item14PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item14QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item14RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item14TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item15NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item15PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item15QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item15RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item15TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item16NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item16PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item16QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item16RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item16TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item17NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item17PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item17QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item17RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item17TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item18NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item18PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item18QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item18RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item18TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        report = report & ("" & Item19NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item19PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item19QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item19RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item19TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")
                        report = report & ""

                        ' Item 20 is the last breakdown row. After its line break, the notes, if
                        ' any, follow directly with no blank line or heading between them.
                        report = report & ("" & Item20NameTextBox.Text & ": ")
                        report = report & "" & CDec(Item20PriceLabel.Text).ToString("C2") & " | "
                        report = report & "" & CDec(Item20QuantityLabel.Text).ToString("N2") & " | qty "
                        report = report & "" & CDec(Item20RateLabel.Text).ToString("N1") & ("" & "% | ")
                        report = report & "" & CDec(Item20TotalLabel.Text).ToString("N2") & " total"
                        report = report & ("" & vbCrLf & "")

                        ' The notes are appended only when the editor holds text, followed by one
                        ' line break. An empty editor adds nothing, so the file then ends with the
                        ' item 20 line break.
                        If NotesEditor.Text <> "" Then
                            report = report & NotesEditor.Text & ("" & vbCrLf & "")
                        End If

                        ' The cursor goes back to Arrow once the string is done and before the
                        ' file is opened, so the wait cursor covers only the report building and
                        ' not the disk write.
                        Me.Cursor = Cursors.Arrow

                        ' The StreamWriter constructor that takes a path creates the file or
                        ' overwrites an existing one, writing UTF-8 text. The file is opened only
                        ' here, after every conversion above has succeeded.
                        Dim writer As StreamWriter = New StreamWriter(SaveFileDialog1.FileName)
                        Try
                            ' The full report goes out in a single Write, and Flush pushes the
                            ' buffered text to the file before Close.
                            writer.Write(report)
                            writer.Flush()
                        Finally
                            ' Close releases the file handle, even when Write or Flush throws
                            ' and execution then goes on to the Catch.
                            writer.Close()
                        End Try
                End Select

                ' Reached after OK or any other non-Cancel dialog result. It sets Default,
                ' replacing the Arrow cursor set before the write.
                Me.Cursor = Cursors.Default
            Catch ex As Exception

                ' Any exception from the dialog, a number conversion or the file write ends up
                ' here. The fixed text and the exception object are handed to Log.Write before the
                ' user is told.
                Log.Write("SaveTextFile exploded", ex)

                ' The message shows the exception's own Message text, with AppTitle as the caption
                ' and the critical icon.
                Dim answer As MsgBoxResult = MsgBox("Could not save the file: " & ex.Message, MsgBoxStyle.Critical, AppTitle)
            End Try

            ' This reset runs after both the normal and the failing path, so a conversion error
            ' thrown while the wait cursor was showing does not leave it on screen.
            Me.Cursor = Cursors.Default

        End Sub

#End Region

    End Class

End Namespace
