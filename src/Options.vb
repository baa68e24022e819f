Imports System.Net
Imports System.Threading

Public NotInheritable Class Options

    Public AssociationsChanged As Object = False
    Public WasAlternate As Object = False
    Public Shared LatestVersion As Object
    Public DpiX As Single
    Public Shared DownloadUrl As Object = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If optTips.Checked Then
            My.Forms.MainForm.TipsMode = 1
            My.Forms.MainForm.TipTimer.Enabled = True
        Else
            My.Forms.MainForm.TipsMode = 0
            My.Forms.MainForm.TipTimer.Enabled = False
        End If
        My.Forms.MainForm.OptUpgrade = optUpgrade.Checked
        My.Forms.MainForm.OptUpdates = optUpdates.Checked
        My.Forms.MainForm.OptPrecise = optPrecise.Checked
        My.Forms.MainForm.OptPaths = optPaths.Checked
        My.Forms.MainForm.OptNewFile = optNewFile.Checked
        My.Forms.MainForm.OptOpenFile = optOpenFile.Checked
        My.Forms.MainForm.OptAskExit = optAskExit.Checked
        My.Forms.MainForm.OptNotes = optNotes.Checked
        MainForm.OutputFont = FontDialog1.Font
        MainForm.CardFont = FontDialog2.Font
        My.Forms.MainForm.OptAlwaysPreview = alwayspp.Checked
        My.Forms.MainForm.OptForceDecimal = forceDecimal.Checked
        My.Forms.MainForm.OptShowName = optShowName.Checked
        My.Forms.MainForm.OptAlternate = chkAlternate.Checked
        My.Forms.MainForm.OptWordpad = chkWordpad.Checked
        My.Forms.MainForm.OptAutoCalc = chkAutoCalc.Checked
        My.Forms.MainForm.OptHighDPI = chkHighDPI.Checked
        My.Forms.MainForm.OptBackup = chkBackup.Checked
        My.Forms.MainForm.BackupLocation = txtBackupLocation.Text
        If chkWordpad.Checked Then
            My.Forms.MainForm.mnuOpenInEditor.Text = ""
        Else
            My.Forms.MainForm.mnuOpenInEditor.Text = ""
        End If
        If optShowName.Checked Then
            My.Forms.MainForm.TitleBarIndex = cboTitleBar.SelectedIndex
            Select Case My.Forms.MainForm.TitleBarIndex
                Case 0
                    My.Forms.MainForm.Text = My.Forms.MainForm.BaseTitle & "" & My.Forms.MainForm.txtRecipeName.Text
                Case 1
                    My.Forms.MainForm.Text = My.Forms.MainForm.BaseTitle & "" & My.Forms.MainForm.cboFlavor.Text
                Case 2
                    My.Forms.MainForm.Text = My.Forms.MainForm.BaseTitle & "" & My.Forms.MainForm.txtRecipeName.Text & "" & My.Forms.MainForm.cboFlavor.Text & ""
            End Select
        Else
            My.Forms.MainForm.TitleBarIndex = 0
        End If
        If Not optUpgrade.Checked Then
            My.Forms.MainForm.chkUpgrade.Enabled = False
            My.Forms.MainForm.chkUpgrade.Checked = False
        Else
            My.Forms.MainForm.chkUpgrade.Enabled = True
            My.Forms.MainForm.chkUpgrade.Checked = True
        End If
        If optUseFile.Checked Then
            If txtDeftsLoc.Text = "" Then
                Dim missingFileAnswer As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
                optDefaults.Checked = True
            Else
                My.Forms.MainForm.UseDefaultsFile = True
                My.Forms.MainForm.DefaultsFile = txtDeftsLoc.Text
            End If
        Else
            My.Forms.MainForm.UseDefaultsFile = False
            My.Forms.MainForm.DefaultsFile = ""
        End If
        If optMax.Checked Then
            My.Forms.MainForm.OptMaximize = True
            My.Forms.MainForm.AutoSizeMode = AutoSizeMode.GrowOnly
            My.Forms.MainForm.AutoSize = False
            My.Forms.MainForm.FormBorderStyle = FormBorderStyle.Sizable
            My.Forms.MainForm.MaximizeBox = True
            My.Forms.MainForm.MainPanel.AutoScroll = True
            My.Forms.MainForm.StatusBar.SizingGrip = True
        Else
            If My.Forms.MainForm.WindowState = FormWindowState.Maximized Then
                My.Forms.MainForm.WindowState = FormWindowState.Normal
            End If
            My.Forms.MainForm.OptMaximize = False
            My.Forms.MainForm.AutoSize = True
            My.Forms.MainForm.FormBorderStyle = FormBorderStyle.FixedSingle
            My.Forms.MainForm.AutoSizeMode = AutoSizeMode.GrowAndShrink
            My.Forms.MainForm.MaximizeBox = False
            My.Forms.MainForm.MainPanel.AutoScroll = False
            My.Forms.MainForm.StatusBar.SizingGrip = False
        End If
        If optHearts.Checked Then
            My.Forms.MainForm.OptHearts = True
            My.Forms.MainForm.Rating.Shape = ShaperRater.Rater.eShape.Heart
            My.Forms.MainForm.Rating.ShapeColorFill = Color.Red
            My.Forms.MainForm.Rating.ShapeColorHover = Color.Red
            My.Forms.MainForm.Rating.Refresh()
        Else
            My.Forms.MainForm.OptHearts = False
            My.Forms.MainForm.Rating.Shape = ShaperRater.Rater.eShape.Star
            My.Forms.MainForm.Rating.ShapeColorFill = Color.Gold
            My.Forms.MainForm.Rating.ShapeColorHover = Color.Gold
            My.Forms.MainForm.Rating.Refresh()
        End If
        If chkAlternate.Checked Then
            My.Forms.MainForm.ApplyAlternateColors()
        ElseIf CBool(WasAlternate) Then
            For i As Integer = 1 To 10
                Dim name1 As String = "" & i.ToString()
                Dim name2 As String = "" & i.ToString()
                Dim name3 As String = "" & i.ToString()
                Dim name4 As String = "" & i.ToString()
                Dim name5 As String = "" & i.ToString()
                Dim label1 As Label = CType(My.Forms.MainForm.Controls("").Controls("").Controls(name1), Label)
                Dim label2 As Label = CType(My.Forms.MainForm.Controls("").Controls("").Controls(name2), Label)
                Dim label3 As Label = CType(My.Forms.MainForm.Controls("").Controls("").Controls(name3), Label)
                Dim label4 As Label = CType(My.Forms.MainForm.Controls("").Controls("").Controls(name4), Label)
                Dim label5 As Label = CType(My.Forms.MainForm.Controls("").Controls("").Controls(name5), Label)
                label1.Font = New Font(label1.Font, FontStyle.Regular)
                label2.Font = New Font(label2.Font, FontStyle.Regular)
                label3.Font = New Font(label3.Font, FontStyle.Regular)
                label4.Font = New Font(label4.Font, FontStyle.Regular)
                label5.Font = New Font(label5.Font, FontStyle.Regular)
            Next
        End If
        Dim arguments As Object = Nothing
        If AssociationsChanged = True Then
            If optAssocEJMU.Checked Or optAssocEZM.Checked Then
                If optAssocEJMU.Checked Then
                    arguments = ""
                End If
                If optAssocEZM.Checked Then
                    arguments = ""
                End If
                If optAssocEJMU.Checked And optAssocEZM.Checked Then
                    arguments = ""
                End If
                Dim startInfo As New ProcessStartInfo()
                Dim proc As New Process()
                With startInfo
                    .Arguments = CStr(arguments)
                    .UseShellExecute = True
                    .FileName = "" & My.Application.Info.DirectoryPath
                    .WindowStyle = ProcessWindowStyle.Hidden
                    .CreateNoWindow = True
                End With
                Try
                    Dim started As Process = Process.Start(startInfo)
                Catch ex As System.ComponentModel.Win32Exception
                    If ex.NativeErrorCode = 1223 Then
                        Helpers.LogError("", ex)
                        Dim cancelledAnswer As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
                        If optAssocEJMU.Checked Then
                            optAssocEJMU.Checked = False
                        End If
                        If optAssocEZM.Checked Then
                            optAssocEZM.Checked = False
                        End If
                        Exit Sub
                    End If
                Catch ex As Exception
                    Helpers.LogError("", ex)
                    Dim failedAnswer As MsgBoxResult = MsgBox("", MsgBoxStyle.Critical)
                    Exit Sub
                End Try
            End If
            If CBool(My.Computer.Registry.GetValue("", "", Nothing) <> "" Or My.Computer.Registry.GetValue("", "", Nothing) <> "") Then
                If optAssocEJMU.Checked = False Or optAssocEZM.Checked = False Then
                    If Not optAssocEJMU.Checked Then
                        arguments = ""
                    End If
                    If Not optAssocEZM.Checked Then
                        arguments = ""
                    End If
                    If optAssocEJMU.Checked = False And optAssocEZM.Checked = False Then
                        arguments = ""
                    End If
                    Dim removeInfo As New ProcessStartInfo()
                    Dim removeProc As New Process()
                    With removeInfo
                        .Arguments = CStr(arguments)
                        .UseShellExecute = True
                        .FileName = "" & My.Application.Info.DirectoryPath
                        .WindowStyle = ProcessWindowStyle.Hidden
                        .CreateNoWindow = True
                    End With
                    Try
                        Dim removeStarted As Process = Process.Start(removeInfo)
                    Catch ex As System.ComponentModel.Win32Exception
                        If ex.NativeErrorCode = 1223 Then
                            Helpers.LogError("", ex)
                            Dim cancelledAnswer As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
                            If Not optAssocEJMU.Checked Then
                                optAssocEJMU.Checked = True
                            End If
                            If Not optAssocEZM.Checked Then
                                optAssocEZM.Checked = True
                            End If
                            Exit Sub
                        End If
                    Catch ex As Exception
                        Helpers.LogError("", ex)
                        Dim failedAnswer As MsgBoxResult = MsgBox("", MsgBoxStyle.Critical)
                        Exit Sub
                    End Try
                End If
            End If
        End If
        My.Forms.MainForm.CalcHotkeyCode = CInt(My.Forms.MainForm.CalcHotkey.Keys)
        My.Forms.MainForm.ResetHotkeyCode = CInt(My.Forms.MainForm.ResetHotkey.Keys)
        My.Forms.MainForm.QuickSaveHotkeyCode = CInt(My.Forms.MainForm.QuickSaveHotkey.Keys)
        If chkColor.Checked Then
            My.Forms.MainForm.HighlightColor = Me.ColorToInt(ColorEdit.Color)
        End If
        Me.Close()
    End Sub

    Private Sub Options_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.AcceptButton = btnClose
        Me.CancelButton = btnClose
        Using g As Graphics = Me.CreateGraphics()
            Me.DpiX = g.DpiX
        End Using
        If Environment.OSVersion.Version.Major >= 6 Then
            optAssocEJMU.Image = Helpers.GetShieldImage()
            optAssocEZM.Image = Helpers.GetShieldImage()
        End If
        If My.Forms.MainForm.IsCompact Then
            optMax.Enabled = False
            optMax.Checked = False
        End If
        If My.Forms.MainForm.AutoCalcAvailable Then
            chkAutoCalc.Enabled = True
        Else
            chkAutoCalc.Enabled = False
        End If
        If MainForm.IsPortable Then
            optAssocEJMU.Enabled = False
            optAssocEZM.Enabled = False
        ElseIf Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "") Then
            optAssocEJMU.Enabled = False
            optAssocEZM.Enabled = False
        End If
        optTips.Checked = (My.Forms.MainForm.TipsMode <> 0)
        optUpgrade.Checked = My.Forms.MainForm.OptUpgrade
        optUpdates.Checked = My.Forms.MainForm.OptUpdates
        optPrecise.Checked = My.Forms.MainForm.OptPrecise
        optPaths.Checked = My.Forms.MainForm.OptPaths
        optNewFile.Checked = My.Forms.MainForm.OptNewFile
        optOpenFile.Checked = My.Forms.MainForm.OptOpenFile
        optAskExit.Checked = My.Forms.MainForm.OptAskExit
        optNotes.Checked = My.Forms.MainForm.OptNotes
        optMax.Checked = My.Forms.MainForm.OptMaximize
        optHearts.Checked = My.Forms.MainForm.OptHearts
        optNoNotesPrint.Checked = MainForm.OptNoNotesPrint
        optShowName.Checked = My.Forms.MainForm.OptShowName
        chkAlternate.Checked = My.Forms.MainForm.OptAlternate
        If My.Forms.MainForm.OptAlternate Then
            WasAlternate = True
        End If
        cboTitleBar.SelectedIndex = 0
        chkWordpad.Checked = My.Forms.MainForm.OptWordpad
        chkAutoCalc.Checked = My.Forms.MainForm.OptAutoCalc
        alwayspp.Checked = CBool(My.Forms.MainForm.OptAlwaysPreview)
        forceDecimal.Checked = My.Forms.MainForm.OptForceDecimal
        chkHighDPI.Checked = My.Forms.MainForm.OptHighDPI
        chkBackup.Checked = My.Forms.MainForm.OptBackup
        txtBackupLocation.Text = My.Forms.MainForm.BackupLocation
        If optMax.Checked Then
            If Me.DpiX > 96.0! Then
                chkHighDPI.Enabled = True
            Else
                chkHighDPI.Enabled = False
            End If
        End If
        ShowFontNames()
        If optShowName.Checked Then
            cboTitleBar.SelectedIndex = My.Forms.MainForm.TitleBarIndex
            cboTitleBar.Text = cboTitleBar.GetItemText(My.Forms.MainForm.TitleBarIndex)
        Else
            cboTitleBar.Enabled = False
        End If
        If My.Computer.Registry.GetValue("", "", Nothing) = "" Then
            optAssocEZM.Checked = True
        End If
        If My.Computer.Registry.GetValue("", "", Nothing) = "" Then
            optAssocEJMU.Checked = True
        End If
        If My.Forms.MainForm.UseDefaultsFile Then
            optUseFile.Checked = True
            txtDeftsLoc.Text = My.Forms.MainForm.DefaultsFile
        Else
            optDefaults.Checked = True
            txtDeftsLoc.Text = ""
        End If
        If Globalization.CultureInfo.CurrentCulture.LCID <> 1033 Then
            forceDecimal.Enabled = True
        Else
            forceDecimal.Enabled = False
        End If
        If My.Forms.MainForm.HotkeysEnabled Then
            lblCalcHotkey.Enabled = True
            lblQuickSaveHotkey.Enabled = True
            lblResetHotkey.Enabled = True
            btnChange.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            My.Forms.MainForm.CalcHotkey.Enabled = True
            My.Forms.MainForm.ResetHotkey.Enabled = True
            My.Forms.MainForm.QuickSaveHotkey.Enabled = True
            chkDisableAllHotkeys.Checked = False
        Else
            lblCalcHotkey.Enabled = False
            lblQuickSaveHotkey.Enabled = False
            lblResetHotkey.Enabled = False
            btnChange.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            My.Forms.MainForm.CalcHotkey.Enabled = False
            My.Forms.MainForm.ResetHotkey.Enabled = False
            My.Forms.MainForm.QuickSaveHotkey.Enabled = False
            My.Forms.MainForm.HotkeysEnabled = False
            chkDisableAllHotkeys.Checked = True
        End If
        lblCalcHotkey.Text = My.Forms.MainForm.CalcHotkey.DisplayText
        lblResetHotkey.Text = My.Forms.MainForm.ResetHotkey.DisplayText
        lblQuickSaveHotkey.Text = My.Forms.MainForm.QuickSaveHotkey.DisplayText
        If MainForm.IsPortable Then
            chkBackup.Enabled = False
            txtBackupLocation.Enabled = False
            btnSelect.Enabled = False
            chkAutoCalc.Enabled = False
        End If
        Select Case My.Forms.MainForm.BackupMode
            Case 0
                rbOverwrite.Checked = True
                rbDateTime.Checked = False
            Case 1
                rbOverwrite.Checked = False
                rbDateTime.Checked = True
        End Select
        If My.Forms.MainForm.HighlightColor <> Me.ColorToInt(Color.Empty) Then
            chkColor.Checked = True
            ColorEdit.Color = IntToColor(My.Forms.MainForm.HighlightColor)
        Else
            chkColor.Checked = False
            ColorEdit.Enabled = False
        End If
    End Sub

    Public Function ColorToInt(ByVal c As Color) As Integer
        Return c.ToArgb()
    End Function

    Public Function IntToColor(ByVal value As Integer) As Color
        Return Color.FromArgb(value)
    End Function

    Private Sub ShowFontNames()
        If MainForm.OutputFont.Style.ToString() = "" Then
            FontPref.Text = MainForm.OutputFont.FontFamily.Name & "" & MainForm.OutputFont.Size.ToString() & ""
        ElseIf MainForm.OutputFont.Style.ToString() = "" Then
            FontPref.Text = MainForm.OutputFont.FontFamily.Name & "" & MainForm.OutputFont.Size.ToString() & "" & MainForm.OutputFont.Style.ToString()
        Else
            FontPref.Text = MainForm.OutputFont.FontFamily.Name & "" & MainForm.OutputFont.Size.ToString() & "" & MainForm.OutputFont.Style.ToString()
        End If
        If MainForm.CardFont.Style.ToString() = "" Then
            FontPrefCard.Text = MainForm.CardFont.FontFamily.Name & "" & MainForm.CardFont.Size.ToString() & ""
        ElseIf MainForm.CardFont.Style.ToString() = "" Then
            FontPrefCard.Text = MainForm.CardFont.FontFamily.Name & "" & MainForm.CardFont.Size.ToString() & "" & MainForm.CardFont.Style.ToString()
        Else
            FontPrefCard.Text = MainForm.CardFont.FontFamily.Name & "" & MainForm.CardFont.Size.ToString() & "" & MainForm.CardFont.Style.ToString()
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Helpers.ShowHelp("", Me, "")
        ScreenHighlight.Flash(New Rectangle(8, 40, 520, 320))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim result As DialogResult = OpenFileDialog1.ShowDialog()
        If result = DialogResult.OK Then
            txtDeftsLoc.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Function FindNode(ByVal text As String, ByVal nodes As TreeNodeCollection) As TreeNode
        Dim found As TreeNode = Nothing
        For Each node As TreeNode In nodes
            If node.Text = text Then
                found = node
            ElseIf node.GetNodeCount(False) > 0 Then
                found = FindNode(text, node.Nodes)
            End If
            If found IsNot Nothing Then Exit For
        Next
        Return found
    End Function

    Private Sub optAssocEJMU_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles optAssocEJMU.Click
        AssociationsChanged = True
    End Sub

    Private Sub optAssocEZM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAssocEZM.Click
        AssociationsChanged = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button2.Click
        Me.FontDialog1.Font = MainForm.OutputFont
        Dim result As DialogResult = FontDialog1.ShowDialog()
        If FontDialog1.Font.Style.ToString() = "" Then
            FontPref.Text = FontDialog1.Font.FontFamily.Name & "" & FontDialog1.Font.Size.ToString() & ""
            Exit Sub
        End If
        If FontDialog1.Font.Style.ToString() = "" Then
            FontPref.Text = FontDialog1.Font.FontFamily.Name & "" & FontDialog1.Font.Size.ToString() & "" & FontDialog1.Font.Style.ToString()
            Exit Sub
        End If
        FontPref.Text = FontDialog1.Font.FontFamily.Name & "" & FontDialog1.Font.Size.ToString() & "" & FontDialog1.Font.Style.ToString()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.FontDialog2.Font = MainForm.CardFont
        Dim result As DialogResult = FontDialog2.ShowDialog()
        If FontDialog2.Font.Style.ToString() = "" Then
            FontPrefCard.Text = FontDialog2.Font.FontFamily.Name & "" & FontDialog2.Font.Size.ToString() & ""
            Exit Sub
        End If
        If FontDialog2.Font.Style.ToString() = "" Then
            FontPrefCard.Text = FontDialog2.Font.FontFamily.Name & "" & FontDialog2.Font.Size.ToString() & "" & FontDialog2.Font.Style.ToString()
            Exit Sub
        End If
        FontPrefCard.Text = FontDialog2.Font.FontFamily.Name & "" & FontDialog2.Font.Size.ToString() & "" & FontDialog2.Font.Style.ToString()
    End Sub

    Private Sub forceDecimal_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles forceDecimal.CheckedChanged
        If forceDecimal.Checked Then
            Dim answer As MsgBoxResult = MsgBox("", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub optShowName_CheckedChanged(sender As Object, e As EventArgs) Handles optShowName.CheckedChanged
        If optShowName.Checked Then
            cboTitleBar.Enabled = True
            If My.Forms.MainForm.TitleBarIndex <> 0 Then
                cboTitleBar.SelectedIndex = My.Forms.MainForm.TitleBarIndex
                Exit Sub
            End If
            cboTitleBar.SelectedIndex = 0
            Exit Sub
        End If
        cboTitleBar.Enabled = False
    End Sub

    Private Sub Options_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown

    End Sub

    Private Sub btnCheck_Click(sender As Object, e As EventArgs) Handles btnCheck.Click
        If Not Helpers.IsOnline() Then
            Dim answer As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim updateThread As New Thread(AddressOf CheckForUpdate)
        updateThread.Start()
    End Sub

    Public Sub CheckForUpdate()
        Me.Cursor = Cursors.WaitCursor
        Dim currentVersion As String = CStr(My.Application.Info.Version.Major) & "" & CStr(My.Application.Info.Version.Minor) & "" & CStr(My.Application.Info.Version.Build) & "" & CStr(My.Application.Info.Version.Revision)
        Try
            Dim client As New TimeoutWebClient With {.Timeout = 10000}
            client.DownloadFile(New Uri(""), CStr(MainForm.TempFolder & ""))
            Dim reader As New UpdateInfoReader()
            reader.Load(CStr(MainForm.TempFolder & ""), False)
            LatestVersion = reader.Section("").Key("").GetValue()
            DownloadUrl = reader.Section("").Key("").GetValue()
            If LatestVersion <> currentVersion Then
                Dim result As DialogResult = My.Forms.UpdateForm.ShowDialog(Me)
                My.Forms.UpdateForm.Dispose()
            Else
                Dim answer As MsgBoxResult = MsgBox("", MsgBoxStyle.Information)
            End If
            If My.Computer.FileSystem.FileExists(CStr(MainForm.TempFolder & "")) Then
                My.Computer.FileSystem.DeleteFile(CStr(MainForm.TempFolder & ""))
            End If
            Me.Cursor = Cursors.Default
            Exit Sub
        Catch ex As WebException
            If ex.Status = WebExceptionStatus.ProtocolError Then
                Dim response As HttpWebResponse = CType(ex.Response, HttpWebResponse)
                If response.StatusCode = HttpStatusCode.NotFound Then
                    Dim notFoundAnswer As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
                    Helpers.LogError("", ex)
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                Dim errorAnswer As MsgBoxResult = MsgBox("" & ex.Message & "" & response.StatusCode.ToString(), MsgBoxStyle.Critical)
                Helpers.LogError("", ex)
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        Catch ex As Exception
            If TypeOf ex Is IO.IOException Then
                Dim ioAnswer As MsgBoxResult = MsgBox("", MsgBoxStyle.Critical)
                Helpers.LogError("", ex)
            Else
                Dim errorAnswer As MsgBoxResult = MsgBox("" & ex.Message, MsgBoxStyle.Critical)
                Helpers.LogError("", ex)
            End If
        Finally
            If My.Computer.FileSystem.FileExists(CStr(MainForm.TempFolder & "")) Then
                My.Computer.FileSystem.DeleteFile(CStr(MainForm.TempFolder & ""))
            End If
            If My.Computer.FileSystem.FileExists(CStr(MainForm.TempFolder & "")) Then
                My.Computer.FileSystem.DeleteFile(CStr(MainForm.TempFolder & ""))
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub optMax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMax.CheckedChanged
        If optMax.Checked Then
            If Me.DpiX > 96.0! Then
                chkHighDPI.Enabled = True
                Exit Sub
            End If
            chkHighDPI.Enabled = False
            Exit Sub
        End If
        chkHighDPI.Enabled = False
    End Sub

    Private Sub chkHighDPI_CheckedChanged(sender As Object, e As EventArgs) Handles chkHighDPI.CheckedChanged

    End Sub

    Private Sub btnChange_Click(sender As Object, e As EventArgs) Handles btnChange.Click
        Dim result As DialogResult = My.Forms.MainForm.CalcHotkey.ShowSetupDialog()
        lblCalcHotkey.Text = "" & My.Forms.MainForm.CalcHotkey.DisplayText
    End Sub

    Private Sub XtraTabPage8_Paint(sender As Object, e As PaintEventArgs) Handles XtraTabPage8.Paint

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim result As DialogResult = My.Forms.MainForm.ResetHotkey.ShowSetupDialog()
        lblResetHotkey.Text = "" & My.Forms.MainForm.ResetHotkey.DisplayText
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim result As DialogResult = My.Forms.MainForm.QuickSaveHotkey.ShowSetupDialog()
        lblQuickSaveHotkey.Text = "" & My.Forms.MainForm.QuickSaveHotkey.DisplayText
    End Sub

    Private Sub chkDisableAllHotkeys_CheckedChanged(sender As Object, e As EventArgs) Handles chkDisableAllHotkeys.CheckedChanged
        If chkDisableAllHotkeys.Checked Then
            lblCalcHotkey.Enabled = False
            lblQuickSaveHotkey.Enabled = False
            lblResetHotkey.Enabled = False
            btnChange.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            My.Forms.MainForm.CalcHotkey.Enabled = False
            My.Forms.MainForm.ResetHotkey.Enabled = False
            My.Forms.MainForm.QuickSaveHotkey.Enabled = False
            My.Forms.MainForm.HotkeysEnabled = False
            Exit Sub
        End If
        lblCalcHotkey.Enabled = True
        lblQuickSaveHotkey.Enabled = True
        lblResetHotkey.Enabled = True
        btnChange.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        My.Forms.MainForm.CalcHotkey.Enabled = True
        My.Forms.MainForm.ResetHotkey.Enabled = True
        My.Forms.MainForm.QuickSaveHotkey.Enabled = True
        My.Forms.MainForm.HotkeysEnabled = True
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Dim result As DialogResult = VistaFolderBrowserDialog1.ShowDialog()
        If result = DialogResult.OK Then
            txtBackupLocation.Text = VistaFolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub rbOverwrite_CheckedChanged(sender As Object, e As EventArgs) Handles rbOverwrite.CheckedChanged
        If rbOverwrite.Checked Then
            My.Forms.MainForm.BackupMode = 0
        End If
    End Sub

    Private Sub rbDateTime_CheckedChanged(sender As Object, e As EventArgs) Handles rbDateTime.CheckedChanged
        If rbDateTime.Checked Then
            My.Forms.MainForm.BackupMode = 1
        End If
    End Sub
End Class
