' Builds a sales forecast table in a list view and can then subtract that forecast from stock
' quantities held in MainForm's data set. One event handler runs the whole path. First come the
' license and input gates. Next it fills 25 list rows, 24 data rows and a total row, whose columns
' derive from values pulled out of SalesSource.DataSource. Finally it makes two passes over the
' stock table, subtracting a chosen forecast column from each matched row's on-hand figure and
' saving through the table adapter. It shares state with MainForm (text boxes, column boxes,
' factors, data set, adapter) and AppConfig (registry path, forecast mode). Later steps read
' earlier results back from the list view's text, so the order of steps matters.
Imports A.Common
Imports LogicNP.CryptoLicensing

Partial Public NotInheritable Class Y
    Inherits Form

    ''' <summary>
    ''' Signature of a WinForms event handler; sender and e are not read. The gates run in order
    ''' (license, extended license, negative input) before the list view is touched. Every database
    ''' write comes after the whole table is built, because the stock deductions read their figures
    ''' back from the list view rows rather than recomputing them.
    ''' </summary>
    Private Sub UpdateForecast(sender As Object, e As EventArgs)
        ' Holds the computed stock figure for the current row. It is declared once for the whole
        ' handler, so both stock passes share it, and each pass clamps it to zero before writing
        ' it to a row.
        Dim newQuantity As Double
        ' Set when the forecast figure subtracted for a row is exactly 1. That keeps the row out
        ' of the run-out list in the first pass. It is reset after every row.
        Dim isFlagged As Boolean
        ' Builds the license object against registry storage under AppConfig.RegistryPath, keyed
        ' with MainForm.LicenseKey. CStr turns both arguments into strings before the call.
        Dim license As CryptoLicense = getCryptoLic(LicenseStorageMode.ToRegistry, CStr(AppConfig.RegistryPath & ""), CStr(MainForm.LicenseKey))
        ' Status is read only after Load, so it reflects the license held in storage.
        license.Load()
        Dim status As LicenseStatus = license.Status
        ' Any status other than Valid shows a message. NotValidated gets the "no code entered"
        ' text, and every other non-valid status is reported as a system ID mismatch.
        If status <> LicenseStatus.Valid Then
            If status = LicenseStatus.NotValidated Then
                MsgBox("A license code has not been entered, please contact the distributer for a license code or enter one in the registration page", MsgBoxStyle.Exclamation)
                Me.Close()
            Else
                MsgBox("System ID's do not match to activate this software you need to follow the activate procedure", MsgBoxStyle.Exclamation)
                Me.Close()
            End If
        End If
        ' The forecast needs the extended license flag on MainForm. Without it the handler returns
        ' before the list view is cleared, so the previous table stays on screen.
        If Not MainForm.ExtendedLicense Then
            MsgBox("No extended license is available", MsgBoxStyle.Exclamation)
            Return
        End If
        ' When HasNegativeValue reports true for the sales data source, the handler stops here
        ' with a warning, again leaving the list view as it was.
        If HasNegativeValue(SalesSource.DataSource) Then
            MsgBox("You Cannot Enter a Negitive Number", MsgBoxStyle.Exclamation)
            Return
        End If
        ' From here on, any unhandled exception is logged and shown instead of escaping the event
        ' handler, including a failed conversion of a stock value. The two save blocks further
        ' down have their own handlers that return early.
        Try
            ' Clearing first lets the handler run repeatedly without stacking rows. The code below
            ' addresses rows by fixed index 0 to 24, so exactly 25 rows must be added, in this
            ' order.
            ForecastListView.Items.Clear()
            ' Rows 0 to 3 get blank labels but still receive figures from ColumnBox1 to ColumnBox4
            ' below, and the first stock pass draws on them.
            ForecastListView.Items.Add("")
            ForecastListView.Items.Add("")
            ForecastListView.Items.Add("")
            ForecastListView.Items.Add("")
            ' Rows 4 to 23 are labelled from ItemTextBox1 to ItemTextBox20. ItemTextBoxN therefore
            ' sits at index N+3 and is fed from ColumnBox(N+4); the second stock pass relies on
            ' that same pairing.
            ForecastListView.Items.Add(MainForm.ItemTextBox1.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox2.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox3.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox4.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox5.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox6.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox7.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox8.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox9.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox10.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox11.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox12.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox13.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox14.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox15.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox16.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox17.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox18.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox19.Text)
            ForecastListView.Items.Add(MainForm.ItemTextBox20.Text)
            ' The 25th row, index 24, holds the column totals.
            ForecastListView.Items.Add("")
            ' Local references to each row keep the formulas below readable. item1 to item24 are
            ' indexes 0 to 23, and totalItem is index 24.
            Dim item1 As ListViewItem = ForecastListView.Items(0)
            Dim item2 As ListViewItem = ForecastListView.Items(1)
            Dim item3 As ListViewItem = ForecastListView.Items(2)
            Dim item4 As ListViewItem = ForecastListView.Items(3)
            Dim item5 As ListViewItem = ForecastListView.Items(4)
            Dim item6 As ListViewItem = ForecastListView.Items(5)
            Dim item7 As ListViewItem = ForecastListView.Items(6)
            Dim item8 As ListViewItem = ForecastListView.Items(7)
            Dim item9 As ListViewItem = ForecastListView.Items(8)
            Dim item10 As ListViewItem = ForecastListView.Items(9)
            Dim item11 As ListViewItem = ForecastListView.Items(10)
            Dim item12 As ListViewItem = ForecastListView.Items(11)
            Dim item13 As ListViewItem = ForecastListView.Items(12)
            Dim item14 As ListViewItem = ForecastListView.Items(13)
            Dim item15 As ListViewItem = ForecastListView.Items(14)
            Dim item16 As ListViewItem = ForecastListView.Items(15)
            Dim item17 As ListViewItem = ForecastListView.Items(16)
            Dim item18 As ListViewItem = ForecastListView.Items(17)
            Dim item19 As ListViewItem = ForecastListView.Items(18)
            Dim item20 As ListViewItem = ForecastListView.Items(19)
            Dim item21 As ListViewItem = ForecastListView.Items(20)
            Dim item22 As ListViewItem = ForecastListView.Items(21)
            Dim item23 As ListViewItem = ForecastListView.Items(22)
            Dim item24 As ListViewItem = ForecastListView.Items(23)
            Dim totalItem As ListViewItem = ForecastListView.Items(24)

            ' Column 1 for each row is the value GetValue returns for the column named by
            ' ColumnBox1.Name and the period in PeriodTextBox, converted to Double and rounded to
            ' two places. The control's Name, not its Text, is what gets passed.
            item1.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox1.Name), MainForm.PeriodTextBox.Text)), 2)))
            ' Columns 2 and 3 read column 1 back as text through Val, so they build on the already
            ' rounded figure. For a source value of 100.456, column 1 shows 100.46. Column 2 is
            ' then 100.46 / 4 = 25.115, which Math.Round on a Decimal rounds half to even, giving
            ' 25.12.
            item1.SubItems.Add(CStr(Math.Round(CDec(Val(item1.SubItems(1).Text) / 4), 2)))
            ' Column 3 is column 1 times 12, for example 100.46 * 12 = 1205.52.
            item1.SubItems.Add(CStr(Math.Round(CDec(Val(item1.SubItems(1).Text) * 12), 2)))
            ' Columns 4 and 5 scale columns 2 and 3 by the row's own factor from MainForm. With
            ' Factor1 = 1.5, 25.12 becomes 37.68 and 1205.52 becomes 1808.28. SubItems(2) and
            ' SubItems(3) are columns 2 and 3 because SubItems(0) is the row label.
            item1.SubItems.Add(CStr(Math.Round(CDec(Val(item1.SubItems(2).Text) * MainForm.Factor1), 2)))
            item1.SubItems.Add(CStr(Math.Round(CDec(Val(item1.SubItems(3).Text) * MainForm.Factor1), 2)))
            ' Rows 2 to 24 repeat the same five-column pattern, each with its own ColumnBoxN and
            ' FactorN. The totals and stock passes index SubItems 1 to 5 on every row, so each row
            ' must get all five subitems or those reads throw.
            item2.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox2.Name), MainForm.PeriodTextBox.Text)), 2)))
            item2.SubItems.Add(CStr(Math.Round(CDec(Val(item2.SubItems(1).Text) / 4), 2)))
            item2.SubItems.Add(CStr(Math.Round(CDec(Val(item2.SubItems(1).Text) * 12), 2)))
            item2.SubItems.Add(CStr(Math.Round(CDec(Val(item2.SubItems(2).Text) * MainForm.Factor2), 2)))
            item2.SubItems.Add(CStr(Math.Round(CDec(Val(item2.SubItems(3).Text) * MainForm.Factor2), 2)))
            item3.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox3.Name), MainForm.PeriodTextBox.Text)), 2)))
            item3.SubItems.Add(CStr(Math.Round(CDec(Val(item3.SubItems(1).Text) / 4), 2)))
            item3.SubItems.Add(CStr(Math.Round(CDec(Val(item3.SubItems(1).Text) * 12), 2)))
            item3.SubItems.Add(CStr(Math.Round(CDec(Val(item3.SubItems(2).Text) * MainForm.Factor3), 2)))
            item3.SubItems.Add(CStr(Math.Round(CDec(Val(item3.SubItems(3).Text) * MainForm.Factor3), 2)))
            ' item4 is the last blank-labelled row. The first stock pass reads only item1 to
            ' item4, while the second reads item5 onward.
            item4.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox4.Name), MainForm.PeriodTextBox.Text)), 2)))
            item4.SubItems.Add(CStr(Math.Round(CDec(Val(item4.SubItems(1).Text) / 4), 2)))
            item4.SubItems.Add(CStr(Math.Round(CDec(Val(item4.SubItems(1).Text) * 12), 2)))
            item4.SubItems.Add(CStr(Math.Round(CDec(Val(item4.SubItems(2).Text) * MainForm.Factor4), 2)))
            item4.SubItems.Add(CStr(Math.Round(CDec(Val(item4.SubItems(3).Text) * MainForm.Factor4), 2)))
            ' item5 is the first row labelled from an item text box, ItemTextBox1, and takes its
            ' figures from ColumnBox5 and Factor5.
            item5.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox5.Name), MainForm.PeriodTextBox.Text)), 2)))
            item5.SubItems.Add(CStr(Math.Round(CDec(Val(item5.SubItems(1).Text) / 4), 2)))
            item5.SubItems.Add(CStr(Math.Round(CDec(Val(item5.SubItems(1).Text) * 12), 2)))
            item5.SubItems.Add(CStr(Math.Round(CDec(Val(item5.SubItems(2).Text) * MainForm.Factor5), 2)))
            item5.SubItems.Add(CStr(Math.Round(CDec(Val(item5.SubItems(3).Text) * MainForm.Factor5), 2)))
            item6.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox6.Name), MainForm.PeriodTextBox.Text)), 2)))
            item6.SubItems.Add(CStr(Math.Round(CDec(Val(item6.SubItems(1).Text) / 4), 2)))
            item6.SubItems.Add(CStr(Math.Round(CDec(Val(item6.SubItems(1).Text) * 12), 2)))
            item6.SubItems.Add(CStr(Math.Round(CDec(Val(item6.SubItems(2).Text) * MainForm.Factor6), 2)))
            item6.SubItems.Add(CStr(Math.Round(CDec(Val(item6.SubItems(3).Text) * MainForm.Factor6), 2)))
            item7.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox7.Name), MainForm.PeriodTextBox.Text)), 2)))
            item7.SubItems.Add(CStr(Math.Round(CDec(Val(item7.SubItems(1).Text) / 4), 2)))
            item7.SubItems.Add(CStr(Math.Round(CDec(Val(item7.SubItems(1).Text) * 12), 2)))
            item7.SubItems.Add(CStr(Math.Round(CDec(Val(item7.SubItems(2).Text) * MainForm.Factor7), 2)))
            item7.SubItems.Add(CStr(Math.Round(CDec(Val(item7.SubItems(3).Text) * MainForm.Factor7), 2)))
            item8.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox8.Name), MainForm.PeriodTextBox.Text)), 2)))
            item8.SubItems.Add(CStr(Math.Round(CDec(Val(item8.SubItems(1).Text) / 4), 2)))
            item8.SubItems.Add(CStr(Math.Round(CDec(Val(item8.SubItems(1).Text) * 12), 2)))
            item8.SubItems.Add(CStr(Math.Round(CDec(Val(item8.SubItems(2).Text) * MainForm.Factor8), 2)))
            item8.SubItems.Add(CStr(Math.Round(CDec(Val(item8.SubItems(3).Text) * MainForm.Factor8), 2)))
            item9.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox9.Name), MainForm.PeriodTextBox.Text)), 2)))
            item9.SubItems.Add(CStr(Math.Round(CDec(Val(item9.SubItems(1).Text) / 4), 2)))
            item9.SubItems.Add(CStr(Math.Round(CDec(Val(item9.SubItems(1).Text) * 12), 2)))
            item9.SubItems.Add(CStr(Math.Round(CDec(Val(item9.SubItems(2).Text) * MainForm.Factor9), 2)))
            item9.SubItems.Add(CStr(Math.Round(CDec(Val(item9.SubItems(3).Text) * MainForm.Factor9), 2)))
            item10.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox10.Name), MainForm.PeriodTextBox.Text)), 2)))
            item10.SubItems.Add(CStr(Math.Round(CDec(Val(item10.SubItems(1).Text) / 4), 2)))
            item10.SubItems.Add(CStr(Math.Round(CDec(Val(item10.SubItems(1).Text) * 12), 2)))
            item10.SubItems.Add(CStr(Math.Round(CDec(Val(item10.SubItems(2).Text) * MainForm.Factor10), 2)))
            item10.SubItems.Add(CStr(Math.Round(CDec(Val(item10.SubItems(3).Text) * MainForm.Factor10), 2)))
            item11.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox11.Name), MainForm.PeriodTextBox.Text)), 2)))
            item11.SubItems.Add(CStr(Math.Round(CDec(Val(item11.SubItems(1).Text) / 4), 2)))
            item11.SubItems.Add(CStr(Math.Round(CDec(Val(item11.SubItems(1).Text) * 12), 2)))
            item11.SubItems.Add(CStr(Math.Round(CDec(Val(item11.SubItems(2).Text) * MainForm.Factor11), 2)))
            item11.SubItems.Add(CStr(Math.Round(CDec(Val(item11.SubItems(3).Text) * MainForm.Factor11), 2)))
            item12.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox12.Name), MainForm.PeriodTextBox.Text)), 2)))
            item12.SubItems.Add(CStr(Math.Round(CDec(Val(item12.SubItems(1).Text) / 4), 2)))
            item12.SubItems.Add(CStr(Math.Round(CDec(Val(item12.SubItems(1).Text) * 12), 2)))
            item12.SubItems.Add(CStr(Math.Round(CDec(Val(item12.SubItems(2).Text) * MainForm.Factor12), 2)))
            item12.SubItems.Add(CStr(Math.Round(CDec(Val(item12.SubItems(3).Text) * MainForm.Factor12), 2)))
            item13.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox13.Name), MainForm.PeriodTextBox.Text)), 2)))
            item13.SubItems.Add(CStr(Math.Round(CDec(Val(item13.SubItems(1).Text) / 4), 2)))
            item13.SubItems.Add(CStr(Math.Round(CDec(Val(item13.SubItems(1).Text) * 12), 2)))
            item13.SubItems.Add(CStr(Math.Round(CDec(Val(item13.SubItems(2).Text) * MainForm.Factor13), 2)))
            item13.SubItems.Add(CStr(Math.Round(CDec(Val(item13.SubItems(3).Text) * MainForm.Factor13), 2)))
            item14.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox14.Name), MainForm.PeriodTextBox.Text)), 2)))
            item14.SubItems.Add(CStr(Math.Round(CDec(Val(item14.SubItems(1).Text) / 4), 2)))
            item14.SubItems.Add(CStr(Math.Round(CDec(Val(item14.SubItems(1).Text) * 12), 2)))
            item14.SubItems.Add(CStr(Math.Round(CDec(Val(item14.SubItems(2).Text) * MainForm.Factor14), 2)))
            item14.SubItems.Add(CStr(Math.Round(CDec(Val(item14.SubItems(3).Text) * MainForm.Factor14), 2)))
            item15.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox15.Name), MainForm.PeriodTextBox.Text)), 2)))
            item15.SubItems.Add(CStr(Math.Round(CDec(Val(item15.SubItems(1).Text) / 4), 2)))
            item15.SubItems.Add(CStr(Math.Round(CDec(Val(item15.SubItems(1).Text) * 12), 2)))
            item15.SubItems.Add(CStr(Math.Round(CDec(Val(item15.SubItems(2).Text) * MainForm.Factor15), 2)))
            item15.SubItems.Add(CStr(Math.Round(CDec(Val(item15.SubItems(3).Text) * MainForm.Factor15), 2)))
            item16.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox16.Name), MainForm.PeriodTextBox.Text)), 2)))
            item16.SubItems.Add(CStr(Math.Round(CDec(Val(item16.SubItems(1).Text) / 4), 2)))
            item16.SubItems.Add(CStr(Math.Round(CDec(Val(item16.SubItems(1).Text) * 12), 2)))
            item16.SubItems.Add(CStr(Math.Round(CDec(Val(item16.SubItems(2).Text) * MainForm.Factor16), 2)))
            item16.SubItems.Add(CStr(Math.Round(CDec(Val(item16.SubItems(3).Text) * MainForm.Factor16), 2)))
            item17.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox17.Name), MainForm.PeriodTextBox.Text)), 2)))
            item17.SubItems.Add(CStr(Math.Round(CDec(Val(item17.SubItems(1).Text) / 4), 2)))
            item17.SubItems.Add(CStr(Math.Round(CDec(Val(item17.SubItems(1).Text) * 12), 2)))
            item17.SubItems.Add(CStr(Math.Round(CDec(Val(item17.SubItems(2).Text) * MainForm.Factor17), 2)))
            item17.SubItems.Add(CStr(Math.Round(CDec(Val(item17.SubItems(3).Text) * MainForm.Factor17), 2)))
            item18.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox18.Name), MainForm.PeriodTextBox.Text)), 2)))
            item18.SubItems.Add(CStr(Math.Round(CDec(Val(item18.SubItems(1).Text) / 4), 2)))
            item18.SubItems.Add(CStr(Math.Round(CDec(Val(item18.SubItems(1).Text) * 12), 2)))
            item18.SubItems.Add(CStr(Math.Round(CDec(Val(item18.SubItems(2).Text) * MainForm.Factor18), 2)))
            item18.SubItems.Add(CStr(Math.Round(CDec(Val(item18.SubItems(3).Text) * MainForm.Factor18), 2)))
            item19.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox19.Name), MainForm.PeriodTextBox.Text)), 2)))
            item19.SubItems.Add(CStr(Math.Round(CDec(Val(item19.SubItems(1).Text) / 4), 2)))
            item19.SubItems.Add(CStr(Math.Round(CDec(Val(item19.SubItems(1).Text) * 12), 2)))
            item19.SubItems.Add(CStr(Math.Round(CDec(Val(item19.SubItems(2).Text) * MainForm.Factor19), 2)))
            item19.SubItems.Add(CStr(Math.Round(CDec(Val(item19.SubItems(3).Text) * MainForm.Factor19), 2)))
            item20.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox20.Name), MainForm.PeriodTextBox.Text)), 2)))
            item20.SubItems.Add(CStr(Math.Round(CDec(Val(item20.SubItems(1).Text) / 4), 2)))
            item20.SubItems.Add(CStr(Math.Round(CDec(Val(item20.SubItems(1).Text) * 12), 2)))
            item20.SubItems.Add(CStr(Math.Round(CDec(Val(item20.SubItems(2).Text) * MainForm.Factor20), 2)))
            item20.SubItems.Add(CStr(Math.Round(CDec(Val(item20.SubItems(3).Text) * MainForm.Factor20), 2)))
            item21.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox21.Name), MainForm.PeriodTextBox.Text)), 2)))
            item21.SubItems.Add(CStr(Math.Round(CDec(Val(item21.SubItems(1).Text) / 4), 2)))
            item21.SubItems.Add(CStr(Math.Round(CDec(Val(item21.SubItems(1).Text) * 12), 2)))
            item21.SubItems.Add(CStr(Math.Round(CDec(Val(item21.SubItems(2).Text) * MainForm.Factor21), 2)))
            item21.SubItems.Add(CStr(Math.Round(CDec(Val(item21.SubItems(3).Text) * MainForm.Factor21), 2)))
            item22.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox22.Name), MainForm.PeriodTextBox.Text)), 2)))
            item22.SubItems.Add(CStr(Math.Round(CDec(Val(item22.SubItems(1).Text) / 4), 2)))
            item22.SubItems.Add(CStr(Math.Round(CDec(Val(item22.SubItems(1).Text) * 12), 2)))
            item22.SubItems.Add(CStr(Math.Round(CDec(Val(item22.SubItems(2).Text) * MainForm.Factor22), 2)))
            item22.SubItems.Add(CStr(Math.Round(CDec(Val(item22.SubItems(3).Text) * MainForm.Factor22), 2)))
            item23.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox23.Name), MainForm.PeriodTextBox.Text)), 2)))
            item23.SubItems.Add(CStr(Math.Round(CDec(Val(item23.SubItems(1).Text) / 4), 2)))
            item23.SubItems.Add(CStr(Math.Round(CDec(Val(item23.SubItems(1).Text) * 12), 2)))
            item23.SubItems.Add(CStr(Math.Round(CDec(Val(item23.SubItems(2).Text) * MainForm.Factor23), 2)))
            item23.SubItems.Add(CStr(Math.Round(CDec(Val(item23.SubItems(3).Text) * MainForm.Factor23), 2)))
            item24.SubItems.Add(CStr(Math.Round(CDbl(GetValue(GetColumn(SalesSource.DataSource, MainForm.ColumnBox24.Name), MainForm.PeriodTextBox.Text)), 2)))
            item24.SubItems.Add(CStr(Math.Round(CDec(Val(item24.SubItems(1).Text) / 4), 2)))
            item24.SubItems.Add(CStr(Math.Round(CDec(Val(item24.SubItems(1).Text) * 12), 2)))
            item24.SubItems.Add(CStr(Math.Round(CDec(Val(item24.SubItems(2).Text) * MainForm.Factor24), 2)))
            item24.SubItems.Add(CStr(Math.Round(CDec(Val(item24.SubItems(3).Text) * MainForm.Factor24), 2)))

            ' The total row sums each column across all 24 rows after re-parsing their displayed
            ' text, then rounds the sum, so a total is a sum of already rounded figures. Rows
            ' showing 25.12 and 10.01 add to 35.13. Val returns Double, so CDec converts the sum
            ' to Decimal before rounding half to even.
            totalItem.SubItems.Add(CStr(Math.Round(CDec(Val(item1.SubItems(1).Text) + Val(item2.SubItems(1).Text) + Val(item3.SubItems(1).Text) + Val(item4.SubItems(1).Text) +
                Val(item5.SubItems(1).Text) + Val(item6.SubItems(1).Text) + Val(item7.SubItems(1).Text) + Val(item8.SubItems(1).Text) +
                Val(item9.SubItems(1).Text) + Val(item10.SubItems(1).Text) + Val(item11.SubItems(1).Text) + Val(item12.SubItems(1).Text) +
                Val(item13.SubItems(1).Text) + Val(item14.SubItems(1).Text) + Val(item15.SubItems(1).Text) + Val(item16.SubItems(1).Text) +
                Val(item17.SubItems(1).Text) + Val(item18.SubItems(1).Text) + Val(item19.SubItems(1).Text) + Val(item20.SubItems(1).Text) +
                Val(item21.SubItems(1).Text) + Val(item22.SubItems(1).Text) + Val(item23.SubItems(1).Text) + Val(item24.SubItems(1).Text)), 2)))
            ' Total of column 2 across the 24 rows, built the same way as the column 1 total.
            totalItem.SubItems.Add(CStr(Math.Round(CDec(Val(item1.SubItems(2).Text) + Val(item2.SubItems(2).Text) + Val(item3.SubItems(2).Text) + Val(item4.SubItems(2).Text) +
                Val(item5.SubItems(2).Text) + Val(item6.SubItems(2).Text) + Val(item7.SubItems(2).Text) + Val(item8.SubItems(2).Text) +
                Val(item9.SubItems(2).Text) + Val(item10.SubItems(2).Text) + Val(item11.SubItems(2).Text) + Val(item12.SubItems(2).Text) +
                Val(item13.SubItems(2).Text) + Val(item14.SubItems(2).Text) + Val(item15.SubItems(2).Text) + Val(item16.SubItems(2).Text) +
                Val(item17.SubItems(2).Text) + Val(item18.SubItems(2).Text) + Val(item19.SubItems(2).Text) + Val(item20.SubItems(2).Text) +
                Val(item21.SubItems(2).Text) + Val(item22.SubItems(2).Text) + Val(item23.SubItems(2).Text) + Val(item24.SubItems(2).Text)), 2)))
            ' Total of column 3 across the 24 rows.
            totalItem.SubItems.Add(CStr(Math.Round(CDec(Val(item1.SubItems(3).Text) + Val(item2.SubItems(3).Text) + Val(item3.SubItems(3).Text) + Val(item4.SubItems(3).Text) +
                Val(item5.SubItems(3).Text) + Val(item6.SubItems(3).Text) + Val(item7.SubItems(3).Text) + Val(item8.SubItems(3).Text) +
                Val(item9.SubItems(3).Text) + Val(item10.SubItems(3).Text) + Val(item11.SubItems(3).Text) + Val(item12.SubItems(3).Text) +
                Val(item13.SubItems(3).Text) + Val(item14.SubItems(3).Text) + Val(item15.SubItems(3).Text) + Val(item16.SubItems(3).Text) +
                Val(item17.SubItems(3).Text) + Val(item18.SubItems(3).Text) + Val(item19.SubItems(3).Text) + Val(item20.SubItems(3).Text) +
                Val(item21.SubItems(3).Text) + Val(item22.SubItems(3).Text) + Val(item23.SubItems(3).Text) + Val(item24.SubItems(3).Text)), 2)))
            ' Total of column 4. The terms are listed in a different order from the other totals
            ' but still cover each of item1 to item24 once, so the sum is the same.
            totalItem.SubItems.Add(CStr(Math.Round(CDec(Val(item1.SubItems(4).Text) + Val(item2.SubItems(4).Text) + Val(item3.SubItems(4).Text) + Val(item4.SubItems(4).Text) +
                Val(item5.SubItems(4).Text) + Val(item6.SubItems(4).Text) + Val(item7.SubItems(4).Text) + Val(item8.SubItems(4).Text) +
                Val(item9.SubItems(4).Text) + Val(item10.SubItems(4).Text) + Val(item11.SubItems(4).Text) + Val(item12.SubItems(4).Text) +
                Val(item13.SubItems(4).Text) + Val(item24.SubItems(4).Text) + Val(item15.SubItems(4).Text) + Val(item16.SubItems(4).Text) +
                Val(item17.SubItems(4).Text) + Val(item18.SubItems(4).Text) + Val(item19.SubItems(4).Text) + Val(item20.SubItems(4).Text) +
                Val(item21.SubItems(4).Text) + Val(item22.SubItems(4).Text) + Val(item23.SubItems(4).Text) + Val(item14.SubItems(4).Text)), 2)))
            ' Total of column 5, the last subitem added to the total row.
            totalItem.SubItems.Add(CStr(Math.Round(CDec(Val(item1.SubItems(5).Text) + Val(item2.SubItems(5).Text) + Val(item3.SubItems(5).Text) + Val(item4.SubItems(5).Text) +
                Val(item5.SubItems(5).Text) + Val(item6.SubItems(5).Text) + Val(item7.SubItems(5).Text) + Val(item8.SubItems(5).Text) +
                Val(item9.SubItems(5).Text) + Val(item10.SubItems(5).Text) + Val(item11.SubItems(5).Text) + Val(item12.SubItems(5).Text) +
                Val(item13.SubItems(5).Text) + Val(item14.SubItems(5).Text) + Val(item15.SubItems(5).Text) + Val(item16.SubItems(5).Text) +
                Val(item17.SubItems(5).Text) + Val(item18.SubItems(5).Text) + Val(item19.SubItems(5).Text) + Val(item20.SubItems(5).Text) +
                Val(item21.SubItems(5).Text) + Val(item22.SubItems(5).Text) + Val(item23.SubItems(5).Text) + Val(item24.SubItems(5).Text)), 2)))
            ' TotalLabel is filled separately from the list. It uses GetValue over the whole data
            ' source and the column named by TotalColumnBox.Name, without the period text used for
            ' the rows.
            TotalLabel.Text = CStr(Math.Round(CDbl(GetValue(SalesSource.DataSource, MainForm.TotalColumnBox.Name)), 2))
            ' The flag is set before the optional stock update, so it stays True even if a later
            ' save fails and the handler returns.
            ForecastCalculated = True
            ' Stock changes only when the check box is ticked. Otherwise the handler ends here
            ' with the list view filled and nothing written to the data set.
            If UpdateStockCheckBox.Checked Then
                Dim textItemCode As Object
                Dim itemCode As Object
                Dim onHand As Double
                ' Collects item codes whose new quantity fell to zero or below. The first pass
                ' builds and reports it; it is then cleared and reused by the second pass.
                Dim emptyItems As New ArrayList
                ' The 20 item text boxes, in the same order as item5 to item24. Counting from 0,
                ' array position i goes with row item(i+5), the row labelled with that box's text.
                Dim textBoxes As TextBox() = New TextBox(19) {MainForm.ItemTextBox1, MainForm.ItemTextBox2, MainForm.ItemTextBox3, MainForm.ItemTextBox4, MainForm.ItemTextBox5,
                    MainForm.ItemTextBox6, MainForm.ItemTextBox7, MainForm.ItemTextBox8, MainForm.ItemTextBox9, MainForm.ItemTextBox10,
                    MainForm.ItemTextBox11, MainForm.ItemTextBox12, MainForm.ItemTextBox13, MainForm.ItemTextBox14, MainForm.ItemTextBox15,
                    MainForm.ItemTextBox16, MainForm.ItemTextBox17, MainForm.ItemTextBox18, MainForm.ItemTextBox19, MainForm.ItemTextBox20}
                Dim rowIndex As Integer
                ' Upper bound for the first pass. For an empty table it is -1, so the loop body
                ' never runs and no list message is shown.
                Dim lastRow As Integer = MainForm.StockDataSet.Tables("").Rows.Count - 1
                Dim selectedCode As Object
                Dim itemList As String
                Dim itemCount As Integer
                Dim remaining As Integer
                Dim listEntry As Object
                ' First pass: visit each stock row once, work out its new on-hand figure from one
                ' of the first four forecast rows, and collect rows that run out.
                For rowIndex = 0 To lastRow
                    ' The item code is kept as Object; it is matched against the cases below and
                    ' converted to String only when listed.
                    itemCode = MainForm.StockDataSet.Tables("").Rows(rowIndex)("SIZON")
                    ' CDbl throws on a DBNull value, and the outer Catch turns that into a logged
                    ' error and a message. Rows visited before the failing one are already changed
                    ' in the data set, but the save below is never reached.
                    onHand = CDbl(MainForm.StockDataSet.Tables("").Rows(rowIndex)("OnQuickTextAddSize"))
                    selectedCode = itemCode
                    ' The stock code picks which of item1 to item4 is used. Within that choice,
                    ' AppConfig.ForecastMode picks the column subtracted: 0 uses column 1, 1 uses
                    ' column 2 (column 1 divided by 4) and 2 uses column 3 (column 1 times 12).
                    Select Case selectedCode
                        Case ""
                            Select Case AppConfig.ForecastMode
                                Case 0
                                    ' Subtracts and rounds to a whole number. On-hand 50 with
                                    ' column 1 at 25.12 gives 24.88, rounded to 25. On-hand 20
                                    ' gives -5.12, rounded to -5, which counts as run out.
                                    newQuantity = Math.Round(CDec(onHand - Val(item1.SubItems(1).Text)), 0)
                                    ' A forecast figure of exactly 1 marks the row, so it is not
                                    ' listed as run out even when the result is zero or below.
                                    If Val(item1.SubItems(1).Text) = 1 Then isFlagged = True
                                Case 1
                                    newQuantity = Math.Round(CDec(onHand - Val(item1.SubItems(2).Text)), 0)
                                    If Val(item1.SubItems(2).Text) = 1 Then isFlagged = True
                                Case 2
                                    newQuantity = Math.Round(CDec(onHand - Val(item1.SubItems(3).Text)), 0)
                                    If Val(item1.SubItems(3).Text) = 1 Then isFlagged = True
                            End Select
                        ' Codes routed to item2 follow the same mode choice but never set
                        ' isFlagged, so any result of zero or below can be listed.
                        Case ""
                            Select Case AppConfig.ForecastMode
                                Case 0
                                    newQuantity = Math.Round(CDec(onHand - Val(item2.SubItems(1).Text)), 0)
                                Case 1
                                    newQuantity = Math.Round(CDec(onHand - Val(item2.SubItems(2).Text)), 0)
                                Case 2
                                    newQuantity = Math.Round(CDec(onHand - Val(item2.SubItems(3).Text)), 0)
                            End Select
                        ' item3 is handled like item2, with no flag check.
                        Case ""
                            Select Case AppConfig.ForecastMode
                                Case 0
                                    newQuantity = Math.Round(CDec(onHand - Val(item3.SubItems(1).Text)), 0)
                                Case 1
                                    newQuantity = Math.Round(CDec(onHand - Val(item3.SubItems(2).Text)), 0)
                                Case 2
                                    newQuantity = Math.Round(CDec(onHand - Val(item3.SubItems(3).Text)), 0)
                            End Select
                        ' item4 sets isFlagged the same way item1 does, for whichever column the
                        ' mode selects.
                        Case ""
                            Select Case AppConfig.ForecastMode
                                Case 0
                                    newQuantity = Math.Round(CDec(onHand - Val(item4.SubItems(1).Text)), 0)
                                    If Val(item4.SubItems(1).Text) = 1 Then isFlagged = True
                                Case 1
                                    newQuantity = Math.Round(CDec(onHand - Val(item4.SubItems(2).Text)), 0)
                                    If Val(item4.SubItems(2).Text) = 1 Then isFlagged = True
                                Case 2
                                    newQuantity = Math.Round(CDec(onHand - Val(item4.SubItems(3).Text)), 0)
                                    If Val(item4.SubItems(3).Text) = 1 Then isFlagged = True
                            End Select
                    End Select
                    ' A row is listed only when its result is zero or below, it was not flagged,
                    ' and the row's Boolean column evaluates False. The code listed is the one
                    ' read before any change to the row.
                    If newQuantity <= 0 AndAlso Not isFlagged Then
                        If Not MainForm.StockDataSet.Tables("").Rows(rowIndex)("") Then
                            emptyItems.Add(CStr(itemCode))
                        End If
                    End If
                    ' Reset here so a flag set for one row does not carry over to the next.
                    isFlagged = False
                    ' Negative results are stored as 0, so this pass never writes a quantity below
                    ' zero; the -5 from the example above is written as 0.
                    If newQuantity <= 0 Then
                        newQuantity = 0
                    End If
                    ' The same Boolean column decides whether the row is written at all; when it
                    ' is True, the row keeps its quantity and date. Not is applied to an Object
                    ' under late binding, so the value must convert to Boolean or the outer Catch
                    ' fires.
                    If Not MainForm.StockDataSet.Tables("").Rows(rowIndex)("") Then
                        MainForm.StockDataSet.Tables("").Rows(rowIndex)("OnQuickTextAddSize") = newQuantity
                        ' The date is stored as text from Now.ToString(), which follows the
                        ' current culture's format.
                        MainForm.StockDataSet.Tables("").Rows(rowIndex)("date") = Now.ToString()
                    End If
                    ' The list message is assembled once, on the last row, after every row has
                    ' been examined.
                    If rowIndex = lastRow Then
                        If emptyItems.Count <> 0 Then
                            ' itemCount is the total and remaining counts down as entries are
                            ' consumed. That lets the loop tell apart the first, the next-to-last
                            ' and the other entries, so each branch can join with its own
                            ' separator.
                            itemList = String.Empty
                            itemCount = emptyItems.Count
                            remaining = itemCount
                            ' Entries come back in the order rows were visited, so the message
                            ' lists codes in table order.
                            For Each listEntry In emptyItems
                                ' A single entry becomes the whole list.
                                If itemCount = 1 Then
                                    itemList = CStr(listEntry)
                                ElseIf itemCount = 2 Then
                                    ' With exactly two entries, the first starts the list and the
                                    ' second is appended after a separator.
                                    If itemList = String.Empty Then
                                        itemList = CStr(listEntry)
                                    Else
                                        itemList = itemList & "" & CStr(listEntry)
                                    End If
                                ElseIf remaining = itemCount Then
                                    ' For three or more entries, the first one, where remaining
                                    ' equals the total, starts the list. With a, b and c,
                                    ' remaining runs 3, 2, 1: a starts it, b goes through the
                                    ' next-to-last branch and c through the final branch.
                                    itemList = CStr(listEntry)
                                ElseIf remaining = 2 Then
                                    If itemList = String.Empty Then
                                        itemList = CStr(listEntry)
                                    Else
                                        itemList = itemList & "" & listEntry
                                    End If
                                ElseIf remaining <> itemCount Then
                                    ' Each later entry, including the last, is appended after this
                                    ' branch's separator.
                                    itemList = itemList & "" & listEntry
                                End If
                                ' Decremented after each entry, so remaining is 2 exactly on the
                                ' next-to-last entry.
                                remaining -= 1
                            Next
                            ' Shown once with every collected code, before the data set is saved.
                            MsgBox("" & itemList & "", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                        End If
                    End If
                Next
                ' The first save sends all of this pass's row changes to the database in one
                ' Update call on the Stock table.
                Try
                    MainForm.StockTableAdapter.Update(MainForm.StockDataSet.Stock)
                Catch concurrencyError As DBConcurrencyException
                    ' ADO.NET raises DBConcurrencyException when an update or delete affects no
                    ' rows. It is logged and shown, and the return skips the second pass entirely.
                    WriteErrorLog("", concurrencyError)
                    MsgBox("" & concurrencyError.Message, MsgBoxStyle.OkOnly)
                    Return
                Catch saveError As Exception
                    ' Any other save failure is logged and shown the same way and also ends the
                    ' handler before the second pass.
                    WriteErrorLog("", saveError)
                    MsgBox("" & saveError.Message, MsgBoxStyle.OkOnly)
                    Return
                End Try
                ' Emptied so the second pass collects only its own run-out codes.
                emptyItems.Clear()
                ' Second pass: for each of the 20 item text boxes, scan every stock row for a code
                ' that matches the box's text after trimming, and deduct the forecast from the row
                ' labelled with that box. A code that appears on several rows is deducted on each
                ' of them.
                For Each txt As TextBox In textBoxes
                    For textRow As Integer = 0 To MainForm.StockDataSet.Tables("").Rows.Count - 1
                        textItemCode = MainForm.StockDataSet.Tables("").Rows(textRow)("SIZON")
                        If Trim(CStr(textItemCode)) = Trim(txt.Text) Then
                            ' On-hand is re-read here, so it already includes whatever the first
                            ' pass wrote to the same row.
                            onHand = CDbl(MainForm.StockDataSet.Tables("").Rows(textRow)("OnQuickTextAddSize"))
                            ' The text box's Name, not its text, selects which of item5 to item24
                            ' supplies the forecast. The mode chooses the column exactly as in the
                            ' first pass.
                            Dim boxName As String = txt.Name
                            Select Case boxName
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            ' Same arithmetic as the first pass: on-hand minus the
                                            ' chosen column, rounded to a whole number.
                                            newQuantity = Math.Round(CDec(onHand - Val(item5.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item5.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item5.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item6.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item6.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item6.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item7.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item7.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item7.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item8.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item8.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item8.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item9.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item9.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item9.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item10.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item10.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item10.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item11.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item11.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item11.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item12.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item12.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item12.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item13.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item13.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item13.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item14.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item14.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item14.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item15.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item15.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item15.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item16.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item16.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item16.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item17.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item17.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item17.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item18.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item18.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item18.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item19.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item19.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item19.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item20.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item20.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item20.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item21.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item21.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item21.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item22.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item22.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item22.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item23.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item23.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item23.SubItems(3).Text)), 0)
                                    End Select
                                Case ""
                                    Select Case AppConfig.ForecastMode
                                        Case 0
                                            newQuantity = Math.Round(CDec(onHand - Val(item24.SubItems(1).Text)), 0)
                                        Case 1
                                            newQuantity = Math.Round(CDec(onHand - Val(item24.SubItems(2).Text)), 0)
                                        Case 2
                                            newQuantity = Math.Round(CDec(onHand - Val(item24.SubItems(3).Text)), 0)
                                    End Select
                            End Select
                            ' Unlike the first pass, there is no flag check and no Boolean-column
                            ' check before listing; any result of zero or below is collected.
                            If newQuantity <= 0 Then
                                emptyItems.Add(CStr(textItemCode))
                            End If
                            If rowIndex = lastRow Then
                                If emptyItems.Count <> 0 Then
                                    Dim textItemList As String = String.Empty
                                    Dim textItemCount As Integer = emptyItems.Count
                                    Dim textRemaining As Integer = textItemCount
                                    For Each textEntry As Object In emptyItems
                                        If textItemCount = 1 Then
                                            textItemList = CStr(textEntry)
                                        ElseIf textItemCount = 2 Then
                                            textItemList = textItemList & "" & CStr(textEntry)
                                        ElseIf textRemaining = textItemCount Then
                                            textItemList = CStr(textEntry)
                                        ElseIf textRemaining = 2 Then
                                            textItemList = textItemList & "" & textEntry
                                        ElseIf textRemaining <> textItemCount Then
                                            textItemList = textItemList & "" & textEntry
                                        End If
                                        textRemaining -= 1
                                    Next
                                    MsgBox("" & textItemList & "", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                                    Return
                                End If
                            End If
                            ' Clamped to 0 before storing, as in the first pass.
                            If newQuantity <= 0 Then
                                newQuantity = 0
                            End If
                            ' The Boolean column guards only the quantity; the date on the next
                            ' line is written for every matched row.
                            If Not MainForm.StockDataSet.Tables("").Rows(textRow)("") Then
                                MainForm.StockDataSet.Tables("").Rows(textRow)("OnQuickTextAddSize") = newQuantity
                            End If
                            MainForm.StockDataSet.Tables("").Rows(textRow)("date") = Now.ToString()
                        End If
                    Next
                Next
                Try
                    ' The second save gets the same logging and message handling as the first.
                    MainForm.StockTableAdapter.Update(MainForm.StockDataSet.Stock)
                Catch concurrencyError As DBConcurrencyException
                    WriteErrorLog("", concurrencyError)
                    MsgBox("" & concurrencyError.Message, MsgBoxStyle.OkOnly)
                    Return
                Catch saveError As Exception
                    WriteErrorLog("", saveError)
                    MsgBox("" & saveError.Message, MsgBoxStyle.OkOnly)
                    Return
                End Try
            End If
        Catch ex As Exception
            ' Catches anything thrown outside the two save blocks, from building the table or from
            ' the stock passes, then logs it and shows the message. Rows already added to the list
            ' view stay as they are.
            WriteErrorLog("", ex)
            MsgBox("" & ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub
End Class
