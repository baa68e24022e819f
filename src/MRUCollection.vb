' Keeps a most-recently-used list of paths, shows it as numbered entries under a menu item, and
' saves it to and reloads it from an XML file. Add, Load and CleanUp change the list, and each
' then calls RebuildMenu so the drop-down always mirrors it. Clicking an entry, or picking one in
' the dialog from ShowList, raises ItemSelected with the full path. Load and Persist report
' problems through ErrorOccurred instead of throwing. Persist must be called by the owner, since
' no other member writes the file.
Imports System.IO
Imports System.Xml

Public NotInheritable Class MRUCollection

#Region "Properties"
    Public CustomData As Object

    'mru list
    Private _mrulist As List(Of RecentItem) = New List(Of RecentItem)()

#Region "Menu Item"
    Private WithEvents _menuItem As ToolStripMenuItem
    ''' <summary>
    ''' The menu item whose DropDownItems RebuildMenu clears and refills.
    ''' </summary>
    Private _mrmi As ToolStripMenuItem
#End Region

#Region "MaxPathWidth"
    ' width of menu items, shared by all lists
    Private Shared _maxPathWidth As Integer

    ''' <summary>
    ''' Zero means "not set": the first read loads the resource default, and setting 0 makes the
    ''' next read load it again. Being Shared, a change affects Display in every list.
    ''' </summary>
    Public Shared Property MaxPathWidth() As Integer
        Get
            If _maxPathWidth = 0 Then
                _maxPathWidth = My.Resources.s.EQ_MaxPathWidth
            End If
            Return _maxPathWidth
        End Get
        Set(ByVal value As Integer)
            _maxPathWidth = value
        End Set
    End Property
#End Region

#Region "File Properties"
    'path (full) of the xml file
    Private _filePath As String
    Private _maxMenuItems As Integer

    ''' <summary>
    ''' The value is not stored back. Each read with no path set rebuilds the default from the
    ''' user's local app data folder, so the file follows that folder.
    ''' </summary>
    Public Property FilePath() As String
        Get
            Dim result As String = _filePath
            If result Is Nothing Or result = "" Then
                result = Path.Combine(Application.LocalUserAppDataPath, My.Resources.s.File_OutilsFile)
            End If
            Return result
        End Get
        Set(ByVal value As String)
            _filePath = value
        End Set
    End Property
#End Region

#Region "List Properties"
    'maximum number of items shown in the menu
    Public Property MaxMenuItems() As Integer
        Get
            ' As with MaxPathWidth, 0 cannot be kept: a read replaces it with the resource
            ' default.
            If _maxMenuItems = 0 Then
                _maxMenuItems = My.Resources.s.EQ_CleanAt
            End If
            Return _maxMenuItems
        End Get
        Set(ByVal value As Integer)
            _maxMenuItems = value
            ' The menu is rebuilt at once so the new cap shows without another Add or Load.
            RebuildMenu()
        End Set
    End Property
#End Region

#Region "Display"
    Private _showclearmru As Boolean = My.Resources.s.EQ_ShowClearMRU
    Private _clearmrutext As String = My.Resources.s.EQ_ClearMRUText

    ''' <summary>
    ''' The setter stores the flag and the text together. Assigning without the argument replaces
    ''' the resource text with the default literal. Neither change is redrawn until the next
    ''' RebuildMenu.
    ''' </summary>
    Public Property ShowClearItem(Optional ByVal strClearmrutext As String = "Clear Recent Items") As Boolean
        Get
            Return _showclearmru
        End Get
        Set(ByVal value As Boolean)
            _showclearmru = value
            _clearmrutext = strClearmrutext
        End Set
    End Property

    Public Property FilterMissing() As Boolean = My.Resources.s.EQ_FilterMissing
    Public Property UseRelativePaths() As Boolean = My.Resources.s.EQ_UseRelativePaths
#End Region

#End Region

#Region "MenuItem"
    Private _parentForm As Form
    Private WithEvents _frm As New Form
    Private WithEvents _listbox As New ListBox
    Private _toolTip As New ToolTip
    Private WithEvents _btnClear As New Button
    Private WithEvents _btnOpen As New Button
#End Region

    Public Sub New(ByVal menuItem As ToolStripMenuItem, ByVal owner As Form)
        MyBase.New()
        _parentForm = owner
        _mrulist.Clear()
        _mrmi = menuItem
        ' MatchOnly lets ToolStrip merging match this item against a target item instead of
        ' inserting it as a new one.
        _mrmi.MergeAction = MergeAction.MatchOnly
        ' The list is still empty here, so this hides the menu item until something is added or
        ' loaded.
        RebuildMenu()
    End Sub

