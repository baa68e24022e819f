''' <summary>
''' A form that lists steeps, each row holding a code, a steep date, a length in minutes, the whole
''' minutes still to go and a FINISHED marker. On Shown it fills the list from the XML file at
''' AM.UOA &amp; "_user", working out the last two columns against the current clock. The user can
''' remove selected rows or all finished rows, and can sort by any column. On FormClosing it writes
''' only the first three columns back to that same file, so the remaining time and the marker are
''' rebuilt on every load. The notify check box is read from AM.WFA on Load and stored back there on
''' closing.
''' </summary>
Public NotInheritable Class KM

    Dim itsk As Integer = 30000

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Closing here runs Form1_Closing, which saves the list.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Close()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            Dim dr As DialogResult = My.Forms.DM.ShowDialog(Me)
        Finally
            ' Disposing the My.Forms default instance in Finally, even when ShowDialog throws,
            ' makes the next use of My.Forms.DM build a fresh form.
            My.Forms.DM.Dispose()
        End Try

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Both branches make the form sizable with a minimize and control box; only when WMA is
        ' set are Resizer1 enabled with a 668x356 floor and DPI scaling applied.
        If My.Forms.AM.WMA Then
            MinimizeBox = True
            AutoSizeMode = Windows.Forms.AutoSizeMode.GrowOnly
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
            ControlBox = True
            Resizer1.MinimumSize = New Size(668, 356)
            Resizer1.Enabled = True
            Utilities.ApplyDpiScaling(Me)
        Else
            MinimizeBox = True
            Resizer1.Enabled = False
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
            AutoSizeMode = Windows.Forms.AutoSizeMode.GrowOnly
            ControlBox = True
        End If

        If My.Forms.AM.FIA Then
            AutoScaleMode = Windows.Forms.AutoScaleMode.Dpi
            Utilities.ApplyDpiScaling(Me)
        End If

        AcceptButton = btnOK

        ' Only the value 1 checks the box; the closing handler writes back 1 or 0.
        If My.Forms.AM.WFA = 1 Then
            chkNotifyMeWhenTheSteepingIsComplete.Checked = True
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Walking from the end keeps indexes valid: with rows 1 and 2 selected out of 0..3,
        ' removing 2 first leaves row 1 where it was.
        For tmp As Integer = Steeps.Items.Count - 1 To 0 Step -1
            If Steeps.Items.Item(tmp).Selected = True Then
                Steeps.Items.RemoveAt(tmp)
            End If
        Next
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim ds As DataSet
        Dim itemindex As Object
        Try
            ' With no saved file the list just stays empty.
            If My.Computer.FileSystem.FileExists(AM.UOA & "_user") Then
                ds = New DataSet
                ds.ReadXml(AM.UOA & "_user")
                If ds.Tables.Count = 0 Then Exit Sub
                For Each dr As DataRow In ds.Tables("grinder").Rows
                    If Steeps.Items.Count = 0 Then
                        itemindex = 0
                    Else
                        ' Both branches give the current count, which is the index the row added
                        ' next will take.
                        itemindex = Steeps.Items.Count
                    End If

                    Steeps.Items.Add(dr("code"))
                    Steeps.Items(itemindex).SubItems.Add(dr("steepdate"))
                    Steeps.Items(itemindex).SubItems.Add(dr("steepminutes"))

                    ' The finish time is steepdate plus steepminutes, and the remaining time is
                    ' floored then clamped. For example, a 10:00 start with 45 minutes, read at
                    ' 10:20:30, gives 24.5, which floors to 24. Read at 10:50, it gives -5, which
                    ' clamps to 0.
                    Dim finish As Date = DateAdd(DateInterval.Minute, CDbl(dr("steepminutes")), CDate(dr("steepdate")))
                    Dim secondInt As Integer = CInt(Math.Floor(finish.Subtract(Date.Now).TotalMinutes))
                    If secondInt <= 0 Then
                        secondInt = 0
                    End If

                    Steeps.Items(itemindex).SubItems.Add(secondInt.ToString)

                    ' Any row with under one minute left floors to 0 and is therefore marked
                    ' FINISHED.
                    If secondInt = 0 Then
                        Steeps.Items(itemindex).SubItems.Add("FINISHED")
                    Else
                        Steeps.Items(itemindex).SubItems.Add("")
                    End If

                Next

            End If

        Catch ex As Exception
            ' Rows added before the failure stay in the list and are saved on close.
            Utilities.LogError("KM.vb:", ex)
            Dim dr2 = MsgBox("Sorry, an error has occured in KM.vb:" & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            For tmp As Integer = Steeps.Items.Count - 1 To 0 Step -1
                Dim lvi As ListViewItem = New ListViewItem
                lvi = Steeps.Items(tmp)
                ' Only rows whose fifth column is FINISHED are removed, and that column is set
                ' only when the form is shown.
                If lvi.SubItems(4).Text = "FINISHED" Then
                    Steeps.Items.Remove(lvi)
                End If
            Next
        Catch ex As Exception
            Utilities.LogError("KM.vb:", ex)
            Dim dr2 = MsgBox("Sorry, an error has occured." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Form1_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim settings As Xml.XmlWriterSettings
        Try
            settings = New Xml.XmlWriterSettings
            settings.Indent = True

            ' XmlWriter.Create overwrites the file. Each row becomes a grinder element whose
            ' attributes become the columns of the grinder table when ReadXml reads the file back.
            Using xWrite As Xml.XmlWriter = Xml.XmlWriter.Create(AM.UOA & "_user", settings)
                With xWrite
                    .WriteStartDocument()
                    .WriteStartElement("userGrinderList")
                    For Each lvi As ListViewItem In Me.Steeps.Items
                        .WriteStartElement("grinder")
                        .WriteAttributeString("code", lvi.Text)
                        .WriteAttributeString("steepdate", lvi.SubItems(1).Text)
                        .WriteAttributeString("steepminutes", lvi.SubItems(2).Text)
                        .WriteEndElement()
                    Next
                    .WriteEndElement()
                    .WriteEndDocument()
                End With
            End Using
        Catch ex As Exception
            Utilities.LogError("", ex)
            Dim dr2 = MsgBox("Sorry, an error has occured." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        End Try

        ' This runs even if saving the list failed, because the Catch does not leave the method.
        If Me.chkNotifyMeWhenTheSteepingIsComplete.Checked Then
            My.Forms.AM.WFA = 1
        Else
            My.Forms.AM.WFA = 0
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp("How_to_make_a_drying_list.htm", Me, "#current_grinders_list")

        Dim Rect As New Rectangle(0, 0, 300, 150)

    End Sub

    Private Sub Steeps_ColumnClick(sender As Object, e As ColumnClickEventArgs) Handles Steeps.ColumnClick
        ' Check whether the clicked column must be sorted ascending or descending: the column's Tag
        ' holds the order it was last sorted in, so an unsorted or descending column goes ascending.
        Dim sortColumn As Integer = CInt(Steeps.Columns(e.Column).Tag)
        ' A new sorter is made on every click, built only from this column's stored order.
        Dim fieldsort As New ListViewColumnSorter
        If sortColumn <> ListViewHeaderStyle.ColumnSortOrder.Ascending Then
            Me.Steeps.Columns(e.Column).Tag = ListViewHeaderStyle.ColumnSortOrder.Ascending
            ListViewHeaderStyle.SetSortIcon(Me.Steeps, e.Column, ListViewHeaderStyle.ColumnSortOrder.Ascending)
            fieldsort.Order = ListViewHeaderStyle.ColumnSortOrder.Ascending
        Else
            Me.Steeps.Columns(e.Column).Tag = ListViewHeaderStyle.ColumnSortOrder.Descending
            ListViewHeaderStyle.SetSortIcon(Me.Steeps, e.Column, ListViewHeaderStyle.ColumnSortOrder.Descending)
            fieldsort.Order = ListViewHeaderStyle.ColumnSortOrder.Descending
        End If

        fieldsort.SortColumn = e.Column
        ' Assigning ListViewItemSorter sorts the list at once.
        Me.Steeps.ListViewItemSorter = fieldsort
    End Sub
End Class
