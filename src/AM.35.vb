' Gates access to the recipe window behind a file-based license check and an optional boss
' password, and also handles printing, copying selected text and opening a save dialog.
' VerifyLicense builds a license from AppPath and ValidationKey, loads it, and branches on its
' status. Valid and expired licenses can both lead to RecipeForm, while any other status only
' shows a message. When BossPasswordRequired is set, the text PasswordForm collected is compared
' with a value read from the registry and passed through DecryptString. ViewMode decides whether
' printing hands FILENAMEWITHPATH to the shell or goes through ReportPrinter.
Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converted to a string and passed to the license constructor, so it must be assigned before
    ''' VerifyLicense runs.
    ''' </summary>
    Public ValidationKey As Object
    ''' <summary>
    ''' Shared by every instance of the form, and used both as the license file location and as the
    ''' path given to ReportPrinter.
    ''' </summary>
    Public Shared AppPath As Object
    Public RecipeChanged As Boolean
    Public Loading As Boolean
    Public CurrentRecipe As Object
    Public ReportData As Object
    Public LabelData As Object
    Public SelectedIndex As Integer
    ''' <summary>
    ''' When True, both the valid and the expired branch demand the password before RecipeForm can
    ''' open.
    ''' </summary>
    Public BossPasswordRequired As Boolean
    ''' <summary>
    ''' Compared against RecipeStore.RecipeMode values to pick how a report is printed.
    ''' </summary>
    Public ViewMode As Integer
    Public FILENAMEWITHPATH As String

    Private Sub VerifyLicense(sender As Object, e As System.EventArgs)

        Dim license As LogicNP.CryptoLicensing.CryptoLicense _
            = New LogicNP.CryptoLicensing.CryptoLicense(LogicNP.CryptoLicensing.LicenseStorageMode.ToFile, CStr(AppPath & ""), CStr(ValidationKey))
        Dim loaded As Boolean = license.Load()

        ' Status is read after Load, and the branches below depend only on this value.
        Dim status As LogicNP.CryptoLicensing.LicenseStatus = license.Status

        Select Case status

            Case LogicNP.CryptoLicensing.LicenseStatus.Valid
                If BossPasswordRequired Then
                    ' ShowDialog blocks until PasswordForm closes.
                    Dim passwordResult As DialogResult = PasswordForm.ShowDialog()
                    Dim storedPassword As Object = My.Computer.Registry.GetValue("", "", "")
                    ' Access depends on this comparison alone, not on which button closed the
                    ' dialog.
                    If PasswordForm.Password = DecryptString(CStr(storedPassword), "") Then
                        PasswordForm.Close()
                        ' A form that is already visible is brought to the front instead, because
                        ' calling ShowDialog on a visible form throws InvalidOperationException.
                        If My.Forms.RecipeForm.Visible Then
                            Try
                                My.Forms.RecipeForm.Activate()
                            Catch ex As System.InvalidOperationException
                                ' Only this exact message produces a notice; any other
                                ' InvalidOperationException is caught and ignored.
                                If ex.Message = "A parent window cannot be disabled." Then
                                    Dim answer As MsgBoxResult = MsgBox(GetParentWindowMessage(), vbOKOnly + vbInformation, "")
                                End If
                            End Try
                        Else
                            Try
                                ' Passing Me makes this form the owner, so it stays disabled until
                                ' RecipeForm closes.
                                Dim result As DialogResult = My.Forms.RecipeForm.ShowDialog(Me)
                            Catch ex As System.InvalidOperationException
                                If ex.Message = "A parent window cannot be disabled." Then
                                    Dim answer As MsgBoxResult = MsgBox(GetParentWindowMessage(), vbOKOnly + vbInformation, "")
                                End If
                            End Try
                        End If
                    Else
                        Dim answer As MsgBoxResult = MsgBox("You must have the Boss password to continue...Contact Fabrikam Mixers", vbOKOnly + vbInformation, "")
                        PasswordForm.Close()
                    End If
                Else
                    If My.Forms.RecipeForm.Visible Then
                        Try
                            My.Forms.RecipeForm.Activate()
                        Catch ex As System.InvalidOperationException
                            If ex.Message = "A parent window cannot be disabled." Then
                                Dim answer As MsgBoxResult = MsgBox(GetParentWindowMessage(), vbOKOnly + vbInformation, "")
                            End If
                        End Try
                    Else
                        Try
                            Dim result As DialogResult = My.Forms.RecipeForm.ShowDialog(Me)
                        Catch ex As System.InvalidOperationException
                            If ex.Message = "A parent window cannot be disabled." Then
                                Dim answer As MsgBoxResult = MsgBox(GetParentWindowMessage(), vbOKOnly + vbInformation, "")
                            End If
                        End Try
                    End If
                End If

            ' When a license has expired, the user is warned and LicenseExpired is set. RecipeForm
            ' can still open, but only through the password path. With BossPasswordRequired False,
            ' nothing opens after the warning.
            Case LogicNP.CryptoLicensing.LicenseStatus.Expired
                Dim expiredAnswer As MsgBoxResult
                expiredAnswer = MsgBox("Your license has expired...Contact Fabrikam Mixers to renew it!",
                             MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "")

                ' Set before the password check, so it stays True whether or not the password
                ' matches.
                LicenseExpired = True
                If BossPasswordRequired Then
                    Dim passwordResult As DialogResult = PasswordForm.ShowDialog()
                    Dim storedPassword As Object = My.Computer.Registry.GetValue("", "", "")
                    If PasswordForm.Password = DecryptString(CStr(storedPassword), "") Then
                        PasswordForm.Close()
                        If My.Forms.RecipeForm.Visible Then
                            Try
                                My.Forms.RecipeForm.Activate()
                            Catch ex As System.InvalidOperationException
                                If ex.Message = "A parent window cannot be disabled." Then
                                    Dim answer As MsgBoxResult = MsgBox(GetParentWindowMessage(), vbOKOnly + vbInformation, "")
                                End If
                            End Try
                        Else
                            Try
                                Dim result As DialogResult = My.Forms.RecipeForm.ShowDialog(Me)
                            Catch ex As System.InvalidOperationException
                                If ex.Message = "A parent window cannot be disabled." Then
                                    Dim answer As MsgBoxResult = MsgBox(GetParentWindowMessage(), vbOKOnly + vbInformation, "")
                                End If
                            End Try
                        End If
                    Else
                        Dim answer As MsgBoxResult = MsgBox("You must have the Boss password to continue...Contact Fabrikam Mixers", vbOKOnly + vbInformation, "")
                        PasswordForm.Close()
                    End If
                End If

            ' Covers every status other than Valid and Expired; no form is opened.
            Case Else
                Dim answer As MsgBoxResult = MsgBox("No valid license found...Contact Fabrikam Mixers to get one", vbOKOnly + vbInformation, "")

        End Select
    End Sub


#Region "Print"

    Private Sub PreparePlainReportPrinting(sender As Object, e As System.EventArgs)

        Try
            ' Or evaluates both comparisons; either mode sends the file to the shell, which opens
            ' it with its associated application.
            If ViewMode = RecipeStore.RecipeMode.PG50vg Or ViewMode = RecipeStore.RecipeMode.PG93vg Then
                ' Using disposes the Process object right after the start without waiting for it.
                ' A Nothing return from Process.Start is also handled by Using.
                Using p As Process = Process.Start(FILENAMEWITHPATH & "")
                End Using

            Else

                ReportPrinter.PrintReport(AppPath & "")
            End If
        Catch ex As Exception
            Dim answer As MsgBoxResult = MsgBox("", vbOKOnly + vbInformation, "")
            Exit Sub
        End Try

    End Sub

#End Region

    Private Sub CopySelectedText(sender As Object, e As System.EventArgs)
        ' The type check is an exact match, so a control that derives from TextBox is not copied.
        ' The cast uses GetActiveControl rather than ActiveControl.
        If Me.ActiveControl.GetType() Is GetType(TextBox) Then
            CType(GetActiveControl(), TextBox).Copy()
        End If
        If Me.ActiveControl.GetType() Is GetType(RichTextBox) Then
            CType(GetActiveControl(), RichTextBox).Copy()
        End If
    End Sub

    Private Sub ShowSaveDialog(sender As Object, e As System.EventArgs)
        ' Shown modally, and the dialog result is not examined here.
        Me.SaveFileDialog1.ShowDialog()
    End Sub
End Class