#Region "Add"
    Public Sub Add(ByVal tag As String)
        ' Moves an existing path to the front rather than duplicating it. For example, with [A, B,
        ' C], Add(B) gives [B, A, C], and Add(D) gives [D, A, B, C] because nothing caps the list.
        Dim pos As Integer = FindIndex(tag)
        If pos >= 0 Then
            _mrulist.RemoveAt(pos)
        End If
        Dim recent As RecentItem
        recent = Nothing
        recent.FullPath = tag
        _mrulist.Insert(0, recent)
        RebuildMenu()
    End Sub
#End Region

#Region "Load"
    Public Sub Load()
        ' A missing file is created empty and nothing is loaded. The next Load then parses an
        ' empty file, and the XmlException is reported as XmlParser.
        If Not File.Exists(Me.FilePath) Then
            File.Create(Me.FilePath).Close()
            Return
        End If
        Dim doc As XmlDocument = New XmlDocument()
        ' With no resolver, no external DTDs or entities are fetched while loading.
        doc.XmlResolver = Nothing
        Try
            doc.Load(Me.FilePath)
            ' Children of the first node matched by the XPath are read in document order, so the
            ' saved newest-first order is restored. If nothing matches, Item(0) is Nothing, and
            ' the failure is reported as LoadFailed by the last Catch.
            For Each node As XmlNode In doc.SelectNodes(My.Resources.s.XMLXPath2).Item(0).ChildNodes
                Dim itemPath As String = node.Attributes(My.Resources.s.XMLAttributeName).Value
                If _UseRelativePaths Then
                    ' Converted back to absolute before filtering, so FilterPath checks the real
                    ' location.
                    itemPath = ConvertPath(itemPath, False)
                End If
                If FilterPath(itemPath) Then
                    Dim recent As RecentItem
                    recent = Nothing
                    recent.FullPath = itemPath
                    ' Entries are appended to whatever the list already holds, without the
                    ' de-duplication Add does.
                    _mrulist.Add(recent)
                End If
            Next
            RebuildMenu()
        Catch ex As XmlException
            Dim err As MRUError
            err = Nothing
            err.Kind = MRUError.ErrorKind.XmlParser
            err.Message = ex.Message
            err.Details = My.Resources.s.EQ_XmlParserLogText
            RaiseEvent ErrorOccurred(err)
        Catch ex As FileNotFoundException
            Dim err As MRUError
            err = Nothing
            err.Kind = MRUError.ErrorKind.FileNotFound
            err.Message = My.Resources.s.XmlReportText & Me.FilePath
            err.Details = My.Resources.s.XmlReportLogText
            RaiseEvent ErrorOccurred(err)
        Catch ex As Exception
            Dim err As MRUError
            err = Nothing
            err.Kind = MRUError.ErrorKind.LoadFailed
            err.Message = My.Resources.s.XmlReportText & Me.FilePath
            err.Details = My.Resources.s.XmlReportDefaultLogText & ex.Message
            RaiseEvent ErrorOccurred(err)
        End Try
    End Sub
#End Region

#Region "CleanUp"
    Public Sub CleanUp()
        ' The list is emptied only after the user confirms; the file is not touched until Persist.
        If MsgBox(My.Resources.s.EQ_CleanupMessageBoxText, MsgBoxStyle.YesNo, My.Resources.s.EQ_CleanupMessageBoxCaption) = MsgBoxResult.Yes Then
            _mrulist.Clear()
            RebuildMenu()
        End If
    End Sub
#End Region

