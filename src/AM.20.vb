Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields A and B of each pair fill in each other: leaving one writes 100 minus its value
    ''' into the other, each is capped at 35, and a 0 in one sets the other to 0 or 100
    ''' depending on its fixed box.
    ''' </summary>
    Private Sub txtValue1A_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Clearing the text re-enters this handler with "". IsNumeric fails again, but the
        ' text does not change, so the handler stops there.
        If Not IsNumeric(txtValue1A.Text) Then
            txtValue1A.Text = ""
        End If
        If Not String.IsNullOrEmpty(txtValue1A.Text) Then
            ' Val reads only the leading number in invariant format, while the Leave handler
            ' uses culture-aware CDbl. Both agree only when IsNumeric has accepted the text.
            If Val(txtValue1A.Text) = 0 Then
                If chkFixed1.Checked Then
                    ' Setting the partner fires its own TextChanged, which sees 0 with the box
                    ' checked and writes 0 back here. That stops because the value no longer
                    ' changes.
                    txtValue1B.Text = CStr(0)
                Else
                    ' Writing 100 fires txtValue1B_TextChanged, whose cap turns it into 35. So
                    ' entering 0 here with chkFixed1 unchecked leaves the partner showing 35,
                    ' not 100.
                    txtValue1B.Text = CStr(100)
                End If
            End If

            ' Caps at 35 after the zero check, so a value above 35 is never treated as zero.
            ' The capped value re-enters this handler once more.
            If Val(txtValue1A.Text) > 35 Then
                txtValue1A.Text = CStr(35)
            End If
        End If
    End Sub

    Private Sub txtValue1A_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' SetToolTip keeps the text attached to the control. A tip set while HelpLevel is 1
        ' stays after HelpLevel changes, until it is set again.
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtValue1A, "Enter a value.")
        End If
    End Sub

    Private Sub txtValue1A_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If txtValue1A.Text <> "" Then
            If IsNumeric(txtValue1A.Text) Then
                If Val(txtValue1A.Text) <> 0 Then
                    If chkFixed1.Checked Then
                        ' With chkFixed1 checked, a nonzero entry is forced back to 0 in this
                        ' same field. Its TextChanged then sets txtValue1B to 0 as well.
                        txtValue1A.Text = CStr(0)
                    Else
                        ' The result cascades through txtValue1B_TextChanged, which caps at
                        ' 35. Example: leaving 20 here writes 80, which then becomes 35. CDbl
                        ' cannot fail here because IsNumeric passed above.
                        txtValue1B.Text = CStr(100 - CDbl(txtValue1A.Text))
                    End If
                End If
                ' Marks the form changed on any numeric exit, including 0, where no partner
                ' value is written.
                IsDirty = True
            End If
        End If
    End Sub

    Private Sub txtValue1A_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            ' A single character never equals this whole string, so this test always passes.
            ' Only digits, backspace (8) and Enter (13) get through; every other key, the
            ' decimal point included, is swallowed by Handled = True.
            If CStr(e.KeyChar) <> "0123456789." Then
                If e.KeyChar <> ChrW(8) Then
                    If e.KeyChar <> ChrW(13) Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of txtValue1A_TextChanged with the roles of A and B swapped. Both handlers write
    ''' into each other, so each change can trigger one round trip.
    ''' </summary>
    Private Sub txtValue1B_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(txtValue1B.Text) Then
            txtValue1B.Text = ""
        End If
        If Not String.IsNullOrEmpty(txtValue1B.Text) Then
            If Val(txtValue1B.Text) = 0 Then
                If chkFixed1.Checked Then
                    ' Writing here fires txtValue1A_TextChanged. Unchecked, that handler sees
                    ' 100, leaves it above 0 and caps it at 35.
                    txtValue1A.Text = CStr(0)
                Else
                    txtValue1A.Text = CStr(100)
                End If
            End If

            If Val(txtValue1B.Text) > 35 Then
                txtValue1B.Text = CStr(35)
            End If
        End If
    End Sub

    Private Sub txtValue1B_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtValue1B, "Enter a value.")
        End If
    End Sub

    Private Sub txtValue1B_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If txtValue1B.Text <> "" Then
            If IsNumeric(txtValue1B.Text) Then
                If Val(txtValue1B.Text) <> 0 Then
                    If chkFixed1.Checked Then
                        ' With chkFixed1 checked, a nonzero entry here zeroes txtValue1A, not
                        ' this field.
                        txtValue1A.Text = CStr(0)
                    Else
                        ' Mirror of the txtValue1A rule. Example: leaving 15 writes 85, which
                        ' txtValue1A_TextChanged caps to 35.
                        txtValue1A.Text = CStr(100 - CDbl(txtValue1B.Text))
                    End If
                End If
                ' Marks the form changed on any numeric exit, including 0.
                IsDirty = True
            End If
        End If
    End Sub

    Private Sub chkFixed2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Clears or resets one value pair. Changing the check box always counts as an edit.
        If chkFixed2.CheckState = CheckState.Checked Then
            ' Both fields end empty. Their TextChanged handlers skip all pairing logic on an
            ' empty string. Both branches leave the fields enabled.
            txtValue2A.Text = ""
            txtValue2A.Enabled = True
            txtValue2B.Text = ""
            txtValue2B.Enabled = True
        End If
        ' The Indeterminate state matches neither branch: the fields keep their text, but the
        ' form is still marked changed.
        If chkFixed2.CheckState = CheckState.Unchecked Then
            ' Setting "0" runs txtValue2A_TextChanged while unchecked, which writes 100 into
            ' txtValue2B, then caps it at 35. The next line must stay after this one so
            ' txtValue2B ends up empty rather than 35.
            txtValue2A.Text = "0"
            txtValue2A.Enabled = True
            txtValue2B.Text = ""
            txtValue2B.Enabled = True
        End If
        IsDirty = True
    End Sub

    Private Sub chkFixed2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(chkFixed2, "Check to use a fixed value.")
        End If
    End Sub

    Private Sub txtInfo1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtInfo1, "Enter a value.")
        End If
        ' A tip is shown on every entry; ShowInfoTips only chooses its label. It is not gated
        ' by HelpLevel.
        If ShowInfoTips Then
            ' Tag is an Object compared late bound. Nothing compares equal to "", so both
            ' tests pick out an unset or empty Tag.
            If txtInfo1.Tag = "" Or txtInfo1.Tag = Nothing Then
                ttInfo.Show("Value: " & txtInfo1.Text & " " & txtInfo1.Tag, txtInfo1)
            Else
                ttInfo.Show("Value: " & txtInfo1.Text, txtInfo1)
            End If
        Else
            ttInfo.Show("Current value: " & txtInfo1.Text, txtInfo1)
        End If
    End Sub

    ''' <summary>
    ''' All three alignment handlers set the same txtDisplay, so the last one raised decides the
    ''' alignment.
    ''' </summary>
    Private Sub Alignment1_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        IsDirty = True
        ' sender is late bound: whatever raises this event must expose an Item member that
        ' accepts 1. A value of 0 there right-aligns txtDisplay; anything else left-aligns it.
        If sender.Item(1) = 0 Then
            txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Else
            txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        End If
    End Sub

    Private Sub txtInfo1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "0123456789." Then
                If e.KeyChar <> ChrW(8) Then
                    If e.KeyChar <> ChrW(13) Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only corrects the text. The form is marked changed by txtLimit1_Modified.
    ''' </summary>
    Private Sub txtLimit1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(txtLimit1.Text) Then
            txtLimit1.Text = ""
        End If
        ' A cleared or rejected entry always comes back as 0, so this field is never left
        ' empty. Writing "0" re-enters this handler once and passes all checks.
        If String.IsNullOrEmpty(txtLimit1.Text) Then
            txtLimit1.Text = CStr(0)
        End If
        ' Upper bound 20; there is no lower bound because the minus key cannot be typed.
        If Val(txtLimit1.Text) > 20 Then
            txtLimit1.Text = CStr(20)
        End If
    End Sub

    Private Sub txtLimit1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtLimit1, "Enter a value.")
        End If
    End Sub

    ''' <summary>
    ''' Sole place this limit field marks the form changed; its TextChanged only corrects
    ''' values.
    ''' </summary>
    Private Sub txtLimit1_Modified(ByVal sender As Object, ByVal e As System.EventArgs)
        IsDirty = True
    End Sub

    Private Sub txtLimit1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "0123456789." Then
                If e.KeyChar <> ChrW(8) Then
                    If e.KeyChar <> ChrW(13) Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub txtValue2A_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(txtValue2A.Text) Then
            txtValue2A.Text = ""
        End If
        If Not String.IsNullOrEmpty(txtValue2A.Text) Then
            If Val(txtValue2A.Text) = 0 Then
                If chkFixed2.Checked Then
                    txtValue2B.Text = CStr(0)
                Else
                    txtValue2B.Text = CStr(100)
                End If
            End If

            If Val(txtValue2A.Text) > 35 Then
                txtValue2A.Text = CStr(35)
            End If
        End If
    End Sub

    Private Sub txtValue2A_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtValue2A, "Enter a value.")
        End If
    End Sub

    Private Sub txtValue2A_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If txtValue2A.Text <> "" Then
            If IsNumeric(txtValue2A.Text) Then
                If Val(txtValue2A.Text) <> 0 Then
                    If chkFixed2.Checked Then
                        txtValue2A.Text = CStr(0)
                    Else
                        txtValue2B.Text = CStr(100 - CDbl(txtValue2A.Text))
                    End If
                End If
                IsDirty = True
            End If
        End If
    End Sub

    Private Sub txtValue2A_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "0123456789." Then
                If e.KeyChar <> ChrW(8) Then
                    If e.KeyChar <> ChrW(13) Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub txtValue2B_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(txtValue2B.Text) Then
            txtValue2B.Text = ""
        End If
        If Not String.IsNullOrEmpty(txtValue2B.Text) Then
            If Val(txtValue2B.Text) = 0 Then
                If chkFixed2.Checked Then
                    txtValue2A.Text = CStr(0)
                Else
                    txtValue2A.Text = CStr(100)
                End If
            End If

            If Val(txtValue2B.Text) > 35 Then
                txtValue2B.Text = CStr(35)
            End If
        End If
    End Sub

    Private Sub txtValue2B_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtValue2B, "Enter a value.")
        End If
    End Sub

    Private Sub txtValue2B_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If txtValue2B.Text <> "" Then
            If IsNumeric(txtValue2B.Text) Then
                If Val(txtValue2B.Text) <> 0 Then
                    If chkFixed2.Checked Then
                        txtValue2A.Text = CStr(0)
                    Else
                        txtValue2A.Text = CStr(100 - CDbl(txtValue2B.Text))
                    End If
                End If
                ' Marks the form changed on any numeric exit, including 0.
                IsDirty = True
            End If
        End If
    End Sub

    Private Sub chkFixed3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If chkFixed3.CheckState = CheckState.Checked Then
            txtValue3A.Text = ""
            txtValue3A.Enabled = True
            txtValue3B.Text = ""
            txtValue3B.Enabled = True
        End If
        If chkFixed3.CheckState = CheckState.Unchecked Then
            ' Same order as chkFixed2: txtValue3B is cleared after the "0" cascade has already
            ' filled it.
            txtValue3A.Text = "0"
            txtValue3A.Enabled = True
            txtValue3B.Text = ""
            txtValue3B.Enabled = True
        End If
        IsDirty = True
    End Sub

    Private Sub chkFixed3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(chkFixed3, "Check to use a fixed value.")
        End If
    End Sub

    Private Sub txtInfo2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtInfo2, "Enter a value.")
        End If
        If ShowInfoTips Then
            If txtInfo2.Tag = "" Or txtInfo2.Tag = Nothing Then
                ttInfo.Show("Value: " & txtInfo2.Text & " " & txtInfo2.Tag, txtInfo2)
            Else
                ttInfo.Show("Value: " & txtInfo2.Text, txtInfo2)
            End If
        Else
            ttInfo.Show("Current value: " & txtInfo2.Text, txtInfo2)
        End If
    End Sub

    Private Sub Alignment2_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        IsDirty = True
        If sender.Item(1) = 0 Then
            txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Else
            txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        End If
    End Sub

    Private Sub txtInfo2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "0123456789." Then
                If e.KeyChar <> ChrW(8) Then
                    If e.KeyChar <> ChrW(13) Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub txtLimit2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(txtLimit2.Text) Then
            txtLimit2.Text = ""
        End If
        If String.IsNullOrEmpty(txtLimit2.Text) Then
            txtLimit2.Text = CStr(0)
        End If
        If Val(txtLimit2.Text) > 20 Then
            txtLimit2.Text = CStr(20)
        End If
    End Sub

    Private Sub txtLimit2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtLimit2, "Enter a value.")
        End If
    End Sub

    Private Sub txtLimit2_Modified(ByVal sender As Object, ByVal e As System.EventArgs)
        IsDirty = True
    End Sub

    Private Sub txtLimit2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "0123456789." Then
                If e.KeyChar <> ChrW(8) Then
                    If e.KeyChar <> ChrW(13) Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub txtValue3A_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(txtValue3A.Text) Then
            txtValue3A.Text = ""
        End If
        If Not String.IsNullOrEmpty(txtValue3A.Text) Then
            If Val(txtValue3A.Text) = 0 Then
                If chkFixed3.Checked Then
                    txtValue3B.Text = CStr(0)
                Else
                    txtValue3B.Text = CStr(100)
                End If
            End If

            If Val(txtValue3A.Text) > 35 Then
                txtValue3A.Text = CStr(35)
            End If
        End If
    End Sub

    Private Sub txtValue3A_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtValue3A, "Enter a value.")
        End If
    End Sub

    Private Sub txtValue3A_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "0123456789." Then
                If e.KeyChar <> ChrW(8) Then
                    If e.KeyChar <> ChrW(13) Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub txtValue3B_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(txtValue3B.Text) Then
            txtValue3B.Text = ""
        End If
        If Not String.IsNullOrEmpty(txtValue3B.Text) Then
            If Val(txtValue3B.Text) = 0 Then
                If chkFixed3.Checked Then
                    txtValue3A.Text = CStr(0)
                Else
                    txtValue3A.Text = CStr(100)
                End If
            End If

            If Val(txtValue3B.Text) > 35 Then
                txtValue3B.Text = CStr(35)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every mouse movement over the field and repeats the same tooltip setup each
    ''' time.
    ''' </summary>
    Private Sub txtValue3B_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtValue3B, "Enter a value.")
        End If
    End Sub

    Private Sub txtValue3B_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If txtValue3B.Text <> "" Then
            If IsNumeric(txtValue3B.Text) Then
                If Val(txtValue3B.Text) <> 0 Then
                    If chkFixed3.Checked Then
                        txtValue3A.Text = CStr(0)
                    Else
                        txtValue3A.Text = CStr(100 - CDbl(txtValue3B.Text))
                    End If
                End If
                IsDirty = True
            End If
        End If
    End Sub

    Private Sub chkFixed4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If chkFixed4.CheckState = CheckState.Checked Then
            txtValue4A.Text = ""
            txtValue4A.Enabled = True
            txtValue4B.Text = ""
            txtValue4B.Enabled = True
        End If
        If chkFixed4.CheckState = CheckState.Unchecked Then
            ' Same order as chkFixed2: txtValue4B is cleared after the "0" cascade has already
            ' filled it.
            txtValue4A.Text = "0"
            txtValue4A.Enabled = True
            txtValue4B.Text = ""
            txtValue4B.Enabled = True
        End If
        IsDirty = True
    End Sub

    Private Sub chkFixed4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(chkFixed4, "Check to use a fixed value.")
        End If
    End Sub

    Private Sub txtInfo3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtInfo3, "Enter a value.")
        End If
        If ShowInfoTips Then
            If txtInfo3.Tag = "" Or txtInfo3.Tag = Nothing Then
                ttInfo.Show("Value: " & txtInfo3.Text & " " & txtInfo3.Tag, txtInfo3)
            Else
                ttInfo.Show("Value: " & txtInfo3.Text, txtInfo3)
            End If
        Else
            ttInfo.Show("Current value: " & txtInfo3.Text, txtInfo3)
        End If
    End Sub

    Private Sub Alignment3_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        IsDirty = True
        If sender.Item(1) = 0 Then
            txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Else
            txtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        End If
    End Sub

    Private Sub txtInfo3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "0123456789." Then
                If e.KeyChar <> ChrW(8) Then
                    If e.KeyChar <> ChrW(13) Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub txtLimit3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(txtLimit3.Text) Then
            txtLimit3.Text = ""
        End If
        If String.IsNullOrEmpty(txtLimit3.Text) Then
            txtLimit3.Text = CStr(0)
        End If
        If Val(txtLimit3.Text) > 20 Then
            txtLimit3.Text = CStr(20)
        End If
    End Sub

    Private Sub txtLimit3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtLimit3, "Enter a value.")
        End If
    End Sub

    Private Sub txtLimit3_Modified(ByVal sender As Object, ByVal e As System.EventArgs)
        IsDirty = True
    End Sub

    Private Sub txtLimit3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "0123456789." Then
                If e.KeyChar <> ChrW(8) Then
                    If e.KeyChar <> ChrW(13) Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub txtValue4A_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(txtValue4A.Text) Then
            txtValue4A.Text = ""
        End If
        If Not String.IsNullOrEmpty(txtValue4A.Text) Then
            If Val(txtValue4A.Text) = 0 Then
                If chkFixed4.Checked Then
                    txtValue4B.Text = CStr(0)
                Else
                    txtValue4B.Text = CStr(100)
                End If
            End If

            If Val(txtValue4A.Text) > 35 Then
                txtValue4A.Text = CStr(35)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every mouse movement over the field and repeats the same tooltip setup each
    ''' time.
    ''' </summary>
    Private Sub txtValue4A_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If HelpLevel = 1 Then
            ttHelp.ToolTipTitle = "Help"
            ttHelp.SetToolTip(txtValue4A, "Enter a value.")
        End If
    End Sub

    Private Sub txtValue4A_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If txtValue4A.Text <> "" Then
            If IsNumeric(txtValue4A.Text) Then
                If Val(txtValue4A.Text) <> 0 Then
                    If chkFixed4.Checked Then
                        ' With chkFixed4 checked, a nonzero entry is reset to 0 here, and its
                        ' TextChanged then zeroes txtValue4B.
                        txtValue4A.Text = CStr(0)
                    Else
                        ' Cascades through txtValue4B_TextChanged and its 35 cap. Example: 10
                        ' writes 90, which becomes 35.
                        txtValue4B.Text = CStr(100 - CDbl(txtValue4A.Text))
                    End If
                End If
            End If
            ' Unlike the other Leave handlers, this one marks the form changed for any
            ' non-empty text, numeric or not.
            IsDirty = True
        End If
    End Sub

    Private Sub txtValue4A_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "0123456789." Then
                If e.KeyChar <> ChrW(8) Then
                    If e.KeyChar <> ChrW(13) Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub
End Class
