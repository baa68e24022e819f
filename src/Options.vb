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
            My.Forms.AM.TipsMode = 1
            My.Forms.AM.TipTimer.Enabled = True
        Else
            My.Forms.AM.TipsMode = 0
            My.Forms.AM.TipTimer.Enabled = False
        End If
        My.Forms.AM.OptUpgrade = optUpgrade.Checked
        My.Forms.AM.OptUpdates = optUpdates.Checked
        My.Forms.AM.OptPrecise = optPrecise.Checked
        My.Forms.AM.OptPaths = optPaths.Checked
        My.Forms.AM.OptNewFile = optNewFile.Checked
        My.Forms.AM.OptOpenFile = optOpenFile.Checked
        My.Forms.AM.OptAskExit = optAskExit.Checked
        My.Forms.AM.OptNotes = optNotes.Checked
        AM.CZA = FontDialog1.Font
        AM.AZA = FontDialog2.Font
        My.Forms.AM.VMA = alwayspp.Checked
        My.Forms.AM.SZA = forceDecimal.Checked
        My.Forms.AM.BNA = optShowName.Checked
        My.Forms.AM.OptAlternate = chkAlternate.Checked
        My.Forms.AM.OptWordpad = chkWordpad.Checked
        My.Forms.AM.OptAutoCalc = chkAutoCalc.Checked
        My.Forms.AM.FIA = chkHighDPI.Checked
        My.Forms.AM.CFA = chkBackup.Checked
        My.Forms.AM.XIA = txtBackupLocation.Text
        If chkWordpad.Checked Then
            My.Forms.AM.mnuOpenInEditor.Text = ""
        Else
            My.Forms.AM.mnuOpenInEditor.Text = ""
        End If
        If optShowName.Checked Then
            My.Forms.AM.RNA = cboTitleBar.SelectedIndex
            Select Case My.Forms.AM.RNA
                Case 0
                    My.Forms.AM.Text = My.Forms.AM.UNA & "" & My.Forms.AM.txtRecName.Text
                Case 1
                    My.Forms.AM.Text = My.Forms.AM.UNA & "" & My.Forms.AM.DetailToolStripLabel.Text
                Case 2
                    My.Forms.AM.Text = My.Forms.AM.UNA & "" & My.Forms.AM.txtRecName.Text & "" & My.Forms.AM.DetailToolStripLabel.Text & ""
            End Select
        Else
            My.Forms.AM.RNA = 0
        End If
        If Not optUpgrade.Checked Then
            My.Forms.AM.chkUpgrade.Enabled = False
            My.Forms.AM.chkUpgrade.Checked = False
        Else
            My.Forms.AM.chkUpgrade.Enabled = True
            My.Forms.AM.chkUpgrade.Checked = True
        End If
        If optUseFile.Checked Then
            If txtDeftsLoc.Text = "" Then
                Dim missingFileAnswer As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
                optDefaults.Checked = True
            Else
                My.Forms.AM.VLA = True
                My.Forms.AM.LNA = txtDeftsLoc.Text
            End If
        Else
            My.Forms.AM.VLA = False
            My.Forms.AM.LNA = ""
        End If
        If optMax.Checked Then
            My.Forms.AM.WMA = True
            My.Forms.AM.AutoSizeMode = AutoSizeMode.GrowOnly
            My.Forms.AM.AutoSize = False
            My.Forms.AM.FormBorderStyle = FormBorderStyle.Sizable
            My.Forms.AM.MaximizeBox = True
            My.Forms.AM.Panel1.AutoScroll = True
            My.Forms.AM.StatusBar.SizingGrip = True
        Else
            If My.Forms.AM.WindowState = FormWindowState.Maximized Then
                My.Forms.AM.WindowState = FormWindowState.Normal
            End If
            My.Forms.AM.WMA = False
            My.Forms.AM.AutoSize = True
            My.Forms.AM.FormBorderStyle = FormBorderStyle.FixedSingle
            My.Forms.AM.AutoSizeMode = AutoSizeMode.GrowAndShrink
            My.Forms.AM.MaximizeBox = False
            My.Forms.AM.Panel1.AutoScroll = False
            My.Forms.AM.StatusBar.SizingGrip = False
        End If
        If optHearts.Checked Then
            My.Forms.AM.ONA = True
            My.Forms.AM.JuiceRating.Shape = ShaperRater.Rater.eShape.Heart
            My.Forms.AM.JuiceRating.ShapeColorFill = Color.Red
            My.Forms.AM.JuiceRating.ShapeColorHover = Color.Red
            My.Forms.AM.JuiceRating.Refresh()
        Else
            My.Forms.AM.ONA = False
            My.Forms.AM.JuiceRating.Shape = ShaperRater.Rater.eShape.Star
            My.Forms.AM.JuiceRating.ShapeColorFill = Color.Gold
            My.Forms.AM.JuiceRating.ShapeColorHover = Color.Gold
            My.Forms.AM.JuiceRating.Refresh()
        End If
        If chkAlternate.Checked Then
            My.Forms.AM.ApplyAlternateColors()
        ElseIf CBool(WasAlternate) Then
            For i As Integer = 1 To 10
                Dim name1 As String = "" & i.ToString()
                Dim name2 As String = "" & i.ToString()
                Dim name3 As String = "" & i.ToString()
                Dim name4 As String = "" & i.ToString()
                Dim name5 As String = "" & i.ToString()
                Dim label1 As Label = CType(My.Forms.AM.Controls("").Controls("").Controls(name1), Label)
                Dim label2 As Label = CType(My.Forms.AM.Controls("").Controls("").Controls(name2), Label)
                Dim label3 As Label = CType(My.Forms.AM.Controls("").Controls("").Controls(name3), Label)
                Dim label4 As Label = CType(My.Forms.AM.Controls("").Controls("").Controls(name4), Label)
                Dim label5 As Label = CType(My.Forms.AM.Controls("").Controls("").Controls(name5), Label)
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
                        Utilities.LogError("", ex)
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
                    Utilities.LogError("", ex)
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
                            Utilities.LogError("", ex)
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
                        Utilities.LogError("", ex)
                        Dim failedAnswer As MsgBoxResult = MsgBox("", MsgBoxStyle.Critical)
                        Exit Sub
                    End Try
                End If
            End If
        End If
        My.Forms.AM.RIA = CInt(My.Forms.AM.SystemHotKey.HotKey)
        My.Forms.AM.UIA = CInt(My.Forms.AM.SystemHotKey2.HotKey)
        My.Forms.AM.GIA = CInt(My.Forms.AM.SystemHotKey3.HotKey)
        If chkColor.Checked Then
            My.Forms.AM.IFA = Me.ColorToInt(ColorEdit.Color)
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
            Helpers.AddShieldIcon(optAssocEJMU)
            Helpers.AddShieldIcon(optAssocEZM)
        End If
        If My.Forms.AM.IsCompact Then
            optMax.Enabled = False
            optMax.Checked = False
        End If
        If My.Forms.AM.AutoCalcAvailable Then
            chkAutoCalc.Enabled = True
        Else
            chkAutoCalc.Enabled = False
        End If
        If AM.FLA Then
            optAssocEJMU.Enabled = False
            optAssocEZM.Enabled = False
        ElseIf Not My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "") Then
            optAssocEJMU.Enabled = False
            optAssocEZM.Enabled = False
        End If
        optTips.Checked = (My.Forms.AM.TipsMode <> 0)
        optUpgrade.Checked = My.Forms.AM.OptUpgrade
        optUpdates.Checked = My.Forms.AM.OptUpdates
        optPrecise.Checked = My.Forms.AM.OptPrecise
        optPaths.Checked = My.Forms.AM.OptPaths
        optNewFile.Checked = My.Forms.AM.OptNewFile
        optOpenFile.Checked = My.Forms.AM.OptOpenFile
        optAskExit.Checked = My.Forms.AM.OptAskExit
        optNotes.Checked = My.Forms.AM.OptNotes
        optMax.Checked = My.Forms.AM.WMA
        optHearts.Checked = My.Forms.AM.ONA
        optNoNotesPrint.Checked = AM.CLA
        optShowName.Checked = My.Forms.AM.BNA
        chkAlternate.Checked = My.Forms.AM.OptAlternate
        If My.Forms.AM.OptAlternate Then
            WasAlternate = True
        End If
        cboTitleBar.SelectedIndex = 0
        chkWordpad.Checked = My.Forms.AM.OptWordpad
        chkAutoCalc.Checked = My.Forms.AM.OptAutoCalc
        alwayspp.Checked = CBool(My.Forms.AM.VMA)
        forceDecimal.Checked = My.Forms.AM.SZA
        chkHighDPI.Checked = My.Forms.AM.FIA
        chkBackup.Checked = My.Forms.AM.CFA
        txtBackupLocation.Text = My.Forms.AM.XIA
        If optMax.Checked Then
            If Me.DpiX > 96.0! Then
                chkHighDPI.Enabled = True
            Else
                chkHighDPI.Enabled = False
            End If
        End If
        ShowFontNames()
        If optShowName.Checked Then
            cboTitleBar.SelectedIndex = My.Forms.AM.RNA
            cboTitleBar.Text = cboTitleBar.GetItemText(My.Forms.AM.RNA)
        Else
            cboTitleBar.Enabled = False
        End If
        If My.Computer.Registry.GetValue("", "", Nothing) = "" Then
            optAssocEZM.Checked = True
        End If
        If My.Computer.Registry.GetValue("", "", Nothing) = "" Then
            optAssocEJMU.Checked = True
        End If
        If My.Forms.AM.VLA Then
            optUseFile.Checked = True
            txtDeftsLoc.Text = My.Forms.AM.LNA
        Else
            optDefaults.Checked = True
            txtDeftsLoc.Text = ""
        End If
        If Globalization.CultureInfo.CurrentCulture.LCID <> 1033 Then
            forceDecimal.Enabled = True
        Else
            forceDecimal.Enabled = False
        End If
        If Not My.Forms.AM.PIA Then
            lblCalcHotkey.Enabled = True
            lblQuickSaveHotkey.Enabled = True
            lblResetHotkey.Enabled = True
            btnChange.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            My.Forms.AM.SystemHotKey.Enabled = True
            My.Forms.AM.SystemHotKey2.Enabled = True
            My.Forms.AM.SystemHotKey3.Enabled = True
            chkDisableAllHotkeys.Checked = False
        Else
            lblCalcHotkey.Enabled = False
            lblQuickSaveHotkey.Enabled = False
            lblResetHotkey.Enabled = False
            btnChange.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            My.Forms.AM.SystemHotKey.Enabled = False
            My.Forms.AM.SystemHotKey2.Enabled = False
            My.Forms.AM.SystemHotKey3.Enabled = False
            My.Forms.AM.PIA = True
            chkDisableAllHotkeys.Checked = True
        End If
        lblCalcHotkey.Text = My.Forms.AM.SystemHotKey.DisplayText
        lblResetHotkey.Text = My.Forms.AM.SystemHotKey2.DisplayText
        lblQuickSaveHotkey.Text = My.Forms.AM.SystemHotKey3.DisplayText
        If AM.FLA Then
            chkBackup.Enabled = False
            txtBackupLocation.Enabled = False
            btnSelect.Enabled = False
            chkAutoCalc.Enabled = False
        End If
        Select Case My.Forms.AM.AFA
            Case 0
                rbOverwrite.Checked = True
                rbDateTime.Checked = False
            Case 1
                rbOverwrite.Checked = False
                rbDateTime.Checked = True
        End Select
        If My.Forms.AM.IFA <> Me.ColorToInt(Color.Empty) Then
            chkColor.Checked = True
            ColorEdit.Color = IntToColor(My.Forms.AM.IFA)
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
        If AM.CZA.Style.ToString() = "" Then
            FontPref.Text = AM.CZA.FontFamily.Name & "" & AM.CZA.Size.ToString() & ""
        ElseIf AM.CZA.Style.ToString() = "" Then
            FontPref.Text = AM.CZA.FontFamily.Name & "" & AM.CZA.Size.ToString() & "" & AM.CZA.Style.ToString()
        Else
            FontPref.Text = AM.CZA.FontFamily.Name & "" & AM.CZA.Size.ToString() & "" & AM.CZA.Style.ToString()
        End If
        If AM.AZA.Style.ToString() = "" Then
            FontPrefCard.Text = AM.AZA.FontFamily.Name & "" & AM.AZA.Size.ToString() & ""
        ElseIf AM.AZA.Style.ToString() = "" Then
            FontPrefCard.Text = AM.AZA.FontFamily.Name & "" & AM.AZA.Size.ToString() & "" & AM.AZA.Style.ToString()
        Else
            FontPrefCard.Text = AM.AZA.FontFamily.Name & "" & AM.AZA.Size.ToString() & "" & AM.AZA.Style.ToString()
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp(My.Settings.OptionsHelpUrl, Me, "")
        System.Windows.Forms.Cursor.Clip = New Rectangle(8, 40, 520, 320)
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
        Me.FontDialog1.Font = AM.CZA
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
        Me.FontDialog2.Font = AM.AZA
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

    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint

    End Sub

    Private Sub optShowName_CheckedChanged(sender As Object, e As EventArgs) Handles optShowName.CheckedChanged
        If optShowName.Checked Then
            cboTitleBar.Enabled = True
            If My.Forms.AM.RNA <> 0 Then
                cboTitleBar.SelectedIndex = My.Forms.AM.RNA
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
        If Not Helpers.IsInternetAvailable() Then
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
            client.DownloadFile(New Uri(My.Settings.UpdateUrl), CStr(AppInfo.UpdateFolder & "update.ini"))
            Dim reader As New IniFile()
            reader.Load(CStr(AppInfo.UpdateFolder & "update.ini"), False)
            LatestVersion = reader.GetSection("").GetKey("LatestVersion").GetValue()
            DownloadUrl = reader.GetSection("").GetKey("InstallerUrl").GetValue()
            If LatestVersion <> currentVersion Then
                Dim result As DialogResult = My.Forms.UpdateForm.ShowDialog(Me)
                My.Forms.UpdateForm.Dispose()
            Else
                Dim answer As MsgBoxResult = MsgBox("", MsgBoxStyle.Information)
            End If
            If My.Computer.FileSystem.FileExists(CStr(AppInfo.UpdateFolder & "update.ini")) Then
                My.Computer.FileSystem.DeleteFile(CStr(AppInfo.UpdateFolder & "update.ini"))
            End If
            Me.Cursor = Cursors.Default
            Exit Sub
        Catch ex As WebException
            If ex.Status = WebExceptionStatus.ProtocolError Then
                Dim response As HttpWebResponse = CType(ex.Response, HttpWebResponse)
                If response.StatusCode = HttpStatusCode.NotFound Then
                    Dim notFoundAnswer As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
                    Utilities.LogError("", ex)
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
                Dim errorAnswer As MsgBoxResult = MsgBox("" & ex.Message & "" & response.StatusCode.ToString(), MsgBoxStyle.Critical)
                Utilities.LogError("", ex)
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            Dim failAnswer As MsgBoxResult = MsgBox("" & ex.Message, MsgBoxStyle.Critical)
            Utilities.LogError("", ex)
        Catch ex As Exception
            If TypeOf ex Is IO.IOException Then
                Dim ioAnswer As MsgBoxResult = MsgBox("", MsgBoxStyle.Critical)
                Utilities.LogError("", ex)
            Else
                Dim errorAnswer As MsgBoxResult = MsgBox("" & ex.Message, MsgBoxStyle.Critical)
                Utilities.LogError("", ex)
            End If
        Finally
            If My.Computer.FileSystem.FileExists(CStr(AppInfo.UpdateFolder & "update.ini")) Then
                My.Computer.FileSystem.DeleteFile(CStr(AppInfo.UpdateFolder & "update.ini"))
            End If
            If My.Computer.FileSystem.FileExists(CStr(AppInfo.UpdateFolder & "")) Then
                My.Computer.FileSystem.DeleteFile(CStr(AppInfo.UpdateFolder & ""))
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
        Dim result As DialogResult = My.Forms.AM.SystemHotKey.ShowSetupDialog()
        lblCalcHotkey.Text = "" & My.Forms.AM.SystemHotKey.DisplayText
    End Sub

    Private Sub XtraTabPage8_Paint(sender As Object, e As PaintEventArgs) Handles XtraTabPage8.Paint

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim result As DialogResult = My.Forms.AM.SystemHotKey2.ShowSetupDialog()
        lblResetHotkey.Text = "" & My.Forms.AM.SystemHotKey2.DisplayText
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim result As DialogResult = My.Forms.AM.SystemHotKey3.ShowSetupDialog()
        lblQuickSaveHotkey.Text = "" & My.Forms.AM.SystemHotKey3.DisplayText
    End Sub

    Private Sub chkDisableAllHotkeys_CheckedChanged(sender As Object, e As EventArgs) Handles chkDisableAllHotkeys.CheckedChanged
        If chkDisableAllHotkeys.Checked Then
            lblCalcHotkey.Enabled = False
            lblQuickSaveHotkey.Enabled = False
            lblResetHotkey.Enabled = False
            btnChange.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            My.Forms.AM.SystemHotKey.Enabled = False
            My.Forms.AM.SystemHotKey2.Enabled = False
            My.Forms.AM.SystemHotKey3.Enabled = False
            My.Forms.AM.PIA = True
            Exit Sub
        End If
        lblCalcHotkey.Enabled = True
        lblQuickSaveHotkey.Enabled = True
        lblResetHotkey.Enabled = True
        btnChange.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        My.Forms.AM.SystemHotKey.Enabled = True
        My.Forms.AM.SystemHotKey2.Enabled = True
        My.Forms.AM.SystemHotKey3.Enabled = True
        My.Forms.AM.PIA = False
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Dim result As DialogResult = VistaFolderBrowserDialog1.ShowDialog()
        If result = DialogResult.OK Then
            txtBackupLocation.Text = VistaFolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub rbOverwrite_CheckedChanged(sender As Object, e As EventArgs) Handles rbOverwrite.CheckedChanged
        If rbOverwrite.Checked Then
            My.Forms.AM.AFA = 0
        End If
    End Sub

    Private Sub rbDateTime_CheckedChanged(sender As Object, e As EventArgs) Handles rbDateTime.CheckedChanged
        If rbDateTime.Checked Then
            My.Forms.AM.AFA = 1
        End If
    End Sub
End Class