#Region "Persist"
    Public Sub Persist()
        Dim doc As XmlDocument
        Dim historyNode As XmlElement
        Dim recent As RecentItem
        ' The folder is checked first so a missing directory is reported as FolderMissing rather
        ' than as a save failure.
        If Directory.Exists(Path.GetDirectoryName(Me.FilePath)) Then
            doc = New XmlDocument()
            Dim declNode As XmlNode = doc.AppendChild(doc.CreateXmlDeclaration(My.Resources.s.XMLXPath, Nothing, Nothing))
            ' The root element takes the same resource name that Load uses as its XPath, which is
            ' what lets Load find the entries again.
            historyNode = doc.CreateElement(My.Resources.s.XMLXPath2)
            For Each recent In _mrulist
                Dim itemNode As XmlElement = doc.CreateElement(My.Resources.s.XMLElementName)
                Dim attrFile As XmlAttribute = doc.CreateAttribute(My.Resources.s.XMLAttributeName)
                Dim savedPath As String = recent.FullPath
                If _UseRelativePaths Then
                    ' Relative form is written only when UseRelativePaths is set; Load must see
                    ' the same setting to convert it back.
                    savedPath = ConvertPath(savedPath, True)
                End If
                attrFile.Value = savedPath
                Dim appendedAttr As XmlAttribute = itemNode.Attributes.Append(attrFile)
                Dim appendedItem As XmlNode = historyNode.AppendChild(itemNode)
            Next
            Dim appendedHistory As XmlNode = doc.AppendChild(historyNode)
            Try
                ' Only XmlException becomes an ErrorOccurred event; other I/O errors from Save
                ' reach the caller.
                doc.Save(Me.FilePath)
            Catch ex As XmlException
                Dim err As MRUError
                err = Nothing
                err.Kind = MRUError.ErrorKind.SaveFailed
                err.Message = ex.Message & My.Resources.s.XmlPersistText & CStr(ex.LineNumber)
                err.Details = My.Resources.s.XmlPersistLogText
                RaiseEvent ErrorOccurred(err)
            End Try
        Else
            Dim err As MRUError
            err = Nothing
            err.Kind = MRUError.ErrorKind.FolderMissing
            err.Message = My.Resources.s.EQ_DirectoryMissingText & Path.GetDirectoryName(Me.FilePath)
            err.Details = My.Resources.s.EQ_DirectoryMissingLogText
            RaiseEvent ErrorOccurred(err)
        End If
    End Sub
#End Region

#Region "Show List"
    Public Sub ShowList()
        ' Assigning a new Form and ListBox to the WithEvents fields reattaches their Handles
        ' methods to the new instances. The two buttons are not recreated, so the same instances
        ' are added to each new form.
        _frm = New Form()
        _listbox = New ListBox()

        _frm.Height = My.Resources.s.EQ_FormHeight
        _frm.FormBorderStyle = FormBorderStyle.SizableToolWindow
        _frm.Text = _parentForm.Text & My.Resources.s.EQ_FormTitleSuffix
        _frm.StartPosition = FormStartPosition.CenterParent
        _frm.Font = _parentForm.Font

        _listbox.Visible = My.Resources.s.EQ_ListBoxVisible
        _listbox.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        _listbox.Height = _frm.Size.Height - My.Resources.s.EQ_ListBoxHeightMargin
        _listbox.Width = _frm.Width
        _listbox.BorderStyle = BorderStyle.None
        _listbox.Font = _parentForm.Font
        _listbox.ForeColor = SystemColors.WindowText
        _listbox.Padding = New Padding(My.Resources.s.EQ_ListBoxPaddingThickness)
        _frm.Controls.Add(_listbox)

        _toolTip.ToolTipTitle = "List of recent items"
        _toolTip.ShowAlways = My.Resources.s.EQ_IsShow
        _toolTip.IsBalloon = My.Resources.s.EQ_IsBalloon

        _btnOpen.Text = My.Resources.s.EQ_btnOpenText
        _btnOpen.Top = _listbox.Bottom + My.Resources.s.EQ_btnOpenTopPadding
        _btnOpen.Left = My.Resources.s.EQ_btnOpenLeft
        _btnOpen.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        _frm.Controls.Add(_btnOpen)

        _btnClear.Text = My.Resources.s.EQ_btnClearText
        _btnClear.Top = _listbox.Bottom + My.Resources.s.EQ_btnClearTopPadding
        _btnClear.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        _frm.Controls.Add(_btnClear)

        Dim dt As DataTable = New DataTable()
        Dim dCol As DataColumn = dt.Columns.Add(My.Resources.s.EQ_dColPath2)
        Dim dColKey As DataColumn = dt.Columns.Add(My.Resources.s.EQ_dColKeyPath)
        Dim maxWidth As Integer = 0
        Dim item As RecentItem
        Dim drRow As DataRow
        For Each item In _mrulist
            ' The label repeats the 1-based position used in the menu.
            Dim strDisplay As String = (_mrulist.IndexOf(item) + 1).ToString() & My.Resources.s.EQ_ListSeparator & item.Display
            ' Each label is measured in the list box font so the form can be widened to fit the
            ' longest one.
            Dim display As SizeF = _frm.CreateGraphics().MeasureString(strDisplay, _listbox.Font)
            Dim tlv As Integer = CInt(display.Width)
            If tlv > maxWidth Then
                maxWidth = tlv
            End If
            drRow = dt.NewRow()
            drRow(My.Resources.s.EQ_dColPath2) = strDisplay
            ' The hidden second column keeps the full path, and ValueMember below makes
            ' SelectedValue return it instead of the shortened label.
            drRow(My.Resources.s.EQ_dColKeyPath) = item.FullPath
            dt.Rows.Add(drRow)
        Next

        _listbox.DataSource = dt
        _listbox.DisplayMember = My.Resources.s.EQ_dColPath2
        _listbox.ValueMember = My.Resources.s.EQ_dColKeyPath

        _frm.Width = maxWidth + _frm.Padding.Left + _frm.Padding.Right + My.Resources.s.EQ_FormWidthAdd
        ' Placed only after the form width is known, so the button sits against the right edge.
        _btnClear.Left = _frm.Width - _btnClear.Width - My.Resources.s.EQ_btnClearLeftPadding

        ' The form can grow but not shrink below its first size.
        _frm.MinimumSize = New Size(_frm.Width, _frm.Height)
        Dim dlgResult As DialogResult = _frm.ShowDialog(_parentForm)
    End Sub
