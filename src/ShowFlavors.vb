' Shows each of the main window's twenty flavors with its percentage of the total flavor amount
' and the millilitres it needs for a chosen bottle size, and lets the user export, print or sort
' that list. Loading reads names and amounts from the main window AM and gives every row two
' subitems: share in column 1 and amount in column 2. It then totals column 2. Changing the bottle
' size rebuilds column 2 from column 1, so loading must run first, and then refreshes the total
' label. Every loop addresses rows by index 0 to 19, so the list must hold exactly twenty rows.
#Region "Imports"

Imports System.Drawing.Text
Imports A.ListViewGrouping

Imports System.IO

#End Region

#Region "ShowFlavors"
''' <summary>
''' Dialog that reads its data from the main window AM and never writes back to it.
''' </summary>
Public NotInheritable Class ShowFlavors

#Region "Attributes"
    ''' <summary>
    ''' Holds 840, the same figure that the structured report passes to PrintPreview.
    ''' </summary>
    Private ReportRowLimit As Integer = 840

#End Region

#Region "Initialization"
    '''<summary>
    ''' Initialize the window
    '''</summary>
    Sub New()
        InitializeComponent()

    End Sub
#End Region

#Region "Private Functions"

#End Region

#Region "Event Handlers"
    ''' <summary>
    ''' Handles the window loading, adapts the window to the resize setting
    ''' and fills the list with the flavors and their cost shares.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Activate_Window(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' AM.WMA selects a resizable layout, with Resizer1 enforcing at least 752 by 541.
        ' Otherwise the form becomes a fixed dialog that grows and shrinks to fit its contents.
        If My.Forms.AM.WMA Then

            Me.AutoSize = False
            Me.Resizer1.MinimumSize = New Size(752, 541)
            Me.Resizer1.Enabled = True
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
            Me.MaximizeBox = True

            If My.Forms.AM.FIA Then
                Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
                ' Scaling is applied only when both resizing and DPI scaling are enabled.
                Utilities.ApplyDpiScaling(Me)
            End If

        Else
            Me.AutoSize = True
            Me.Resizer1.Enabled = False
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
            Me.MaximizeBox = False
        End If
        ' Rows are added in flavor order, so row j-1 belongs to flavor j. The share loop below
        ' relies on this pairing when it walks rowIndex alongside j.
        Dim flavorItem1 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav1Name.Text)
        Dim flavorItem2 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav2Name.Text)
        Dim flavorItem3 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav3Name.Text)
        Dim flavorItem4 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav4Name.Text)
        Dim flavorItem5 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav5Name.Text)
        Dim flavorItem6 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav6Name.Text)
        Dim flavorItem7 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav7Name.Text)
        Dim flavorItem8 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav8Name.Text)
        Dim flavorItem9 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav9Name.Text)
        Dim flavorItem10 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav10Name.Text)
        Dim flavorItem11 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav11Name.Text)
        Dim flavorItem12 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav12Name.Text)
        Dim flavorItem13 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav13Name.Text)
        Dim flavorItem14 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav14Name.Text)
        Dim flavorItem15 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav15Name.Text)
        Dim flavorItem16 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav16Name.Text)
        Dim flavorItem17 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav17Name.Text)
        Dim flavorItem18 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav18Name.Text)
        Dim flavorItem19 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav19Name.Text)
        Dim flavorItem20 As ListViewItem = Me.lstFlavors.Items.Add(My.Forms.AM.flav20Name.Text)
        Dim listItem1 As ListViewItem = Me.lstFlavors.Items(0)
        Dim listItem2 As ListViewItem = Me.lstFlavors.Items(1)
        Dim listItem3 As ListViewItem = Me.lstFlavors.Items(2)
        Dim listItem4 As ListViewItem = Me.lstFlavors.Items(3)
        Dim listItem5 As ListViewItem = Me.lstFlavors.Items(4)
        Dim listItem6 As ListViewItem = Me.lstFlavors.Items(5)
        Dim listItem7 As ListViewItem = Me.lstFlavors.Items(6)
        Dim listItem8 As ListViewItem = Me.lstFlavors.Items(7)
        Dim listItem9 As ListViewItem = Me.lstFlavors.Items(8)
        Dim listItem10 As ListViewItem = Me.lstFlavors.Items(9)
        Dim listItem11 As ListViewItem = Me.lstFlavors.Items(10)
        Dim listItem12 As ListViewItem = Me.lstFlavors.Items(11)
        Dim listItem13 As ListViewItem = Me.lstFlavors.Items(12)
        Dim listItem14 As ListViewItem = Me.lstFlavors.Items(13)
        Dim listItem15 As ListViewItem = Me.lstFlavors.Items(14)
        Dim listItem16 As ListViewItem = Me.lstFlavors.Items(15)
        Dim listItem17 As ListViewItem = Me.lstFlavors.Items(16)
        Dim listItem18 As ListViewItem = Me.lstFlavors.Items(17)
        Dim listItem19 As ListViewItem = Me.lstFlavors.Items(18)
        Dim listItem20 As ListViewItem = Me.lstFlavors.Items(19)

        ' The first pass sums all twenty amounts so that the second pass can express each amount
        ' as a percentage of that sum.
        Dim total As Double = 0
        Dim rowIndex As Integer
        Dim labelName As String
        Dim amountLabel As Label
        For i As Integer = 1 To 20
            labelName = "rFlav" & i.ToString & "Ml"
            ' This requires the main window to have the amount labels rFlav1Ml to rFlav20Ml in its
            ' GroupBox3, each holding numeric text. Otherwise the lookup or CDbl throws and loading
            ' stops.
            amountLabel = CType(My.Forms.AM.GroupBox3.Controls(labelName), Label)
            total += CDbl(amountLabel.Text)
        Next
        rowIndex = 0
        For j As Integer = 1 To 20
            Dim shareLabelName As String = "rFlav" & j.ToString & "Ml"
            Dim shareLabel As Label = CType(My.Forms.AM.GroupBox3.Controls(shareLabelName), Label)
            ' Only a label reading exactly "0" gets a share of "0.0". Any other amount becomes
            ' amount / total * 100. For example, 5 ml out of a 20 ml total gives 25.00. The amount
            ' column starts at "0.0" in both branches and is filled only when the bottle size
            ' changes.
            If shareLabel.Text <> "0" Then
                Dim shareSubItem As ListViewItem.ListViewSubItem = Me.lstFlavors.Items(rowIndex).SubItems.Add((CDbl(shareLabel.Text) / total * 100).ToString("N2"))
                Dim amountSubItem As ListViewItem.ListViewSubItem = Me.lstFlavors.Items(rowIndex).SubItems.Add("0.0")
            Else
                Dim emptyShareSubItem As ListViewItem.ListViewSubItem = Me.lstFlavors.Items(rowIndex).SubItems.Add("0.0")
                Dim emptyAmountSubItem As ListViewItem.ListViewSubItem = Me.lstFlavors.Items(rowIndex).SubItems.Add("0.0")
            End If
            rowIndex += 1
        Next

        ' Every amount is still "0.0" here, so the total label shows "0 ml" until the bottle size
        ' is changed.
        Me.QanteilBerechnen()

    End Sub
