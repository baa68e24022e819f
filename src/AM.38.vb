' Manages the AM form's input fields, two online checks and minimize handling. Key filters and
' validation handlers keep the numeric text boxes inside fixed ranges, the two share boxes are
' rebalanced to total 100 when either loses focus, and most edits set FieldChanged so other code
' can tell the form was altered. Preset and split buttons write fixed values straight into those
' boxes. CheckForUpdates downloads a version file into AppDataFolder, compares its latest version
' with the running one, shows UpdateForm when it is newer, and deletes the downloaded files in its
' Finally block. CheckLicenseOnline sends the stored license code and running version to a web
' request and removes the license when the reply marks it revoked.
Imports System.IO
Imports System.Net
Imports Gurock.SmartInspect
Imports LogicNP.CryptoLicensing

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A key is swallowed by setting KeyChar to ChrW(0). Digits pass, as do backspace, carriage
    ''' return and ChrW(Keys.Delete), which is character 46, a period, so a decimal point can be
    ''' typed here.
    ''' </summary>
    Private Sub IntervalTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) Then
            If Not e.KeyChar = ChrW(Keys.Back) Then
                If Not e.KeyChar = ChrW(Keys.Delete) Then
                    If Not e.KeyChar = ChrW(Keys.Enter) Then
                        e.KeyChar = ChrW(0)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Non-numeric text is blanked and then defaulted to 1, so "abc" becomes 1. Values above 60 are
    ''' clamped, with a warning, only outside loading and closing; while LoadingData or ClosingForm
    ''' is set, a value such as 90 is left as it is.
    ''' </summary>
    Private Sub IntervalTextBox_Validating(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(IntervalTextBox.Text) Then
            IntervalTextBox.Text = ""
        End If

        If String.IsNullOrEmpty(IntervalTextBox.Text) Then
            IntervalTextBox.Text = CStr(1)
        End If

        If CInt(IntervalTextBox.Text) > 60 AndAlso Not Me.LoadingData AndAlso Not Me.ClosingForm Then
            Dim result As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
            IntervalTextBox.Text = CStr(60)
        End If
    End Sub

    ''' <summary>
    ''' When EditMode is 1, entering the box sets the help tooltip for it. The other Enter handlers
    ''' below follow the same pattern for their own boxes.
    ''' </summary>
    Private Sub IntervalTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.EditMode = 1 Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(IntervalTextBox, "")
        End If
    End Sub

    Private Sub IntervalTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.FieldChanged = True
    End Sub

    ''' <summary>
    ''' Uses the same filter as the interval box, so digits, backspace, carriage return and a period
    ''' are accepted.
    ''' </summary>
    Private Sub RetryTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim keyChar As Char = e.KeyChar
        If keyChar.ToString() <> "" Then
            If Not IsNumeric(e.KeyChar) Then
                If Not e.KeyChar = ChrW(Keys.Back) Then
                    If Not e.KeyChar = ChrW(Keys.Delete) Then
                        If Not e.KeyChar = ChrW(Keys.Enter) Then
                            e.KeyChar = ChrW(0)
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Non-numeric or empty text becomes 1, and anything above 10 is clamped, so 25 becomes 10.
    ''' </summary>
    Private Sub RetryTextBox_Validating(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(RetryTextBox.Text) Then
            RetryTextBox.Text = ""
        End If

        If String.IsNullOrEmpty(RetryTextBox.Text) Then
            RetryTextBox.Text = CStr(1)
        End If

        If CInt(RetryTextBox.Text) > 10 Then
            RetryTextBox.Text = CStr(10)
        End If
    End Sub

    Private Sub RetryTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.EditMode = 1 Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(RetryTextBox, "")
        End If
    End Sub

    Private Sub RetryTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.FieldChanged = True
    End Sub

    ''' <summary>
    ''' Unlike the interval filter, this one rejects keys through e.Handled and does not allow the
    ''' Delete-code character, so a period cannot be typed into a share.
    ''' </summary>
    Private Sub FirstShareTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "" Then
                If Not e.KeyChar = ChrW(Keys.Back) Then
                    If Not e.KeyChar = ChrW(Keys.Enter) Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empty or invalid text becomes 0, and values above 100 become 100. A first share of 0 forces
    ''' the second share to 100, so the pair still totals 100.
    ''' </summary>
    Private Sub FirstShareTextBox_Validating(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(FirstShareTextBox.Text) Then
            FirstShareTextBox.Text = ""
        End If

        If String.IsNullOrEmpty(FirstShareTextBox.Text) Then
            FirstShareTextBox.Text = CStr(0)
        End If

        If CInt(FirstShareTextBox.Text) > 100 Then
            FirstShareTextBox.Text = CStr(100)
        End If

        If CInt(FirstShareTextBox.Text) = 0 Then
            SecondShareTextBox.Text = CStr(100)
        End If
    End Sub

    Private Sub FirstShareTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.EditMode = 1 Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(FirstShareTextBox, "")
        End If
    End Sub

    ''' <summary>
    ''' A non-zero share sets the other share to its complement, capped at 100: typing 65 gives 35,
    ''' and 140 gives 0. FieldChanged is set whenever the box has any text, even when it is
    ''' non-numeric.
    ''' </summary>
    Private Sub FirstShareTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If FirstShareTextBox.Text <> String.Empty Then
            If IsNumeric(FirstShareTextBox.Text) AndAlso CInt(FirstShareTextBox.Text) <> 0 Then
                SecondShareTextBox.Text = CStr(100 - Math.Min(CDbl(FirstShareTextBox.Text), 100))
            End If
            Me.FieldChanged = True
        End If
    End Sub

    Private Sub SecondShareTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "" Then
                If Not e.KeyChar = ChrW(Keys.Back) Then
                    If Not e.KeyChar = ChrW(Keys.Enter) Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the first share's validation: 0 or empty here pushes the first share to 100.
    ''' </summary>
    Private Sub SecondShareTextBox_Validating(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(SecondShareTextBox.Text) Then
            SecondShareTextBox.Text = ""
        End If

        If String.IsNullOrEmpty(SecondShareTextBox.Text) Then
            SecondShareTextBox.Text = CStr(0)
        End If

        If CInt(SecondShareTextBox.Text) > 100 Then
            SecondShareTextBox.Text = CStr(100)
        End If

        If CInt(SecondShareTextBox.Text) = 0 Then
            FirstShareTextBox.Text = CStr(100)
        End If
    End Sub

    Private Sub SecondShareTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.EditMode = 1 Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(SecondShareTextBox, "")
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the first share's rebalancing, so typing 30 here sets the first share to 70.
    ''' </summary>
    Private Sub SecondShareTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If SecondShareTextBox.Text <> String.Empty Then
            If IsNumeric(SecondShareTextBox.Text) AndAlso CInt(SecondShareTextBox.Text) <> 0 Then
                FirstShareTextBox.Text = CStr(100 - Math.Min(CDbl(SecondShareTextBox.Text), 100))
            End If
            Me.FieldChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Same filter as the interval box; a period passes because of the Delete-code character.
    ''' </summary>
    Private Sub AmountTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) Then
            If Not e.KeyChar = ChrW(Keys.Back) Then
                If Not e.KeyChar = ChrW(Keys.Delete) Then
                    If Not e.KeyChar = ChrW(Keys.Enter) Then
                        e.KeyChar = ChrW(0)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empty or invalid text becomes 0. Non-zero values are capped at 999, so 1500 becomes 999.
    ''' </summary>
    Private Sub AmountTextBox_Validating(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(AmountTextBox.Text) Then
            AmountTextBox.Text = ""
        End If

        If String.IsNullOrEmpty(AmountTextBox.Text) Then
            AmountTextBox.Text = CStr(0)
        End If

        If CInt(AmountTextBox.Text) <> 0 Then
            If CInt(AmountTextBox.Text) > 999 Then
                AmountTextBox.Text = CStr(999)
            End If
        End If
    End Sub

    Private Sub AmountTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.EditMode = 1 Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(AmountTextBox, "")
        End If
    End Sub

    Private Sub AmountTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.FieldChanged = True
    End Sub

    ''' <summary>
    ''' Every keystroke in the offset box marks the form changed, not only leaving it.
    ''' </summary>
    Private Sub OffsetTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.FieldChanged = True
    End Sub

    ''' <summary>
    ''' A non-zero numeric offset is reset to 0 while FixedCheckBox is checked. Otherwise the
    ''' remainder becomes 100 minus the offset, so 25 gives 75, and with no clamp 130 gives -30.
    ''' </summary>
    Private Sub OffsetTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If OffsetTextBox.Text <> String.Empty Then
            If IsNumeric(OffsetTextBox.Text) Then
                If CInt(OffsetTextBox.Text) <> 0 Then
                    If FixedCheckBox.Checked Then
                        OffsetTextBox.Text = CStr(0)
                    Else
                        RemainderTextBox.Text = CStr(100 - CDbl(OffsetTextBox.Text))
                    End If
                End If
            End If
            Me.FieldChanged = True
        End If
    End Sub

    Private Sub HelpButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SiAuto.Main.LogMessage("")
    End Sub

    ''' <summary>
    ''' The split buttons set both shares directly without raising the validating or lost-focus
    ''' handlers. Each pair they write already totals 100.
    ''' </summary>
    Private Sub EvenSplitButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        FirstShareTextBox.Text = CStr(50)
        SecondShareTextBox.Text = CStr(50)
    End Sub

    Private Sub SixtyFortySplitButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        FirstShareTextBox.Text = CStr(60)
        SecondShareTextBox.Text = CStr(40)
    End Sub

    Private Sub SeventyThirtySplitButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        FirstShareTextBox.Text = CStr(70)
        SecondShareTextBox.Text = CStr(30)
    End Sub

    ''' <summary>
    ''' Each preset writes straight into AmountTextBox, bypassing the key filter; the range check
    ''' applies only when the box later validates.
    ''' </summary>
    Private Sub AmountPreset1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AmountTextBox.Text = ""
    End Sub

    Private Sub AmountPreset2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AmountTextBox.Text = ""
    End Sub

    Private Sub AmountPreset3_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AmountTextBox.Text = ""
    End Sub

    Private Sub AmountPreset4_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AmountTextBox.Text = ""
    End Sub

    Private Sub AmountPreset5_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AmountTextBox.Text = ""
    End Sub

    Private Sub AmountPreset6_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AmountTextBox.Text = ""
    End Sub

    Private Sub AmountPreset7_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AmountTextBox.Text = ""
    End Sub

    Private Sub AmountPreset8_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AmountTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' PerformClick raises the button's Click only when the button can be selected, so a disabled
    ''' or hidden action button ignores the shortcut.
    ''' </summary>
    Private Sub FirstShortcut_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        FirstActionButton.PerformClick()
    End Sub

    Private Sub SecondShortcut_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SecondActionButton.PerformClick()
    End Sub

    Private Sub ClearNotesButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        NotesRichTextBox.Clear()
    End Sub

    ''' <summary>
    ''' With a selection, bold is toggled on the selected text only. SelectionFont is Nothing when
    ''' the selection mixes fonts, and the handler then does nothing. Without a selection, the whole
    ''' control's font is changed. Xor removes the Bold flag and keeps the other styles, so
    ''' Bold|Italic becomes Italic.
    ''' </summary>
    Private Sub BoldButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If NotesRichTextBox.SelectionLength > 0 Then
            With NotesRichTextBox
                If .SelectionFont Is Nothing Then Exit Sub
                If .SelectionFont.Bold Then
                    .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style Xor FontStyle.Bold)
                Else
                    .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style Or FontStyle.Bold)
                End If
            End With
        Else
            With NotesRichTextBox
                If .Font.Bold Then
                    .Font = New Font(.Font, .Font.Style Xor FontStyle.Bold)
                Else
                    .Font = New Font(.Font, .Font.Style Or FontStyle.Bold)
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' The title is rebuilt from BaseTitle plus the name, the detail label or both, according to
    ''' TitleStyle 0, 1 or 2. Any other style leaves the title unchanged. Exceptions are swallowed
    ''' so typing never fails here.
    ''' </summary>
    Private Sub NameTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Me.ShowTitleDetail Then
                Select Case Me.TitleStyle
                    Case 0
                        Me.Text = Me.BaseTitle & "" & NameTextBox.Text
                    Case 1
                        Me.Text = Me.BaseTitle & "" & DetailToolStripLabel.Text
                    Case 2
                        Me.Text = Me.BaseTitle & "" & NameTextBox.Text & "" & DetailToolStripLabel.Text & ""
                End Select
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub NameTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.EditMode = 1 Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(NameTextBox, "")
        End If
    End Sub

    Private Sub NameTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.FieldChanged = True
    End Sub

    ''' <summary>
    ''' The exact runtime type is compared, so controls derived from TextBox or RichTextBox do not
    ''' match. A TextBox keeps only one undo step and a second Undo would reverse the first, so
    ''' ClearUndo stops repeated clicks from toggling. The RichTextBox keeps its multi-level undo
    ''' history.
    ''' </summary>
    Private Sub UndoMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActiveControl.GetType() Is GetType(TextBox) Then
            Dim editBox As TextBox = CType(Me.GetFocusedControl(), TextBox)
            If editBox.CanUndo Then
                editBox.Undo()
                editBox.ClearUndo()
            End If
        End If
        If Me.ActiveControl.GetType() Is GetType(RichTextBox) Then
            Dim richEditBox As RichTextBox = CType(Me.GetFocusedControl(), RichTextBox)
            If richEditBox.CanUndo Then
                richEditBox.Undo()
            End If
        End If
    End Sub

    Private Sub CheckForUpdates()
        ' The running version, built from Major, Minor and Build, is the key the notes are looked
        ' up by. The latest version is compared with the running one part by part, as a Version.
        Dim currentVersion As String = CStr(My.Application.Info.Version.Major) & "" & CStr(My.Application.Info.Version.Minor) & "" & CStr(My.Application.Info.Version.Build)
        ' Both downloads and every cleanup delete use AppDataFolder-based paths. The Finally block
        ' removes leftovers and clears ManualUpdateCheck on every exit, including the early Return
        ' below.
        Try
            Dim client As New TimeoutWebClient()
            client.Timeout = 10000
            client.DownloadFile(New Uri(""), CStr(AppDataFolder & ""))
            Dim versionFile As New IniFile()
            versionFile.Load(CStr(AppDataFolder & ""), False)
            LatestVersion = versionFile.GetSection("").GetKey("").GetValue()
            ' CDate throws on a malformed date, and that failure reaches the general Exception
            ' handler.
            LatestReleaseDate = CDate(versionFile.GetSection("").GetKey("").GetValue())
            DownloadAddress = versionFile.GetSection("").GetKey("").GetValue()
            ReleaseNotes = versionFile.GetSection("").GetKey("").GetValue()
            VersionNotes = versionFile.GetSection("").GetKey(currentVersion).GetValue()
            ' Unless ForceUpdateCheck is set, a stored registry value of True under the latest
            ' version's name ends the check before any comparison, so no dialog appears.
            If Not ForceUpdateCheck Then
                If My.Computer.Registry.GetValue("", LatestVersion, Nothing) IsNot Nothing Then
                    If My.Computer.Registry.GetValue("", LatestVersion, Nothing) = True Then
                        Return
                    End If
                End If
            End If
            Dim latest As Version = Nothing
            If Version.TryParse(LatestVersion, latest) AndAlso latest > My.Application.Info.Version Then
                client.DownloadFile(New Uri(""), CStr(AppDataFolder & ""))
                Dim result As DialogResult = My.Forms.UpdateForm.ShowDialog(Me)
                ' Disposing the default instance makes the next My.Forms.UpdateForm access create
                ' a fresh form.
                My.Forms.UpdateForm.Dispose()
                My.Computer.FileSystem.DeleteFile(CStr(AppDataFolder & ""))
                My.Computer.FileSystem.DeleteFile(CStr(AppDataFolder & ""))
            Else
                ' The no-update message appears only for a manual check with NotifyNoUpdate on;
                ' automatic checks stay silent.
                If ManualUpdateCheck = True Then
                    If CBool(Me.NotifyNoUpdate = True) Then
                        Dim answer As MsgBoxResult = MsgBox("", MsgBoxStyle.Information)
                        My.Computer.FileSystem.DeleteFile(CStr(AppDataFolder & ""))
                    End If
                End If
                If My.Computer.FileSystem.FileExists(CStr(AppDataFolder & "")) Then
                    My.Computer.FileSystem.DeleteFile(CStr(AppDataFolder & ""))
                End If
                If My.Computer.FileSystem.FileExists(CStr(AppDataFolder & "")) Then
                    My.Computer.FileSystem.DeleteFile(CStr(AppDataFolder & ""))
                End If
            End If
        Catch ex As WebException
            ' Manual checks report the failure in a message box as well as logging it; automatic
            ' checks only log. A protocol error carries an HTTP response, so 404 gets its own
            ' message, and other codes show the exception text and status code.
            If ManualUpdateCheck = True Then
                If ex.Status = WebExceptionStatus.ProtocolError Then
                    Dim response As HttpWebResponse = CType(ex.Response, HttpWebResponse)
                    If response.StatusCode = HttpStatusCode.NotFound Then
                        Dim answer As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
                        SiAuto.Main.LogException("", ex)
                    Else
                        Dim answer As MsgBoxResult = MsgBox("" & ex.Message & "" & response.StatusCode.ToString(), MsgBoxStyle.Exclamation)
                        SiAuto.Main.LogException("", ex)
                    End If
                Else
                    Dim answer As MsgBoxResult = MsgBox("" & ex.Message, MsgBoxStyle.Exclamation)
                    SiAuto.Main.LogException("", ex)
                End If
            Else
                SiAuto.Main.LogException("", ex)
            End If
        Catch ex As Exception
            ' An IOException, for example from loading or deleting the downloaded files, gets its
            ' own message. Any other exception shows its text.
            If ManualUpdateCheck = True Then
                If TypeOf ex Is IOException Then
                    Dim answer As MsgBoxResult = MsgBox("", MsgBoxStyle.Exclamation)
                    SiAuto.Main.LogException("", ex)
                Else
                    Dim answer As MsgBoxResult = MsgBox("" & ex.Message, MsgBoxStyle.Exclamation)
                    SiAuto.Main.LogException("", ex)
                End If
            Else
                SiAuto.Main.LogException("", ex)
            End If
        Finally
            If My.Computer.FileSystem.FileExists(CStr(AppDataFolder & "")) Then
                My.Computer.FileSystem.DeleteFile(CStr(AppDataFolder & ""))
            End If
            If My.Computer.FileSystem.FileExists(CStr(AppDataFolder & "")) Then
                My.Computer.FileSystem.DeleteFile(CStr(AppDataFolder & ""))
            End If
            ' Resetting the flag means a later check is treated as automatic unless a caller sets
            ' ManualUpdateCheck again first.
            ManualUpdateCheck = False
        End Try
    End Sub

    Private Sub ReferenceTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.EditMode = 1 Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(ReferenceTextBox, "")
        End If
    End Sub

    ''' <summary>
    ''' The settings form is shown modally, then disposed so the next access builds a new instance.
    ''' </summary>
    Private Sub SettingsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim result As DialogResult = My.Forms.SettingsForm.ShowDialog()
        My.Forms.SettingsForm.Dispose()
    End Sub

    ''' <summary>
    ''' OptionsShown mirrors the panel's visibility, so other code can read the state without
    ''' touching the panel.
    ''' </summary>
    Private Sub OptionsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not OptionsPanel.Visible Then
            OptionsPanel.Visible = True
            Me.OptionsShown = True
        Else
            OptionsPanel.Visible = False
            Me.OptionsShown = False
        End If
    End Sub

    Private Sub LockDatesButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        StartDateEdit.Properties.ReadOnly = True
        EndDateEdit.Properties.ReadOnly = True
    End Sub

    Private Sub UnlockDatesButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        StartDateEdit.Properties.ReadOnly = False
        EndDateEdit.Properties.ReadOnly = False
    End Sub

    Private Sub LogButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SiAuto.Main.LogMessage("")
    End Sub

    ''' <summary>
    ''' &amp;H112 is WM_SYSCOMMAND, and the low four bits of wParam are masked off before comparing
    ''' with SC_MINIMIZE (&amp;HF020). The bounds are saved before the base class minimizes the
    ''' window, so they still describe the normal window. Exceptions are swallowed, and
    ''' MyBase.WndProc runs for every message.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try
            Select Case m.Msg
                Case &H112
                    If New IntPtr(m.WParam.ToInt32() And &HFFF0) = New IntPtr(&HF020) Then
                        Me.SavedLeft = Me.Left
                        Me.SavedTop = Me.Top
                        Me.SavedWidth = Me.Width
                        Me.SavedHeight = Me.Height
                        Me.ShowInTaskbar = False
                    End If
            End Select
        Catch ex As Exception
        End Try
        MyBase.WndProc(m)
    End Sub

    Public Sub CheckLicenseOnline()
        ' The license is stored in a file under AppDataFolder and built with LicenseKey. It is
        ' disposed after the Try, because every exception inside the Try is caught.
        Dim license As CryptoLicense = New CryptoLicense(LicenseStorageMode.ToFile, CStr(AppDataFolder & ""), CStr(Me.LicenseKey))
        Try
            Dim version As String = CStr(My.Application.Info.Version.Major) & "" & CStr(My.Application.Info.Version.Minor) & "" & CStr(My.Application.Info.Version.Build)
            Dim responseText As String
            Dim responseStream As Stream
            Dim licenseCode As String
            ' The license code sent with the request is read from a file. If it is missing or the
            ' request fails, the exception is logged and LicenseRevoked keeps its previous value.
            licenseCode = My.Computer.FileSystem.ReadAllText(CStr(AppDataFolder & ""))
            Dim request As WebRequest = WebRequest.Create("" & licenseCode & "" & version)
            ' WebRequest.Timeout is in milliseconds, so the request waits up to ten seconds.
            request.Timeout = 10000
            Dim response As WebResponse = request.GetResponse()
            responseStream = response.GetResponseStream()
            Dim reader As New StreamReader(responseStream)
            responseText = reader.ReadToEnd()
            reader.Close()
            response.Close()
            ' Only a reply matching the first case sets LicenseRevoked; every other reply,
            ' including unrecognized text, clears it.
            Select Case responseText
                Case ""
                    LicenseRevoked = True
                Case ""
                    LicenseRevoked = False
                Case Else
                    LicenseRevoked = False
            End Select
            If LicenseRevoked = True Then
                ' If license.Remove throws, the license file is deleted permanently instead. Only
                ' errors are shown as dialogs during that delete.
                Try
                    If My.Computer.FileSystem.FileExists(CStr(AppDataFolder & "")) Then
                        Dim removed As Boolean = license.Remove()
                    End If
                Catch ex As Exception
                    My.Computer.FileSystem.DeleteFile(CStr(AppDataFolder & ""), FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
                End Try
            End If
        Catch ex As Exception
            SiAuto.Main.LogException("", ex)
        End Try
        license.Dispose()
    End Sub

End Class
