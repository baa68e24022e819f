Imports System.IO
Imports System.Net
Imports LogicNP.CryptoLicensing

''' <summary>
''' Dialog for viewing, installing, activating and removing the license stored in the file named by
''' AM.UOA followed by "License.lic", which every method here opens with AM.LMA as the validation
''' key. ApplyLicenseSettings and DoLicenseMenu push the result onto the flags and menu item of
''' My.Forms.AM.
''' </summary>
Public NotInheritable Class FS
    ''' <summary>
    ''' Untyped fields. Only Default_Button1 is written here: True when the loaded license is Valid,
    ''' and False again after the license is removed.
    ''' </summary>
    Public Default_Button1
    Public Default_Button2
    Public Default_Button3

    ''' <summary>
    ''' True when licData holds text the user may have changed. When it is False, AcceptAndOpen
    ''' skips installation and only reapplies settings and closes. The loader clears it after
    ''' filling licData, and any edit of licData sets it again.
    ''' </summary>
    Public ShowSettings As Boolean = True

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Reading the chosen file into licData fires licData_TextChanged, so the loaded code
        ' counts as a user edit and will be installed on Accept.
        Dim dlgReturn As DialogResult = OpenFileDialog1.ShowDialog()

        If dlgReturn = DialogResult.OK Then
            Dim mySr As StreamReader = File.OpenText(OpenFileDialog1.FileName)
            licData.Text = mySr.ReadToEnd()
            mySr.Close()
        End If
    End Sub

    ''' <summary>
    ''' When the DisableEnterKey setting is on, a carriage return (character code 13) is swallowed
    ''' by replacing it with character 0.
    ''' </summary>
    Private Sub Form_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If My.Settings.DisableEnterKey Then
            If AscW(e.KeyChar) = 13 Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on Load. It shows the machine code, loads the stored license, fills the user, expiry,
    ''' features and status labels, and enables Button4 only for a Valid license. Any exception is
    ''' logged and reported, and the form closes.
    ''' </summary>
    Private Sub InitializeForm(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Enter triggers Button1 (AcceptAndOpen) and Escape triggers Button2, which only closes
        ' the form.
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2

        If My.Settings.ScaleResizableForms Then
            ' Automatic form scaling is switched off so that only Utilities.ApplyDpiScaling
            ' resizes this form.
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
            Utilities.ApplyDpiScaling(Me)
        End If

        Try
            ' A separate license object is used only to read the machine code. Any failure shows
            ' "Unavailable" instead of stopping the form from loading.
            Dim machineLicense As New CryptoLicense()
            Me.txtMachineID.Text = machineLicense.GetLocalMachineCodeAsString()
            machineLicense.Dispose()
        Catch ex As Exception
            Me.txtMachineID.Text = "Unavailable"
        End Try

        Try
            ' open the license
            Dim license As New CryptoLicense(LicenseStorageMode.ToFile, CStr(AM.UOA & "License.lic"), CStr(My.Forms.AM.LMA))
            ' ModLic.InitLicense is applied before Load, in the same order ApplyLicenseSettings
            ' uses.
            ModLic.InitLicense(license)
            ' A VB Collection keyed by the strings "1" to "4", so the same feature name can be
            ' added twice under different keys without an error.
            Dim features As New Collection

            Dim licExpireDate As String
            If license.Load() Then
                ' The status below is read whether or not Load succeeds, so a missing or
                ' unreadable file still gets a status message.
                Me.licData.Text = license.LicenseCode
                Me.licData.Select(Len(Me.licData.Text), 0)
                ' This must come after assigning licData.Text, because that assignment fires
                ' TextChanged, which sets ShowSettings back to True.
                Me.ShowSettings = False

                ' The user field "Name" is read with "#" passed as the second argument.
                Me.licUser.Text = license.GetUserDataFieldValue("Name", "#")

                Dim expires As Date = license.DateExpires
                licExpireDate = expires.ToShortDateString()
                ' When the short date text equals this value, "Lifetime" is shown. An evaluation
                ' license then overrides either text with "Evaluation".
                If licExpireDate = "12/31/2036" Then
                    licExpireDate = "Lifetime"
                End If
                If license.IsEvaluationLicense() Then
                    licExpireDate = "Evaluation"
                End If

                Me.licExpire.Text = licExpireDate

                If license.IsFeaturePresent(LicenseFeatures.Feature1, True) Then
                    features.Add("Pack 3D", CStr(1))
                End If

                If license.IsFeaturePresent(LicenseFeatures.Feature2, True) Then
                    features.Add("Pack Layout", CStr(2))
                    My.Forms.AM.PackLayout = True
                End If

                If license.IsFeaturePresent(LicenseFeatures.Feature3, True) Then
                    features.Add("ModuleB", CStr(3))
                End If

                ' An evaluation license adds "Pack Layout" under key "4". If Feature2 is also
                ' present, the name appears twice in the list.
                If license.IsEvaluationLicense() Then
                    features.Add("Pack Layout", CStr(4))
                End If

                ' With one feature, the label is set to its name. With two or more, each name plus
                ' ", " is appended to the label's current text. For example, Pack 3D and Pack
                ' Layout give "Pack 3D, Pack Layout, ".
                For Each featureName As Object In features
                    If features.Count = 0 Then
                        Me.lblFeatures.Text = "None"
                    ElseIf features.Count = 1 Then
                        Me.lblFeatures.Text = CStr(featureName)
                    Else
                        Me.lblFeatures.Text = Me.lblFeatures.Text & CStr(featureName) & ", "
                    End If
                Next

                ' Strips the trailing comma and space left by the loop, so "Pack 3D, Pack Layout,
                ' " becomes "Pack 3D, Pack Layout".
                If features.Count >= 2 Then
                    Dim featureList As String = Me.lblFeatures.Text.TrimEnd(New Char() {","c, " "c})
                    Me.lblFeatures.Text = featureList
                End If

            Else
                Me.licData.Text = String.Empty
                Me.licUser.Text = "Not registered"
            End If

            ' report the license status
            Select Case license.Status
                Case LicenseStatus.Valid
                    ' Button4 (remove license) is enabled only in this branch. Every other status
                    ' leaves it in its designer state.
                    Me.Default_Button1 = True

                    If license.IsEvaluationLicense() Then
                        Me.licStatus.Text = "You are using an evaluation license."
                    Else
                        Me.licStatus.Text = "Thank you for purchasing. Your license is valid."
                    End If

                    ' Replaces the "Lifetime" or "Evaluation" text with the full date whenever the
                    ' license has an expiry date. A valid evaluation license with a date therefore
                    ' shows the date.
                    If license.HasDateExpires Then
                        Me.licExpire.Text = CStr(license.DateExpires)
                    End If
                    Me.licStatus.ForeColor = Color.Green
                    Me.Button4.Enabled = True
                Case LicenseStatus.SerialCodeInvalid
                    Me.licStatus.Text = "The license code is invalid."
                    Me.licStatus.ForeColor = Color.Red
                Case LicenseStatus.SignatureInvalid
                    Me.licStatus.Text = "The license signature is invalid."
                    Me.licStatus.ForeColor = Color.Red
                Case LicenseStatus.MachineCodeInvalid
                    Me.licStatus.Text = "This license was issued for a different computer."
                    Me.licStatus.ForeColor = Color.Red
                Case LicenseStatus.Expired
                    Me.licStatus.Text = "Your license has expired. Please renew your license."
                    Me.licStatus.ForeColor = Color.DarkOrange
                Case LicenseStatus.UsageModeInvalid
                    Me.licStatus.Text = "This license is no longer valid."
                    Me.licStatus.ForeColor = Color.Red
                    If license.HasDateExpires Then
                        Me.licExpire.Text = CStr(license.DateExpires)
                    End If
                Case LicenseStatus.ActivationFailed
                    Me.licStatus.Text = "This license is no longer valid."
                    Me.licStatus.ForeColor = Color.Red
                    If license.HasDateExpires Then
                        Me.licExpire.Text = CStr(license.DateExpires)
                    End If
                Case LicenseStatus.UsageDaysExceeded
                    Me.licStatus.Text = "This license is no longer valid."
                    Me.licStatus.ForeColor = Color.Red
                    If license.HasDateExpires Then
                        Me.licExpire.Text = CStr(license.DateExpires)
                    End If
                Case LicenseStatus.UniqueUsageDaysExceeded
                    Me.licStatus.Text = "The number of days this license may be used has been reached."
                    Me.licStatus.ForeColor = Color.DarkOrange
                Case LicenseStatus.ExecutionsExceeded
                    Me.licStatus.Text = "This license is no longer valid."
                    Me.licStatus.ForeColor = Color.Red
                    If license.HasDateExpires Then
                        Me.licExpire.Text = CStr(license.DateExpires)
                    End If
                Case LicenseStatus.EvaluationlTampered
                    Me.licStatus.Text = "This license is no longer valid."
                    Me.licStatus.ForeColor = Color.Red
                Case LicenseStatus.GenericFailure
                    Me.licStatus.Text = "The license could not be checked. Please try again later."
                    Me.licStatus.ForeColor = Color.DarkOrange
                Case LicenseStatus.InstancesExceeded
                    Me.licStatus.Text = "The license is already in use by the maximum number of instances."
                    Me.licStatus.ForeColor = Color.DarkOrange
                Case LicenseStatus.RunTimeExceeded
                    Me.licStatus.Text = "The allowed run time of this license has been reached."
                    Me.licStatus.ForeColor = Color.DarkOrange
                Case LicenseStatus.CumulativeRunTimeExceeded
                    Me.licStatus.Text = "The total run time of this license has been used up."
                    Me.licStatus.ForeColor = Color.Red
                Case LicenseStatus.ServiceNotFound
                    Me.licStatus.Text = "The license service could not be reached."
                    Me.licStatus.ForeColor = Color.DarkOrange
                Case LicenseStatus.CustomValidationFailed
                    Me.licStatus.Text = "No license installed."
                    Me.licStatus.ForeColor = Color.Red
                ' Deactivated and any status not listed above end up here. Only Deactivated gets
                ' its own message.
                Case Else
                    If license.Status = LicenseStatus.Deactivated Then
                        Me.licStatus.Text = "This license has been deactivated."
                        Me.licStatus.ForeColor = Color.Red
                    Else
                        Me.licStatus.Text = "This license is invalid."
                        Me.licStatus.ForeColor = Color.Red
                    End If
            End Select
            ' close the license
            license.Dispose()

        Catch ex As Exception
            ' Logs, reports and closes. Exceptions thrown before Dispose leave the license object
            ' undisposed.
            Utilities.LogError("Reading the license failed.", ex)
            MsgBox("The license information could not be read: " & ex.Message, MsgBoxStyle.Critical)
            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Pushes the stored license onto My.Forms.AM. When the license loads with Valid status, flags
    ''' are only switched on, never off. Any other status switches them off. An empty licData also
    ''' switches everything off, whatever the file holds. All exceptions are swallowed.
    ''' </summary>
    Public Sub ApplyLicenseSettings()
        Try
            Dim license As New CryptoLicense(LicenseStorageMode.ToFile, CStr(AM.UOA & "License.lic"), CStr(My.Forms.AM.LMA))
            ModLic.InitLicense(license)
            Dim features As New Collection

            ' If Load fails, nothing changes in this block, and only the licData check below can
            ' clear the flags.
            If license.Load() Then
                If license.Status = LicenseStatus.Valid Then
                    ' Feature1 maps to LicensedShaper. Feature3 is not consulted here.
                    If license.IsFeaturePresent(LicenseFeatures.Feature1, True) Then
                        My.Forms.AM.LicensedShaper = True
                    End If

                    If license.IsFeaturePresent(LicenseFeatures.Feature2, True) Then
                        My.Forms.AM.PackLayout = True
                        My.Forms.AM.PACKToolStripMenuItem.Enabled = True
                    End If

                    ' An evaluation license unlocks PackLayout but does not enable the PACK menu
                    ' item.
                    If license.IsEvaluationLicense() Then
                        My.Forms.AM.PackLayout = True
                    End If
                Else
                    My.Forms.AM.LicensedShaper = False
                    My.Forms.AM.PackLayout = False
                    ' LicensedRater is only ever set to False in this class.
                    My.Forms.AM.LicensedRater = False
                    My.Forms.AM.PACKToolStripMenuItem.Enabled = False
                End If
            End If

            ' Depends on the form's text box, not on the file. After Button5 clears the box, or
            ' after a failed activation clears it, every flag is cleared.
            If Me.licData.Text = String.Empty Then
                My.Forms.AM.LicensedShaper = False
                My.Forms.AM.PackLayout = False
                My.Forms.AM.LicensedRater = False
                My.Forms.AM.PACKToolStripMenuItem.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the installed license after a Yes answer. It marks the license through
    ''' ModLic.SetDeactivated, removes it from storage, shows a confirmation code, and resets the
    ''' labels to the unregistered state.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim license As New CryptoLicense(LicenseStorageMode.ToFile, CStr(AM.UOA & "License.lic"), CStr(My.Forms.AM.LMA))
        Try
            Dim answer As DialogResult = MessageBox.Show("Do you really want to remove the license from this computer?" & String.Empty & " You can activate it again on another computer afterwards.", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If answer = DialogResult.Yes Then
                ' Deactivation is requested before Remove, while the license object still refers
                ' to the stored license.
                Dim deactivated As Boolean = ModLic.SetDeactivated(license, CStr(1))
                Dim licenseCode As String = license.LicenseCode
                Dim removed As Boolean = license.Remove()
                ' Strings.Left returns the whole name when it has fewer than four characters.
                Dim computerName As String = Strings.Left(Environment.MachineName, 4)
                Dim machineCode As String = license.GetLocalMachineCodeAsString()
                Dim confirmation As String
                ' The code is "D", month, a random digit, the first four letters of the machine
                ' name, a random digit followed by the day, a random digit, and the last four
                ' characters of the machine code. Int(Rnd() * 9) yields 0 to 8. For example, month
                ' 3, machine "WORKSTATION", day 7, digits 5, 2, 8 and a code ending "AB12" give
                ' "D3-5-WORK-27-8-AB12".
                confirmation = "D" & CStr(Now.Month) & "-" & CStr(Int(Rnd() * 9)) & "-" & computerName & "-" & CStr(Int(Rnd() * 9)) & CStr(Now.Day) & "-" & CStr(Int(Rnd() * 9)) & "-" & Strings.Right(machineCode, 4)
                MessageBox.Show("The license has been removed from this computer." & String.Empty & " Your confirmation code is: " & confirmation & "." & String.Empty & " Please keep this code for your records.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Default_Button1 = False
                Me.licData.Text = String.Empty
                Me.licUser.Text = "Not registered"
                Me.licStatus.Text = "No license installed."
                Me.lblFeatures.Text = String.Empty
                Me.licStatus.ForeColor = Color.Red
                ' The license is gone, so removal is disabled until the form next loads a Valid
                ' license.
                Me.Button4.Enabled = False
                ' Processes pending window messages so the reset labels repaint right away.
                Application.DoEvents()
            End If
        Catch ex As Exception
            MsgBox("The license could not be removed: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Any change to licData, whether typed, pasted, loaded from a file or assigned in code, marks
    ''' the box as needing installation on Accept.
    ''' </summary>
    Private Sub licData_TextChanged(sender As Object, e As EventArgs) Handles licData.TextChanged
        Me.ShowSettings = True
    End Sub

    ''' <summary>
    ''' Handler for Button1 and for the Enter key. With unchanged text it only applies settings.
    ''' With empty text it uninstalls the license. Otherwise it validates the typed code, asks the
    ''' online service, and saves the code. Branches that Return keep the form open, and every other
    ''' path reaches the closing steps at the end.
    ''' </summary>
    Private Sub AcceptAndOpen(sender As Object, e As EventArgs) Handles Button1.Click
        Dim license As New CryptoLicense(LicenseStorageMode.ToFile, CStr(AM.UOA & "License.lic"), CStr(My.Forms.AM.LMA))
        If Me.ShowSettings Then

            If Me.licData.Text <> String.Empty Then
                Try
                    ' Status is read only after ValidationKey and LicenseCode are set, so it
                    ' describes the typed code rather than the stored file.
                    license.ValidationKey = CStr(My.Forms.AM.LMA)
                    license.LicenseCode = Me.licData.Text
                    ' ModLic.IsCodeRevoked is checked before any status, and a revoked code closes
                    ' the form at once.
                    If ModLic.IsCodeRevoked(license, CStr(1)) Then
                        MsgBox("This license code has been revoked.", MsgBoxStyle.Exclamation)
                        Me.Close()
                        Return
                    End If

                    If license.Status = LicenseStatus.SerialCodeInvalid Then
                        ' This branch does not Return, so it still falls through to
                        ' ApplyLicenseSettings and Close at the end of the method.
                        MsgBox("The license code is invalid. Please check that it was entered completely.", MsgBoxStyle.Exclamation)
                    ElseIf license.Status = LicenseStatus.SignatureInvalid Then
                        MsgBox("The license code is damaged or was not issued for this product.", MsgBoxStyle.Exclamation)
                        Return
                    ElseIf license.Status = LicenseStatus.MachineCodeInvalid Then
                        MsgBox("This license was issued for a different computer.", MsgBoxStyle.Exclamation)
                    ElseIf license.Status = LicenseStatus.Deactivated Then
                        MsgBox("This license code has been revoked.", MsgBoxStyle.Exclamation)
                        Return
                    ElseIf license.Status = LicenseStatus.Expired Then
                        ' Both OK and Cancel end up closing the form: OK closes it here, and
                        ' Cancel reaches the closing steps at the end.
                        If MsgBox("This license has expired. Please renew your license.", MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Ok Then
                            Me.Close()
                        End If
                    ElseIf license.Status = LicenseStatus.UsageDaysExceeded Then
                        If MsgBox("The number of days this license may be used has been reached.", MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Ok Then
                            Me.Close()
                        End If
                    ElseIf license.Status = LicenseStatus.ExecutionsExceeded Then
                        If MsgBox("The number of program starts allowed by this license has been reached.", MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Ok Then
                            Me.Close()
                        End If
                    ElseIf license.Status = LicenseStatus.InstancesExceeded Then
                        If MsgBox("The license is already in use by the maximum number of instances.", MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Ok Then
                            Me.Close()
                        End If
                    ElseIf license.Status = LicenseStatus.RunTimeExceeded Then
                        If MsgBox("The allowed run time of this license has been reached.", MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Ok Then
                            Me.Close()
                        End If
                    ElseIf license.Status = LicenseStatus.CumulativeRunTimeExceeded Then
                        If MsgBox("The total run time of this license has been used up.", MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation) = MsgBoxResult.Ok Then
                            Me.Close()
                        End If
                    ElseIf license.Status = LicenseStatus.Valid Then
                        ' Activation needs the network, so the form stays open with the typed code
                        ' when Helpers.IsInternetAvailable reports no connection.
                        If Not Helpers.IsInternetAvailable() Then
                            MsgBox("An Internet connection is required to activate the license. Please check your connection and try again.", MsgBoxStyle.Exclamation)
                            Return
                        End If
                        ' Starts as Common.Globals.ActivationPending. Every path below either sets
                        ' it to True or False or returns, so it is a Boolean by the time it is
                        ' tested.
                        Dim activated As Object = Common.Globals.ActivationPending
                        Try
                            Dim response As String
                            Dim responseStream As Stream
                            Dim code As String = Me.licData.Text
                            ' Major, Minor and Build joined with dots. The Revision part is left
                            ' out.
                            Dim version As String = CStr(My.Application.Info.Version.Major) & "." & CStr(My.Application.Info.Version.Minor) & "." & CStr(My.Application.Info.Version.Build)
                            Dim request As WebRequest = WebRequest.Create("https://activation.example/check.aspx?code=" & code & "&version=" & version)
                            ' 15000 milliseconds, so a silent service raises a WebException with
                            ' Timeout status after 15 seconds.
                            request.Timeout = 15000
                            Dim webResponse As WebResponse = request.GetResponse()
                            responseStream = webResponse.GetResponseStream()
                            Dim reader As New StreamReader(responseStream)
                            response = reader.ReadToEnd()
                            reader.Close()
                            webResponse.Close()
                            Dim result As String = response
                            ' The whole response body is compared as is: exactly "1" activates,
                            ' exactly "0" rejects, and anything else, including surrounding
                            ' whitespace, is treated as unexpected.
                            If result = "1" Then
                                activated = True
                            ElseIf result = "0" Then
                                activated = False
                            Else
                                Helpers.LogInfo("Unexpected answer from the activation service.")
                                MsgBox("The activation service returned an unexpected answer. Please try again later.", MsgBoxStyle.Exclamation)
                                Return
                            End If
                        Catch ex As WebException
                            ' Timeouts and connection failures get their own messages. Every
                            ' WebException is logged and returns with the form open.
                            If ex.Status = WebExceptionStatus.Timeout Then
                                MessageBox.Show("The activation service did not answer in time." & String.Empty & " Please try again later.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                Utilities.LogError("Activation request timed out.", ex)
                                Return
                            End If
                            If ex.Status = WebExceptionStatus.ConnectFailure Then
                                MessageBox.Show("The activation service could not be reached." & String.Empty & " Please check your firewall and proxy settings." & String.Empty & " Then try again.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                Utilities.LogError("Activation service could not be reached.", ex)
                                Return
                            End If
                            Utilities.LogError("Activation request failed.", ex)
                            MsgBox("The license could not be activated: " & ex.Message, MsgBoxStyle.Critical)
                            Return
                        Catch ex As Exception
                            Utilities.LogError("Activation request failed.", ex)
                            MsgBox("The license could not be activated: " & ex.Message, MsgBoxStyle.Critical)
                            Return
                        End Try

                        ' A rejected code is cleared from the box and removed from storage. If
                        ' Remove throws, the file is deleted directly, and a failure there is
                        ' ignored.
                        If activated = False Then
                            MsgBox("This license code is not valid. Please contact support.", MsgBoxStyle.Exclamation)
                            Me.licData.Clear()
                            Try
                                If My.Computer.FileSystem.FileExists(CStr(AM.UOA & "License.lic")) Then
                                    Dim removed As Boolean = license.Remove()
                                End If
                            Catch ex As Exception
                                Try
                                    File.Delete(CStr(AM.UOA & "License.lic"))
                                Catch ex2 As Exception
                                End Try
                            End Try
                            Return
                        End If

                        ' A license carrying Feature4 is refused while
                        ' Common.Globals.OnlineActivation is set. It is cleaned up the same way as
                        ' a rejected code.
                        If license.IsFeaturePresent(LicenseFeatures.Feature4, True) AndAlso Common.Globals.OnlineActivation Then
                            MessageBox.Show("This license cannot be activated on this computer.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            Me.licData.Clear()
                            Try
                                If My.Computer.FileSystem.FileExists(CStr(AM.UOA & "License.lic")) Then
                                    Dim removed As Boolean = license.Remove()
                                End If
                            Catch ex As Exception
                                Try
                                    File.Delete(CStr(AM.UOA & "License.lic"))
                                Catch ex2 As Exception
                                End Try
                            End Try
                            Return
                        End If

                        MessageBox.Show("Thank you. Your license has been activated.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Storage mode and path are set again before Save so the code is written
                        ' to the same file that the loader, ApplyLicenseSettings and DoLicenseMenu
                        ' read.
                        license.StorageMode = LicenseStorageMode.ToFile
                        license.Path = CStr(AM.UOA & "License.lic")
                        Dim saved As Boolean = license.Save()
                        license.Dispose()
                        ' Must follow Save, because ApplyLicenseSettings loads the license back
                        ' from that file.
                        Me.ApplyLicenseSettings()
                        Me.Close()
                    Else
                        ' Covers statuses not handled above, such as UsageModeInvalid, and shows
                        ' the status name.
                        MsgBox("The license could not be installed. Status: " & license.Status.ToString(), MsgBoxStyle.Exclamation)
                        license.Dispose()
                        Me.Close()
                    End If

                Catch ex As Exception
                    Utilities.LogError("Installing the license failed.", ex)
                    MsgBox("Install unsuccessful: " & ex.Message, MsgBoxStyle.Critical)
                    Me.Close()
                End Try

            Else
                ' An empty box means uninstall: the license is removed, or if that throws, its
                ' file is deleted. The flags are then cleared because licData is empty.
                Try
                    Dim removed As Boolean = license.Remove()
                    license.Dispose()
                Catch ex As Exception
                    Try
                        File.Delete(CStr(AM.UOA & "License.lic"))
                    Catch ex2 As Exception
                    End Try
                End Try
                Me.ApplyLicenseSettings()
                Me.Close()
            End If

        End If
        ' Reached when ShowSettings is False, and by every branch above that does not Return.
        Me.ApplyLicenseSettings()
        license.Dispose()
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.licData.Clear()
    End Sub

    ''' <summary>
    ''' Enable/Disable Feature depending on license status
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DoLicenseMenu()
        ' The summary covers the intent. The PACK menu item follows Feature2 alone, without
        ' checking Status. When Load fails, the item keeps its current state, and the license is
        ' disposed in Finally on every path.
        Dim license As New CryptoLicense(LicenseStorageMode.ToFile, CStr(AM.UOA & "License.lic"), CStr(My.Forms.AM.LMA))
        Try
            If license.Load() Then
                If license.IsFeaturePresent(LicenseFeatures.Feature2, True) Then
                    My.Forms.AM.PACKToolStripMenuItem.Enabled = True
                Else
                    My.Forms.AM.PACKToolStripMenuItem.Enabled = False
                End If
            End If
            Return
        Catch ex As Exception
            Return
        Finally
            'close the license
            license.Dispose()
        End Try
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            ' Clipboard errors are ignored. A successful paste fires TextChanged, so the pasted
            ' code is installed on Accept.
            Me.licData.Text = My.Computer.Clipboard.GetText()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        ' Copies the machine code shown at load, which may be the text "Unavailable".
        My.Computer.Clipboard.SetText(txtMachineID.Text)
    End Sub
End Class
