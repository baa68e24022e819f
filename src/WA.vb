' Settings form that shows a user menu list, a deduct type, backup, privacy and database options,
' and keeps them in My.Forms.AM fields and under the application's key in HKEY_CURRENT_USER. Load
' copies AM fields and the UserSetup subkey into the controls. The save button (Button3) writes
' everything back and closes the form. The menu list is stored as paired values LeftN and RightN,
' where N is the row's position. Each write deletes and recreates UserSetup so that no values from
' an earlier, longer list survive. Adding a row only changes the ListView, while removing a row
' also rewrites the registry at once.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32

Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports System.Net.Mail
Imports System.Linq
Imports MailBee.Pop3Mail

Public NotInheritable Class WA


    ''' <summary>
    ''' Removes the selected rows, then mirrors the whole remaining list into the registry without
    ''' waiting for the save button.
    ''' </summary>
    Private Sub btnRemove_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        ' Walking from the end keeps the indices still to be visited valid, because RemoveAt
        ' shifts every later row up by one.
        For i = Me.ListView1.Items.Count - 1 To 0 Step -1
            If Me.ListView1.Items(i).Selected Then
                Me.ListView1.Items.RemoveAt(i)
                Dim numar As Object
                numar = i
            End If
        Next
        Try
            Dim RegKey1 As Microsoft.Win32.RegistryKey
            RegKey1 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\DalleTec\Shaper Rater", True)
            Dim Zmiana As Microsoft.Win32.RegistryKey
            ' Recreating the subkey empties it. After removing row 1 of three, the old row 2 is
            ' rewritten as Left1/Right1, and without the delete the old Left2/Right2 would remain
            ' and reload as a duplicate. The DeductType value stored here is also dropped until
            ' the next save.
            RegKey1.DeleteSubKey("UserSetup")
            Zmiana = RegKey1.CreateSubKey("UserSetup")
            RegKey1.Close()
            Dim jj As String
            jj = "HKEY_CURRENT_USER\SOFTWARE\DalleTec\Shaper Rater\UserSetup"
            Dim O1 As Object = Nothing
            Dim O2 As Object = Nothing
            ' Rows are renumbered 0 to Count-1 from their current order. Any failure, such as the
            ' parent key not opening, is logged and shown rather than thrown.
            For B As Integer = 0 To Me.ListView1.Items.Count - 1
                O1 = Me.ListView1.Items(B).Text
                ' Reading SubItems(1) requires every row to carry a menu-name subitem, as
                ' Button1_Click adds.
                O2 = Me.ListView1.Items(B).SubItems(1).Text
                My.Computer.Registry.SetValue(jj, "Left" & B, O1)
                My.Computer.Registry.SetValue(jj, "Right" & B, O2)
            Next
        Catch ex As Exception
            Utilities.LogError("Error removing user menu items", ex)
            Dim T1 As MsgBoxResult = MsgBox("Error in remove button" & ex.ToString, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' This handler serves Button1 (captioned "Restore") and adds a program row: the program's
    ''' file, then its menu name asked in InputDialog1. A row is added only when both are non-empty.
    ''' Both are then cleared so the next add starts empty.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim Answer As DialogResult
        Answer = OpenFileDialog1.ShowDialog
        If Answer <> DialogResult.Cancel Then
            InputDialog1.ShowDialog()
            If Not (OpenFileDialog1.FileName = "" Or InputDialog1.Input = "") Then
                ' Items.Add returns the new row, and its first added subitem becomes SubItems(1),
                ' the menu name that both writers store as RightN.
                Dim sub1 As System.Windows.Forms.ListViewItem.ListViewSubItem = Me.ListView1.Items.Add(OpenFileDialog1.FileName).SubItems.Add(InputDialog1.Input)
                OpenFileDialog1.FileName = ""
                InputDialog1.Input = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Save handler. The user menu list and the deduct type are written first, the password length
    ''' is checked next, and only then are the remaining options stored and the form closed.
    ''' </summary>
    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If chkUserMenus.Checked Then
            My.Forms.AM.NNA = True
        Else
            My.Forms.AM.NNA = False
        End If
        Try
            ' Both branches leave an empty UserSetup subkey, so the loop below writes the full
            ' list afresh.
            If My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\DalleTec\Shaper Rater", True).GetValue("UserSetup") Is Nothing Then
                Dim NewKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\DalleTec\Shaper Rater", True).CreateSubKey("UserSetup")
            Else
                Dim RegKey1 As Microsoft.Win32.RegistryKey
                RegKey1 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\DalleTec\Shaper Rater", True)
                RegKey1.DeleteSubKey("UserSetup")
                Dim Zmiana As Microsoft.Win32.RegistryKey = RegKey1.CreateSubKey("UserSetup")
                RegKey1.Close()
            End If
            Dim jj As String
            jj = "HKEY_CURRENT_USER\SOFTWARE\DalleTec\Shaper Rater\UserSetup"
            Dim O1 As Object = Nothing
            Dim O2 As Object = Nothing
            For B As Integer = 0 To Me.ListView1.Items.Count - 1
                O1 = Me.ListView1.Items(B).Text
                O2 = Me.ListView1.Items(B).SubItems(1).Text
                My.Computer.Registry.SetValue(jj, "Left" & B, O1)
                My.Computer.Registry.SetValue(jj, "Right" & B, O2)
            Next
            ' The deduct type is stored as the combo's SelectedIndex, and Load feeds it straight
            ' back into SelectedIndex.
            My.Computer.Registry.SetValue(jj, "DeductType", cboDeductType.SelectedIndex)
        Catch ex As Exception
            Utilities.LogError("Error while saving the user menu settings", ex)
            Dim T1 As MsgBoxResult = MsgBox("Error in remove button" & ex.ToString, MsgBoxStyle.Critical)
        End Try
        ' A short password returns here with the form still open. NNA, the menu list and the
        ' deduct type have already been saved, while every setting below stays unchanged.
        If chkPrivate.Checked Then
            If Len(txtPassword.Text) < 6 Then
                Dim T2 As MsgBoxResult = MsgBox("Enter a password of at least 6 characters.", MsgBoxStyle.Exclamation)
                Return
            End If
        End If
        My.Forms.AM.QFA = chkAutoBackup.Checked
        My.Forms.AM.MFA = txtFileLocation.Text
        ' The registry holds OV.Y's output for the password text, and Load passes it back through
        ' OV.J with the same key string to refill the box.
        My.Forms.AM.OFA = OV.Y(txtPassword.Text, "<ENCRYPTION-KEY>")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\DalleTec\Shaper Rater", "DBPassword", My.Forms.AM.OFA)
        My.Forms.AM.VFA = chkPrivate.Checked
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\DalleTec\Shaper Rater", "IsPrivate", My.Forms.AM.VFA)
        My.Forms.AM.ZFA = chkNoLedgers.Checked
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\DalleTec\Shaper Rater", "NoBOLs", My.Forms.AM.ZFA)
        ' The radio buttons map to LFA and DBLocation as 1, 2 and 3, with DBLocation written as a
        ' string. If none is checked, both keep their old values.
        If Me.rbtLocalDB.Checked Then
            My.Forms.AM.LFA = 1
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\DalleTec\Shaper Rater", "DBLocation", "1", RegistryValueKind.String)
        ElseIf Me.rbtMaster.Checked Then
            My.Forms.AM.LFA = 2
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\DalleTec\Shaper Rater", "DBLocation", "2", RegistryValueKind.String)
        ElseIf Me.rbtClient.Checked Then
            My.Forms.AM.LFA = 3
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\DalleTec\Shaper Rater", "DBLocation", "3", RegistryValueKind.String)
        End If
        ' An empty folder box removes the DBFilesFolder value. DeleteValue is called with
        ' throwOnMissing False, and any other error here is ignored.
        If txtDBFiles.Text <> "" Then
            My.Forms.AM.NFA = txtDBFiles.Text
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\DalleTec\Shaper Rater", "DBFilesFolder", txtDBFiles.Text)
        Else
            Try
                If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\DalleTec\Shaper Rater", "DBFilesFolder", Nothing) IsNot Nothing Then
                    My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\DalleTec\Shaper Rater", True).DeleteValue("DBFilesFolder", False)
                End If
            Catch ex As Exception
            End Try
        End If
        My.Forms.AM.JFA = CInt(numReloadTime.Value)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Layout depends on WMA. When it is set, the form auto-sizes with a 991 by 519 minimum and a
    ''' fixed border, and FIA additionally applies DPI scaling. Otherwise the form is freely
    ''' sizable.
    ''' </summary>
    Private Sub WasSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Forms.AM.WMA Then
            Me.AutoSize = True
            Resizer1.ShouldResize = True
            Resizer1.MinimumSize = New System.Drawing.Size(991, 519)
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
            Me.MaximizeBox = False
            If My.Forms.AM.FIA Then
                Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
                Utilities.ApplyDpiScaling(Me)
            End If
        Else
            Me.AutoSize = False
            Resizer1.ShouldResize = False
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
            Me.MaximizeBox = True
        End If
        ' Setting Checked here also raises chkUserMenus_CheckedChanged, which can create the
        ' UserSetup subkey before it is read below.
        If My.Forms.AM.NNA = True Then
            chkUserMenus.Checked = True
        Else
            chkUserMenus.Checked = False
        End If
        Dim RegKey1 As Microsoft.Win32.RegistryKey
        Dim Arr() As String
        Dim B As Integer
        Dim Indx As Integer
        Dim Value As String
        If chkUserMenus.Checked Then
            Me.ListView1.Visible = True
            Me.Button2.Visible = True
            Me.Button1.Visible = True
            Try
                ' If the subkey is missing, OpenSubKey gives Nothing, and reading ValueCount then
                ' throws into the Catch, which logs the error and shows it.
                RegKey1 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\DalleTec\Shaper Rater\UserSetup", False)
                B = RegKey1.ValueCount
                If CInt(B.ToString) <> 0 Then
                    Arr = RegKey1.GetValueNames()
                    For Indx = 0 To Arr.Length - 1
                        Dim X As String = Arr(Indx)
                        ' Only Left values start rows, and each row is paired with its Right value
                        ' by the shared suffix. For example, "Left2" gives Substring(4) = "2", so
                        ' its subitem is read from "Right2". Rows appear in the order
                        ' GetValueNames returns them.
                        If X.StartsWith("Left") Then
                            Value = CStr(RegKey1.GetValue(X))
                            Dim item As New System.Windows.Forms.ListViewItem()
                            With Me.ListView1.Items.Add(Value)
                                Dim Indx2 As String = X.Substring(4)
                                Dim Data As String = CStr(RegKey1.GetValue("Right" & Indx2))
                                Dim sub1 As System.Windows.Forms.ListViewItem.ListViewSubItem = .SubItems.Add(Data)
                            End With
                        End If
                    Next
                End If
            Catch ex As Exception
                Utilities.LogError("Error while loading logged settings", ex)
                Dim Result As MsgBoxResult = MsgBox("Error while loading logged settings" & ex.ToString, MsgBoxStyle.Critical)
            End Try
        Else
            Me.ListView1.Visible = False
            Me.Button2.Visible = False
            Me.Button1.Visible = False
        End If
        Dim jj As String
        Try
            jj = "HKEY_CURRENT_USER\SOFTWARE\DalleTec\Shaper Rater\UserSetup"
            ' A missing DeductType value, or any read error, falls back to index 0 and sets SFA to
            ' 0.
            If My.Computer.Registry.GetValue(jj, "DeductType", Nothing) Is Nothing Then
                AM.SFA = 0
                cboDeductType.SelectedIndex = 0
            Else
                AM.SFA = CInt(My.Computer.Registry.GetValue(jj, "DeductType", Nothing))
                cboDeductType.SelectedIndex = AM.SFA
            End If
        Catch ex As Exception
            Utilities.LogError("Error while loading the deduct type setting", ex)
            cboDeductType.SelectedIndex = 0
            AM.SFA = 0
        End Try
        Me.chkAutoBackup.Checked = My.Forms.AM.QFA
        Me.txtFileLocation.Text = My.Forms.AM.MFA
        Me.chkPrivate.Checked = My.Forms.AM.VFA
        Me.chkNoLedgers.Checked = My.Forms.AM.ZFA
        ' The password box is filled only when a stored value exists, so a first run leaves it
        ' empty.
        If My.Forms.AM.OFA IsNot Nothing Then
            Me.txtPassword.Text = OV.J(My.Forms.AM.OFA, "<ENCRYPTION-KEY>")
        End If
        ' Any LFA value other than 1, 2 or 3 leaves the radio buttons as designed.
        Select Case My.Forms.AM.LFA
            Case 1
                Me.rbtLocalDB.Checked = True
                Me.rbtClient.Checked = False
                Me.rbtMaster.Checked = False
            Case 2
                Me.rbtLocalDB.Checked = False
                Me.rbtClient.Checked = False
                Me.rbtMaster.Checked = True
            Case 3
                Me.rbtLocalDB.Checked = False
                Me.rbtClient.Checked = True
                Me.rbtMaster.Checked = False
        End Select
        If My.Forms.AM.NFA <> "" Then
            Me.txtDBFiles.Text = My.Forms.AM.NFA
        Else
            Me.txtDBFiles.Text = ""
        End If
        Me.numReloadTime.Value = My.Forms.AM.JFA
    End Sub

    ''' <summary>
    ''' Shows or hides the menu list and its buttons. When the list is enabled, an empty UserSetup
    ''' subkey is created if none exists, so later reads of it find a key.
    ''' </summary>
    Private Sub chkUserMenus_CheckedChanged(sender As Object, e As EventArgs) Handles chkUserMenus.CheckedChanged
        If chkUserMenus.Checked Then
            Me.ListView1.Visible = True
            Me.Button2.Visible = True
            Me.Button1.Visible = True
            Dim UserKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\DalleTec\Shaper Rater\UserSetup", False)
            Dim RegKey1 As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\DalleTec\Shaper Rater", True)
            If UserKey Is Nothing Then
                Dim NewKey As Microsoft.Win32.RegistryKey = RegKey1.CreateSubKey("UserSetup")
                Return
            End If
        Else
            Me.ListView1.Visible = False
            Me.Button2.Visible = False
            Me.Button1.Visible = False
        End If
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Dim Answer As DialogResult = VistaFolderBrowserDialog1.ShowDialog()
        If Answer = DialogResult.OK Then
            txtFileLocation.Text = VistaFolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub lbl_Click(sender As Object, e As EventArgs) Handles lbl.Click
    End Sub

    Private Sub SetupMenu_Paint(sender As Object, e As PaintEventArgs)
    End Sub

    ''' <summary>
    ''' Copies seven database files from the folder in AM.UOA into the chosen folder, overwriting
    ''' any existing copies. If one copy fails, the files already copied stay in place and the error
    ''' message is shown.
    ''' </summary>
    Private Sub btnCopyFiles_Click(sender As Object, e As EventArgs) Handles btnCopyFiles.Click
        Try
            If txtDBFiles.Text <> "" Then
                My.Computer.FileSystem.CopyFile(CStr(AM.UOA & "\BusinessMain.vdb5"),
                                 txtDBFiles.Text & "\BusinessMain.vdb5", True)
                My.Computer.FileSystem.CopyFile(CStr(AM.UOA & "\MasterData.vdb5"),
                                 txtDBFiles.Text & "\MasterData.vdb5", True)
                My.Computer.FileSystem.CopyFile(CStr(AM.UOA & "\Employees.vdb5"),
                                 txtDBFiles.Text & "\Employees.vdb5", True)
                My.Computer.FileSystem.CopyFile(CStr(AM.UOA & "\Business_GBL.vdb5"),
                                 txtDBFiles.Text & "\Business_GBL.vdb5", True)
                My.Computer.FileSystem.CopyFile(CStr(AM.UOA & "\Adapters.vdb5"),
                                 txtDBFiles.Text & "\Adapters.vdb5", True)
                My.Computer.FileSystem.CopyFile(CStr(AM.UOA & "\Batches.vdb5"),
                                 txtDBFiles.Text & "\Batches.vdb5", True)
                My.Computer.FileSystem.CopyFile(CStr(AM.UOA & "\Inventory.vdb5"),
                                 txtDBFiles.Text & "\Inventory.vdb5", True)
                Dim Done As MsgBoxResult = MsgBox("Copy database files completed.", MsgBoxStyle.Information)
            Else
                Dim NoPath As MsgBoxResult = MsgBox("Select a destination.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Dim Result As MsgBoxResult = MsgBox("There was an error while copying the database files: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Only fills the text box. The folder reaches AM.NFA and the registry when the save button
    ''' runs.
    ''' </summary>
    Private Sub btnSelect2_Click(sender As Object, e As EventArgs) Handles btnSelect2.Click
        Dim Answer As DialogResult = VistaFolderBrowserDialog2.ShowDialog()
        If Answer = DialogResult.OK Then
            txtDBFiles.Text = VistaFolderBrowserDialog2.SelectedPath
            Dim Result As MsgBoxResult = MsgBox("Restart the program to use the new database location.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Depth-first, pre-order search for a node whose Text equals key exactly. It returns the first
    ''' match, or Nothing when no node in the tree matches.
    ''' </summary>
    Private Function FindNode(ByVal key As String, TVC As TreeNodeCollection) As TreeNode
        Dim result As TreeNode = Nothing

        For Each item As TreeNode In TVC
            If (item.Text = key) Then
                result = item
            ElseIf (item.GetNodeCount(True) > 0) Then
                ' A child subtree's result is kept only if it found a match; otherwise the loop
                ' goes on to the next sibling.
                result = FindNode(key, item.Nodes)
            End If

            If (result IsNot Nothing) Then
                Exit For
            End If
        Next

        Return result
    End Function

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp(My.Settings.PrivacyHelpUrl, Me, "Privacy Settings")
        ' A zero-sized rectangle removes any cursor clipping, so the cursor can again move over
        ' the whole screen.
        System.Windows.Forms.Cursor.Clip = New Rectangle(0, 0, 0, 0)
    End Sub
End Class
