Option Compare Text

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    Private Sub flav12VGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav12VGPct.TextChanged
        ' Coercing non-numeric text to "0" first stops the CInt calls below from raising
        ' InvalidCastException. Text beyond the Integer range still passes IsNumeric, and CInt
        ' then raises OverflowException.
        If Not IsNumeric(flav12VGPct.Text) Then
            flav12VGPct.Text = "0"
        End If
        If Not String.IsNullOrEmpty(flav12VGPct.Text) Then
            ' A zero here resets flav12PGPct, and its sign follows flav12Check: 85 when ticked,
            ' -85 otherwise.
            If CInt(flav12VGPct.Text) = 0 Then
                If flav12Check.Checked Then
                    flav12PGPct.Text = CStr(85)
                Else
                    flav12PGPct.Text = CStr(-85)
                End If
            End If
            ' The cap tests the rounded value. So 100.4 rounds to 100 and stays as typed, while
            ' 100.6 is replaced by 100.
            If CInt(flav12VGPct.Text) > 100 Then
                flav12VGPct.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub flav12VGPct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav12VGPct.MouseEnter
        ' Help hints are set only while PLA is 1. At other help levels the control keeps
        ' whatever hint it was last given.
        If Me.PLA = 1 Then
            ' ToolTipTitle belongs to the whole ToolTip1 component, not to one control, so each
            ' MouseEnter handler sets it again before its own text.
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav12VGPct, "")
        End If
    End Sub

    Private Sub flav12VGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav12VGPct.Leave
        If flav12VGPct.Text <> "" Then
            If IsNumeric(flav12VGPct.Text) Then
                If CInt(flav12VGPct.Text) <> 0 Then
                    ' With flav12Check ticked, flav12PGPct is set to 85 whatever this value. Only
                    ' the unticked side completes to 100, so 30 here gives 70.
                    If flav12Check.Checked Then
                        flav12PGPct.Text = CStr(85)
                    Else
                        flav12PGPct.Text = CStr(100 - CDbl(flav12VGPct.Text))
                    End If
                End If
                ' FNA is set only for non-empty numeric text, so empty or non-numeric
                ' input leaves it as it was.
                Me.FNA = True
            End If
        End If
    End Sub

