' Event handlers for the main form: printing or previewing a document and the form itself,
' filtering numeric input for a count and two shares that are kept summing to 100, and opening the
' settings, workspace and help, gated by license status and an optional password. Printer choice
' always comes from PrintDialogMain.PrinterSettings, which the print handlers copy to
' PrintDocumentMain or PrintFormMain just before printing. The handlers share form state:
' LicenseValidated, ShowPreview and ShowTips are read here, while isErrorFromPreview,
' PreviewRequested, ValuesChanged, SharesAdjusted and TrialExpired are set here for use elsewhere.
Imports A
Imports System.Drawing.Printing
Imports LogicNP.CryptoLicensing

Namespace Global.Project
Partial Public NotInheritable Class Main
    Inherits Form

#Region " Private Methods "

    ''' <summary>
    ''' Prints or previews PrintDocumentMain in the main preview dialog, after three checks in
    ''' order: license validated, at least one installed printer, and the selected printer name
    ''' valid. Each failed check shows a warning and stops.
    ''' </summary>
    Private Sub nmuMPV_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Reset the preview error flag
        Me.isErrorFromPreview = False

        ' Check if the user has the rights to print
        If Not Me.LicenseValidated Then
            MsgBox("", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Check if the user has printers, if none then stop this routine
        If PrinterSettings.InstalledPrinters.Count = 0 Then
            MsgBox("", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Create printer settings for the selected printer
        Dim psPrintSetting As New PrinterSettings
        ' A fresh PrinterSettings holding only the selected name is used so that IsValid tests
        ' whether that printer exists, without changing the dialog's own settings object.
        psPrintSetting.PrinterName = Me.PrintDialogMain.PrinterSettings.PrinterName

        ' Verify the printer is available
        If psPrintSetting.IsValid Then

            Try
                ' Show the preview first when it is selected
                If CBool(Me.ShowPreview) Then
                    ' StandardPrintController replaces the default controller, so no
                    ' printing-status window appears while pages are generated.
                    Me.PrintDocumentMain.PrintController = New StandardPrintController
                    Me.PrintDocumentMain.PrinterSettings = Me.PrintDialogMain.PrinterSettings
                    Me.PrintPreviewDialogMain.Document = Me.PrintDocumentMain
                    Me.PrintPreviewDialogMain.WindowState = FormWindowState.Normal
                    Me.PrintPreviewDialogMain.StartPosition = FormStartPosition.CenterScreen
                    ' GetPreviewSize's result is converted to a Size. The window starts centred at
                    ' that size and at 100% zoom, which is Zoom 1.0.
                    Me.PrintPreviewDialogMain.Size = CType(GetPreviewSize(), Size)
                    Me.PrintPreviewDialogMain.UseAntiAlias = True
                    Me.PrintPreviewDialogMain.PrintPreviewControl.Zoom = 1.0
                    ' Modal call. The pages are rendered from PrintDocumentMain while the preview
                    ' is open, so any failure in that rendering lands in the Catch below.
                    Me.PrintPreviewDialogMain.ShowDialog()
                Else
                    ' Start printing
                    Me.PrintDocumentMain.PrintController = New StandardPrintController
                    Me.PrintDocumentMain.PrinterSettings = Me.PrintDialogMain.PrinterSettings
                    Me.PrintDocumentMain.Print()
                End If
            Catch ex As Exception
                ' Check if the error message should be shown
                If chkBoxShowMsgPrintGrid Then
                    ' When the checkbox flag is set, the exception's feedback text is shown
                    ' directly. Otherwise the exception is logged and only a fixed warning is
                    ' shown.
                    MsgBox(GetExceptionFeedback(ex), MsgBoxStyle.Exclamation)
                Else
                    WriteErrorLog("", ex)
                    MsgBox("", MsgBoxStyle.Exclamation)
                End If
            End Try

        Else
            ' Show validation message
            MsgBox("", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Follows the same checks and branches as nmuMPV_Click, with three differences. It previews
    ''' through PrintPreviewDialogDetail, it sets PreviewRequested before printing, and its error
    ''' text includes ex.Message.
    ''' </summary>
    Private Sub btnMPVPreview_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Check if the user has the rights to print
        If Not Me.LicenseValidated Then
            MsgBox("", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Check if the user has printers
        If PrinterSettings.InstalledPrinters.Count = 0 Then
            MsgBox("", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Create printer settings for the selected printer
        Dim psPrintSetting As New PrinterSettings
        psPrintSetting.PrinterName = Me.PrintDialogMain.PrinterSettings.PrinterName

        ' Verify the printer is available
        If psPrintSetting.IsValid Then

            Try
                ' Reset the preview error flag
                Me.isErrorFromPreview = False
                ' Set before the preview or print starts, so other code running during that call
                ' can see that a preview was asked for.
                Me.PreviewRequested = True

                If CBool(Me.ShowPreview) Then
                    Me.PrintDocumentMain.PrintController = New StandardPrintController
                    Me.PrintDocumentMain.PrinterSettings = Me.PrintDialogMain.PrinterSettings
                    Me.PrintPreviewDialogDetail.Document = Me.PrintDocumentMain
                    Me.PrintPreviewDialogDetail.WindowState = FormWindowState.Normal
                    Me.PrintPreviewDialogDetail.StartPosition = FormStartPosition.CenterScreen
                    Me.PrintPreviewDialogDetail.Size = CType(GetPreviewSize(), Size)
                    Me.PrintPreviewDialogDetail.UseAntiAlias = True
                    Me.PrintPreviewDialogDetail.PrintPreviewControl.Zoom = 1.0
                    Me.PrintPreviewDialogDetail.ShowDialog()
                Else
                    Me.PrintDocumentMain.PrintController = New StandardPrintController
                    Me.PrintDocumentMain.PrinterSettings = Me.PrintDialogMain.PrinterSettings
                    Me.PrintDocumentMain.Print()
                End If

            Catch ex As Exception
                ' Check if the error message should be displayed to user
                If chkBoxShowMsgPrintGrid Then
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                Else
                    WriteErrorLog("", ex)
                    MsgBox("" & ex.Message, MsgBoxStyle.Exclamation)
                End If
            End Try
        Else
            ' Show validation warning
            MsgBox("", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Prints the form itself through PrintFormMain, always in landscape. Unlike the two handlers
    ''' above, it checks only for printers and a valid printer name, not the license, and every
    ''' failure is logged.
    ''' </summary>
    Private Sub btnMPVPrint_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Check if the user has printers
        If PrinterSettings.InstalledPrinters.Count = 0 Then
            MsgBox("", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Create printer settings for the selected printer
        Dim psPrintSetting As New PrinterSettings
        psPrintSetting.PrinterName = Me.PrintDialogMain.PrinterSettings.PrinterName

        ' Verify the printer is available
        If psPrintSetting.IsValid Then

            Try
                If CBool(Me.ShowPreview) Then
                    ' With PrintToPreview, Print opens a preview instead of sending output to the
                    ' printer. AutoScroll is turned off before printing.
                    Me.PrintFormMain.PrintAction = PrintAction.PrintToPreview
                    Me.PrintFormMain.Form.AutoScroll = False
                    ' This writes to the dialog's shared settings. The user's orientation, saved
                    ' here, is put back after Print returns.
                    Dim currentLandscape As Boolean = Me.PrintDialogMain.PrinterSettings.DefaultPageSettings.Landscape
                    ' PrintFormMain receives the same settings object, so it sees landscape. The
                    ' user's saved orientation is restored only after Print.
                    Me.PrintDialogMain.PrinterSettings.DefaultPageSettings.Landscape = True
                    Me.PrintFormMain.PrinterSettings = Me.PrintDialogMain.PrinterSettings
                    Me.PrintFormMain.Print()

                    ' Revert the orientation selected by the user
                    Me.PrintDialogMain.PrinterSettings.DefaultPageSettings.Landscape = currentLandscape

                Else

                    ' Get current orientation
                    Dim currentLandscape As Boolean = Me.PrintDialogMain.PrinterSettings.DefaultPageSettings.Landscape
                    Me.PrintDialogMain.PrinterSettings.DefaultPageSettings.Landscape = True
                    Me.PrintFormMain.Form.AutoScroll = False

                    ' Set the print action to printer
                    Me.PrintFormMain.PrintAction = PrintAction.PrintToPrinter
                    Me.PrintFormMain.PrinterSettings = Me.PrintDialogMain.PrinterSettings
                    Me.PrintFormMain.Print()

                    ' Revert the orientation selected by the user
                    Me.PrintDialogMain.PrinterSettings.DefaultPageSettings.Landscape = currentLandscape
                End If
            Catch ex As Exception
                ' Trap any error that occurs
                WriteErrorLog("", ex)
                MsgBox("", MsgBoxStyle.Exclamation)
            End Try

        Else
            MsgBox("", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Key filter shared in the same form by the three numeric boxes. '+' and '-' are first turned
    ''' into a null character. Any remaining character that ValidateNumeric rejects, other than '.'
    ''' or ',', is dropped by marking the key as handled.
    ''' </summary>
    Private Sub txtCount_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        ' Check if the user entered + or -
        If ((CStr(e.KeyChar) = "+" Or CStr(e.KeyChar) = "-")) Then e.KeyChar = ControlChars.NullChar
        ' Accept only numbers and the decimal separators
        If Not ValidateNumeric(e.KeyChar) Then
            If CStr(e.KeyChar) <> "+" Then
                If Not e.KeyChar = "."c Then
                    If Not e.KeyChar = ","c Then
                        e.Handled = True
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Text that IsNumeric rejects is cleared. Setting Text here raises TextChanged again, so the
    ''' handler runs a second time on the new value. For example, a pasted "12a" becomes empty, and
    ''' that empty text disables the share controls.
    ''' </summary>
    Private Sub txtCount_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

        If Not IsNumeric(Me.txtCount.Text) Then
            Me.txtCount.Text = ""
        End If
        If String.IsNullOrEmpty(Me.txtCount.Text) Then
            Me.txtCount.Text = ""
        End If

        ' Disable the shares when there is no count
        If String.IsNullOrEmpty(Me.txtCount.Text) OrElse CInt(Me.txtCount.Text) = 0 Then
            ' An empty count or a count of 0 disables both share boxes, their labels and the info
            ' box, and empties the info box.
            Me.txtSecondShare.Enabled = False
            Me.txtFirstShare.Enabled = False
            Me.txtShareInfo.Text = ""
            Me.txtShareInfo.Enabled = False
            Me.lblFirstShare.Enabled = False
            Me.lblSecondShare.Enabled = False
            Exit Sub
        End If

        ' Any count above zero re-enables the share controls before the upper limit is applied.
        Me.txtSecondShare.Enabled = True
        Me.txtFirstShare.Enabled = True
        Me.txtShareInfo.Enabled = True
        If Me.txtShareInfo.Text = "" Then
            Me.txtShareInfo.Text = ""
        End If
        Me.lblFirstShare.Enabled = True
        Me.lblSecondShare.Enabled = True

        ' Limit the count
        If CInt(Me.txtCount.Text) > 100 Then
            ' Values above 100 are clamped. For example, typing 250 sets the text to "100", and
            ' the handler runs once more on that value.
            Me.txtCount.Text = CStr(100)
        End If

    End Sub

    ''' <summary>
    ''' Only when ShowTips is 1 are the tooltip title and text assigned as the box gains focus.
    ''' </summary>
    Private Sub txtCount_Enter(ByVal sender As Object, ByVal e As EventArgs)

        If Me.ShowTips = 1 Then
            Me.ttHelp.ToolTipTitle = ""
            Me.ttHelp.SetToolTip(Me.txtCount, "")
        End If

    End Sub

    Private Sub txtCount_Leave(ByVal sender As Object, ByVal e As EventArgs)

        ' Marks that input changed once focus leaves the count, whether or not the text was
        ' edited.
        Me.ValuesChanged = True

    End Sub

    Private Sub txtFirstShare_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        If ((CStr(e.KeyChar) = "+" Or CStr(e.KeyChar) = "-")) Then e.KeyChar = ControlChars.NullChar
        If Not ValidateNumeric(e.KeyChar) Then
            If CStr(e.KeyChar) <> "+" Then
                If Not e.KeyChar = "."c Then
                    If Not e.KeyChar = ","c Then
                        e.Handled = True
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Non-numeric text is cleared. When the first share becomes empty, the count is cleared too,
    ''' which sends the count box down its "no count" path.
    ''' </summary>
    Private Sub txtFirstShare_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

        If Not IsNumeric(Me.txtFirstShare.Text) Then
            Me.txtFirstShare.Text = ""
        End If
        If String.IsNullOrEmpty(Me.txtFirstShare.Text) Then
            Me.txtCount.Text = ""
            Exit Sub
        End If

        ' A first share of 0 gives the whole 100 to the second share at once, without waiting for
        ' Leave.
        If CInt(Me.txtFirstShare.Text) = 0 Then
            Me.txtSecondShare.Text = CStr(100)
        End If
        ' Clamps to 100. The new text raises TextChanged once more, and "100" passes the checks
        ' unchanged.
        If CInt(Me.txtFirstShare.Text) > 100 Then
            Me.txtFirstShare.Text = CStr(100)
        End If

    End Sub

    Private Sub txtFirstShare_Enter(ByVal sender As Object, ByVal e As EventArgs)

        If Me.ShowTips = 1 Then
            Me.ttHelp.ToolTipTitle = ""
            Me.ttHelp.SetToolTip(Me.txtFirstShare, "")
        End If

    End Sub

    Private Sub txtFirstShare_Leave(ByVal sender As Object, ByVal e As EventArgs)

        ' The two shares always add up to the whole
        If Me.txtFirstShare.Text <> String.Empty Then
            If IsNumeric(Me.txtFirstShare.Text) Then
                If CInt(Me.txtFirstShare.Text) <> 0 Then
                    ' The second share is set to the complement. For example, a first share of 30
                    ' gives "70". A value of 0 skips this line because TextChanged has already set
                    ' the second share to 100. Both flags are raised for any numeric entry.
                    Me.txtSecondShare.Text = CStr(100 - CInt(Me.txtFirstShare.Text))
                End If
                Me.SharesAdjusted = True
                Me.ValuesChanged = True
            End If
        End If

    End Sub

    Private Sub txtSecondShare_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        If ((CStr(e.KeyChar) = "+" Or CStr(e.KeyChar) = "-")) Then e.KeyChar = ControlChars.NullChar
        If Not ValidateNumeric(e.KeyChar) Then
            If CStr(e.KeyChar) <> "+" Then
                If Not e.KeyChar = "."c Then
                    If Not e.KeyChar = ","c Then
                        e.Handled = True
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub txtSecondShare_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

        ' Mirrors txtFirstShare_TextChanged with the two shares swapped: empty clears the count, 0
        ' gives the first share 100, and values above 100 are clamped.
        If Not IsNumeric(Me.txtSecondShare.Text) Then
            Me.txtSecondShare.Text = ""
        End If
        If String.IsNullOrEmpty(Me.txtSecondShare.Text) Then
            Me.txtCount.Text = ""
            Exit Sub
        End If

        If CInt(Me.txtSecondShare.Text) = 0 Then
            Me.txtFirstShare.Text = CStr(100)
        End If
        If CInt(Me.txtSecondShare.Text) > 100 Then
            Me.txtSecondShare.Text = CStr(100)
        End If

    End Sub

    Private Sub txtSecondShare_Enter(ByVal sender As Object, ByVal e As EventArgs)

        If Me.ShowTips = 1 Then
            Me.ttHelp.ToolTipTitle = ""
            Me.ttHelp.SetToolTip(Me.txtSecondShare, "")
        End If

    End Sub

    Private Sub txtSecondShare_Leave(ByVal sender As Object, ByVal e As EventArgs)

        ' The two shares always add up to the whole
        If Me.txtSecondShare.Text <> String.Empty Then
            If IsNumeric(Me.txtSecondShare.Text) Then
                If CInt(Me.txtSecondShare.Text) <> 0 Then
                    ' Complement in the other direction. For example, a second share of 45 sets
                    ' the first share to 55. A value of 0 is left to TextChanged, as on the first
                    ' share.
                    Me.txtFirstShare.Text = CStr(100 - CInt(Me.txtSecondShare.Text))
                End If
                Me.SharesAdjusted = True
                Me.ValuesChanged = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reloads the license from its file under AppFolder using LicenseKey and branches on the
    ''' resulting status. Valid and EvaluationExpired both lead to the same password and
    ''' settings-window flow. The expired case first shows a warning and sets TrialExpired. Any
    ''' other status only shows a warning.
    ''' </summary>
    Private Sub mnuSettings_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Check the license before opening the settings
        Dim license As New CryptoLicense(LicenseStorageMode.ToFile, CStr(AppFolder & ""), CStr(Me.LicenseKey))
        ' Load must run before Status is read, because the status reflects the license data loaded
        ' from the file.
        license.Load()
        Dim status As LicenseStatus = license.Status

        Select Case status
            Case LicenseStatus.Valid
                If Me.PasswordProtected Then
                    Me.dlgPassword.ShowDialog()
                    Dim storedPassword As Object = My.Computer.Registry.GetValue("", "", Nothing)
                    ' The password typed in the dialog is compared with the stored registry value
                    ' after DecryptText. The password dialog is disposed on both the match and the
                    ' mismatch path.
                    If Me.dlgPassword.Password = DecryptText(CStr(storedPassword), "") Then
                        Me.dlgPassword.Dispose()
                        ' A settings window already on screen is brought forward with Activate
                        ' instead of being opened a second time. Otherwise it is opened modally
                        ' with this form as owner.
                        If My.Forms.frmSettings.Visible Then
                            Try
                                My.Forms.frmSettings.Activate()
                            Catch ex As InvalidOperationException
                                If ex.Message.Contains("") Then
                                    MsgBox(My.Resources.msgFormOpen, MsgBoxStyle.Exclamation)
                                End If
                            End Try
                        Else
                            Try
                                My.Forms.frmSettings.ShowDialog(Me)
                            Catch ex As InvalidOperationException
                                If ex.Message.Contains("") Then
                                    MsgBox(My.Resources.msgFormOpen, MsgBoxStyle.Exclamation)
                                End If
                            End Try
                        End If
                    Else
                        MsgBox("", MsgBoxStyle.Exclamation)
                        Me.dlgPassword.Dispose()
                    End If
                Else
                    If My.Forms.frmSettings.Visible Then
                        Try
                            My.Forms.frmSettings.Activate()
                        Catch ex As InvalidOperationException
                            If ex.Message.Contains("") Then
                                MsgBox(My.Resources.msgFormOpen, MsgBoxStyle.Exclamation)
                            End If
                        End Try
                    Else
                        Try
                            My.Forms.frmSettings.ShowDialog(Me)
                        Catch ex As InvalidOperationException
                            If ex.Message.Contains("") Then
                                MsgBox(My.Resources.msgFormOpen, MsgBoxStyle.Exclamation)
                            End If
                        End Try
                    End If
                End If

            Case LicenseStatus.EvaluationExpired
                MsgBox("", MsgBoxStyle.Exclamation)
                ' Set before the password prompt, so the flag stays set even if the password check
                ' fails.
                TrialExpired = True
                If Me.PasswordProtected Then
                    Me.dlgPassword.ShowDialog()
                    Dim storedPassword As Object = My.Computer.Registry.GetValue("", "", Nothing)
                    If Me.dlgPassword.Password = DecryptText(CStr(storedPassword), "") Then
                        Me.dlgPassword.Dispose()
                        If My.Forms.frmSettings.Visible Then
                            Try
                                My.Forms.frmSettings.Activate()
                            Catch ex As InvalidOperationException
                                If ex.Message.Contains("") Then
                                    MsgBox(My.Resources.msgFormOpen, MsgBoxStyle.Exclamation)
                                End If
                            End Try
                        Else
                            Try
                                My.Forms.frmSettings.ShowDialog(Me)
                            Catch ex As InvalidOperationException
                                If ex.Message.Contains("") Then
                                    MsgBox(My.Resources.msgFormOpen, MsgBoxStyle.Exclamation)
                                End If
                            End Try
                        End If
                    Else
                        MsgBox("", MsgBoxStyle.Exclamation)
                        Me.dlgPassword.Dispose()
                    End If
                Else
                    If My.Forms.frmSettings.Visible Then
                        Try
                            My.Forms.frmSettings.Activate()
                        Catch ex As InvalidOperationException
                            If ex.Message.Contains("") Then
                                MsgBox(My.Resources.msgFormOpen, MsgBoxStyle.Exclamation)
                            End If
                        End Try
                    Else
                        Try
                            My.Forms.frmSettings.ShowDialog(Me)
                        Catch ex As InvalidOperationException
                            If ex.Message.Contains("") Then
                                MsgBox(My.Resources.msgFormOpen, MsgBoxStyle.Exclamation)
                            End If
                        End Try
                    End If
                End If

            Case Else
                MsgBox("", MsgBoxStyle.Exclamation)
        End Select

    End Sub

    Private Sub mnuWorkspace_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' The cached LicenseValidated flag is checked first, and the license file is then
        ' reloaded. Only a Valid status opens the workspace. An expired evaluation only warns,
        ' unlike the settings menu.
        If Me.LicenseValidated Then
            ' Check the license before opening the workspace
            Dim license As New CryptoLicense(LicenseStorageMode.ToFile, CStr(AppFolder & ""), CStr(Me.LicenseKey))
            license.Load()
            Dim status As LicenseStatus = license.Status

            Select Case status
                Case LicenseStatus.Valid
                    ' Same pattern as the settings window: an already visible window is activated,
                    ' and a hidden one is shown modally with this form as owner.
                    If My.Forms.frmWorkspace.Visible Then
                        Try
                            My.Forms.frmWorkspace.Activate()
                        Catch ex As InvalidOperationException
                            If ex.Message.Contains("") Then
                                MsgBox(My.Resources.msgFormOpen, MsgBoxStyle.Exclamation)
                            End If
                        End Try
                    Else
                        Try
                            My.Forms.frmWorkspace.ShowDialog(Me)
                        Catch ex As InvalidOperationException
                            If ex.Message.Contains("") Then
                                MsgBox(My.Resources.msgFormOpen, MsgBoxStyle.Exclamation)
                            End If
                        End Try
                    End If
                Case LicenseStatus.EvaluationExpired
                    MsgBox("", MsgBoxStyle.Exclamation)
                Case Else
                    MsgBox("", MsgBoxStyle.Exclamation)
            End Select
        Else
            MsgBox("", MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Sub mnuHelp_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Open the help file
        Try
            ' HelpMode 1 or 2 builds the target from HelpPath. Any other mode builds it from
            ' AppFolder.
            If Me.HelpMode = 1 Or Me.HelpMode = 2 Then
                ' Process.Start hands the path to the shell, which opens it with whatever
                ' application is associated with it.
                Process.Start(Me.HelpPath & "")
            Else
                Process.Start(AppFolder & "")
            End If
        Catch ex As Exception
            ' Any failure to start the help shows a warning only, and the exception is not logged.
            MsgBox("", MsgBoxStyle.Exclamation)
        End Try

    End Sub

#End Region

End Class
End Namespace