#End Region

    ''' <summary>
    ''' Adds up the amount column (subitem 2) of all twenty rows and shows the sum in millilitres in
    ''' lblActualTotal.
    ''' </summary>
    Private Sub QanteilBerechnen()
        Try
            Dim gesamt As New Decimal
            Dim i As Integer = 0
            ' The label is rewritten after each row. An exception, such as non-numeric text or a
            ' row without subitem 2, ends the loop and leaves the label showing the sum of the
            ' rows read so far.
            While i <= 19
                gesamt += CDbl(Me.lstFlavors.Items(i).SubItems(2).Text)
                Me.lblActualTotal.Text = gesamt & " ml"
                i = i + 1
            End While
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()


    End Sub
    ''' <summary>
    ''' Recomputes each row's amount from its percentage share and the new bottle size, then
    ''' refreshes the total label.
    ''' </summary>
    Private Sub numBottleSize_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numBottleSize.ValueChanged


        Dim i As Integer = 0
        While i <= 19
            Try
                Dim calcVar As String = lstFlavors.Items(i).SubItems(1).Text
                ' The share text is compared with 0 as a number, so "0.0" and "0.00" count as zero
                ' and get the amount "0.0".
                If calcVar <> 0 Then
                    ' For example, a share of 20.00 with a bottle of 100 ml gives 20 * 100 / 100 =
                    ' 20.00 ml.
                    Dim Var_all_amounts As Double = calcVar * Me.numBottleSize.Value / 100

                    Me.lstFlavors.Items(i).SubItems(2).Text = Var_all_amounts.ToString("N2")
                Else
                    Me.lstFlavors.Items(i).SubItems(2).Text = "0.0"
                End If
                ' Runs after every row, so the label settles on the full total only after row 19
                ' has been processed.
                QanteilBerechnen()
            Catch ex As Exception

            End Try

            ' Each row has its own Try, so a failing row is skipped and the rest are still
            ' recalculated.
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Exports the list as semicolon-separated text. It opens in Documents\Flavor lists when that
    ''' folder exists, otherwise in the application folder.
    ''' </summary>
    Private Sub PrintWindowAsIsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintWindowAsIsToolStripMenuItem1.Click

        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Flavor lists") Then
            SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Flavor lists"
        Else
            SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
        End If
        SaveFileDialog1.Filter = "CSV files (*.csv)|*.csv"
        Dim result As System.Windows.Forms.DialogResult = SaveFileDialog1.ShowDialog()
        If result = System.Windows.Forms.DialogResult.OK Then
            Dim writer As StreamWriter = New StreamWriter(SaveFileDialog1.FileName)
            writer.WriteLine("Flavor amounts - " & My.Forms.AM.txtRecName.Text)
            writer.WriteLine("Flavor;Cost share;Amount")
            ' Rows are written in their current display order, which a column sort may have
            ' changed.
            For i As Integer = 0 To 19
                ' Each data line ends with an extra semicolon after the amount.
                writer.WriteLine(lstFlavors.Items(i).Text & ";" & lstFlavors.Items(i).SubItems(1).Text & ";" & lstFlavors.Items(i).SubItems(2).Text & ";")
            Next
            writer.Flush()
            writer.Close()
        End If

    End Sub


    Private Sub handler1(sender As Object, e As EventArgs) Handles PrintStructuredCostReportToolStripMenuItem.Click

        ' The fourth argument is True whenever at least one row is selected. The title carries the
        ' recipe name from AM.
        Dim ffg As New ListViewPrintHandler(lstFlavors, New Point(0, 0), False, lstFlavors.SelectedItems.Count > 0, "Flavor amounts - " & My.Forms.AM.txtRecName.Text)
        ffg.PrintPreview(840)

    End Sub

    Private Sub PrintWindowAsIsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PrintWindowAsisToolStripMenuItem.Click

        ' Uses AM's PrintDocument1 printer settings, so this print goes to the printer chosen in
        ' the main window.
        Me.PrintForm1.PrinterSettings = My.Forms.AM.PrintDocument1.PrinterSettings
        Me.PrintForm1.Print()

    End Sub

    Private Sub chkAutosizeColumns_CheckedChanged(sender As Object, e As EventArgs) Handles chkAutosizeColumns.CheckedChanged

        ' When checked, the name column fits its header and the two number columns fit their
        ' contents.
        If chkAutosizeColumns.Checked Then

            lstFlavors.AutoResizeColumn(0, ColumnHeaderAutoResizeStyle.HeaderSize)
            lstFlavors.AutoResizeColumn(1, ColumnHeaderAutoResizeStyle.ColumnContent)
            lstFlavors.AutoResizeColumn(2, ColumnHeaderAutoResizeStyle.ColumnContent)
        Else

            ' The content fit is immediately overridden by the fixed widths of 300, 100 and 100
            ' set below.
            lstFlavors.AutoResizeColumns(ColumnHeaderAutoResizeStyle.ColumnContent)
            lstFlavors.Columns.Item(0).Width = 300
            lstFlavors.Columns.Item(1).Width = 100
            lstFlavors.Columns.Item(2).Width = 100
        End If

    End Sub

    Private Sub lstFlavors_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lstFlavors.ColumnClick
        ' The column's Tag remembers its last sort order. An untagged column converts to 0, so its
        ' first click takes whichever branch 0 matches.
        Dim bw As Integer = CInt(lstFlavors.Columns.Item(e.Column).Tag)
        ' A new sorter is built on every click and takes its order and column from the branch
        ' below.
        Dim ew = New ListViewColumnSorter
        If bw = ListViewHeaderStyle.ColumnSortOrder.Ascending Then
            lstFlavors.Columns.Item(e.Column).Tag = ListViewHeaderStyle.ColumnSortOrder.Descending

            ListViewHeaderStyle.SetSortIcon(lstFlavors, e.Column, ListViewHeaderStyle.ColumnSortOrder.Descending)
            ew.Order = ListViewHeaderStyle.ColumnSortOrder.Descending

        Else
            lstFlavors.Columns.Item(e.Column).Tag = ListViewHeaderStyle.ColumnSortOrder.Ascending
            ListViewHeaderStyle.SetSortIcon(lstFlavors, e.Column, ListViewHeaderStyle.ColumnSortOrder.Ascending)
            ew.Order = ListViewHeaderStyle.ColumnSortOrder.Ascending
        End If
        ew.SortColumn = e.Column
        ' Assigning the sorter makes the list re-sort at once by the clicked column, and the next
        ' click on that column reverses the order.
        lstFlavors.ListViewItemSorter = ew

    End Sub

End Class
#End Region