#Region "Row 13"

    Private Sub flav13Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13Check.CheckedChanged
        ' Checked writes "0" to both boxes of the row and disables them. Unchecked re-enables
        ' them, writing "" to flav13PGPct and "0" to flav13VGPct. The two boxes' TextChanged
        ' handlers then leave 85 (ticked) or -85 (unticked) in flav13PGPct and "0" in flav13VGPct.
        ' An indeterminate state matches neither test and only sets FNA.
        If flav13Check.CheckState = CheckState.Checked Then
            flav13PGPct.Text = "0"
            flav13PGPct.Enabled = False
            flav13VGPct.Text = "0"
            flav13VGPct.Enabled = False
        End If
        If flav13Check.CheckState = CheckState.Unchecked Then
            ' flav13PGPct_TextChanged turns this "" into "0" at once, so the box does not stay
            ' empty.
            flav13PGPct.Text = ""
            flav13PGPct.Enabled = True
            flav13VGPct.Text = "0"
            flav13VGPct.Enabled = True
        End If
        Me.FNA = True
    End Sub

    Private Sub flav13Check_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13Check.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav13Check, "")
        End If
    End Sub

    Private Sub flav13Name_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13Name.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav13Name, "")
        End If
        ' IngTooltip is shown on every entry whatever the help level. The Tag is appended only when
        ' WIA is on and the Tag is not empty.
        If Me.WIA Then
            ' And evaluates both sides. A Tag of Nothing already fails the first test, because VB
            ' compares Nothing as "" here.
            If flav13Name.Tag <> "" And flav13Name.Tag <> Nothing Then
                IngTooltip.Show("" & flav13Name.Text & "" & flav13Name.Tag, flav13Name)
            Else
                IngTooltip.Show("" & flav13Name.Text, flav13Name)
            End If
        Else
            IngTooltip.Show("" & flav13Name.Text, flav13Name)
        End If
    End Sub

    Private Sub flav13Name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13Name.TextChanged
        ' FNA is set before the alignment branch, so it is set even if reading
        ' sender.RightToLeft then fails.
        Me.FNA = True
        ' sender is late-bound, so it must expose RightToLeft or the access fails at run time. The
        ' value 1 is RightToLeft.Yes; Inherit (2) falls to Left even under a right-to-left parent.
        If sender.RightToLeft = 1 Then
            flav1Name.TextAlign = HorizontalAlignment.Right
        Else
            flav1Name.TextAlign = HorizontalAlignment.Left
        End If
    End Sub

    Private Sub flav13Pct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav13Pct.KeyPress
        ' A key is discarded unless one of these tests lets it through: Char.IsDigit, CStr giving
        ' "|", carriage return, or Tab.
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub flav13Pct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13Pct.TextChanged
        ' Every change ends with a value. Non-numeric text, or text String.IsNullOrEmpty reports
        ' as empty, becomes 0, then anything over 100 is capped. There is no lower bound, so -5
        ' stays.
        If Not IsNumeric(flav13Pct.Text) Then
            flav13Pct.Text = "0"
        End If
        If String.IsNullOrEmpty(flav13Pct.Text) Then
            flav13Pct.Text = CStr(0)
        End If
        If CInt(flav13Pct.Text) > 100 Then
            flav13Pct.Text = CStr(100)
        End If
    End Sub

    Private Sub flav13Pct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13Pct.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav13Pct, "")
        End If
    End Sub

    Private Sub flav13Pct_ModifiedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13Pct.ModifiedChanged
        ' Only row 13's percentage box coerces here too, when its modified flag changes. Those
        ' of rows 14 and 15 only set FNA.
        If Not IsNumeric(flav13Pct.Text) Then
            flav13Pct.Text = "0"
        End If
        Me.FNA = True
    End Sub

    Private Sub flav13PGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13PGPct.TextChanged
        If Not IsNumeric(flav13PGPct.Text) Then
            flav13PGPct.Text = "0"
        End If
        ' Unlike the percentage boxes, text String.IsNullOrEmpty reports as empty is left as it
        ' is here, with no default and no cap.
        If Not String.IsNullOrEmpty(flav13PGPct.Text) Then
            If CInt(flav13PGPct.Text) = 0 Then
                ' The default for flav13VGPct follows flav13Check, not flav12Check: 85 when
                ' ticked, -85 when not.
                If flav13Check.Checked Then
                    flav13VGPct.Text = CStr(85)
                Else
                    flav13VGPct.Text = CStr(-85)
                End If
            End If
            If CInt(flav13PGPct.Text) > 100 Then
                flav13PGPct.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub flav13PGPct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13PGPct.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav13PGPct, "")
        End If
    End Sub

    ''' <summary>
    ''' This handler has no empty-text guard. An empty box counts as non-numeric and is rewritten to
    ''' "0" when it is left.
    ''' </summary>
    Private Sub flav13PGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13PGPct.Leave
        ' Writing "0" raises this box's TextChanged, whose zero check fills flav13VGPct with 85
        ' or -85 by flav13Check.
        If Not IsNumeric(flav13PGPct.Text) Then
            flav13PGPct.Text = "0"
        End If
        ' CInt rounds half to even, so "0.4" or "0.5" counts as zero here and this handler leaves
        ' the partner untouched.
        If CInt(flav13PGPct.Text) <> 0 Then
            If flav13Check.Checked Then
                ' When flav13Check is ticked, 85 goes to this box itself rather than to
                ' flav13VGPct, unlike the unticked branch.
                flav13PGPct.Text = CStr(85)
            Else
                ' Completes the pair to 100. A value of 30 writes 70 to flav13VGPct, and
                ' 12.5 writes 87.5 because CDbl keeps the fraction that CInt dropped in the test
                ' above.
                flav13VGPct.Text = CStr(100 - CDbl(flav13PGPct.Text))
            End If
        End If
        Me.FNA = True
    End Sub

    Private Sub flav13VGPct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav13VGPct.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub flav13VGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13VGPct.TextChanged
        If Not IsNumeric(flav13VGPct.Text) Then
            flav13VGPct.Text = "0"
        End If
        If Not String.IsNullOrEmpty(flav13VGPct.Text) Then
            ' This mirrors flav13PGPct_TextChanged: a zero here defaults flav13PGPct to 85 or -85
            ' by the check box, then this box itself is capped at 100.
            If CInt(flav13VGPct.Text) = 0 Then
                If flav13Check.Checked Then
                    flav13PGPct.Text = CStr(85)
                Else
                    flav13PGPct.Text = CStr(-85)
                End If
            End If
            If CInt(flav13VGPct.Text) > 100 Then
                flav13VGPct.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub flav13VGPct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13VGPct.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav13VGPct, "")
        End If
    End Sub

    Private Sub flav13VGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav13VGPct.Leave
        If flav13VGPct.Text <> "" Then
            If IsNumeric(flav13VGPct.Text) Then
                If CInt(flav13VGPct.Text) <> 0 Then
                    If flav13Check.Checked Then
                        flav13PGPct.Text = CStr(85)
                    Else
                        ' Writing flav13PGPct runs only its TextChanged, which keeps a nonzero
                        ' value up to 100, so the pair settles at once. For example, 30 here
                        ' writes 70 there.
                        flav13PGPct.Text = CStr(100 - CDbl(flav13VGPct.Text))
                    End If
                End If
                Me.FNA = True
            End If
        End If
    End Sub

