' Keeps the numeric boxes of the flav1 to flav4 rows in range and in step with each other.
' KeyPress handlers drop most keys, TextChanged handlers clear non-numeric text and clamp values,
' and Leave handlers write 100 minus a PG or VG value into the row's partner box. Because each
' handler writes the partner's Text, one edit can run through both partner TextChanged handlers
' before it settles. Each row's check box decides whether a zero in one box zeroes or fills its
' partner. Edits set the shared FNA flag, PLA = 1 turns on help tips, and WIA picks the wording of
' the name tips.
Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The PG and VG boxes of each row fill in each other: leaving one writes 100 minus its value
    ''' into the other, each is capped at 35, and a 0 in one sets the other to 0 or 100
    ''' depending on the row's check box.
    ''' </summary>
    Private Sub flav1PGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav1PGPct.TextChanged
        ' IsNumeric is False for an empty string, so clearing the box also takes this branch. When
        ' the text was something like "abc", assigning "" raises this handler once more; that
        ' nested run finds the same empty text and stops at the test below.
        If Not IsNumeric(flav1PGPct.Text) Then
            flav1PGPct.Text = ""
        End If
        If Not String.IsNullOrEmpty(flav1PGPct.Text) Then
            ' While typing, only an exact zero writes into the partner box. A nonzero value
            ' reaches flav1VGPct only through flav1PGPct_Leave.
            If Val(flav1PGPct.Text) = 0 Then
                If flav1Check.Checked Then
                    ' On a checked row, a 0 here forces flav1VGPct to 0. Its handler then writes 0
                    ' back into this box, which already holds 0.
                    flav1VGPct.Text = CStr(0)
                Else
                    ' Writing 100 fires flav1VGPct_TextChanged, whose cap turns it into 35. So
                    ' entering 0 here with flav1Check unchecked leaves the partner showing 35,
                    ' not 100.
                    flav1VGPct.Text = CStr(100)
                End If
            End If

            ' The cap runs after the zero check. Assigning 35 raises this handler again, and 35
            ' then passes both tests. Example: typing 50 leaves 35.
            If Val(flav1PGPct.Text) > 35 Then
                flav1PGPct.Text = CStr(35)
            End If
        End If
    End Sub

    Private Sub flav1PGPct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav1PGPct.MouseEnter
        ' SetToolTip keeps the text attached to the control. A tip set while PLA is 1
        ' stays after PLA changes, until it is set again.
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav1PGPct, "Enter a value.")
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves flav1PGPct and pairs a nonzero value with flav1VGPct. A zero was
    ''' already paired by TextChanged while it was typed.
    ''' </summary>
    Private Sub flav1PGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav1PGPct.Leave
        If flav1PGPct.Text <> "" Then
            If IsNumeric(flav1PGPct.Text) Then
                If Val(flav1PGPct.Text) <> 0 Then
                    ' Checked is also True when the check box is indeterminate, so that state
                    ' takes this branch as well.
                    If flav1Check.Checked Then
                        ' With flav1Check checked, a nonzero entry is forced back to 0 in this
                        ' same field. Its TextChanged then sets flav1VGPct to 0 as well.
                        flav1PGPct.Text = CStr(0)
                    Else
                        ' The result cascades through flav1VGPct_TextChanged, which caps at
                        ' 35. Example: leaving 20 here writes 80, which then becomes 35. CDbl
                        ' cannot fail here because IsNumeric passed above.
                        flav1VGPct.Text = CStr(100 - CDbl(flav1PGPct.Text))
                    End If
                End If
                ' FNA is set for any numeric entry, including 0, but not when the box is left
                ' empty.
                FNA = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Digits, backspace (ChrW(8)) and Enter (ChrW(13)) reach the box. Any other key is marked
    ''' Handled and is never entered, so values can only be typed as whole digits.
    ''' </summary>
    Private Sub flav1VGPct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav1VGPct.KeyPress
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
    ''' Mirror of flav1PGPct_TextChanged with the roles of PG and VG swapped. Both handlers write
    ''' into each other, so each change can trigger one round trip.
    ''' </summary>
    Private Sub flav1VGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav1VGPct.TextChanged
        If Not IsNumeric(flav1VGPct.Text) Then
            flav1VGPct.Text = ""
        End If
        If Not String.IsNullOrEmpty(flav1VGPct.Text) Then
            ' Same zero rule as flav1PGPct_TextChanged, here writing into flav1PGPct.
            If Val(flav1VGPct.Text) = 0 Then
                If flav1Check.Checked Then
                    ' Writing here fires flav1PGPct_TextChanged. Unchecked, that handler sees
                    ' 100, leaves it above 0 and caps it at 35.
                    flav1PGPct.Text = CStr(0)
                Else
                    ' Unchecked, a 0 here writes 100 into flav1PGPct, whose own cap turns it into
                    ' 35.
                    flav1PGPct.Text = CStr(100)
                End If
            End If

            ' Runs after the partner write. A 0 that filled the partner therefore still leaves
            ' this box at 0, because 0 is below the cap.
            If Val(flav1VGPct.Text) > 35 Then
                flav1VGPct.Text = CStr(35)
            End If
        End If
    End Sub

    Private Sub flav1VGPct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav1VGPct.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav1VGPct, "Enter a value.")
        End If
    End Sub

    ''' <summary>
    ''' Pairs a nonzero value with flav1PGPct when focus leaves. Empty text skips the pairing and
    ''' leaves FNA as it was.
    ''' </summary>
    Private Sub flav1VGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav1VGPct.Leave
        If flav1VGPct.Text <> "" Then
            If IsNumeric(flav1VGPct.Text) Then
                If Val(flav1VGPct.Text) <> 0 Then
                    If flav1Check.Checked Then
                        ' With flav1Check checked, a nonzero entry here zeroes flav1PGPct, not
                        ' this field.
                        flav1PGPct.Text = CStr(0)
                    Else
                        ' Mirror of the flav1PGPct rule. Example: leaving 15 writes 85, which
                        ' flav1PGPct_TextChanged caps to 35.
                        flav1PGPct.Text = CStr(100 - CDbl(flav1VGPct.Text))
                    End If
                End If
                FNA = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checking the box clears both row 2 boxes so a fresh pair can be entered. The clearing sets
    ''' off no cascade, because empty text fails IsNumeric and the TextChanged handlers stop at
    ''' their empty check.
    ''' </summary>
    Private Sub flav2Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2Check.CheckedChanged
        If flav2Check.CheckState = CheckState.Checked Then
            flav2PGPct.Text = ""
            flav2PGPct.Enabled = True
            flav2VGPct.Text = ""
            flav2VGPct.Enabled = True
        End If
        If flav2Check.CheckState = CheckState.Unchecked Then
            ' Setting "0" runs flav2PGPct_TextChanged while unchecked, which writes 100 into
            ' flav2VGPct, then caps it at 35. The next line must stay after this one so
            ' flav2VGPct ends up empty rather than 35.
            flav2PGPct.Text = "0"
            flav2PGPct.Enabled = True
            flav2VGPct.Text = ""
            flav2VGPct.Enabled = True
        End If
        ' Set on every state change, including an indeterminate state, which matches neither
        ' branch above.
        FNA = True
    End Sub

    Private Sub flav2Check_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2Check.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav2Check, "Check to use a fixed value.")
        End If
    End Sub

    ''' <summary>
    ''' With PLA at 1, the ToolTip1 help text is attached first. The IngTooltip message below is
    ''' shown on every mouse entry.
    ''' </summary>
    Private Sub flav2Name_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2Name.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav2Name, "Enter a value.")
        End If
        ' A tip is shown on every entry; WIA only chooses its label. It is not gated
        ' by PLA.
        If WIA Then
            ' Tag is an Object, so both comparisons are late bound, and Or evaluates both of them.
            If flav2Name.Tag = "" Or flav2Name.Tag = Nothing Then
                IngTooltip.Show("Value: " & flav2Name.Text & " " & flav2Name.Tag, flav2Name)
            Else
                IngTooltip.Show("Value: " & flav2Name.Text, flav2Name)
            End If
        Else
            IngTooltip.Show("Current value: " & flav2Name.Text, flav2Name)
        End If
    End Sub

    ''' <summary>
    ''' All three alignment handlers set the same flav1Name, so the last one raised decides the
    ''' alignment.
    ''' </summary>
    Private Sub flav2Name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2Name.TextChanged
        FNA = True
        ' sender is late bound: whatever raises this event must expose an Item member that
        ' accepts 1. A value of 0 there right-aligns flav1Name; anything else left-aligns it.
        If sender.Item(1) = 0 Then
            flav1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Else
            flav1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        End If
    End Sub

    ''' <summary>
    ''' Same key filter as flav1VGPct_KeyPress: digits, backspace and Enter only.
    ''' </summary>
    Private Sub flav2Pct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav2Pct.KeyPress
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
    ''' Only corrects the text. The form is marked changed by flav2Pct_ModifiedChanged.
    ''' </summary>
    Private Sub flav2Pct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2Pct.TextChanged
        ' Unlike the PG and VG boxes, this box is never left empty. Non-numeric text is cleared,
        ' and the empty text then becomes 0; each assignment raises this handler once more.
        If Not IsNumeric(flav2Pct.Text) Then
            flav2Pct.Text = ""
        End If
        If String.IsNullOrEmpty(flav2Pct.Text) Then
            flav2Pct.Text = CStr(0)
        End If
        ' The upper bound here is 20, not 35. Example: typing 25 turns into 20.
        If Val(flav2Pct.Text) > 20 Then
            flav2Pct.Text = CStr(20)
        End If
    End Sub

    Private Sub flav2Pct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2Pct.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav2Pct, "Enter a value.")
        End If
    End Sub

    ''' <summary>
    ''' Sole place this percentage box marks the form changed; its TextChanged only corrects
    ''' values.
    ''' </summary>
    Private Sub flav2Pct_ModifiedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2Pct.ModifiedChanged
        FNA = True
    End Sub

    ''' <summary>
    ''' Same key filter as the other numeric boxes.
    ''' </summary>
    Private Sub flav2PGPct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav2PGPct.KeyPress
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
    ''' Row 2 copy of flav1PGPct_TextChanged, paired with flav2VGPct and flav2Check.
    ''' </summary>
    Private Sub flav2PGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2PGPct.TextChanged
        If Not IsNumeric(flav2PGPct.Text) Then
            flav2PGPct.Text = ""
        End If
        If Not String.IsNullOrEmpty(flav2PGPct.Text) Then
            If Val(flav2PGPct.Text) = 0 Then
                If flav2Check.Checked Then
                    flav2VGPct.Text = CStr(0)
                Else
                    ' Unchecked, flav2VGPct receives 100, which flav2VGPct_TextChanged caps at 35.
                    flav2VGPct.Text = CStr(100)
                End If
            End If

            ' Example: typing 40 here leaves 35, and nothing is written to flav2VGPct until focus
            ' leaves.
            If Val(flav2PGPct.Text) > 35 Then
                flav2PGPct.Text = CStr(35)
            End If
        End If
    End Sub

    Private Sub flav2PGPct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2PGPct.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav2PGPct, "Enter a value.")
        End If
    End Sub

    ''' <summary>
    ''' Row 2 copy of flav1PGPct_Leave. Example: leaving 30 writes 70 into flav2VGPct, which its
    ''' TextChanged caps at 35.
    ''' </summary>
    Private Sub flav2PGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2PGPct.Leave
        If flav2PGPct.Text <> "" Then
            If IsNumeric(flav2PGPct.Text) Then
                If Val(flav2PGPct.Text) <> 0 Then
                    If flav2Check.Checked Then
                        ' Checked: the entry itself is reset to 0. Its TextChanged then sets
                        ' flav2VGPct to 0 as well.
                        flav2PGPct.Text = CStr(0)
                    Else
                        flav2VGPct.Text = CStr(100 - CDbl(flav2PGPct.Text))
                    End If
                End If
                FNA = True
            End If
        End If
    End Sub

    Private Sub flav2VGPct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav2VGPct.KeyPress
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
    ''' Mirror of flav2PGPct_TextChanged with the PG and VG roles swapped.
    ''' </summary>
    Private Sub flav2VGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2VGPct.TextChanged
        If Not IsNumeric(flav2VGPct.Text) Then
            flav2VGPct.Text = ""
        End If
        If Not String.IsNullOrEmpty(flav2VGPct.Text) Then
            If Val(flav2VGPct.Text) = 0 Then
                If flav2Check.Checked Then
                    flav2PGPct.Text = CStr(0)
                Else
                    ' Unchecked, flav2PGPct receives 100 and caps it at 35 in its own handler.
                    flav2PGPct.Text = CStr(100)
                End If
            End If

            If Val(flav2VGPct.Text) > 35 Then
                flav2VGPct.Text = CStr(35)
            End If
        End If
    End Sub

    Private Sub flav2VGPct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2VGPct.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav2VGPct, "Enter a value.")
        End If
    End Sub

    ''' <summary>
    ''' Row 2 copy of flav1VGPct_Leave.
    ''' </summary>
    Private Sub flav2VGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav2VGPct.Leave
        If flav2VGPct.Text <> "" Then
            If IsNumeric(flav2VGPct.Text) Then
                If Val(flav2VGPct.Text) <> 0 Then
                    If flav2Check.Checked Then
                        ' Checked: the partner flav2PGPct is zeroed, and this box keeps its entry.
                        flav2PGPct.Text = CStr(0)
                    Else
                        ' Example: leaving 5 writes 95, which flav2PGPct_TextChanged caps at 35.
                        flav2PGPct.Text = CStr(100 - CDbl(flav2VGPct.Text))
                    End If
                End If
                FNA = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Row 3 copy of flav2Check_CheckedChanged. Checked clears both boxes; unchecked sets the PG
    ''' box to "0" and then empties the VG box.
    ''' </summary>
    Private Sub flav3Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav3Check.CheckedChanged
        If flav3Check.CheckState = CheckState.Checked Then
            flav3PGPct.Text = ""
            flav3PGPct.Enabled = True
            flav3VGPct.Text = ""
            flav3VGPct.Enabled = True
        End If
        If flav3Check.CheckState = CheckState.Unchecked Then
            ' Same order as flav2Check: flav3VGPct is cleared after the "0" cascade has already
            ' filled it.
            flav3PGPct.Text = "0"
            flav3PGPct.Enabled = True
            flav3VGPct.Text = ""
            flav3VGPct.Enabled = True
        End If
        FNA = True
    End Sub

    Private Sub flav3Check_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav3Check.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav3Check, "Check to use a fixed value.")
        End If
    End Sub

    ''' <summary>
    ''' Same two tips as flav2Name_MouseEnter, for flav3Name.
    ''' </summary>
    Private Sub flav3Name_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav3Name.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav3Name, "Enter a value.")
        End If
        If WIA Then
            ' Late-bound Object comparisons on Tag; Or evaluates both sides.
            If flav3Name.Tag = "" Or flav3Name.Tag = Nothing Then
                IngTooltip.Show("Value: " & flav3Name.Text & " " & flav3Name.Tag, flav3Name)
            Else
                IngTooltip.Show("Value: " & flav3Name.Text, flav3Name)
            End If
        Else
            IngTooltip.Show("Current value: " & flav3Name.Text, flav3Name)
        End If
    End Sub

    Private Sub flav3Name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav3Name.TextChanged
        ' FNA is set before the late-bound sender.Item(1) test. If evaluating that test raises an
        ' exception, the flag is already set.
        FNA = True
        If sender.Item(1) = 0 Then
            flav1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Else
            flav1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        End If
    End Sub

    ''' <summary>
    ''' Digits, backspace and Enter only, as in the other numeric boxes.
    ''' </summary>
    Private Sub flav3Pct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav3Pct.KeyPress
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
    ''' Same 0 to 20 clamp as flav2Pct_TextChanged. Empty or non-numeric text ends up as 0.
    ''' </summary>
    Private Sub flav3Pct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav3Pct.TextChanged
        If Not IsNumeric(flav3Pct.Text) Then
            flav3Pct.Text = ""
        End If
        If String.IsNullOrEmpty(flav3Pct.Text) Then
            flav3Pct.Text = CStr(0)
        End If
        If Val(flav3Pct.Text) > 20 Then
            flav3Pct.Text = CStr(20)
        End If
    End Sub

    Private Sub flav3Pct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav3Pct.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav3Pct, "Enter a value.")
        End If
    End Sub

    ''' <summary>
    ''' The only handler shown for flav3Pct that sets FNA.
    ''' </summary>
    Private Sub flav3Pct_ModifiedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav3Pct.ModifiedChanged
        FNA = True
    End Sub

    Private Sub flav3PGPct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav3PGPct.KeyPress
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
    ''' Row 3 copy of the PG zero rule. A 0 zeroes flav3VGPct when flav3Check is checked and writes
    ''' 100 into it otherwise.
    ''' </summary>
    Private Sub flav3PGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav3PGPct.TextChanged
        If Not IsNumeric(flav3PGPct.Text) Then
            flav3PGPct.Text = ""
        End If
        If Not String.IsNullOrEmpty(flav3PGPct.Text) Then
            If Val(flav3PGPct.Text) = 0 Then
                If flav3Check.Checked Then
                    flav3VGPct.Text = CStr(0)
                Else
                    flav3VGPct.Text = CStr(100)
                End If
            End If

            ' Example: typing 36 leaves 35.
            If Val(flav3PGPct.Text) > 35 Then
                flav3PGPct.Text = CStr(35)
            End If
        End If
    End Sub

    Private Sub flav3PGPct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav3PGPct.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav3PGPct, "Enter a value.")
        End If
    End Sub

    Private Sub flav3VGPct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav3VGPct.KeyPress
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
    ''' Mirror of flav3PGPct_TextChanged. A 0 here writes 0 or 100 into flav3PGPct depending on
    ''' flav3Check, and that 100 is capped at 35 by flav3PGPct_TextChanged.
    ''' </summary>
    Private Sub flav3VGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav3VGPct.TextChanged
        If Not IsNumeric(flav3VGPct.Text) Then
            flav3VGPct.Text = ""
        End If
        If Not String.IsNullOrEmpty(flav3VGPct.Text) Then
            If Val(flav3VGPct.Text) = 0 Then
                If flav3Check.Checked Then
                    flav3PGPct.Text = CStr(0)
                Else
                    flav3PGPct.Text = CStr(100)
                End If
            End If

            If Val(flav3VGPct.Text) > 35 Then
                flav3VGPct.Text = CStr(35)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles MouseMove rather than MouseEnter, so with PLA at 1 the tip is reassigned on every
    ''' pointer move over the box; the text stays the same.
    ''' </summary>
    Private Sub flav3VGPct_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles flav3VGPct.MouseMove
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav3VGPct, "Enter a value.")
        End If
    End Sub

    ''' <summary>
    ''' Row 3 copy of flav2VGPct_Leave. Example: leaving 12 writes 88 into flav3PGPct, which caps it
    ''' at 35.
    ''' </summary>
    Private Sub flav3VGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav3VGPct.Leave
        If flav3VGPct.Text <> "" Then
            If IsNumeric(flav3VGPct.Text) Then
                If Val(flav3VGPct.Text) <> 0 Then
                    If flav3Check.Checked Then
                        ' Checked: flav3PGPct is zeroed and this box keeps its value.
                        flav3PGPct.Text = CStr(0)
                    Else
                        flav3PGPct.Text = CStr(100 - CDbl(flav3VGPct.Text))
                    End If
                End If
                FNA = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Row 4 copy of flav2Check_CheckedChanged.
    ''' </summary>
    Private Sub flav4Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav4Check.CheckedChanged
        If flav4Check.CheckState = CheckState.Checked Then
            flav4PGPct.Text = ""
            flav4PGPct.Enabled = True
            flav4VGPct.Text = ""
            flav4VGPct.Enabled = True
        End If
        If flav4Check.CheckState = CheckState.Unchecked Then
            ' Same order as flav2Check: flav4VGPct is cleared after the "0" cascade has already
            ' filled it.
            flav4PGPct.Text = "0"
            flav4PGPct.Enabled = True
            flav4VGPct.Text = ""
            flav4VGPct.Enabled = True
        End If
        FNA = True
    End Sub

    Private Sub flav4Check_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav4Check.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav4Check, "Check to use a fixed value.")
        End If
    End Sub

    ''' <summary>
    ''' Same two tips as flav2Name_MouseEnter, for flav4Name.
    ''' </summary>
    Private Sub flav4Name_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav4Name.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav4Name, "Enter a value.")
        End If
        If WIA Then
            If flav4Name.Tag = "" Or flav4Name.Tag = Nothing Then
                IngTooltip.Show("Value: " & flav4Name.Text & " " & flav4Name.Tag, flav4Name)
            Else
                IngTooltip.Show("Value: " & flav4Name.Text, flav4Name)
            End If
        Else
            IngTooltip.Show("Current value: " & flav4Name.Text, flav4Name)
        End If
    End Sub

    Private Sub flav4Name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav4Name.TextChanged
        ' FNA is set first, before the late-bound test, as in the row 2 and row 3 handlers.
        FNA = True
        If sender.Item(1) = 0 Then
            flav1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Else
            flav1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        End If
    End Sub

    ''' <summary>
    ''' Digits, backspace and Enter only.
    ''' </summary>
    Private Sub flav4Pct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav4Pct.KeyPress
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
    ''' Clamp to 0 through 20, as in rows 2 and 3. Empty text becomes 0.
    ''' </summary>
    Private Sub flav4Pct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav4Pct.TextChanged
        If Not IsNumeric(flav4Pct.Text) Then
            flav4Pct.Text = ""
        End If
        If String.IsNullOrEmpty(flav4Pct.Text) Then
            flav4Pct.Text = CStr(0)
        End If
        If Val(flav4Pct.Text) > 20 Then
            flav4Pct.Text = CStr(20)
        End If
    End Sub

    Private Sub flav4Pct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav4Pct.MouseEnter
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav4Pct, "Enter a value.")
        End If
    End Sub

    ''' <summary>
    ''' Sets FNA for flav4Pct; its TextChanged only corrects the value.
    ''' </summary>
    Private Sub flav4Pct_ModifiedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav4Pct.ModifiedChanged
        FNA = True
    End Sub

    Private Sub flav4PGPct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav4PGPct.KeyPress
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
    ''' Row 4 copy of the PG zero rule. Unchecked, a 0 here writes 100 into flav4VGPct.
    ''' </summary>
    Private Sub flav4PGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav4PGPct.TextChanged
        If Not IsNumeric(flav4PGPct.Text) Then
            flav4PGPct.Text = ""
        End If
        If Not String.IsNullOrEmpty(flav4PGPct.Text) Then
            If Val(flav4PGPct.Text) = 0 Then
                If flav4Check.Checked Then
                    flav4VGPct.Text = CStr(0)
                Else
                    flav4VGPct.Text = CStr(100)
                End If
            End If

            ' Example: typing 60 leaves 35.
            If Val(flav4PGPct.Text) > 35 Then
                flav4PGPct.Text = CStr(35)
            End If
        End If
    End Sub

    ''' <summary>
    ''' MouseMove rather than MouseEnter, so the tip is reassigned on each pointer move while PLA is
    ''' 1.
    ''' </summary>
    Private Sub flav4PGPct_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles flav4PGPct.MouseMove
        If PLA = 1 Then
            ToolTip1.ToolTipTitle = "Help"
            ToolTip1.SetToolTip(flav4PGPct, "Enter a value.")
        End If
    End Sub

    Private Sub flav4PGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav4PGPct.Leave
        If flav4PGPct.Text <> "" Then
            If IsNumeric(flav4PGPct.Text) Then
                If Val(flav4PGPct.Text) <> 0 Then
                    If flav4Check.Checked Then
                        ' With flav4Check checked, a nonzero entry is reset to 0 here, and its
                        ' TextChanged then zeroes flav4VGPct.
                        flav4PGPct.Text = CStr(0)
                    Else
                        ' No handler in the build caps flav4VGPct, so the result stays as
                        ' written. Example: 10 writes 90.
                        flav4VGPct.Text = CStr(100 - CDbl(flav4PGPct.Text))
                    End If
                End If
            End If
            ' This assignment sits outside the IsNumeric test, so any non-empty text sets FNA
            ' here. The other Leave handlers set it only for numeric text.
            FNA = True
        End If
    End Sub

    ''' <summary>
    ''' Digits, backspace and Enter reach flav4VGPct; any other key is marked Handled and dropped.
    ''' </summary>
    Private Sub flav4VGPct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav4VGPct.KeyPress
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
