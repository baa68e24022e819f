Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the label text from every entry on the form and puts it on the clipboard. All twenty
    ''' bottle boxes and all twenty-three shipper rows are read on every call, so each of their
    ''' numeric boxes must hold a number even when that row is not in use.
    ''' </summary>
    Private Sub MJA(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Steps run strictly top to bottom, and the first conversion that fails jumps to the
        ' Catch. The message the user sees therefore names only the earliest bad entry, in this
        ' order: project, order, cartons, bottle boxes one to twenty, total shippers, then each
        ' shipper's quantity, count, size and pack. Boxes after that point are never read, so
        ' fixing one entry can reveal the next error on the following attempt.
        Try
            ' The company name starts the label and is taken as typed, with no check for empty
            ' text.
            Dim labelText As String = CompanyNameTextBox.Text & "" & String.Empty

            ' CDec parses with the current culture, so the decimal and group separators typed here
            ' must match the Windows regional settings. Empty or non-numeric text throws, and the
            ' whole label is abandoned.
            Dim projectNumber As Decimal = CDec(ProjectNumberTextBox.Text)
            ' The project number reaches the label as the converted Decimal turned back into text,
            ' not as typed, so leading zeros or separators in the box are not kept as typed.
            ' Location and region text are added without conversion straight after the fixed
            ' caption and may hold anything, including nothing.
            labelText = labelText & "Project_NO" & projectNumber.ToString("") & (")NP ; C}, " & LocationTextBox.Text & "" & RegionTextBox.Text & "" & String.Empty)

            ' CDec accepts a fractional value here, so an order number of 12.5 passes and is
            ' written out. Nothing requires the number to be whole or positive.
            Dim orderNumber As Decimal = CDec(OrderNumberTextBox.Text)
            ' This fixed caption also follows the carton and bottle totals below, three copies in
            ' all, so any change to its wording has to be repeated in each place to keep the label
            ' consistent.
            labelText = labelText & "Order_NO" & orderNumber.ToString("") & (")Y(K6 1=K= (# %K=C-" & String.Empty)

            ' Total cartons is taken as entered and is never compared with the bottle sum or the
            ' shipper rows, so the label can carry figures that disagree with each other.
            Dim totalCartons As Decimal = CDec(TotalCartonsTextBox.Text)
            labelText = labelText & "Total_Cartons" & totalCartons.ToString("") & (")Y(K6 1=K= (# %K=C-" & String.Empty)

            ' Every one of the twenty boxes goes through CDec, so a blank box throws instead of
            ' counting as zero. Example: boxes holding 12 and 24 with the other eighteen at 0 give
            ' 36. A sum beyond the Decimal range raises an OverflowException, which the Catch
            ' handles like any other failure.
            Dim totalBottles As Decimal = CDec(Bottles1TextBox.Text) + CDec(Bottles2TextBox.Text) + CDec(Bottles3TextBox.Text) + CDec(Bottles4TextBox.Text) + CDec(Bottles5TextBox.Text) + _
                CDec(Bottles6TextBox.Text) + CDec(Bottles7TextBox.Text) + CDec(Bottles8TextBox.Text) + CDec(Bottles9TextBox.Text) + CDec(Bottles10TextBox.Text) + _
                CDec(Bottles11TextBox.Text) + CDec(Bottles12TextBox.Text) + CDec(Bottles13TextBox.Text) + CDec(Bottles14TextBox.Text) + CDec(Bottles15TextBox.Text) + _
                CDec(Bottles16TextBox.Text) + CDec(Bottles17TextBox.Text) + CDec(Bottles18TextBox.Text) + CDec(Bottles19TextBox.Text) + CDec(Bottles20TextBox.Text)
            ' Only the sum reaches the label, and the twenty separate bottle counts are never
            ' written out. Example: 12, 24 and 6 in the first three boxes, with the other
            ' seventeen at 0, give the Decimal 42, which is what gets formatted here.
            labelText = labelText & "Total_bottles" & totalBottles.ToString("") & (")Y(K6 1=K= (# %K=C-" & String.Empty)

            ' Total shippers is typed separately rather than counted from the twenty-three rows
            ' below. Entering 5 while every row holds numbers is accepted without complaint.
            Dim totalShippers As Decimal = CDec(TotalShippersTextBox.Text)
            ' Total shippers shares its format string with every shipper count and pack value,
            ' forty-seven calls in all. Project, order, cartons, bottles, quantity and size use
            ' the other format string. Editing either string changes every field that uses it.
            labelText = labelText & "Total_shippers" & totalShippers.ToString("!ir") & ("" & String.Empty)

            labelText = labelText & ("" & String.Empty)
            labelText = labelText & ("" & String.Empty)
            labelText = labelText & String.Empty

            ' Shipper 1 is introduced by this fixed caption instead of product text, and its
            ' quantity is appended directly after it with nothing in between.
            labelText = labelText & "1 of"

            ' quantity, count, size and pack are reused by every shipper block below. Each block
            ' reassigns all four before appending them, so no value carries over from one shipper
            ' to the next.
            Dim quantity As Decimal = CDec(Shipper1QuantityTextBox.Text)
            ' Within a block the four numbers are joined in a fixed order: quantity, then a comma
            ' and space, count, then a slash, size, then a period, then pack. These separators are
            ' all that tell the fields apart on the label.
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            ' Count is formatted with the same string as pack, not the one used for quantity and
            ' size. The two pairs can therefore render the same number differently.
            Dim count As Decimal = CDec(Shipper1CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            ' Zero and negative sizes convert without error. For example, -750 is written out as a
            ' negative number; only text that is not a number stops the label.
            Dim size As Decimal = CDec(Shipper1SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            ' The caption after pack runs straight into whatever the next block appends first. The
            ' boundaries between shipper blocks on the label depend on these trailing captions.
            Dim pack As Decimal = CDec(Shipper1PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            '2 rd record for lshipper

            labelText = labelText & "shipper contains  of"

            ' labelText is a local variable. If any conversion from here on fails, the text
            ' already built for the project, the totals and shipper 1 is dropped and never reaches
            ' the clipboard.
            quantity = CDec(Shipper2QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            ' The four reads of a row always happen in the order quantity, count, size, pack. A
            ' bad size box is reported only after the quantity and count of the same row have
            ' converted.
            count = CDec(Shipper2CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper2SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper2PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            '3 rd record for lshipper

            labelText = labelText & "shipper contains  of"

            ' Like the second block, this one has nothing row-specific in front of its quantity.
            ' Only the fixed caption appended just above separates it from the previous pack
            ' value.
            quantity = CDec(Shipper3QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper3CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper3SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper3PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            '4 rd record for lshipper

            labelText = labelText & (String.Empty & Shipper4ProductTextBox.Text & "")

            ' From shipper 4 on, each block opens with that row's product text. The label then
            ' reads product, quantity, count, size and pack for each of these rows.
            quantity = CDec(Shipper4QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper4CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper4SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper4PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & ""

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            '5 rd record for lshipper

            labelText = labelText & (String.Empty & Shipper5ProductTextBox.Text & "")

            quantity = CDec(Shipper5QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper5CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper5SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper5PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            '6 rd record for lshipper

            labelText = labelText & (String.Empty & Shipper6ProductTextBox.Text & "")

            ' Blocks are appended in ascending row order, so rearranging these blocks rearranges
            ' the label text, and the error order described at the top changes with them.
            quantity = CDec(Shipper6QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper6CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper6SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper6PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            '7 rd record for lshipper

            labelText = labelText & (String.Empty & Shipper7ProductTextBox.Text & "")

            ' Product boxes are read as typed. An empty product box adds nothing, and the quantity
            ' then follows the previous block's text directly.
            quantity = CDec(Shipper7QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper7CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper7SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper7PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            ' Product text is appended exactly as typed, with no conversion. Unlike the four
            ' numeric boxes that follow it, this entry cannot make the label fail.
            labelText = labelText & (String.Empty & Shipper8ProductTextBox.Text & "")

            ' A quantity larger than a Decimal can hold, such as a thirty-digit number, makes CDec
            ' throw an OverflowException. That ends the build like any other bad entry.
            quantity = CDec(Shipper8QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper8CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper8SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper8PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper9ProductTextBox.Text & "")

            quantity = CDec(Shipper9QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper9CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper9SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper9PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper10ProductTextBox.Text & "")

            ' Every block from four onward follows this same pattern, and the method has no loop
            ' over rows. A further row would need its own product, quantity, count, size and pack
            ' boxes and an identical block added here.
            quantity = CDec(Shipper10QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper10CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper10SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper10PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper11ProductTextBox.Text & "")

            ' Shipper quantities are independent of the bottle boxes above. Nothing checks that
            ' the rows add up to the bottle total or to the typed carton count.
            quantity = CDec(Shipper11QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper11CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper11SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper11PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper12ProductTextBox.Text & "")

            ' A fractional count such as 2.5 converts without error and is passed to the count
            ' format string as it is.
            quantity = CDec(Shipper12QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper12CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper12SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper12PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper13ProductTextBox.Text & "")

            quantity = CDec(Shipper13QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper13CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper13SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper13PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper14ProductTextBox.Text & "")

            quantity = CDec(Shipper14QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper14CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper14SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper14PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & ""

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper15ProductTextBox.Text & "")

            ' Each row is converted fresh from its own boxes. A value typed into shipper 15 never
            ' depends on what shipper 14 held, even though the same variables are reused.
            quantity = CDec(Shipper15QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper15CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper15SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper15PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper16ProductTextBox.Text & "")

            quantity = CDec(Shipper16QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper16CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper16SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper16PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper17ProductTextBox.Text & "")

            ' Each block is appended before the next row is read, so the label text grows in the
            ' same order the boxes are read.
            quantity = CDec(Shipper17QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper17CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper17SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper17PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper18ProductTextBox.Text & "")

            quantity = CDec(Shipper18QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper18CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper18SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper18PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper19ProductTextBox.Text & "")

            quantity = CDec(Shipper19QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper19CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper19SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper19PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper20ProductTextBox.Text & "")

            ' Row twenty's boxes are read before rows twenty-one to twenty-three. An error here is
            ' reported even if those later rows also hold bad text.
            quantity = CDec(Shipper20QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper20CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper20SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper20PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper21ProductTextBox.Text & "")

            quantity = CDec(Shipper21QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper21CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper21SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper21PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper22ProductTextBox.Text & "")

            ' Quantity, count, size and pack of shipper 22 go through the same two format strings
            ' as every other row, so a format change made earlier in the method applies here as
            ' well.
            quantity = CDec(Shipper22QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper22CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper22SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper22PackTextBox.Text)
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)
            labelText = labelText & String.Empty

            labelText = labelText & (String.Empty & Shipper23ProductTextBox.Text & "")

            ' This final shipper block is the last place a conversion can throw. Once its pack
            ' converts, only the clipboard call can still fail, for instance when another program
            ' holds the clipboard, and the Catch reports that as well.
            quantity = CDec(Shipper23QuantityTextBox.Text)
            labelText = labelText & String.Empty & quantity.ToString("") & ", "

            count = CDec(Shipper23CountTextBox.Text)
            labelText = labelText & String.Empty & count.ToString("!ir") & "/"

            size = CDec(Shipper23SizeTextBox.Text)
            labelText = labelText & String.Empty & size.ToString("") & (String.Empty & ".")

            pack = CDec(Shipper23PackTextBox.Text)
            ' The caption after the last pack has no block following it. The notes text, when
            ' present, comes directly after it, and otherwise the label ends with this caption.
            labelText = labelText & String.Empty & pack.ToString("!ir") & " shipper contains "

            labelText = labelText & (String.Empty & "" & String.Empty)

            ' Only a completely empty notes box is skipped; notes made only of spaces are still
            ' appended.
            If NotesTextBox.Text <> String.Empty Then
                ' Notes are appended unchanged, including any line breaks they contain, and form
                ' the final part of the label text.
                labelText = labelText & NotesTextBox.Text & (String.Empty & "" & String.Empty)
            End If

            ' The clipboard is written only after the whole text is built, so a failed conversion
            ' anywhere above leaves the clipboard untouched rather than holding a partial label.
            ' The text is never empty at this point because fixed captions are always added, which
            ' matters since Clipboard.SetText rejects an empty string.
            My.Computer.Clipboard.SetText(labelText)

        Catch ex As Exception
            ' The failure is logged before the message box is shown, so the log entry is written
            ' even if the user leaves the dialog open.
            ErrorLog.LogException("Print label Error.", ex)
            ' ex.Message follows the period directly with no space between them, and the dialog
            ' title comes from AppInfo.Title.
            MsgBox("Failed to generate label." & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, AppInfo.Title)
        End Try
    End Sub

End Class