#End Region

#Region "Row 14"

    Private Sub flav14Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14Check.CheckedChanged
        If flav14Check.CheckState = CheckState.Checked Then
            flav14PGPct.Text = "0"
            flav14PGPct.Enabled = False
            flav14VGPct.Text = "0"
            flav14VGPct.Enabled = False
        End If
        If flav14Check.CheckState = CheckState.Unchecked Then
            ' flav14PGPct_TextChanged turns this "" into "0" at once, so the box does not stay
            ' empty.
            flav14PGPct.Text = ""
            flav14PGPct.Enabled = True
            flav14VGPct.Text = "0"
            flav14VGPct.Enabled = True
        End If
        Me.FNA = True
    End Sub

    Private Sub flav14Check_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14Check.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav14Check, "")
        End If
    End Sub

    Private Sub flav14Name_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14Name.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav14Name, "")
        End If
        If Me.WIA Then
            If flav14Name.Tag <> "" And flav14Name.Tag <> Nothing Then
                IngTooltip.Show("" & flav14Name.Text & "" & flav14Name.Tag, flav14Name)
            Else
                IngTooltip.Show("" & flav14Name.Text, flav14Name)
            End If
        Else
            IngTooltip.Show("" & flav14Name.Text, flav14Name)
        End If
    End Sub

    Private Sub flav14Name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14Name.TextChanged
        Me.FNA = True
        If sender.RightToLeft = 1 Then
            flav1Name.TextAlign = HorizontalAlignment.Right
        Else
            flav1Name.TextAlign = HorizontalAlignment.Left
        End If
    End Sub

    Private Sub flav14Pct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav14Pct.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub flav14Pct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14Pct.TextChanged
        If Not IsNumeric(flav14Pct.Text) Then
            flav14Pct.Text = "0"
        End If
        If String.IsNullOrEmpty(flav14Pct.Text) Then
            flav14Pct.Text = CStr(0)
        End If
        If CInt(flav14Pct.Text) > 100 Then
            flav14Pct.Text = CStr(100)
        End If
    End Sub

    Private Sub flav14Pct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14Pct.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav14Pct, "")
        End If
    End Sub

    Private Sub flav14Pct_ModifiedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14Pct.ModifiedChanged
        Me.FNA = True
    End Sub

    Private Sub flav14PGPct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav14PGPct.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub flav14PGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14PGPct.TextChanged
        If Not IsNumeric(flav14PGPct.Text) Then
            flav14PGPct.Text = "0"
        End If
        If Not String.IsNullOrEmpty(flav14PGPct.Text) Then
            If CInt(flav14PGPct.Text) = 0 Then
                If flav14Check.Checked Then
                    flav14VGPct.Text = CStr(85)
                Else
                    flav14VGPct.Text = CStr(-85)
                End If
            End If
            If CInt(flav14PGPct.Text) > 100 Then
                flav14PGPct.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub flav14PGPct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14PGPct.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav14PGPct, "")
        End If
    End Sub

    Private Sub flav14PGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14PGPct.Leave
        If flav14PGPct.Text <> "" Then
            If IsNumeric(flav14PGPct.Text) Then
                If CInt(flav14PGPct.Text) <> 0 Then
                    If flav14Check.Checked Then
                        ' When flav14Check is ticked, 85 goes to this box itself rather than to
                        ' flav14VGPct.
                        flav14PGPct.Text = CStr(85)
                    Else
                        flav14VGPct.Text = CStr(100 - CDbl(flav14PGPct.Text))
                    End If
                End If
            End If
            ' Unlike flav14VGPct_Leave, this sets FNA for any non-empty text, numeric or
            ' not.
            Me.FNA = True
        End If
    End Sub

    Private Sub flav14VGPct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav14VGPct.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub flav14VGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14VGPct.TextChanged
        If Not IsNumeric(flav14VGPct.Text) Then
            flav14VGPct.Text = "0"
        End If
        If Not String.IsNullOrEmpty(flav14VGPct.Text) Then
            If CInt(flav14VGPct.Text) = 0 Then
                If flav14Check.Checked Then
                    flav14PGPct.Text = CStr(85)
                Else
                    flav14PGPct.Text = CStr(-85)
                End If
            End If
            If CInt(flav14VGPct.Text) > 100 Then
                flav14VGPct.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub flav14VGPct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14VGPct.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav14VGPct, "")
        End If
    End Sub

    Private Sub flav14VGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav14VGPct.Leave
        If flav14VGPct.Text <> "" Then
            If IsNumeric(flav14VGPct.Text) Then
                If CInt(flav14VGPct.Text) <> 0 Then
                    If flav14Check.Checked Then
                        flav14PGPct.Text = CStr(85)
                    Else
                        ' A value of 40 writes 60 to flav14PGPct, so the row's pair sums to 100
                        ' while flav14Check is unticked.
                        flav14PGPct.Text = CStr(100 - CDbl(flav14VGPct.Text))
                    End If
                End If
                Me.FNA = True
            End If
        End If
    End Sub

