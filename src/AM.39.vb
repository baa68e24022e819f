Imports LogicNP.CryptoLicensing

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the five rows of labels on the general options page to bold, one row at a time. Each
    ''' label is found by name through two explicit container lookups, because the ControlCollection
    ''' string indexer matches Name only among a control's direct children. The form's own Controls
    ''' would not see a label placed on the tab page. Calling this again is harmless, since a label
    ''' already in Bold is rebuilt in Bold.
    ''' </summary>
    Public Sub RefreshAppearance()
        ' Five label sets are expected on GeneralTabPage inside OptionsTabControl, named
        ' CaptionLabel1 to StatusLabel5. If a name is missing, the lookup gives Nothing and
        ' setting Font throws. A control that is not a Label fails the DirectCast.
        For Index As Integer = 1 To 5
            ' Names are built from the loop counter, so Index 3 gives CaptionLabel3, ValueLabel3,
            ' UnitLabel3, HintLabel3 and StatusLabel3. Renaming one designer label breaks the
            ' lookup for its row.
            Dim CaptionName As String = "CaptionLabel" & Index.ToString()
            Dim ValueName As String = "ValueLabel" & Index.ToString()
            Dim UnitName As String = "UnitLabel" & Index.ToString()
            Dim HintName As String = "HintLabel" & Index.ToString()
            Dim StatusName As String = "StatusLabel" & Index.ToString()
            ' The string indexer compares names without regard to case and returns the first
            ' match, so a second control with the same name on the tab page would be ignored. If
            ' OptionsTabControl or GeneralTabPage cannot be found, the chained Controls call fails
            ' before the DirectCast is reached.
            Dim CaptionLabel As Label = DirectCast(Me.Controls("OptionsTabControl").Controls("GeneralTabPage").Controls(CaptionName), Label)
            Dim ValueLabel As Label = DirectCast(Me.Controls("OptionsTabControl").Controls("GeneralTabPage").Controls(ValueName), Label)
            Dim UnitLabel As Label = DirectCast(Me.Controls("OptionsTabControl").Controls("GeneralTabPage").Controls(UnitName), Label)
            Dim HintLabel As Label = DirectCast(Me.Controls("OptionsTabControl").Controls("GeneralTabPage").Controls(HintName), Label)
            Dim StatusLabel As Label = DirectCast(Me.Controls("OptionsTabControl").Controls("GeneralTabPage").Controls(StatusName), Label)
            ' This Font constructor replaces the whole style with Bold, so any italic or underline
            ' on the label is lost.
            CaptionLabel.Font = New Font(CaptionLabel.Font, FontStyle.Bold)
            ' Each assignment gives the label a new Font object taken from its current family and
            ' size.
            ValueLabel.Font = New Font(ValueLabel.Font, FontStyle.Bold)
            UnitLabel.Font = New Font(UnitLabel.Font, FontStyle.Bold)
            HintLabel.Font = New Font(HintLabel.Font, FontStyle.Bold)
            StatusLabel.Font = New Font(StatusLabel.Font, FontStyle.Bold)
        Next
    End Sub

    ''' <summary>
    ''' Has the PrintDocument BeginPrint signature and only records the start of a print job in
    ''' PrintingState.
    ''' </summary>
    Private Sub PrintDocumentBeginPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs)
        ' PrintingState is 1 only between BeginPrint and EndPrint.
        Me.PrintingState = 1
    End Sub

    ''' <summary>
    ''' Counterpart of PrintDocumentBeginPrint, returning PrintingState to 0 when the job ends.
    ''' </summary>
    Private Sub PrintDocumentEndPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs)
        Me.PrintingState = 0
    End Sub

    ''' <summary>
    ''' Replaces the image on the control that raised the event with the About resource, scaled to
    ''' its current height, and aligns it to the left. Because it reads sender.Height at the moment
    ''' of the call, it must run again after the control changes height for the image to keep
    ''' matching.
    ''' </summary>
    Private Sub FitAboutButtonImage(sender As Object, e As EventArgs)
        ' A new bitmap is built from the resource on every call.
        Dim Original As Bitmap = New Bitmap(My.Resources.AboutImage)
        ' sender is late-bound, so whatever control raises this must expose Height, Image and
        ' ImageAlign. The icon is square and 8 pixels shorter than the control, so a 32-pixel
        ' button gets a 24x24 image.
        Dim Resized As Bitmap = ResizeImage(Original, CInt(sender.Height - 8), CInt(sender.Height - 8))
        ' Original is disposed as soon as ResizeImage returns, so the bitmap ResizeImage hands
        ' back has to stand on its own without it.
        Original.Dispose()
        ' The old image is captured before the swap and disposed only after the new one is
        ' assigned. The control therefore never holds a disposed image, and repeated calls do not
        ' pile up bitmaps. On the first call the control may have no image, which the Nothing
        ' check covers.
        Dim PreviousImage As Image = sender.Image
        sender.Image = Resized
        If PreviousImage IsNot Nothing Then PreviousImage.Dispose()
        ' Alignment is set on every call, so any other ImageAlign value given to the control is
        ' overwritten the next time this runs.
        sender.ImageAlign = ContentAlignment.MiddleLeft
    End Sub

    ''' <summary>
    ''' Same steps as FitAboutButtonImage, using the Analytics resource and the same 8-pixel inset.
    ''' </summary>
    Private Sub FitAnalyticsButtonImage(sender As Object, e As EventArgs)
        Dim Original As Bitmap = New Bitmap(My.Resources.AnalyticsImage)
        ' A control 8 pixels tall or less asks ResizeImage for a width and height of zero or
        ' below, because the inset is subtracted without any lower bound.
        Dim Resized As Bitmap = ResizeImage(Original, CInt(sender.Height - 8), CInt(sender.Height - 8))
        Original.Dispose()
        Dim PreviousImage As Image = sender.Image
        sender.Image = Resized
        If PreviousImage IsNot Nothing Then PreviousImage.Dispose()
        sender.ImageAlign = ContentAlignment.MiddleLeft
    End Sub

    ''' <summary>
    ''' Same steps as FitAboutButtonImage, using the Activate resource.
    ''' </summary>
    Private Sub FitActivateButtonImage(sender As Object, e As EventArgs)
        Dim Original As Bitmap = New Bitmap(My.Resources.ActivateImage)
        ' The Activate and License buttons use a 10-pixel inset instead of 8, so a 32-pixel button
        ' gets a 22x22 image.
        Dim Resized As Bitmap = ResizeImage(Original, CInt(sender.Height - 10.0), CInt(sender.Height - 10.0))
        Original.Dispose()
        Dim PreviousImage As Image = sender.Image
        sender.Image = Resized
        If PreviousImage IsNot Nothing Then PreviousImage.Dispose()
        sender.ImageAlign = ContentAlignment.MiddleLeft
    End Sub

    ''' <summary>
    ''' Same steps as FitActivateButtonImage, using the License resource and its 10-pixel inset, so
    ''' a 40-pixel control gets a 30x30 image.
    ''' </summary>
    Private Sub FitLicenseButtonImage(sender As Object, e As EventArgs)
        Dim Original As Bitmap = New Bitmap(My.Resources.LicenseImage)
        Dim Resized As Bitmap = ResizeImage(Original, CInt(sender.Height - 10.0), CInt(sender.Height - 10.0))
        Original.Dispose()
        Dim PreviousImage As Image = sender.Image
        sender.Image = Resized
        If PreviousImage IsNot Nothing Then PreviousImage.Dispose()
        sender.ImageAlign = ContentAlignment.MiddleLeft
    End Sub

    ''' <summary>
    ''' Shows the licence state when the user confirms the options. The checks run in order: the
    ''' demo message, then the activation info form for the Standard edition, then a path for other
    ''' editions chosen by signature, evaluation flag, status and Feature1. For a non-Standard
    ''' edition, only two paths reach the info form: a valid evaluation licence, and a valid full
    ''' licence with Feature1.
    ''' </summary>
    Private Sub OptionOK(sender As Object, e As EventArgs)
        ' The licence is built before the demo and edition checks, so it is built even on the
        ' paths that return early.
        Dim LicenseInfo As CryptoLicense = GetLicense(LicenseStorageMode.None, CStr(LicenseSettings("LicenseCode")), CStr(Me.LicenseKey))

        ' Demo builds stop here and never reach the edition or licence checks.
        If IsDemoVersion Then
            ' MsgBox puts the application title in the caption when none is given. The
            ' MessageBox.Show calls below pass My.Application.Info.Title explicitly.
            MsgBox("This feature is not available in the demo version.", MsgBoxStyle.Information)
            Return
        End If
        ' The Standard edition skips every licence check and always shows the activation info
        ' form.
        If GetEdition(GetInstallPath()) = "Standard" Then
            ' A new info form is created on each call, and FormDispose runs in Finally so it is
            ' released even if ShowDialog throws. That exception still propagates, because this
            ' branch has no Catch.
            Dim InfoForm As New ActivationInfoForm()
            Try
                InfoForm.ShowDialog()
            Finally
                FormDispose(InfoForm)
            End Try
        Else
            ' Only this branch is inside the Try, so an exception from the Standard branch's
            ' dialog is not logged here.
            Try
                ' A licence whose signature does not validate never has its status examined and
                ' goes straight to the nag form.
                If LicenseInfo.ValidateSignature() Then
                    ' Evaluation licences are sorted by status below. A full licence is acted on
                    ' only when its status is Valid.
                    If LicenseInfo.IsEvaluationLicense() Then
                        ' Expired returns with an Information icon before the usage limits are
                        ' checked. The usage and execution limits show the same text with a
                        ' Warning icon.
                        If LicenseInfo.Status = LicenseStatus.Expired Then
                            MessageBox.Show(String.Concat("Your evaluation period has expired.", String.Empty, " Please purchase a license to continue."), My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Return
                        End If
                        ' Or evaluates all three comparisons. Each one only reads Status.
                        If LicenseInfo.Status = LicenseStatus.UsageDaysExceeded Or LicenseInfo.Status = LicenseStatus.UniqueUsageDaysExceeded Or LicenseInfo.Status = LicenseStatus.ExecutionsExceeded Then
                            ' Example: an evaluation licence with status ExecutionsExceeded fails
                            ' the Expired test and matches here. It shows the Warning box and then
                            ' reaches the end of the method without any further form. The outcome
                            ' is the same as for Expired, apart from the icon.
                            MessageBox.Show(String.Concat("Your evaluation period has expired.", String.Empty, " Please purchase a license to continue."), My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Else
                            ' For an evaluation licence the checks run in this order: date
                            ' rollback, then invalid signature, machine code or tampering, then
                            ' GenericFailure. Only Valid shows the info form, and every other
                            ' status falls through to the nag form.
                            If LicenseInfo.Status = LicenseStatus.DateRollbackDetected Then
                                ' This Return and the next one matter. Without them, a rolled-back
                                ' or invalid evaluation licence would go on to the GenericFailure
                                ' and Valid tests and end at the nag form after its message.
                                MsgBox("The system date has been changed. Please correct it and try again.", MsgBoxStyle.Exclamation)
                                Return
                            End If
                            If LicenseInfo.Status = LicenseStatus.SignatureInvalid Or LicenseInfo.Status = LicenseStatus.MachineCodeInvalid Or LicenseInfo.Status = LicenseStatus.EvaluationlTampered Then
                                MessageBox.Show(String.Concat("The license is not valid on this computer.", String.Empty, " Please contact support."), My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Return
                            End If
                            ' GenericFailure needs no Return, because it is the If side of the
                            ' final test and the info and nag forms sit in the Else.
                            If LicenseInfo.Status = LicenseStatus.GenericFailure Then
                                MsgBox("The license could not be checked.", MsgBoxStyle.Exclamation)
                            Else
                                If LicenseInfo.Status = LicenseStatus.Valid Then
                                    Dim InfoForm As New ActivationInfoForm()
                                    Try
                                        InfoForm.ShowDialog()
                                    Finally
                                        FormDispose(InfoForm)
                                    End Try
                                Else
                                    ' An evaluation licence reaches the nag form here only when
                                    ' its status is none of the ones tested above. LicenseNagForm
                                    ' is shown as it is and is neither created nor disposed here.
                                    LicenseNagForm.ShowDialog()
                                End If
                            End If
                        End If
                    ElseIf LicenseInfo.Status = LicenseStatus.Valid Then
                        ' Reached for a licence that is not an evaluation licence and whose status
                        ' is Valid. Any other status for such a licence drops out of the ElseIf,
                        ' which has no Else, so the method ends without showing anything.
                        If LicenseInfo.IsFeaturePresent(LicenseFeatures.Feature1, False) Then
                            Dim InfoForm As New ActivationInfoForm()
                            Try
                                InfoForm.ShowDialog()
                            Finally
                                FormDispose(InfoForm)
                            End Try
                        Else
                            ' A valid full licence without Feature1 goes to the nag form, just as
                            ' a licence with a bad signature does.
                            LicenseNagForm.ShowDialog()
                        End If
                    End If
                Else
                    LicenseNagForm.ShowDialog()
                End If
            Catch ex As Exception
                ' The crash log is written before the message box, so the entry exists even if the
                ' box is never dismissed.
                SetC1Log(cCrashFile, ex)
                ' ErrorMessage(ex) follows the colon directly, so any space or line break between
                ' them must come from the text ErrorMessage returns. After this box the method
                ' ends normally, and the exception is not rethrown.
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens FileRenamer modally with OptionDialogResult set to AboutForm. The nesting wraps the
    ''' same dialog call used by the other handlers in a second InvalidOperationException handler
    ''' and a second FormDispose.
    ''' </summary>
    Private Sub OptionAbout(sender As Object, e As EventArgs)
        ' OptionDialogResult is set before FileRenamer is shown. The command handlers below differ
        ' only in this value.
        Me.OptionDialogResult = padForm.CommandEnum.AboutForm
        Try
            ' The outer handler only sees an InvalidOperationException raised from the inner Catch
            ' or Finally. FormDispose runs for FileRenamer from both Finally blocks.
            Try
                ShowFormDialog(FileRenamer, Me)
            Catch ex As InvalidOperationException
                ' String.Contains is an ordinal, case-sensitive match. The low memory message
                ' appears only when the constant occurs with identical casing in the text
                ' ErrorMessage returns.
                If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                    MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
                Else
                    MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
                End If
            Finally
                FormDispose(FileRenamer)
            End Try
        Catch ex As InvalidOperationException
            ' Only the low memory case shows a message here. Any other InvalidOperationException
            ' that reaches this handler is caught and ends the method silently.
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    ''' <summary>
    ''' Opens FileRenamer modally with OptionDialogResult set to AnalyticsForm and reports
    ''' InvalidOperationException failures. Every handler from here to OptionOneClickUndo has this
    ''' exact shape and differs only in the CommandEnum value it stores.
    ''' </summary>
    Private Sub OptionAnalytics(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.AnalyticsForm
        Try
            ' An InvalidOperationException whose message contains cErrorNotEnoughMemory
            ' produces the low memory message. Other InvalidOperationExceptions show the error
            ' message, and other exception types propagate after FileRenamer is disposed.
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            ' Runs on every path, including exceptions of other types, so FileRenamer is disposed
            ' before such an exception leaves the handler.
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickLowerCase(sender As Object, e As EventArgs)
        ' OptionDialogResult keeps this value after the dialog closes, because no handler here
        ' resets it. The next handler simply overwrites it.
        Me.OptionDialogResult = padForm.CommandEnum.LowerCaseCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickUpperCase(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.UpperCaseCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickRemove(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.RemoveCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickAdd(sender As Object, e As EventArgs)
        ' AddCommand is stored before the dialog opens, so the value is already in place for the
        ' whole time FileRenamer is shown modally.
        Me.OptionDialogResult = padForm.CommandEnum.AddCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickReplace(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.ReplaceCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickRename(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.RenameCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionCaptureImage(sender As Object, e As EventArgs)
        ' CaptureCommand goes through the same FileRenamer dialog as the text commands, and only
        ' the stored value tells them apart.
        Me.OptionDialogResult = padForm.CommandEnum.CaptureCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionExamine(sender As Object, e As EventArgs)
        ' ExamineForm is a form value of CommandEnum, like AboutForm and AnalyticsForm, yet it
        ' takes the same FileRenamer path as the commands.
        Me.OptionDialogResult = padForm.CommandEnum.ExamineForm
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickTitleCase(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.TitleCaseCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickSentenceCase(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.SentenceCaseCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickNumber(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.NumberCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickDate(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.DateCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickExtension(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.ExtensionCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickTrim(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.TrimCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickInsert(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.InsertCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickMove(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.MoveCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickSwap(sender As Object, e As EventArgs)
        Me.OptionDialogResult = padForm.CommandEnum.SwapCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    Private Sub OptionOneClickUndo(sender As Object, e As EventArgs)
        ' Undo also runs only through FileRenamer with this value stored, and nothing in this
        ' method touches any file directly.
        Me.OptionDialogResult = padForm.CommandEnum.UndoCommand
        Try
            ShowFormDialog(FileRenamer, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            FormDispose(FileRenamer)
        End Try
    End Sub

    ''' <summary>
    ''' Shows MainActivationForm modally with this form as owner, using the same error handling as
    ''' the FileRenamer handlers.
    ''' </summary>
    Private Sub OptionActivate(sender As Object, e As EventArgs)
        Try
            ' Unlike the command handlers, this one leaves OptionDialogResult unchanged.
            ShowFormDialog(MainActivationForm, Me)
        Catch ex As InvalidOperationException
            If ErrorMessage(ex).Contains(cErrorNotEnoughMemory) Then
                MsgBox(NotEnoughMemoryMessage(), MsgBoxStyle.Exclamation)
            Else
                MsgBox("An unexpected error occurred:" & ErrorMessage(ex), MsgBoxStyle.Critical)
            End If
        Finally
            ' FormDispose runs even when ShowFormDialog throws, as it does in the command
            ' handlers.
            FormDispose(MainActivationForm)
        End Try
    End Sub

    ''' <summary>
    ''' The licence is built only for this copy. CopyLicenseString must read it before
    ''' CryptoLicenseDestroy releases it, so the two calls cannot swap places.
    ''' </summary>
    Private Sub CopyLicenseStringToClipboard(sender As Object, e As EventArgs)
        ' The licence is built from the same code and key as in OptionOK and is destroyed once the
        ' string has been copied.
        Dim LicenseInfo As CryptoLicense = GetLicense(LicenseStorageMode.None, CStr(LicenseSettings("LicenseCode")), CStr(Me.LicenseKey))
        CopyLicenseString(LicenseInfo)
        CryptoLicenseDestroy(LicenseInfo)
    End Sub

    ''' <summary>
    ''' Hides the Activate and Copy License buttons only for a Guest user of the Standard edition.
    ''' Example: a Guest on any other edition, or a non-Guest on Standard, leaves both buttons as
    ''' they are.
    ''' </summary>
    Private Sub AdjustLicenseButtons(sender As Object, e As EventArgs)
        ' Both the Guest role and the Standard edition are required. Nothing here makes the
        ' buttons visible again.
        If GetUserRole() = "Guest" Then
            If GetEdition(GetInstallPath()) = "Standard" Then
                Me.ActivateButton.Visible = False
                Me.CopyLicenseButton.Visible = False
            End If
        End If
    End Sub
End Class
