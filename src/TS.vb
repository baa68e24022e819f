' Searches XML data files under a chosen folder for up to four terms and lists the files whose
' Data rows hold them. Button2 fills fbd1, Button1 checks the input and starts Do_Search on thr1,
' and Do_Search loads each file into a DataSet, tests row values against the four text boxes and
' adds results to ListView1 through Invoke. FindAllFiles supplies the whole folder tree when
' subfolder is checked; otherwise only the top folder's files are read. Button1's text doubles as
' the running flag: Rml("HSD") while a search runs, empty when idle, and Button1_Click and
' TS_FormClosing both test it. Picking a result sets Common.Globals.CurrentFile, calls OpenFile
' and closes the window.
Imports System.IO
Imports System.Threading
Imports System.Xml
Imports DialogExtender

Public NotInheritable Class TS

    ''' <summary>
    ''' Windows' PathIsRoot (shlwapi), which can't be had here, from the framework: 1 when path is a
    ''' root such as C:\ or \\server\share, else 0.
    ''' </summary>
    Private Shared Function PathIsRoot(ByVal path As String) As Long
        Dim root As String = IO.Path.GetPathRoot(path)
        ' GetPathRoot gives the root part, and both sides lose trailing slashes before comparing.
        ' For "C:\" the root is "C:\", both trim to "C:", so 1; for "C:\Data" the root "C:\" trims
        ' to "C:" against "C:\Data", so 0; a relative "Data" has root "", so 0.
        Return If(root <> "" AndAlso root.TrimEnd("\"c, "/"c) = path.TrimEnd("\"c, "/"c), 1, 0)
    End Function

    ''' <summary>
    ''' Header of the column last sorted; its text carries two leading characters added by
    ''' ListView1_ColumnClick, which are stripped off when another click comes.
    ''' </summary>
    Private lvwColumnSorter As ColumnHeader
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Dim _rs As New Object()
    ''' <summary>
    ''' Its SelectedPath is the search root shared by Button2_Click, which sets it, Button1_Click
    ''' and Do_Search, which read it, and ListView1_SelectedIndexChanged, which rebuilds file paths
    ''' from it.
    ''' </summary>
    Dim fbd1 As New VistaFolderBrowserDialog
    Public ver As Integer
    ''' <summary>
    ''' The search that runs, so that Button1 can stop it.
    ''' </summary>
    Private thr1 As Thread

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Start is called without an argument, so folder arrives as Nothing. Do_Search reads
        ' fbd1.SelectedPath instead.
        ' Button1 shows Rml("HSD") only while a search runs. It is set just before the thread
        ' starts and cleared when Do_Search finishes.
        If Button1.Text = Rml("HSD") Then
            ' The ThreadAbortException lands in Do_Search's Catch and is raised again at its end,
            ' so Do_Search's closing Invoke never runs; these lines put the controls back to idle
            ' in its place, and the empty text marks no search running.
            thr1.Abort()
            pb1.Style = ProgressBarStyle.Continuous
            pb1.Value = 0
            pb1.Minimum = 0
            lblSearch.Text = Rml("TCS")
            Button1.Text = ""
            Exit Sub
        End If

        ' Checks run in order: a folder must be chosen, then the first term must be filled, then
        ' the folder must not be a drive or share root. Terms two to four stay optional.
        If fbd1.SelectedPath = "" Then
            MsgBox(Rml("MBOX5"))
            Exit Sub
        End If
        If TextBox1.Text = "" Then
            MsgBox(Rml("SCBOX"))
            Exit Sub
        End If

        ' With a folder of "C:\" PathIsRoot returns 1 and the search is refused; with "C:\Data" it
        ' returns 0 and goes on.
        Dim strFolder As Long = PathIsRoot(fbd1.SelectedPath)
        If strFolder = 1 Then
            MsgBox("This process is not support in root, Please select the folder you want to search.")
            Exit Sub
        End If
        pb1.Style = ProgressBarStyle.Marquee
        pb1.Value = 0
        pb1.Minimum = 0
        lblSearch.Text = Rml("SCPRG")
        ' The text is set before the thread starts, so a click that arrives while the search runs
        ' already takes the stop branch above.
        Button1.Text = Rml("HSD")
        thr1 = New Thread(AddressOf Do_Search)
        thr1.Start()
    End Sub

    ''' <summary>
    ''' Runs on thr1. Reads the terms, dates and options from the controls and sends each change to
    ''' the list, count label and progress bar through Invoke. Its closing Invoke restores the idle
    ''' state, unless the thread is aborted or the serialization case below exits early.
    ''' </summary>
    Public Sub Do_Search(folder As String)
        Dim Total As Integer = 0
        Dim num1 As Boolean = False
        Dim num2 As Boolean = False
        Dim num3 As Boolean = False
        Dim num4 As Boolean = False

        ' The list is cleared on the UI thread before any file is read, so results from an earlier
        ' search never mix with these.
        Me.Invoke(New MethodInvoker(Sub() ListView1.Items.Clear()))

        Dim list1 As List(Of String) = FindAllFiles(fbd1.SelectedPath)

        ' Any exception that a file's own read doesn't take leaves this Try and ends the scan.
        Try

            If subfolder.Checked = True Then

                ' Subfolder mode walks the full list from FindAllFiles; each result keeps its
                ' folder in the tooltip, because names alone can repeat across folders.
                For Each file As String In list1
                    ' The four flags record which of TextBox1 to TextBox4 matched; they start
                    ' false for every file.
                    num1 = False
                    num2 = False
                    num3 = False
                    num4 = False

                    Dim f As New IO.FileInfo(file)
                    Dim dt As Date = f.CreationTime
                    Dim crt As String = DateStamp(dt)
                    dt = f.LastWriteTime
                    Dim lstupd As String = DateStamp(dt)
                    Dim fl1 As String = f.DirectoryName
                    Dim nme1 As String = f.Name

                    ' CInt of the length is False only for zero, so empty files are skipped before
                    ' they are opened.
                    If CInt(f.Length) Then
                        ' Each checked picker is a filter: the file's creation or last write
                        ' DateStamp must equal the picker's DateStamp exactly, or the file is
                        ' skipped. Unchecked pickers filter nothing.
                        If dtPick1.Checked = True Then
                            If crt <> DateStamp(dtPick1.Value) Then
                                Continue For
                            End If
                        End If
                        If dtpick2.Checked = True Then
                            If lstupd <> DateStamp(dtpick2.Value) Then
                                Continue For
                            End If
                        End If

                        ' ReadXml infers or reads a schema, so the Data table and its column names
                        ' come from the file itself.
                        Dim ds As DataSet = New DataSet
                        Dim rm As XmlReadMode
                        ' The reader neither processes a DTD nor fetches external resources while
                        ' the file is read.
                        ' A file that can't be read as XML is skipped, as the next line skips
                        ' one in another namespace.
                        Try
                            Using reader As XmlReader = XmlReader.Create(file, New XmlReaderSettings With {.DtdProcessing = DtdProcessing.Ignore, .XmlResolver = Nothing})
                                rm = ds.ReadXml(reader)
                            End Using
                        Catch ex As XmlException
                            Continue For
                        End Try
                        ' Files in any other namespace, or with no Data table, are skipped without
                        ' a message. Only Sheet1 files carry the extra columns.
                        If (ds.Namespace = "www.vendor.example/TS/Sheet1" Or ds.Namespace = "www.vendor.example/TS" Or ds.Namespace = "www.vendor.example/TS/Dict") AndAlso ds.Tables.Contains("Data") Then

                            ' Every column named below must exist. A missing column raises
                            ' ArgumentException, which the Catch swallows without a message, and
                            ' the search then stops for all remaining files.
                            For Each dr As DataRow In ds.Tables("Data").Rows
                                ' Columns are looked up by name on each row; the ten read here are
                                ' common to all three accepted namespaces.
                                Dim value1 As Object = dr("w")
                                Dim value2 As Object = dr("w:rsidR")
                                Dim value3 As Object = dr("w:rsidRPr")
                                Dim value4 As Object = dr("w:rsidRDefault")
                                Dim value5 As Object = dr("w:rsidP")
                                Dim value6 As Object = dr("w:rsidRoot")
                                Dim value7 As Object = dr("xmlns")
                                Dim value8 As Object = dr("xmlns:as")
                                Dim value9 As Object = dr("xmlns:sql")
                                Dim value10 As Object = dr("diffgr:id")
                                Dim ele As Object
                                ' Sheet1 rows yield twenty values and all other accepted rows ten;
                                ' ele holds them in that order for the term test below.
                                If ds.Namespace = "www.vendor.example/TS/Sheet1" Then
                                    Dim value11 As Object = dr("msdata:rowOrder")
                                    Dim value12 As Object = dr("xmlns")
                                    Dim value13 As Object = dr("xmlns:w")
                                    Dim value14 As Object = dr("xmlns:o")
                                    Dim value15 As Object = dr("xmlns:x")
                                    Dim value16 As Object = dr("xmlns:ss")
                                    Dim value17 As Object = dr("ss:Value")
                                    Dim value18 As Object = dr("ss:Format")
                                    Dim value19 As Object = dr("Row_x0020_ID")
                                    Dim value20 As Object = dr("Text")
                                    ele = New Object() {value1, value2, value3, value4,
                                                   value5, value6, value7, value8,
                                                   value9, value10, value11, value12,
                                                   value13, value14, value15, value16,
                                                   value17, value18, value19, value20}
                                Else
                                    ele = New Object() {value1, value2, value3, value4,
                                                   value5, value6, value7, value8,
                                                   value9, value10}
                                End If

                                ' Each value is tested against every filled term, and a flag once
                                ' set stays set for the rest of the row, so one matching value is
                                ' enough for that term.
                                For Each string1 As String In ele
                                    If ftContains.Checked Then
                                        'include
                                        If TextBox1.Text <> "" Then
                                            ' IndexOf with OrdinalIgnoreCase finds a term anywhere
                                            ' in the value whatever its case; for term "abc" and
                                            ' value "xABCy" it returns 1, so num1 becomes True. A
                                            ' value without the term returns -1.
                                            If string1.IndexOf(TextBox1.Text, 0, StringComparison.OrdinalIgnoreCase) > -1 Then
                                                num1 = True
                                            End If
                                        End If
                                        If Me.TextBox2.Text <> "" Then
                                            If string1.IndexOf(Me.TextBox2.Text, 0, StringComparison.OrdinalIgnoreCase) > -1 Then
                                                num2 = True
                                            End If
                                        End If
                                        If Me.TextBox3.Text <> "" Then
                                            If string1.IndexOf(Me.TextBox3.Text, 0, StringComparison.OrdinalIgnoreCase) > -1 Then
                                                num3 = True
                                            End If
                                        End If
                                        If Me.TextBox4.Text <> "" Then
                                            If string1.IndexOf(Me.TextBox4.Text, 0, StringComparison.OrdinalIgnoreCase) > -1 Then
                                                num4 = True
                                            End If
                                        End If
                                    Else
                                        ' In VB a string compared to Nothing is compared to "", so
                                        ' an empty box is skipped here just as in contains mode; a
                                        ' filled box needs the whole value to equal the term.
                                        If TextBox1.Text <> Nothing Then
                                            If string1 = TextBox1.Text Then
                                                num1 = True
                                            End If
                                        End If
                                        If Me.TextBox2.Text <> Nothing Then
                                            If string1 = TextBox2.Text Then
                                                num2 = True
                                            End If
                                        End If
                                        If Me.TextBox3.Text <> Nothing Then
                                            If string1 = TextBox3.Text Then
                                                num3 = True
                                            End If
                                        End If
                                        If Me.TextBox4.Text <> Nothing Then
                                            If string1 = TextBox4.Text Then
                                                num4 = True
                                            End If
                                        End If
                                    End If
                                Next

                                ' A row with at least one matching term becomes one list item,
                                ' with a Match or Mis cell for each of the four terms in box
                                ' order.
                                If num1 = True Or num2 = True Or num3 = True Or num4 = True Then
                                    Dim itm As New ListViewItem(nme1)
                                    ' The leading backslash is stripped again by
                                    ' ListView1_SelectedIndexChanged when it rebuilds the full
                                    ' path from the tooltip and the item text.
                                    itm.ToolTipText = "\" & fl1
                                    Total += 1
                                    If num1 = True Then
                                        itm.SubItems.Add("Match")
                                    Else
                                        itm.SubItems.Add("Mis")
                                    End If
                                    If num2 = True Then
                                        itm.SubItems.Add("Match")
                                    Else
                                        itm.SubItems.Add("Mis")
                                    End If
                                    If num3 = True Then
                                        itm.SubItems.Add("Match")
                                    Else
                                        itm.SubItems.Add("Mis")
                                    End If
                                    If num4 = True Then
                                        itm.SubItems.Add("Match")
                                    Else
                                        itm.SubItems.Add("Mis")
                                    End If
                                    Me.Invoke(New MethodInvoker(Sub() ListView1.Items.Add(itm)))
                                End If

                                ' Flags are cleared after each row, so each matching row adds its
                                ' own item and Total counts rows: a file with three matching rows
                                ' shows three times and adds 3.
                                num1 = False
                                num2 = False
                                num3 = False
                                num4 = False
                                ' The count label is refreshed after every row, matched or not, so
                                ' it tracks the search as it goes.
                                Me.Invoke(New MethodInvoker(Sub() count.Text = "Total file: " & Total))
                            Next
                        End If
                    End If

                Next

            Else

                ' Top-folder mode reads only the chosen folder's own files; its items get no
                ' tooltip, so the pick handler rebuilds their path from fbd1.SelectedPath.
                For Each deleteTempFiles In New IO.DirectoryInfo(fbd1.SelectedPath).GetFiles("*.*", SearchOption.TopDirectoryOnly)
                    num1 = False
                    num2 = False
                    num3 = False
                    num4 = False

                    Dim crt As String = DateStamp(deleteTempFiles.CreationTime)
                    Dim lstupd As String = DateStamp(deleteTempFiles.LastWriteTime)

                    If deleteTempFiles.Length Then
                        If dtPick1.Checked = True Then
                            If crt <> DateStamp(dtPick1.Value) Then
                                Continue For
                            End If
                        End If
                        If dtpick2.Checked = True Then
                            If lstupd <> DateStamp(dtpick2.Value) Then
                                Continue For
                            End If
                        End If
                        Dim ds As DataSet = New DataSet
                        Dim rm As XmlReadMode
                        Try
                            ' The path is rebuilt from the chosen folder and the file name, with a
                            ' backslash between them.
                            Using reader As XmlReader = XmlReader.Create(fbd1.SelectedPath & "\" & deleteTempFiles.Name, New XmlReaderSettings With {.DtdProcessing = DtdProcessing.Ignore, .XmlResolver = Nothing})
                                rm = ds.ReadXml(reader)
                            End Using
                        Catch ex As XmlException
                            Continue For
                        End Try
                        If (ds.Namespace = "www.vendor.example/TS/Sheet1" Or ds.Namespace = "www.vendor.example/TS" Or ds.Namespace = "www.vendor.example/TS/Dict") AndAlso ds.Tables.Contains("Data") Then

                            For Each dr As DataRow In ds.Tables("Data").Rows
                                Dim value1 As Object = dr("w")
                                Dim value2 As Object = dr("w:rsidR")
                                Dim value3 As Object = dr("w:rsidRPr")
                                Dim value4 As Object = dr("w:rsidRDefault")
                                Dim value5 As Object = dr("w:rsidP")
                                Dim value6 As Object = dr("w:rsidRoot")
                                Dim value7 As Object = dr("xmlns")
                                Dim value8 As Object = dr("xmlns:as")
                                Dim value9 As Object = dr("xmlns:sql")
                                Dim value10 As Object = dr("diffgr:id")
                                Dim ele As Object
                                If ds.Namespace = "www.vendor.example/TS/Sheet1" Then
                                    Dim value11 As Object = dr("msdata:rowOrder")
                                    Dim value12 As Object = dr("xmlns")
                                    Dim value13 As Object = dr("xmlns:w")
                                    Dim value14 As Object = dr("xmlns:o")
                                    Dim value15 As Object = dr("xmlns:x")
                                    Dim value16 As Object = dr("xmlns:ss")
                                    Dim value17 As Object = dr("ss:Value")
                                    Dim value18 As Object = dr("ss:Format")
                                    Dim value19 As Object = dr("Row_x0020_ID")
                                    Dim value20 As Object = dr("Text")
                                    ele = New Object() {value1, value2, value3, value4,
                                                   value5, value6, value7, value8,
                                                   value9, value10, value11, value12,
                                                   value13, value14, value15, value16,
                                                   value17, value18, value19, value20}
                                Else
                                    ele = New Object() {value1, value2, value3, value4,
                                                   value5, value6, value7, value8,
                                                   value9, value10}
                                End If

                                For Each string1 As String In ele
                                    If ftContains.Checked Then
                                        'include
                                        If TextBox1.Text <> "" Then
                                            If string1.IndexOf(TextBox1.Text, 0, StringComparison.OrdinalIgnoreCase) > -1 Then
                                                num1 = True
                                            End If
                                        End If
                                        If Me.TextBox2.Text <> "" Then
                                            If string1.IndexOf(Me.TextBox2.Text, 0, StringComparison.OrdinalIgnoreCase) > -1 Then
                                                num2 = True
                                            End If
                                        End If
                                        If Me.TextBox3.Text <> "" Then
                                            If string1.IndexOf(Me.TextBox3.Text, 0, StringComparison.OrdinalIgnoreCase) > -1 Then
                                                num3 = True
                                            End If
                                        End If
                                        If Me.TextBox4.Text <> "" Then
                                            If string1.IndexOf(Me.TextBox4.Text, 0, StringComparison.OrdinalIgnoreCase) > -1 Then
                                                num4 = True
                                            End If
                                        End If
                                    Else
                                        If TextBox1.Text <> Nothing Then
                                            If string1 = TextBox1.Text Then
                                                num1 = True
                                            End If
                                        End If
                                        If Me.TextBox2.Text <> Nothing Then
                                            If string1 = TextBox2.Text Then
                                                num2 = True
                                            End If
                                        End If
                                        If Me.TextBox3.Text <> Nothing Then
                                            If string1 = TextBox3.Text Then
                                                num3 = True
                                            End If
                                        End If
                                        If Me.TextBox4.Text <> Nothing Then
                                            If string1 = TextBox4.Text Then
                                                num4 = True
                                            End If
                                        End If
                                    End If
                                Next

                                If num1 = True Or num2 = True Or num3 = True Or num4 = True Then
                                    ' Same Match and Mis layout as in subfolder mode, but without
                                    ' the tooltip.
                                    Dim itm As New ListViewItem(deleteTempFiles.Name)
                                    Total += 1
                                    If num1 = True Then
                                        itm.SubItems.Add("Match")
                                    Else
                                        itm.SubItems.Add("Mis")
                                    End If
                                    If num2 = True Then
                                        itm.SubItems.Add("Match")
                                    Else
                                        itm.SubItems.Add("Mis")
                                    End If
                                    If num3 = True Then
                                        itm.SubItems.Add("Match")
                                    Else
                                        itm.SubItems.Add("Mis")
                                    End If
                                    If num4 = True Then
                                        itm.SubItems.Add("Match")
                                    Else
                                        itm.SubItems.Add("Mis")
                                    End If
                                    Me.Invoke(New MethodInvoker(Sub() ListView1.Items.Add(itm)))

                                End If

                                num1 = False
                                num2 = False
                                num3 = False
                                num4 = False

                                Me.Invoke(New MethodInvoker(Sub() count.Text = "Total file: " & Total))
                            Next

                        End If
                    End If
                Next

            End If
        Catch ex As Exception
            ' Select Case True runs the first case that is True. Argument and path exceptions, and
            ' Button1 stopping the search, end it with no message.
            Select Case True
                ' An empty case ends the search quietly. A ThreadAbortException caught here is
                ' raised again when the Catch ends, so the thread stops without reaching the
                ' closing Invoke.
                Case _
                    TypeOf ex Is ThreadAbortException,
                    TypeOf ex Is ArgumentException,
                    TypeOf ex Is ArgumentNullException,
                    TypeOf ex Is ArgumentOutOfRangeException,
                    TypeOf ex Is PathTooLongException
                ' A serialization error whose message equals Rml("UEFNF") falls through to the
                ' closing Invoke with no message; any other is logged and shown.
                Case TypeOf ex Is System.Runtime.Serialization.SerializationException
                    If Not String.Equals(ex.Message, Rml("UEFNF")) Then
                        Utilities.LogError("Heat_Seeker.vb", ex)
                        Dim out = MsgBox(Rml("DOFMSG1") & ex.Message, MsgBoxStyle.Critical)
                        ' Exit Sub leaves before the closing Invoke below, so the list
                        ' placeholder, labels and Button1 text are not reset on this path.
                        Exit Sub
                    End If
                ' Any other exception resets the progress bar, logs and shows the message, then
                ' falls through to the closing Invoke.
                Case Else
                    Me.Invoke(New MethodInvoker(Sub()
                                                    pb1.Style = ProgressBarStyle.Continuous
                                                    pb1.Value = 0
                                                    pb1.Minimum = 0
                                                End Sub))
                    Utilities.LogError("Heat_Seeker.vb", ex)
                    Dim out = MsgBox(Rml("DOFMSG1") & ex.Message, MsgBoxStyle.Critical)
            End Select
        End Try

        ' Runs after a finished or failed search: adds the placeholder when nothing matched, stops
        ' the marquee and empties Button1's text so the next click starts a new search.
        Me.Invoke(New MethodInvoker(Sub()
                                        If ListView1.Items.Count = 0 Then
                                            ' The placeholder text is what
                                            ' ListView1_SelectedIndexChanged checks to avoid
                                            ' opening it as a file.
                                            Dim itm As ListViewItem = ListView1.Items.Add(Rml("NMCS"))
                                        End If

                                        pb1.Style = ProgressBarStyle.Continuous
                                        pb1.Value = 0
                                        pb1.Minimum = 0
                                        lblSearch.Text = Rml("SFCML")
                                        Button1.Text = ""
                                    End Sub))
    End Sub

    Private Sub TS_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        If My.Settings.DisableEnterKey Then
            ' With DisableEnterKey set, a key whose character equals ChrW(844) is replaced by
            ' character 0 before the form goes on with it.
            If e.KeyChar = ChrW(844) Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    Private Sub TS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The search thread reads the terms, dates and options straight from their controls, which
        ' this setting allows. Its changes to the list, labels and progress bar go through Invoke.
        CheckForIllegalCrossThreadCalls = False
        pb1.Minimum = 0
        pb1.Value = 0
        ' Pressing Escape presses Button3, which closes the window and so runs TS_FormClosing.
        Me.CancelButton = Button3
    End Sub

    ''' <summary>
    ''' Do_Search changes the controls through Invoke, which needs this window, so a search still
    ''' running when the window closes is stopped here as Button1 stops it.
    ''' </summary>
    Private Sub TS_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Button1.Text = Rml("HSD") Then
            Button1_Click(Button1, EventArgs.Empty)
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' When the current file lies in its folder's Rml("fBox") subfolder, the dialog opens
        ' there; otherwise it opens at the main folder passed through StripVSS.
        If Common.Globals.CurrentFile.StartsWith(New FileInfo(Common.Globals.CurrentFile).DirectoryName & Rml("fBox")) Then
            fbd1.SelectedPath = New FileInfo(Common.Globals.CurrentFile).DirectoryName & Rml("fBox")
        Else
            fbd1.SelectedPath = StripVSS(Common.Globals.MainFolder.FullName)
        End If

        ' The dialog writes the chosen folder to fbd1.SelectedPath; nothing else happens here on
        ' either result, since Button1_Click and Do_Search read the path later.
        Dim dr As DialogResult = fbd1.ShowDialog(Me)

        If dr = DialogResult.OK Then
            Exit Sub
        End If
    End Sub

    Private Sub ListView1_ColumnClick(sender As Object, e As ColumnClickEventArgs) Handles ListView1.ColumnClick
        ' Chooses the sort order for the clicked column, moves the two-character mark from the old
        ' header to the new one, then sorts with a ListViewColumnSorter.
        Dim clickedCol As ColumnHeader = Me.ListView1.Columns(e.Column)

        Dim order As SortOrder

        ' The first click on any column sorts Ascending; a later click on the column already
        ' sorted gives Descending, and a click on another column gives Ascending.
        If lvwColumnSorter Is Nothing Then
            order = SortOrder.Ascending
        Else
            If clickedCol.Equals(lvwColumnSorter) Then
                If lvwColumnSorter.Text.EndsWith("") Then
                    order = SortOrder.Descending
                Else
                    order = SortOrder.Ascending
                End If
            Else
                order = SortOrder.Ascending
            End If

            ' The old header loses the two characters it gained when it was picked, so header
            ' texts don't grow with repeated clicks.
            lvwColumnSorter.Text = lvwColumnSorter.Text.Substring(2)
        End If

        lvwColumnSorter = clickedCol

        If order = SortOrder.Ascending Then
            lvwColumnSorter.Text = "  " & lvwColumnSorter.Text
        Else
            lvwColumnSorter.Text = "  " & lvwColumnSorter.Text
        End If

        ' The sorter gets the column index and order; Sort then reorders the items with it.
        ListView1.ListViewItemSorter = New ListViewColumnSorter(e.Column,
        order)

        Me.ListView1.Sort()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        If Me.ListView1.SelectedItems.Count > 0 Then
            ' Picking the no-match placeholder does nothing; any other item opens the file and
            ' closes the window.
            If ListView1.SelectedItems(0).Text <> Rml("NMCS") Then
                If subfolder.Checked Then
                    Common.Globals.Busy = False

                    ' The tooltip holds "\" and the folder, so Substring(1) leaves the folder,
                    ' which is joined to the file name in the item text.
                    Dim FName As String = ListView1.SelectedItems(0).ToolTipText.Substring(1) & "\" & ListView1.SelectedItems(0).Text
                    Common.Globals.CurrentFile = FName
                    Common.Globals.OpenFile?.Invoke()
                    Me.Close()
                Else
                    Common.Globals.Busy = False

                    ' Top-folder results have no tooltip, so the path comes from the chosen folder
                    ' and the item text.
                    Common.Globals.CurrentFile = fbd1.SelectedPath & "\" & ListView1.SelectedItems(0).Text
                    Common.Globals.OpenFile?.Invoke()
                    Me.Close()
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the four terms, the results and both labels; the chosen folder, date filters and
    ''' options stay as they were.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim textbox As TextBox() = {
            TextBox1, TextBox2, TextBox3, TextBox4}
        For Each control As TextBox In textbox
            control.Clear()
        Next
        ListView1.Items.Clear()
        count.Text = ""
        lblSearch.Text = ""
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp(Rml("dmjrd"), Me, Rml("MC"))
        ' An empty rectangle lifts any confinement of the mouse pointer to an area of the screen.
        Cursor.Clip = New Rectangle(0, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Walks the tree with an explicit stack instead of recursion, adding each folder's files
    ''' before its subfolders are taken. For a root holding A and B, the root's files come first,
    ''' then B's, then A's, since the last folder pushed is popped first.
    ''' </summary>
    Private Function FindAllFiles(FolderName As String) As List(Of String)
        Dim list1 As New List(Of String)
        Dim stack As New Stack(Of String)
        stack.Push(FolderName)

        While (stack.Count > 0)

            ' A failure in one folder is caught inside the loop, so the rest of the stack is still
            ' searched and the files already collected are kept.
            Dim dir As String = stack.Pop
            Try
                list1.AddRange(Directory.GetFiles(dir, "*.*"))
                Dim cur As String
                For Each cur In Directory.GetDirectories(dir)
                    stack.Push(cur)
                Next
            Catch ex As Exception
                ' Argument and path-length errors skip that folder quietly; any other error resets
                ' the progress bar, is logged and shown, and the walk then goes on.
                Select Case True
                    Case _
                        TypeOf ex Is ArgumentException,
                        TypeOf ex Is ArgumentNullException,
                        TypeOf ex Is ArgumentOutOfRangeException,
                        TypeOf ex Is PathTooLongException,
                        TypeOf ex Is Reflection.AmbiguousMatchException
                    Case Else
                        Me.Invoke(New MethodInvoker(Sub()
                                                        pb1.Style = ProgressBarStyle.Continuous
                                                        pb1.Value = 0
                                                        pb1.Minimum = 0
                                                    End Sub))
                        Utilities.LogError("Heat_Seeker.vb", ex)
                        Dim out As Object = MsgBox(Rml("DOFMSG1") & ex.Message, MsgBoxStyle.Critical)
                End Select
            End Try
        End While
        Return list1

    End Function

    ''' <summary>
    ''' Unchecking the creation date picker disables the last write picker, and checking it enables
    ''' that picker again.
    ''' </summary>
    Private Sub dtPick1_ValueChanged(sender As Object, e As EventArgs) Handles dtPick1.ValueChanged
        If dtPick1.Checked Then
            dtpick2.Enabled = True
            Exit Sub
        End If
        dtpick2.Enabled = False
    End Sub

    ''' <summary>
    ''' The reverse link: the last write picker's checkbox enables or disables the creation date
    ''' picker.
    ''' </summary>
    Private Sub dtpick2_ValueChanged(sender As Object, e As EventArgs) Handles dtpick2.ValueChanged
        If dtpick2.Checked Then
            dtPick1.Enabled = True
            Exit Sub
        End If
        dtPick1.Enabled = False
    End Sub
End Class