#End Region

#Region "Row 15"

    Private Sub flav15Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15Check.CheckedChanged
        If flav15Check.CheckState = CheckState.Checked Then
            flav15PGPct.Text = "0"
            flav15PGPct.Enabled = False
            flav15VGPct.Text = "0"
            flav15VGPct.Enabled = False
        End If
        If flav15Check.CheckState = CheckState.Unchecked Then
            ' flav15PGPct_TextChanged turns this "" into "0" at once, so the box does not stay
            ' empty.
            flav15PGPct.Text = ""
            flav15PGPct.Enabled = True
            flav15VGPct.Text = "0"
            flav15VGPct.Enabled = True
        End If
        Me.FNA = True
    End Sub

    Private Sub flav15Check_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15Check.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav15Check, "")
        End If
    End Sub

    Private Sub flav15Name_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15Name.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav15Name, "")
        End If
        If Me.WIA Then
            If flav15Name.Tag <> "" And flav15Name.Tag <> Nothing Then
                IngTooltip.Show("" & flav15Name.Text & "" & flav15Name.Tag, flav15Name)
            Else
                IngTooltip.Show("" & flav15Name.Text, flav15Name)
            End If
        Else
            IngTooltip.Show("" & flav15Name.Text, flav15Name)
        End If
    End Sub

    Private Sub flav15Name_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15Name.TextChanged
        Me.FNA = True
        If sender.RightToLeft = 1 Then
            flav1Name.TextAlign = HorizontalAlignment.Right
        Else
            flav1Name.TextAlign = HorizontalAlignment.Left
        End If
    End Sub

    Private Sub flav15Pct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav15Pct.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub flav15Pct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15Pct.TextChanged
        If Not IsNumeric(flav15Pct.Text) Then
            flav15Pct.Text = "0"
        End If
        If String.IsNullOrEmpty(flav15Pct.Text) Then
            flav15Pct.Text = CStr(0)
        End If
        If CInt(flav15Pct.Text) > 100 Then
            flav15Pct.Text = CStr(100)
        End If
    End Sub

    Private Sub flav15Pct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15Pct.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav15Pct, "")
        End If
    End Sub

    Private Sub flav15Pct_ModifiedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15Pct.ModifiedChanged
        Me.FNA = True
    End Sub

    Private Sub flav15PGPct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav15PGPct.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub flav15PGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15PGPct.TextChanged
        If Not IsNumeric(flav15PGPct.Text) Then
            flav15PGPct.Text = "0"
        End If
        If Not String.IsNullOrEmpty(flav15PGPct.Text) Then
            If CInt(flav15PGPct.Text) = 0 Then
                If flav15Check.Checked Then
                    flav15VGPct.Text = CStr(85)
                Else
                    flav15VGPct.Text = CStr(-85)
                End If
            End If
            If CInt(flav15PGPct.Text) > 100 Then
                flav15PGPct.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub flav15PGPct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15PGPct.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav15PGPct, "")
        End If
    End Sub

    Private Sub flav15PGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15PGPct.Leave
        If flav15PGPct.Text <> "" Then
            If IsNumeric(flav15PGPct.Text) Then
                If CInt(flav15PGPct.Text) <> 0 Then
                    If flav15Check.Checked Then
                        ' When flav15Check is ticked, 85 goes to this box itself rather than to
                        ' flav15VGPct.
                        flav15PGPct.Text = CStr(85)
                    Else
                        flav15VGPct.Text = CStr(100 - CDbl(flav15PGPct.Text))
                    End If
                End If
            End If
            Me.FNA = True
        End If
    End Sub

    Private Sub flav15VGPct_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles flav15VGPct.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If CStr(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub flav15VGPct_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15VGPct.TextChanged
        If Not IsNumeric(flav15VGPct.Text) Then
            flav15VGPct.Text = "0"
        End If
        If Not String.IsNullOrEmpty(flav15VGPct.Text) Then
            If CInt(flav15VGPct.Text) = 0 Then
                If flav15Check.Checked Then
                    flav15PGPct.Text = CStr(85)
                Else
                    flav15PGPct.Text = CStr(-85)
                End If
            End If
            If CInt(flav15VGPct.Text) > 100 Then
                flav15VGPct.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub flav15VGPct_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15VGPct.MouseEnter
        If Me.PLA = 1 Then
            ToolTip1.ToolTipTitle = ""
            ToolTip1.SetToolTip(flav15VGPct, "")
        End If
    End Sub

    Private Sub flav15VGPct_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav15VGPct.Leave
        If flav15VGPct.Text <> "" Then
            If IsNumeric(flav15VGPct.Text) Then
                If CInt(flav15VGPct.Text) <> 0 Then
                    If flav15Check.Checked Then
                        flav15PGPct.Text = CStr(85)
                    Else
                        ' A value of 40 writes 60 to flav15PGPct, so the row's pair sums to 100
                        ' while flav15Check is unticked.
                        flav15PGPct.Text = CStr(100 - CDbl(flav15VGPct.Text))
                    End If
                End If
                Me.FNA = True
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Same tick rule as rows 13 to 15: ticking writes "0" to flav16PGPct and flav16VGPct and
    ''' disables them, and unticking re-enables them, writing "" and "0". Their TextChanged handlers
    ''' then correct the texts.
    ''' </summary>
    Private Sub flav16Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles flav16Check.CheckedChanged
        If flav16Check.CheckState = CheckState.Checked Then
            flav16PGPct.Text = "0"
            flav16PGPct.Enabled = False
            flav16VGPct.Text = "0"
            flav16VGPct.Enabled = False
        End If
        If flav16Check.CheckState = CheckState.Unchecked Then
            flav16PGPct.Text = ""
            flav16PGPct.Enabled = True
            flav16VGPct.Text = "0"
            flav16VGPct.Enabled = True
        End If
        Me.FNA = True
    End Sub

End Class
