' Event handlers and helpers for the AM form. Nearly all of them take their flags, counts, indexes
' and box styles from _NumberProvider and their texts from _TextProvider, so what a handler does
' depends on those lookups as much as on its own branches. Menu handlers open other forms modally
' through My.Forms or start external tools, and they report failures in message boxes titled by
' _MessageProvider.Title. Control handlers keep form fields such as mblnShaperMath,
' mblnExtraValue, mblnChanged and mintPendingState in step with the controls they touch, and the
' ValidateDataField handlers act only while mblnCheckFields is True. LoadProductionMenu reads the
' current user's registry to add production entries, and every entry it adds routes to
' ProductionMenuItem_Click.
Imports Microsoft.VisualBasic.CompilerServices

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs a gate check before opening the setup dialog. When the combined registry and OS-version
    ''' test passes, a message box is shown and the dialog is never opened. Otherwise the dialog
    ''' runs modally, and its default instance is disposed whether it closes normally or throws.
    ''' </summary>
    Private Sub AlcoholProductionSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Environment.OSVersion describes the running platform, and only its version number is
        ' used in the gate below.
        Dim pOSVersion As System.OperatingSystem = System.Environment.OSVersion

        ' The registry value is read as text, parsed to a number and converted to a whole number
        ' before it is compared with a threshold entry. Each comparison result is then compared
        ' with a flag, so the flag picks the direction: with a nonzero flag that side holds when
        ' the value is above the threshold, and with a zero flag it holds when the value is at or
        ' below it. And evaluates both sides. This read sits outside the Try, so an exception from
        ' opening the key or converting its value is not caught here.
        If (_ConversionProvider.ToWholeNumber(_ConversionProvider.ToNumber(_ConversionProvider.ToText(_RegistryProvider.GetValue(_RegistryProvider.OpenSubKey(_RegistryProvider.GetRootKey(My.Computer), _TextProvider.GetText(250330)), _TextProvider.GetText(250403))))) > _NumberProvider.GetInt32(138068)) = (_NumberProvider.GetInt32(138072) <> 0) And (_ConversionProvider.ToWholeNumber(_SystemProvider.GetVersionNumber(pOSVersion)) > _NumberProvider.GetInt32(138076)) = (_NumberProvider.GetInt32(138080) <> 0) Then
            ' The box style is a number entry cast to MsgBoxStyle, and the button the user pressed
            ' is stored but never read.
            Dim objResult As MsgBoxResult = MsgBox("Largely because the Little Joe's represent an ancient technology, but also because of tha impossibility of fixing all the bugs that I would discover in Vista, the answer to the problem is a simple ""NO.""", CType(_NumberProvider.GetInt32(138084), MsgBoxStyle), _MessageProvider.Title)
            ' This exit happens before the Try, so the Finally below does not run, and this call
            ' neither creates nor disposes the dialog's default instance.
            Return
        End If

        Try
            ' ShowDialog blocks until the dialog closes. Its DialogResult is discarded, so this
            ' menu item behaves the same whether the user confirms or cancels.
            Dim objTemp As System.Windows.Forms.DialogResult = My.Forms.AlcoholProductionSetupForm.ShowDialog()
        Catch ex As System.InvalidOperationException
            ' Only an exception whose message equals this exact text gets the access-error box.
            ' Any other InvalidOperationException is caught and shows its own message, so
            ' changing the compared text changes which failures get the access-error box.
            If _StringProvider.AreEqual(ex.Message, _TextProvider.GetText(211331)) Then
                ' The access-error box takes its style from a number entry, whereas the other
                ' message below is always shown as Critical.
                Dim objResult As MsgBoxResult = MsgBox(_MessageProvider.AccessErrorMessage(), CType(_NumberProvider.GetInt32(138088), MsgBoxStyle), _MessageProvider.Title)
            Else
                Dim objResult As MsgBoxResult = MsgBox(ex.Message, MsgBoxStyle.Critical, _MessageProvider.Title)
            End If
        Finally
            ' Disposing the My.Forms default instance means the next access to
            ' AlcoholProductionSetupForm builds a new form, so no control state carries over
            ' between openings.
            My.Forms.AlcoholProductionSetupForm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Flips the numeric mode of txtShaperQuantity according to its current mode and records a
    ''' matching flag in mblnShaperMath. Both the new mode and the stored flag are number entries
    ''' tested against zero, and each branch writes the control and the field together. Code that
    ''' reads mblnShaperMath therefore sees the value written by the last toggle.
    ''' </summary>
    Private Sub ToggleShaperMath(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If _ControlProvider.GetNumericMode(Me.txtShaperQuantity) = False Then
            _ControlProvider.SetNumericMode(Me.txtShaperQuantity, _NumberProvider.GetInt32(138204) <> 0)
            Me.mblnShaperMath = _NumberProvider.GetInt32(138208) <> 0
        Else
            _ControlProvider.SetNumericMode(Me.txtShaperQuantity, _NumberProvider.GetInt32(138212) <> 0)
            Me.mblnShaperMath = _NumberProvider.GetInt32(138216) <> 0
        End If
    End Sub

    ''' <summary>
    ''' Sets the fraction setting on the number formats of txtYield and txtCasingYield, each from
    ''' its own entry. It has the same shape as UpdateCasingYieldFormat2, and the two differ only in
    ''' which entries supply the flags.
    ''' </summary>
    Private Sub UpdateCasingYieldFormat(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.SetAllowFractionals(_ControlProvider.GetNumberFormat(Me.txtYield), _NumberProvider.GetInt32(138220) <> 0)
        _ControlProvider.SetAllowFractionals(_ControlProvider.GetNumberFormat(Me.txtCasingYield), _NumberProvider.GetInt32(138224) <> 0)
    End Sub

    ''' <summary>
    ''' Touches the same two formats as UpdateCasingYieldFormat. In both handlers txtYield is
    ''' written together with txtCasingYield, so their settings change as a pair.
    ''' </summary>
    Private Sub UpdateCasingYieldFormat2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.SetAllowFractionals(_ControlProvider.GetNumberFormat(Me.txtYield), _NumberProvider.GetInt32(138228) <> 0)
        _ControlProvider.SetAllowFractionals(_ControlProvider.GetNumberFormat(Me.txtCasingYield), _NumberProvider.GetInt32(138232) <> 0)
    End Sub

    ''' <summary>
    ''' Works like ToggleShaperMath but for txtExtraQuantity. The current numeric mode picks the
    ''' branch, and each branch sets the control's mode and mblnExtraValue from its own pair of
    ''' entries.
    ''' </summary>
    Private Sub ToggleExtraValue(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If _ControlProvider.GetNumericMode(Me.txtExtraQuantity) = False Then
            _ControlProvider.SetNumericMode(Me.txtExtraQuantity, _NumberProvider.GetInt32(138236) <> 0)
            Me.mblnExtraValue = _NumberProvider.GetInt32(138240) <> 0
        Else
            _ControlProvider.SetNumericMode(Me.txtExtraQuantity, _NumberProvider.GetInt32(138244) <> 0)
            Me.mblnExtraValue = _NumberProvider.GetInt32(138248) <> 0
        End If
    End Sub

    ''' <summary>
    ''' Applies fraction settings to txtYield and txtBoilupYield. txtYield is shared with the casing
    ''' handlers, so whichever of these handlers ran last decides its setting.
    ''' </summary>
    Private Sub UpdateBoilupYieldFormat(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.SetAllowFractionals(_ControlProvider.GetNumberFormat(Me.txtYield), _NumberProvider.GetInt32(138252) <> 0)
        _ControlProvider.SetAllowFractionals(_ControlProvider.GetNumberFormat(Me.txtBoilupYield), _NumberProvider.GetInt32(138256) <> 0)
    End Sub

    ''' <summary>
    ''' Second boilup variant with its own two entries. Like the first, it writes txtYield first and
    ''' then txtBoilupYield.
    ''' </summary>
    Private Sub UpdateBoilupYieldFormat2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.SetAllowFractionals(_ControlProvider.GetNumberFormat(Me.txtYield), _NumberProvider.GetInt32(138260) <> 0)
        _ControlProvider.SetAllowFractionals(_ControlProvider.GetNumberFormat(Me.txtBoilupYield), _NumberProvider.GetInt32(138264) <> 0)
    End Sub

    ''' <summary>
    ''' Opens a location in one of two ways, chosen by mintViewMode. If the mode matches either of
    ''' two entries, a tool is started on mstrFolderPath plus a suffix text. Any other mode makes a
    ''' late-bound shared call with mobjDocumentPath plus the same suffix. Every exception from
    ''' either path ends in one fixed message box, so the exception's own message is neither shown
    ''' nor logged.
    ''' </summary>
    Private Sub OpenFolderToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Or evaluates both comparisons, and a match with either mode entry is enough to take
            ' the folder branch.
            If Me.mintViewMode = _NumberProvider.GetInt32(138268) Or Me.mintViewMode = _NumberProvider.GetInt32(138272) Then
                Dim objTemp As System.Diagnostics.Process = _ToolProvider.Run(Me.mstrFolderPath & _TextProvider.GetText(54156))
            Else
                ' GetTypeFromHandle turns the runtime handle from _TypeProvider into a Type. The
                ' member named by the next text is then looked up on that type at run time.
                Dim tTarget As System.Type = System.Type.GetTypeFromHandle(_TypeProvider.TargetHandle())
                Dim strMember As String = _TextProvider.GetText(211550)
                ' In VB the array bound is the upper index, so subtracting one makes the array's
                ' length equal the entry. An entry of 1, for example, gives a single slot at index
                ' 0.
                Dim arrArguments As Object() = New Object(_NumberProvider.GetInt32(138276) - 1) {}
                ' The index entry must be below the array length. Otherwise an
                ' IndexOutOfRangeException is raised, and it ends in the Catch box.
                arrArguments(_NumberProvider.GetInt32(138280)) = Me.mobjDocumentPath & _TextProvider.GetText(54156)
                ' With Nothing as the instance and tTarget as the type, LateCall resolves
                ' strMember as a shared member taking arrArguments. No argument names, type
                ' arguments or copy-back array are passed, so ByRef changes are not written back.
                ' The final flag is LateCall's ignore-return setting.
                Dim objTemp As Object = NewLateBinding.LateCall(Nothing, tTarget, strMember, arrArguments, Nothing, Nothing, Nothing, _NumberProvider.GetInt32(138284) <> 0)
            End If
        Catch ex As System.Exception
            ' Failures of the late-bound call, such as a member that cannot be found or a wrong
            ' argument count, also end here.
            Dim objResult As MsgBoxResult = MsgBox("The ""Good Gravy Dragon"" directed me to a place that I just cannot go.", CType(_NumberProvider.GetInt32(138288), MsgBoxStyle), _MessageProvider.Title)
        End Try
    End Sub

    ''' <summary>
    ''' Returns one of two flags, each taken from an entry. The first flag is returned when the body
    ''' contains the warning text anywhere, or when CountLines, given the first chosen split
    ''' segment, mintMaxLines and a flag, returns more than a threshold entry. Otherwise the second
    ''' flag is returned. The body is read once for the search and again into strBody.
    ''' </summary>
    Private Function CheckTextLimit(ByVal rtb As System.Windows.Forms.RichTextBox) As Boolean

        Dim bAllowed As Boolean
        Dim strWarn As String = _TextProvider.GetText(250791)
        Dim bFound As Boolean = _StringProvider.Contains(_TextControlProvider.GetBodyTextString(rtb), strWarn)
        Dim strBody As String = _TextControlProvider.GetBodyTextString(rtb)
        ' The array length equals the entry. Only one slot is filled below, and any other slot
        ' keeps the Char default U+0000, which Split also treats as a separator.
        Dim chrSeparators As Char() = New Char(_NumberProvider.GetInt32(138292) - 1) {}
        chrSeparators(_NumberProvider.GetInt32(138296)) = ChrW(_NumberProvider.GetInt32(138300))

        ' Split always returns at least one element, even for an empty body, so index 0 is valid,
        ' while a larger index throws when the body has fewer segments. Or evaluates both
        ' operands, so CountLines runs even when the warning text was already found.
        If bFound Or _StringProvider.CountLines(strBody.Split(chrSeparators)(_NumberProvider.GetInt32(138304)), Me.mintMaxLines, _NumberProvider.GetInt32(138308) <> 0) > _NumberProvider.GetInt32(138312) Then
            ' Each branch's result is an entry compared with zero, and callers receive that flag
            ' unchanged.
            bAllowed = _NumberProvider.GetInt32(138316) <> 0
        Else
            bAllowed = _NumberProvider.GetInt32(138320) <> 0
        End If

        Return bAllowed

    End Function

    ''' <summary>
    ''' Any event routed here sets mblnChanged from an entry. Nothing in this handler resets it, so
    ''' the flag keeps that value until other code writes it.
    ''' </summary>
    Private Sub MarkChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.mblnChanged = _NumberProvider.GetInt32(138324) <> 0
    End Sub

    ''' <summary>
    ''' Updates the help tooltip only when mintPendingState equals the entry. In any other state the
    ''' tooltip keeps whatever title and text it already had. The title is set before the tip for
    ''' btnHelp.
    ''' </summary>
    Private Sub ShowPendingHelp(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mintPendingState = _NumberProvider.GetInt32(138328) Then
            _ToolTipProvider.SetTitle(Me.ttHelp, _TextProvider.GetText(251059))
            _ToolTipProvider.SetToolTip(Me.ttHelp, Me.btnHelp, _TextProvider.GetText(251084))
        End If
    End Sub

    ''' <summary>
    ''' Shows a fixed literal rather than a _TextProvider text, so changing the message means
    ''' editing this line.
    ''' </summary>
    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        _MessageProvider.ShowMessage("Pieces of eight")

    End Sub

    ''' <summary>
    ''' Same pattern as InfoToolStripMenuItem_Click, with a different fixed literal.
    ''' </summary>
    Private Sub NoteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        _MessageProvider.ShowMessage("Oh Yeah.")

    End Sub

    ''' <summary>
    ''' Validates txtData01 only while mblnCheckFields is True, and leaves the field untouched
    ''' otherwise. MarkFieldError is called in both branches: one code and text when the body is
    ''' empty, another code and text when it is not, so every validation passes a fresh marking for
    ''' the field. All twenty ValidateDataField handlers share these two texts, and only the codes
    ''' differ per field.
    ''' </summary>
    Private Sub ValidateDataField01(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData01)) Then
                Me.MarkFieldError(Me.txtData01, _NumberProvider.GetInt32(138332), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData01, _NumberProvider.GetInt32(138336), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check as ValidateDataField01, applied to txtData02 with its own pair of codes.
    ''' </summary>
    Private Sub ValidateDataField02(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData02)) Then
                Me.MarkFieldError(Me.txtData02, _NumberProvider.GetInt32(138340), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData02, _NumberProvider.GetInt32(138344), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks txtData03, using the shared texts and its own codes.
    ''' </summary>
    Private Sub ValidateDataField03(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData03)) Then
                Me.MarkFieldError(Me.txtData03, _NumberProvider.GetInt32(138348), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData03, _NumberProvider.GetInt32(138352), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' txtData04 version, likewise skipped while mblnCheckFields is False.
    ''' </summary>
    Private Sub ValidateDataField04(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData04)) Then
                Me.MarkFieldError(Me.txtData04, _NumberProvider.GetInt32(138356), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData04, _NumberProvider.GetInt32(138360), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates txtData05 in the same way.
    ''' </summary>
    Private Sub ValidateDataField05(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData05)) Then
                Me.MarkFieldError(Me.txtData05, _NumberProvider.GetInt32(138364), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData05, _NumberProvider.GetInt32(138368), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' txtData06 version, with its own empty and non-empty codes.
    ''' </summary>
    Private Sub ValidateDataField06(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData06)) Then
                Me.MarkFieldError(Me.txtData06, _NumberProvider.GetInt32(138372), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData06, _NumberProvider.GetInt32(138376), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks txtData07, marking it in both outcomes.
    ''' </summary>
    Private Sub ValidateDataField07(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData07)) Then
                Me.MarkFieldError(Me.txtData07, _NumberProvider.GetInt32(138380), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData07, _NumberProvider.GetInt32(138384), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' txtData08 version of the shared pattern.
    ''' </summary>
    Private Sub ValidateDataField08(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData08)) Then
                Me.MarkFieldError(Me.txtData08, _NumberProvider.GetInt32(138388), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData08, _NumberProvider.GetInt32(138392), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates txtData09 with its own pair of codes.
    ''' </summary>
    Private Sub ValidateDataField09(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData09)) Then
                Me.MarkFieldError(Me.txtData09, _NumberProvider.GetInt32(138396), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData09, _NumberProvider.GetInt32(138400), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' txtData10 version, with no effect while checks are off.
    ''' </summary>
    Private Sub ValidateDataField10(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData10)) Then
                Me.MarkFieldError(Me.txtData10, _NumberProvider.GetInt32(138404), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData10, _NumberProvider.GetInt32(138408), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks txtData11 in the same way.
    ''' </summary>
    Private Sub ValidateDataField11(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData11)) Then
                Me.MarkFieldError(Me.txtData11, _NumberProvider.GetInt32(138412), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData11, _NumberProvider.GetInt32(138416), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' txtData12 version, which reuses the two shared texts.
    ''' </summary>
    Private Sub ValidateDataField12(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData12)) Then
                Me.MarkFieldError(Me.txtData12, _NumberProvider.GetInt32(138420), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData12, _NumberProvider.GetInt32(138424), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates txtData13 with its own codes.
    ''' </summary>
    Private Sub ValidateDataField13(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData13)) Then
                Me.MarkFieldError(Me.txtData13, _NumberProvider.GetInt32(138428), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData13, _NumberProvider.GetInt32(138432), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' txtData14 version of the shared check.
    ''' </summary>
    Private Sub ValidateDataField14(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData14)) Then
                Me.MarkFieldError(Me.txtData14, _NumberProvider.GetInt32(138436), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData14, _NumberProvider.GetInt32(138440), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks txtData15, marking it in both branches.
    ''' </summary>
    Private Sub ValidateDataField15(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData15)) Then
                Me.MarkFieldError(Me.txtData15, _NumberProvider.GetInt32(138444), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData15, _NumberProvider.GetInt32(138448), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' txtData16 version, gated by mblnCheckFields.
    ''' </summary>
    Private Sub ValidateDataField16(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData16)) Then
                Me.MarkFieldError(Me.txtData16, _NumberProvider.GetInt32(138452), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData16, _NumberProvider.GetInt32(138456), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates txtData17 in the same way.
    ''' </summary>
    Private Sub ValidateDataField17(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData17)) Then
                Me.MarkFieldError(Me.txtData17, _NumberProvider.GetInt32(138460), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData17, _NumberProvider.GetInt32(138464), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' txtData18 version, with its own code pair.
    ''' </summary>
    Private Sub ValidateDataField18(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData18)) Then
                Me.MarkFieldError(Me.txtData18, _NumberProvider.GetInt32(138468), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData18, _NumberProvider.GetInt32(138472), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks txtData19 using the shared texts.
    ''' </summary>
    Private Sub ValidateDataField19(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData19)) Then
                Me.MarkFieldError(Me.txtData19, _NumberProvider.GetInt32(138476), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData19, _NumberProvider.GetInt32(138480), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Last of the twenty, for txtData20, and it follows the same pattern.
    ''' </summary>
    Private Sub ValidateDataField20(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.mblnCheckFields = True Then
            If _StringProvider.IsEmpty(_TextControlProvider.GetBodyTextString(Me.txtData20)) Then
                Me.MarkFieldError(Me.txtData20, _NumberProvider.GetInt32(138484), _TextProvider.GetText(249041))
            Else
                Me.MarkFieldError(Me.txtData20, _NumberProvider.GetInt32(138488), _TextProvider.GetText(249036))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the My.Forms default instance of AM modally. That instance is a separate object from
    ''' this form whenever this one was created with New. The result is ignored, and no exception is
    ''' caught here.
    ''' </summary>
    Private Sub lnkMain_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim objTemp As System.Windows.Forms.DialogResult = My.Forms.AM.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows help with this form as owner, then calls ScaleToDPI on a rectangle built from four
    ''' entries in X, Y, width, height order. Any value that call returns is not used.
    ''' </summary>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        _MessageProvider.ShowHelp(_TextProvider.GetText(22771), Me, _TextProvider.GetText(251362))
        _ControlProvider.ScaleToDPI(New System.Drawing.Rectangle(_NumberProvider.GetInt32(138492), _NumberProvider.GetInt32(138496), _NumberProvider.GetInt32(138500), _NumberProvider.GetInt32(138504)))
    End Sub

    ''' <summary>
    ''' Public entry point that fills mnuProductions from subkeys of a key under HKEY_CURRENT_USER.
    ''' Only a subkey whose name equals one text becomes an item, and because subkey names within a
    ''' key are unique, a call adds at most one item. Nothing here removes existing drop-down items,
    ''' so each call appends to whatever earlier calls added.
    ''' </summary>
    Public Sub LoadProductionMenu()
        _ControlProvider.SetVisible(Me.cmsProductions, _NumberProvider.GetInt32(138508) <> 0)
        Dim strTemp As String
        Dim rkShaperRaterRoot As Microsoft.Win32.RegistryKey = _RegistryProvider.GetKey(Microsoft.Win32.Registry.CurrentUser, _TextProvider.GetText(53629), _NumberProvider.GetInt32(138512) <> 0)
        Dim iSlices As Integer = _RegistryProvider.GetSubKeyCount(rkShaperRaterRoot)
        ' The subkey count is widened, converted to Double and divided by a Double entry. For
        ' example, 6 subkeys and a divisor of 3.0 give 2.0.
        Dim dblInterval As Double = _MathProvider.ToDouble(_MathProvider.Widen(iSlices)) / _NumberProvider.GetDouble(138516)
        Dim strSubKeyNames As String() = _RegistryProvider.GetSubKeyNames(rkShaperRaterRoot)
        ' The loop runs from a start entry up to the last array index, using a step entry. With a
        ' start of 0 and a step of 1, each subkey name is visited once, and an empty name array
        ' runs no iterations.
        For iCount As Integer = _NumberProvider.GetInt32(138524) To CInt(_ArrayProvider.Length(strSubKeyNames)) - 1 Step _NumberProvider.GetInt32(138528)
            Dim strCustomer As String = strSubKeyNames(iCount)
            If _StringProvider.AreEqual(strCustomer, _TextProvider.GetText(52780)) Then
                ' The value is read from the root key using the subkey's name as the value name,
                ' not from inside the subkey, and CStr converts whatever object GetValue returns.
                strTemp = CStr(_RegistryProvider.GetValue(rkShaperRaterRoot, strCustomer))

                Dim mnuProductionName As New System.Windows.Forms.ToolStripMenuItem
                _MenuItemProvider.SetText(mnuProductionName, strTemp)
                _MenuItemProvider.SetToolTipText(mnuProductionName, strTemp)

                Dim mnuItem As System.Windows.Forms.ToolStripMenuItem = mnuProductionName

                ' Each created item shares ProductionMenuItem_Click, which receives the clicked
                ' item as sender.
                AddHandler mnuItem.Click, AddressOf Me.ProductionMenuItem_Click

                Dim intIndex As Integer = _CollectionProvider.Add(_MenuItemProvider.GetDropDownItems(Me.mnuProductions), mnuItem)
            End If
        Next
        ' The key is closed only after the loop, because GetValue inside the loop reads through
        ' it. The Nothing check covers a GetKey call that returned no key.
        If rkShaperRaterRoot IsNot Nothing Then rkShaperRaterRoot.Close()
    End Sub

    ''' <summary>
    ''' Shows a text entry, unlike the Info and Note items, which show literals.
    ''' </summary>
    Private Sub NotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _MessageProvider.ShowMessage(_TextProvider.GetText(251391))
    End Sub

    ''' <summary>
    ''' Starts an external program by a fixed file name. On any exception it first logs the
    ''' exception with a text entry and then shows a message box, so the failure is recorded
    ''' regardless of how the box is answered.
    ''' </summary>
    Private Sub FreeToolToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim objTemp As System.Diagnostics.Process = _ToolProvider.Run("freeVCF32.exe")
        Catch ex As System.Exception
            _MessageProvider.LogException(_TextProvider.GetText(251446), ex)
            Dim objResult As MsgBoxResult = MsgBox(_TextProvider.GetText(251547), CType(_NumberProvider.GetInt32(138532), MsgBoxStyle), _MessageProvider.Title)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same open, handle and dispose sequence as the production setup handler, but
    ''' without a gate check. ShowDialog(Me) makes this form the owner of the dialog.
    ''' </summary>
    Private Sub ChemicalsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim objTemp As System.Windows.Forms.DialogResult = My.Forms.ChemicalsForm.ShowDialog(Me)
        Catch ex As System.InvalidOperationException
            ' Only an exact match of the message text shows the access error. Other
            ' InvalidOperationExceptions show their own message.
            If _StringProvider.AreEqual(ex.Message, _TextProvider.GetText(211331)) Then
                Dim objResult As MsgBoxResult = MsgBox(_MessageProvider.AccessErrorMessage(), CType(_NumberProvider.GetInt32(138536), MsgBoxStyle), _MessageProvider.Title)
            Else
                Dim objResult As MsgBoxResult = MsgBox(ex.Message, MsgBoxStyle.Critical, _MessageProvider.Title)
            End If
        Finally
            My.Forms.ChemicalsForm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the chemicals handler, this one has no Try and no Dispose. A dialog closed after
    ''' ShowDialog is not disposed, so the PowderLotsForm default instance keeps its state for the
    ''' next opening, and any exception from ShowDialog leaves this handler.
    ''' </summary>
    Private Sub PowdersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objTemp As System.Windows.Forms.DialogResult = My.Forms.PowderLotsForm.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Applies to lblHeader the state that _StateProvider builds from one code entry. It ignores
    ''' sender and e, so every event wired here gives the same result.
    ''' </summary>
    Private Sub UpdateHeaderState(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblHeader, _StateProvider.FromCode(_NumberProvider.GetInt32(138540)))
    End Sub

    ''' <summary>
    ''' Each preset applies three states built from three consecutive code entries, in the order
    ''' lblOrganism, lblMedia, lblSaltConc. No preset reads the labels first.
    ''' </summary>
    Private Sub Preset01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138544)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138548)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138552)))
    End Sub

    ''' <summary>
    ''' Same three labels, with codes for the second preset.
    ''' </summary>
    Private Sub Preset02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138556)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138560)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138564)))
    End Sub

    ''' <summary>
    ''' Third preset, using its own three codes.
    ''' </summary>
    Private Sub Preset03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138568)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138572)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138576)))
    End Sub

    ''' <summary>
    ''' Fourth preset, following the same label order.
    ''' </summary>
    Private Sub Preset04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138580)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138584)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138588)))
    End Sub

    ''' <summary>
    ''' Fifth preset, with its own code triple.
    ''' </summary>
    Private Sub Preset05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138592)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138596)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138600)))
    End Sub

    ''' <summary>
    ''' Sixth preset, applied to the same three labels.
    ''' </summary>
    Private Sub Preset06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138604)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138608)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138612)))
    End Sub

    ''' <summary>
    ''' Seventh preset, independent of earlier presets.
    ''' </summary>
    Private Sub Preset07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138616)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138620)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138624)))
    End Sub

    ''' <summary>
    ''' Eighth preset, with its own codes.
    ''' </summary>
    Private Sub Preset08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138628)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138632)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138636)))
    End Sub

    ''' <summary>
    ''' Ninth preset, in the same order.
    ''' </summary>
    Private Sub Preset09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138640)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138644)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138648)))
    End Sub

    ''' <summary>
    ''' Tenth preset, using its own code triple.
    ''' </summary>
    Private Sub Preset10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138652)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138656)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138660)))
    End Sub

    ''' <summary>
    ''' Eleventh preset, same three labels.
    ''' </summary>
    Private Sub Preset11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138664)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138668)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138672)))
    End Sub

    ''' <summary>
    ''' Twelfth preset, with its own codes.
    ''' </summary>
    Private Sub Preset12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138676)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138680)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138684)))
    End Sub

    ''' <summary>
    ''' Thirteenth preset, in the same order.
    ''' </summary>
    Private Sub Preset13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138688)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138692)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138696)))
    End Sub

    ''' <summary>
    ''' Fourteenth preset, same label set.
    ''' </summary>
    Private Sub Preset14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138700)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138704)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138708)))
    End Sub

    ''' <summary>
    ''' Fifteenth preset, using its own code triple.
    ''' </summary>
    Private Sub Preset15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138712)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138716)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138720)))
    End Sub

    ''' <summary>
    ''' Sixteenth preset, with its own codes.
    ''' </summary>
    Private Sub Preset16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138724)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138728)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138732)))
    End Sub

    ''' <summary>
    ''' Seventeenth preset, same pattern.
    ''' </summary>
    Private Sub Preset17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138736)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138740)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138744)))
    End Sub

    ''' <summary>
    ''' Eighteenth preset, in the same order.
    ''' </summary>
    Private Sub Preset18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138748)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138752)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138756)))
    End Sub

    ''' <summary>
    ''' Nineteenth preset, same three labels.
    ''' </summary>
    Private Sub Preset19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138760)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138764)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138768)))
    End Sub

    ''' <summary>
    ''' Twentieth preset, with its own code triple.
    ''' </summary>
    Private Sub Preset20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138772)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138776)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138780)))
    End Sub

    ''' <summary>
    ''' Twenty-first preset, same pattern.
    ''' </summary>
    Private Sub Preset21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138784)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138788)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138792)))
    End Sub

    ''' <summary>
    ''' Twenty-second preset, with its own codes.
    ''' </summary>
    Private Sub Preset22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138796)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138800)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138804)))
    End Sub

    ''' <summary>
    ''' Twenty-third preset, in the same order.
    ''' </summary>
    Private Sub Preset23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138808)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138812)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138816)))
    End Sub

    ''' <summary>
    ''' Twenty-fourth preset, same label set.
    ''' </summary>
    Private Sub Preset24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138820)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138824)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138828)))
    End Sub

    ''' <summary>
    ''' Twenty-fifth preset, using its own code triple.
    ''' </summary>
    Private Sub Preset25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138832)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138836)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138840)))
    End Sub

    ''' <summary>
    ''' Twenty-sixth preset, with its own codes.
    ''' </summary>
    Private Sub Preset26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138844)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138848)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138852)))
    End Sub

    ''' <summary>
    ''' Twenty-seventh preset, same pattern.
    ''' </summary>
    Private Sub Preset27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138856)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138860)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138864)))
    End Sub

    ''' <summary>
    ''' Twenty-eighth preset, in the same order.
    ''' </summary>
    Private Sub Preset28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138868)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138872)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138876)))
    End Sub

    ''' <summary>
    ''' Twenty-ninth preset, same three labels.
    ''' </summary>
    Private Sub Preset29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138880)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138884)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138888)))
    End Sub

    ''' <summary>
    ''' Thirtieth preset, with its own code triple.
    ''' </summary>
    Private Sub Preset30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138892)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138896)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138900)))
    End Sub

    ''' <summary>
    ''' Thirty-first preset, same pattern.
    ''' </summary>
    Private Sub Preset31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138904)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138908)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138912)))
    End Sub

    ''' <summary>
    ''' Thirty-second preset, with its own codes.
    ''' </summary>
    Private Sub Preset32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138916)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138920)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138924)))
    End Sub

    ''' <summary>
    ''' Thirty-third preset, in the same order.
    ''' </summary>
    Private Sub Preset33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138928)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138932)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138936)))
    End Sub

    ''' <summary>
    ''' Thirty-fourth preset, same label set.
    ''' </summary>
    Private Sub Preset34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138940)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138944)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138948)))
    End Sub

    ''' <summary>
    ''' Thirty-fifth preset, using its own code triple.
    ''' </summary>
    Private Sub Preset35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138952)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138956)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138960)))
    End Sub

    ''' <summary>
    ''' Thirty-sixth preset, with its own codes.
    ''' </summary>
    Private Sub Preset36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138964)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138968)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138972)))
    End Sub

    ''' <summary>
    ''' Thirty-seventh preset, same pattern.
    ''' </summary>
    Private Sub Preset37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138976)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138980)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138984)))
    End Sub

    ''' <summary>
    ''' Thirty-eighth preset, in the same order.
    ''' </summary>
    Private Sub Preset38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(138988)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(138992)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(138996)))
    End Sub

    ''' <summary>
    ''' Thirty-ninth preset, same three labels.
    ''' </summary>
    Private Sub Preset39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(139000)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(139004)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(139008)))
    End Sub

    ''' <summary>
    ''' Fortieth and last preset, with its own code triple.
    ''' </summary>
    Private Sub Preset40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        _ControlProvider.ApplyState(Me.lblOrganism, _StateProvider.FromCode(_NumberProvider.GetInt32(139012)))
        _ControlProvider.ApplyState(Me.lblMedia, _StateProvider.FromCode(_NumberProvider.GetInt32(139016)))
        _ControlProvider.ApplyState(Me.lblSaltConc, _StateProvider.FromCode(_NumberProvider.GetInt32(139020)))
    End Sub

End Class
