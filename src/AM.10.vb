' Builds one text export from the form's fields: a title, a header amount with two notes, two
' single amounts, a total summed from 24 part fields, an overall amount, a 23-row by 4-column
' table, and optional remarks. Every fixed piece of the output comes from TextTable.Read by
' numeric key, and the field values are placed between those pieces in a fixed order, so the
' layout depends only on the table entries and the order of concatenation. Each number is parsed
' from its text box and re-formatted with one of three format strings read from the table. The
' finished string goes to AppData.Exporter.Target.Write in a single call at the end. A failure
' while parsing or writing is logged and shown in a message box instead.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

#Region " Events "

    ''' <summary>
    ''' Click handler with the standard sender and EventArgs signature; neither argument is read, so
    ''' the method can also be called directly with Nothing for both. It only reads the form's
    ''' controls and assigns none of them.
    ''' </summary>
    Private Sub ExportSummary_Click(sender As System.Object, e As System.EventArgs)
        ' Everything is inside one Try, so the first field that fails to parse stops the build and
        ' jumps to the Catch; because Write is the last statement, a failure before it leaves
        ' nothing exported.
        Try
            ' The title text is inserted raw between the fragments under keys 211715 and 211738,
            ' with no escaping, so any characters the user types appear unchanged in the output.
            Dim script As String = TextTable.Read(211715) & Me.txtTitle.Text & TextTable.Read(211738)

            ' Fragment 211761 is appended here and again at the start of the table section, so
            ' changing that table entry changes both places.
            script = script & TextTable.Read(211761)

            ' CDec converts using the current culture, so the decimal separator the user must type
            ' follows that culture; empty or non-numeric text throws, which aborts the whole
            ' export through the Catch below.
            Dim headValue As Decimal = CDec(Me.txtHeadValue.Text)

            ' Format key 209233 is shared by the header value, valueA, valueB, the total and every
            ' column 1 cell, so editing that one table entry changes all of them together; the two
            ' notes are inserted as raw text between fragments 209244, 209255 and 211845.
            script = script & TextTable.Read(211776) & headValue.ToString(TextTable.Read(209233)) & (TextTable.Read(209244) & Me.txtHeadNote1.Text & TextTable.Read(209255) & Me.txtHeadNote2.Text & TextTable.Read(211845) & String.Empty)

            '-----------------------------------------------------------------------------
            Dim valueA As Decimal = CDec(Me.txtValueA.Text)

            ' valueA and valueB each have their own leading fragment but share the trailing
            ' fragment 211927, which the total also uses.
            script = script & TextTable.Read(211876) & valueA.ToString(TextTable.Read(209233)) & (TextTable.Read(211927) & String.Empty)

            Dim valueB As Decimal = CDec(Me.txtValueB.Text)

            script = script & TextTable.Read(211954) & valueB.ToString(TextTable.Read(209233)) & (TextTable.Read(211927) & String.Empty)

            '-----------------------------------------------------------------------------

            Dim total As Decimal
            ' The total is the sum of txtPart1 through txtPart24, read with Decimal.Parse rather
            ' than CDec; an empty box still throws, so each of the 24 fields must hold a number,
            ' including zero parts. For example, parts of 10 and 2.5 with the other 22 set to 0
            ' give a total of 12.5.
            total = Decimal.Parse(Me.txtPart1.Text)
            ' Additions run left to right, two parts per line; a sum beyond Decimal.MaxValue,
            ' roughly 7.9e28, throws OverflowException, which is also caught below.
            total = total + Decimal.Parse(Me.txtPart2.Text) + Decimal.Parse(Me.txtPart3.Text)
            total = total + Decimal.Parse(Me.txtPart4.Text) + Decimal.Parse(Me.txtPart5.Text)
            total = total + Decimal.Parse(Me.txtPart6.Text) + Decimal.Parse(Me.txtPart7.Text)
            total = total + Decimal.Parse(Me.txtPart8.Text) + Decimal.Parse(Me.txtPart9.Text)
            total = total + Decimal.Parse(Me.txtPart10.Text) + Decimal.Parse(Me.txtPart11.Text)
            total = total + Decimal.Parse(Me.txtPart12.Text) + Decimal.Parse(Me.txtPart13.Text)
            total = total + Decimal.Parse(Me.txtPart14.Text) + Decimal.Parse(Me.txtPart15.Text)
            total = total + Decimal.Parse(Me.txtPart16.Text) + Decimal.Parse(Me.txtPart17.Text)
            total = total + Decimal.Parse(Me.txtPart18.Text) + Decimal.Parse(Me.txtPart19.Text)
            total = total + Decimal.Parse(Me.txtPart20.Text) + Decimal.Parse(Me.txtPart21.Text)
            total = total + Decimal.Parse(Me.txtPart22.Text) + Decimal.Parse(Me.txtPart23.Text)
            ' The 24th part stands alone because the paired lines above end at part 23.
            total = total + Decimal.Parse(Me.txtPart24.Text)

            ' The total is computed from the parts at export time rather than read from a field,
            ' and is written with the same format and trailing fragment as valueA and valueB.
            script = script & TextTable.Read(212005) & total.ToString(TextTable.Read(209233)) & (TextTable.Read(211927) & String.Empty)

            ' txtOverall is read on its own; nothing here checks it against the computed total.
            Dim overallValue As Decimal = CDec(Me.txtOverall.Text)

            ' The overall value uses format 209378, the same one used for table columns 2 and 4,
            ' and has its own trailing fragment 212127.
            script = script & TextTable.Read(212064) & overallValue.ToString(TextTable.Read(209378)) & (TextTable.Read(212127) & String.Empty)

            '--------------------------------------------'
            script = script & TextTable.Read(212158)
            ' After fragment 212158, the table section opens with the repeated fragment 211761,
            ' then 212175, which appears once before the first row.
            script = script & TextTable.Read(211761)
            script = script & (TextTable.Read(212175) & String.Empty)
            ' Each table row has the same shape: opening fragment 212599, a row label, four cells
            ' each built as 212643 plus the formatted value plus a column-specific closing
            ' fragment, and closing fragment 212796. Adding a row means copying this block with
            ' the next txtR and lblRow control names.
            script = script & TextTable.Read(212599)
            ' Rows 1 to 3 take their labels from fixed table fragments (212608, 212811, 212834),
            ' while rows 4 to 23 take them from the lblRow4 to lblRow23 label controls, wrapped
            ' between fragments 212857 and 212866.
            script = script & TextTable.Read(212608)

            ' The four column variables are declared once and overwritten by each row, so after a
            ' row's block only that row's values remain in them; nothing reads them after the row
            ' is appended.
            Dim col1Value As Decimal = CDec(Me.txtR1C1.Text)
            ' Column 1 uses format 209233, columns 2 and 4 use 209378, and column 3 uses 209526.
            ' The closing fragments 212668, 212699, 212734 and 212763 are tied to cell position,
            ' so reordering the four cells would pair values with another column's format and
            ' closing fragment.
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            Dim col2Value As Decimal = CDec(Me.txtR1C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            Dim col3Value As Decimal = CDec(Me.txtR1C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            Dim col4Value As Decimal = CDec(Me.txtR1C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            ' Closing fragment for the row; each of the 23 row blocks ends with it.
            script = script & (TextTable.Read(212796) & String.Empty)

            ' Row blocks are appended in code order, so the export lists rows 1 to 23 top to
            ' bottom regardless of where the controls sit on the form.
            script = script & TextTable.Read(212599)
            ' Row 2 reads txtR2C1 to txtR2C4 in column order; a bad value in any of them stops the
            ' export before later rows are read.
            script = script & TextTable.Read(212811)
            col1Value = CDec(Me.txtR2C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR2C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR2C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR2C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            ' Row 3 is the last row whose label comes from the table rather than from a label
            ' control.
            script = script & TextTable.Read(212834)
            col1Value = CDec(Me.txtR3C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR3C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR3C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR3C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            ' From this row on, the label control's text is inserted raw, so changing lblRow4 on
            ' the form changes the exported row label without any change here.
            script = script & (TextTable.Read(212857) & Me.lblRow4.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR4C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR4C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR4C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR4C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            ' Row 5 repeats the row 4 block with the R5 text boxes and lblRow5; the blocks up to
            ' row 23 differ only in these control names.
            script = script & (TextTable.Read(212857) & Me.lblRow5.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR5C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR5C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR5C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR5C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow6.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR6C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR6C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR6C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR6C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow7.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR7C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR7C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR7C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR7C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow8.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR8C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR8C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR8C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR8C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow9.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR9C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR9C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR9C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR9C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            ' Row 10 starts the two-digit control names; the row number in the text box names and
            ' in the label name must match for a label to be exported next to its own values.
            script = script & (TextTable.Read(212857) & Me.lblRow10.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR10C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR10C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR10C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR10C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            ' Row labels from row 4 on are not checked for emptiness; an empty label yields just
            ' the two wrapping fragments with nothing between them.
            script = script & (TextTable.Read(212857) & Me.lblRow11.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR11C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR11C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR11C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR11C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow12.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR12C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR12C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR12C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR12C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow13.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR13C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR13C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR13C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR13C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow14.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR14C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR14C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR14C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR14C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow15.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR15C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR15C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR15C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR15C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow16.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR16C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR16C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR16C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR16C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            ' Within each row, cells are parsed one at a time just before they are appended, so a
            ' failure in column 3 leaves columns 1 and 2 already in the string, which is then
            ' dropped because the Catch never writes it.
            script = script & (TextTable.Read(212857) & Me.lblRow17.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR17C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR17C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR17C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR17C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow18.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR18C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR18C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR18C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR18C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow19.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR19C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR19C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR19C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR19C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow20.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR20C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR20C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR20C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR20C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow21.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR21C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR21C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR21C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR21C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow22.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR22C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR22C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR22C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR22C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            script = script & TextTable.Read(212599)
            script = script & (TextTable.Read(212857) & Me.lblRow23.Text & TextTable.Read(212866))
            col1Value = CDec(Me.txtR23C1.Text)
            script = script & TextTable.Read(212643) & col1Value.ToString(TextTable.Read(209233)) & TextTable.Read(212668)
            col2Value = CDec(Me.txtR23C2.Text)
            script = script & TextTable.Read(212643) & col2Value.ToString(TextTable.Read(209378)) & TextTable.Read(212699)
            col3Value = CDec(Me.txtR23C3.Text)
            script = script & TextTable.Read(212643) & col3Value.ToString(TextTable.Read(209526)) & TextTable.Read(212734)
            col4Value = CDec(Me.txtR23C4.Text)
            script = script & TextTable.Read(212643) & col4Value.ToString(TextTable.Read(209378)) & TextTable.Read(212763)
            script = script & (TextTable.Read(212796) & String.Empty)

            ' Appended once after row 23 and before the remarks, whether or not remarks follow.
            script = script & (TextTable.Read(212877) & String.Empty)

            ' Remarks are optional: an empty rich text box adds nothing, not even fragment 8358.
            ' The test compares only against String.Empty, so remarks made of just spaces or a
            ' line break are still exported.
            If Me.rtbRemarks.Text <> String.Empty Then
                ' The remarks text is inserted raw, followed by fragment 8358.
                script = script & Me.rtbRemarks.Text & (String.Empty & TextTable.Read(8358) & String.Empty)
            End If

            ' The only output step: the complete string goes to the exporter's target in one call,
            ' after every field has parsed; the form is not cleared or reset afterwards.
            AppData.Exporter.Target.Write(script)

        Catch ex As Exception
            ' Parse failures from CDec and Decimal.Parse, overflow in the total, and any exception
            ' thrown by the write all land here; the exception is logged with message key 212898
            ' before the user is told.
            ErrorLog.Write(TextTable.Read(212898), ex)
            ' The user sees fragment 212985 followed by the exception's own message, under the
            ' application caption; once the box closes the method ends with nothing exported.
            Dim result As MsgBoxResult = MsgBox(TextTable.Read(212985) & ex.Message, MsgBoxStyle.Exclamation, AppInfo.Caption)
        End Try
    End Sub

#End Region

End Class