#End Region

#Region "Relative Paths"
    ''' <summary>
    ''' Converts between an absolute path and one stored relative to the local user data folder.
    ''' Paths are split only on backslashes. When the first parts (the drives) differ, the path
    ''' is kept as it is, and a full path is read back unchanged.
    ''' </summary>
    Private Function ConvertPath(ByVal strPath As String, Optional ByVal toRelative As Boolean = True) As String
        Dim res As String = ""
        Dim commonPathRoot As String = Application.LocalUserAppDataPath
        If toRelative Then
            Dim curPathParts As String() = strPath.Split("\"c)
            Dim rootParts As String() = commonPathRoot.Split("\"c)
            If curPathParts(0) <> rootParts(0) Then
                Return strPath
            End If
            Dim curPart As Integer
            ' The root's last part is never counted as matched, so a path inside the root keeps
            ' that part after no markers and is read back below it.
            For curPart = 1 To Math.Min(curPathParts.Length, rootParts.Length - 1) - 1
                If curPathParts(curPart) <> rootParts(curPart) Then
                    Exit For
                End If
            Next
            ' One marker for each root part after the shared ones, excluding the part at curPart
            ' itself.
            For i As Integer = 1 To rootParts.Length - (curPart + 1)
                res = res & My.Resources.s.EQ_resResString
            Next
            res = res & String.Join(My.Resources.s.EQ_PathSeparator, curPathParts, curPart, curPathParts.Length - curPart)
        Else
            ' The reverse direction adds one more marker before combining with the root; a full
            ' path replaces both. GetFullPath then resolves the result to an absolute path.
            res = Path.GetFullPath(Path.Combine(commonPathRoot, My.Resources.s.EQ_resResString, strPath))
        End If
        Return res
    End Function
#End Region

#Region "Filters"
    Private Function FilterPath(ByVal strPath As String) As Boolean
        ' With filtering off, every stored path is accepted; the check runs only during Load, not
        ' in Add.
        If Not _FilterMissing Then
            Return True
        End If
        Return File.Exists(strPath)
    End Function
#End Region

#Region "Indexing"
    ''' <summary>
    ''' Linear search that returns the first exact match, or -1. The early return gives the same -1
    ''' the loop would.
    ''' </summary>
    Private Function FindIndex(ByVal strPath As String) As Integer
        Dim itemIdx As Integer = -1
        If _mrulist.Count = 0 Then
            Return itemIdx
        End If
        Dim i As Integer = 0
        Do While i <> _mrulist.Count
            If _mrulist.Item(i).FullPath = strPath Then
                itemIdx = i
                Exit Do
            End If
            i += 1
        Loop
        Return itemIdx
    End Function
#End Region

#Region "Menu"
    Private Sub RebuildMenu()
        Dim item As RecentItem
        item = Nothing
        Dim count As Integer = 1
        _mrmi.DropDownItems.Clear()
        ' Example: with five items and MaxMenuItems 3, entries 1 to 3 are added. The loop then
        ' stops, and the "more" entry below opens ShowList for the rest.
        For Each item In _mrulist
            Dim args As EventArgs = New EventArgs()
            ' Each entry carries the MRU icon and is routed to OnItemClick; AddressOf binds
            ' through Visual Basic's relaxed delegate conversion.
            Dim tsmi As ToolStripMenuItem = CType(_mrmi.DropDownItems.Add(count.ToString() & My.Resources.s.EQ_MenuSeparator & item.Display, My.Resources.MRUIcon, AddressOf OnItemClick), ToolStripMenuItem)
            tsmi.ToolTipText = item.FullPath
            ' Tag carries the full path that OnItemClick raises, since the text may be shortened.
            tsmi.Tag = item.FullPath
            tsmi.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            If _mrulist.IndexOf(item) + 1 = Me.MaxMenuItems Then
                Exit For
            End If
            count += 1
        Next

        If _mrulist.Count > Me.MaxMenuItems Then
            Dim tsmi2 As ToolStripItem = _mrmi.DropDownItems.Add(My.Resources.s.EQ_tsmi2Text, Nothing, AddressOf ShowList)
        End If

        ' The separator and clear entry appear only when there is something to clear.
        If _mrulist.Count > 0 And _showclearmru Then
            Dim separator As ToolStripItem = _mrmi.DropDownItems.Add(My.Resources.s.EQ_Separator)
            Dim clearItem As ToolStripMenuItem = CType(_mrmi.DropDownItems.Add(_clearmrutext, Nothing, AddressOf CleanUp), ToolStripMenuItem)
        End If

        ' An empty list hides the whole menu item instead of showing an empty drop-down.
        _mrmi.Visible = _mrulist.Count <> 0
    End Sub
#End Region

#Region "ControlBox"
    Private Sub SelectItem()
        ' The dialog is dismissed before ItemSelected is raised, so a handler can open the path
        ' with no modal form in the way.
        _frm.Hide()
        _frm.Close()
        RaiseEvent ItemSelected(CStr(_listbox.SelectedValue))
    End Sub

    Public Event ItemSelected As ItemSelectedEventHandler

    Private Sub OnItemClick(ByVal sender As ToolStripMenuItem, ByVal e As EventArgs)
        RaiseEvent ItemSelected(CStr(sender.Tag))
    End Sub

    Public Event ErrorOccurred As ErrorEventHandler

    Private Sub Listbox_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles _listbox.DoubleClick
        _frm.Hide()
        _frm.Close()
        RaiseEvent ItemSelected(CStr(_listbox.SelectedValue))
    End Sub

    Private Sub Listbox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _listbox.SelectedIndexChanged
        Dim text As String = Convert.ToString(_listbox.SelectedValue)
        If text <> My.Resources.s.EQ_NoTooltipText Then
            ' The full path is shown below the form, at its height, for the resource-set duration.
            _toolTip.Show(text, _frm, My.Resources.s.EQ_ToolTipX, _frm.Height, My.Resources.s.EQ_ToolTipDuration)
        End If
    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles _frm.KeyDown
        If e.KeyCode = Keys.Escape Then
            _frm.Close()
        End If
    End Sub

    Private Sub Listbox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles _listbox.KeyDown
        If e.KeyCode = Keys.Escape Then
            _frm.Close()
        End If
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Space Then
            SelectItem()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _btnClear.Click
        ' CleanUp asks for confirmation, but the dialog closes whatever the answer.
        Me.CleanUp()
        _frm.Close()
    End Sub

    Private Sub BtnOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _btnOpen.Click
        SelectItem()
    End Sub
#End Region

#Region "Types"
    ''' <summary>
    ''' Holds one path. Display shortens it for menu and list labels, as the first head characters,
    ''' the ellipsis and the last tail characters.
    ''' </summary>
    Private Structure RecentItem
        Public Property FullPath() As String

        Public ReadOnly Property Display() As String
            Get
                Dim head As Integer = My.Resources.s.EQ_DisplayHead
                ' Example with assumed values MaxPathWidth 50, head 15 and gap 5: tail is 30, so a
                ' 70-character path is shortened only if 40 exceeds EQ_DisplayMinOverflow.
                Dim tail As Integer = MRUCollection.MaxPathWidth - head - My.Resources.s.EQ_DisplayGap
                Dim text As String = Me.FullPath
                If Me.FullPath.Length - tail > My.Resources.s.EQ_DisplayMinOverflow Then
                    text = Me.FullPath.Substring(0, head) & My.Resources.s.EQ_Ellipsis & Me.FullPath.Substring(Me.FullPath.Length - tail)
                End If
                Return text
            End Get
        End Property
    End Structure

    ''' <summary>
    ''' Filled in by Load and Persist and passed to ErrorOccurred handlers. Kind tells which step
    ''' failed; Message and Details carry text built from the exception or the resources.
    ''' </summary>
    Public Structure MRUError
        Public Property Kind() As ErrorKind
        Public Message As String
        Public Details As String

        Public Enum ErrorKind As Integer
            XmlParser = 1
            FileNotFound = 2
            LoadFailed = 3
            SaveFailed = 4
            FolderMissing = 5
            Other = 6
        End Enum
    End Structure

    Public Delegate Sub ErrorEventHandler(ByVal ex As MRUError)
    Public Delegate Sub ItemSelectedEventHandler(ByVal mruPath As String)
#End Region

End Class
