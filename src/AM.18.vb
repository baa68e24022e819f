Option Compare Text

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    Private Sub NumberEstimatedProfit_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Coercing non-numeric text to "0" first stops the CInt calls below from raising
        ' InvalidCastException. Text beyond the Integer range still passes IsNumeric, and CInt
        ' then raises OverflowException.
        If Not IsNumeric(NumberEstimatedProfit.Text) Then
            NumberEstimatedProfit.Text = "0"
        End If
        If Not IsEmptyNumber(NumberEstimatedProfit.Text) Then
            ' A zero profit resets AlternativeTextEditPriceEstimated, and its sign follows
            ' RadioBuy: 85 on a buy, -85 otherwise.
            If CInt(NumberEstimatedProfit.Text) = 0 Then
                If RadioBuy.Checked Then
                    AlternativeTextEditPriceEstimated.Text = CStr(85)
                Else
                    AlternativeTextEditPriceEstimated.Text = CStr(-85)
                End If
            End If
            ' The cap tests the rounded value. So 100.4 rounds to 100 and stays as typed, while
            ' 100.6 is replaced by 100.
            If CInt(NumberEstimatedProfit.Text) > 100 Then
                NumberEstimatedProfit.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub NumberEstimatedProfit_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Help hints are set only while ActionV is NewRecord. In other modes the control keeps
        ' whatever hint it was last given.
        If Me.ActionV = Modes.NewRecord Then
            ' ToolTipTitle belongs to the whole HelpToolTip component, not to one control, so each
            ' Enter handler sets it again before its own text.
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(NumberEstimatedProfit, "")
        End If
    End Sub

    Private Sub NumberEstimatedProfit_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If NumberEstimatedProfit.Text <> "" Then
            If IsNumeric(NumberEstimatedProfit.Text) Then
                If CInt(NumberEstimatedProfit.Text) <> 0 Then
                    ' On a buy the price is fixed at 85 whatever the profit. Only the other side
                    ' completes to 100, so a profit of 30 gives 70.
                    If RadioBuy.Checked Then
                        AlternativeTextEditPriceEstimated.Text = CStr(85)
                    Else
                        AlternativeTextEditPriceEstimated.Text = CStr(100 - CDbl(NumberEstimatedProfit.Text))
                    End If
                End If
                ' ChangeAlways is raised only for non-empty numeric text, so empty or non-numeric
                ' input leaves it as it was.
                Me.ChangeAlways = True
            End If
        End If
    End Sub

#Region "Farmer"

    Private Sub CheckFarmer_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Checked zeroes and disables both fields of the pair. Unchecked re-enables them with
        ' profit empty and price "0". An indeterminate state matches neither test and only raises
        ' ChangeAlways.
        If CheckFarmer.CheckState = CheckState.Checked Then
            NumberEstimatedProfitFarmer.Text = "0"
            NumberEstimatedProfitFarmer.Enabled = False
            NumberPriceFarmer.Text = "0"
            NumberPriceFarmer.Enabled = False
        End If
        If CheckFarmer.CheckState = CheckState.Unchecked Then
            ' The price is set back to "0", which its TextChanged handler ignores, so the emptied
            ' profit is not refilled from it.
            NumberEstimatedProfitFarmer.Text = ""
            NumberEstimatedProfitFarmer.Enabled = True
            NumberPriceFarmer.Text = "0"
            NumberPriceFarmer.Enabled = True
        End If
        Me.ChangeAlways = True
    End Sub

    Private Sub CheckFarmer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(CheckFarmer, "")
        End If
    End Sub

    Private Sub CustSupplyFarmer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(CustSupplyFarmer, "")
        End If
        ' InfoToolTip is shown on every entry whatever the mode. The Tag is appended only when
        ' ShowTagInfo is on and the Tag is not empty.
        If Me.ShowTagInfo Then
            ' And evaluates both sides. A Tag of Nothing already fails the first test, because VB
            ' compares Nothing as "" here.
            If CustSupplyFarmer.Tag <> "" And CustSupplyFarmer.Tag <> Nothing Then
                InfoToolTip.Show("" & CustSupplyFarmer.Text & "" & CustSupplyFarmer.Tag, CustSupplyFarmer)
            Else
                InfoToolTip.Show("" & CustSupplyFarmer.Text, CustSupplyFarmer)
            End If
        Else
            InfoToolTip.Show("" & CustSupplyFarmer.Text, CustSupplyFarmer)
        End If
    End Sub

    Private Sub Farmer_AlignRemarks(ByVal sender As Object, ByVal e As System.EventArgs)
        ' ChangeAlways is raised before the alignment branch, so it is set even if reading
        ' sender.RightToLeft then fails.
        Me.ChangeAlways = True
        ' sender is late-bound, so it must expose RightToLeft or the access fails at run time. The
        ' value 1 is RightToLeft.Yes; Inherit (2) falls to Left even under a right-to-left parent.
        If sender.RightToLeft = 1 Then
            TextRemarks.TextAlign = HorizontalAlignment.Right
        Else
            TextRemarks.TextAlign = HorizontalAlignment.Left
        End If
    End Sub

    Private Sub NumberExVatFarmer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' A key is discarded unless one of these tests lets it through: IsTabKey, ASCII giving
        ' "|", carriage return, or Tab.
        If Not IsTabKey(e.KeyChar) Then
            If ASCII(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub NumberExVatFarmer_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Leaving always ends with a value. Non-numeric text, or text IsEmptyNumber reports as
        ' empty, becomes 0, then anything over 100 is capped. There is no lower bound, so -5
        ' stays.
        If Not IsNumeric(NumberExVatFarmer.Text) Then
            NumberExVatFarmer.Text = "0"
        End If
        If IsEmptyNumber(NumberExVatFarmer.Text) Then
            NumberExVatFarmer.Text = CStr(0)
        End If
        If CInt(NumberExVatFarmer.Text) > 100 Then
            NumberExVatFarmer.Text = CStr(100)
        End If
    End Sub

    Private Sub NumberExVatFarmer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(NumberExVatFarmer, "")
        End If
    End Sub

    Private Sub NumberExVatFarmer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only the Farmer ExVat box coerces on each change, so an empty box turns into "0" at
        ' once. The NoFarmer and Buyer ExVat boxes only raise ChangeAlways.
        If Not IsNumeric(NumberExVatFarmer.Text) Then
            NumberExVatFarmer.Text = "0"
        End If
        Me.ChangeAlways = True
    End Sub

    Private Sub NumberEstimatedProfitFarmer_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(NumberEstimatedProfitFarmer.Text) Then
            NumberEstimatedProfitFarmer.Text = "0"
        End If
        ' Unlike the ExVat boxes, text IsEmptyNumber reports as empty is left as it is here, with
        ' no default and no cap.
        If Not IsEmptyNumber(NumberEstimatedProfitFarmer.Text) Then
            If CInt(NumberEstimatedProfitFarmer.Text) = 0 Then
                ' The price default follows CheckFarmer, not RadioBuy: 85 when ticked, -85 when
                ' not.
                If CheckFarmer.Checked Then
                    NumberPriceFarmer.Text = CStr(85)
                Else
                    NumberPriceFarmer.Text = CStr(-85)
                End If
            End If
            If CInt(NumberEstimatedProfitFarmer.Text) > 100 Then
                NumberEstimatedProfitFarmer.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub NumberEstimatedProfitFarmer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(NumberEstimatedProfitFarmer, "")
        End If
    End Sub

    ''' <summary>
    ''' This handler has no empty-text guard. An empty box counts as non-numeric and is rewritten to
    ''' "0" at once, so clearing this field leaves "0", including the "" that unticking CheckFarmer
    ''' writes.
    ''' </summary>
    Private Sub NumberEstimatedProfitFarmer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Writing "0" raises TextChanged on this box again. The second pass sees 0 and writes
        ' nothing more.
        If Not IsNumeric(NumberEstimatedProfitFarmer.Text) Then
            NumberEstimatedProfitFarmer.Text = "0"
        End If
        ' CInt rounds half to even, so "0.4" or "0.5" counts as zero here and the partner is left
        ' untouched.
        If CInt(NumberEstimatedProfitFarmer.Text) <> 0 Then
            If CheckFarmer.Checked Then
                ' When CheckFarmer is ticked, 85 goes to this profit box itself rather than to the
                ' price, unlike the unticked branch.
                NumberEstimatedProfitFarmer.Text = CStr(85)
            Else
                ' Completes the pair to 100. A profit of 30 writes 70 to NumberPriceFarmer, and
                ' 12.5 writes 87.5 because CDbl keeps the fraction that CInt dropped in the test
                ' above.
                NumberPriceFarmer.Text = CStr(100 - CDbl(NumberEstimatedProfitFarmer.Text))
            End If
        End If
        Me.ChangeAlways = True
    End Sub

    Private Sub NumberPriceFarmer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsTabKey(e.KeyChar) Then
            If ASCII(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub NumberPriceFarmer_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(NumberPriceFarmer.Text) Then
            NumberPriceFarmer.Text = "0"
        End If
        If Not IsEmptyNumber(NumberPriceFarmer.Text) Then
            ' This mirrors the profit Leave: a zero price defaults the profit to 85 or -85 by the
            ' check box, then the price itself is capped at 100.
            If CInt(NumberPriceFarmer.Text) = 0 Then
                If CheckFarmer.Checked Then
                    NumberEstimatedProfitFarmer.Text = CStr(85)
                Else
                    NumberEstimatedProfitFarmer.Text = CStr(-85)
                End If
            End If
            If CInt(NumberPriceFarmer.Text) > 100 Then
                NumberPriceFarmer.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub NumberPriceFarmer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(NumberPriceFarmer, "")
        End If
    End Sub

    Private Sub NumberPriceFarmer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If NumberPriceFarmer.Text <> "" Then
            If IsNumeric(NumberPriceFarmer.Text) Then
                If CInt(NumberPriceFarmer.Text) <> 0 Then
                    If CheckFarmer.Checked Then
                        NumberEstimatedProfitFarmer.Text = CStr(85)
                    Else
                        ' When the partner's handler runs in turn, 100 - (100 - x) gives back x,
                        ' so the pair settles. For example, price 30 writes profit 70, and profit
                        ' 70 writes price 30 again.
                        NumberEstimatedProfitFarmer.Text = CStr(100 - CDbl(NumberPriceFarmer.Text))
                    End If
                End If
                Me.ChangeAlways = True
            End If
        End If
    End Sub

#End Region

#Region "NoFarmer"

    Private Sub CheckNoFarmer_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If CheckNoFarmer.CheckState = CheckState.Checked Then
            NumberEstimatedProfitNoFarmer.Text = "0"
            NumberEstimatedProfitNoFarmer.Enabled = False
            NumberPriceNoFarmer.Text = "0"
            NumberPriceNoFarmer.Enabled = False
        End If
        If CheckNoFarmer.CheckState = CheckState.Unchecked Then
            ' NumberEstimatedProfitNoFarmer_TextChanged skips empty text, so the "" written here
            ' stays empty.
            NumberEstimatedProfitNoFarmer.Text = ""
            NumberEstimatedProfitNoFarmer.Enabled = True
            NumberPriceNoFarmer.Text = "0"
            NumberPriceNoFarmer.Enabled = True
        End If
        Me.ChangeAlways = True
    End Sub

    Private Sub CheckNoFarmer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(CheckNoFarmer, "")
        End If
    End Sub

    Private Sub CustSupplyNoFarmer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(CustSupplyNoFarmer, "")
        End If
        If Me.ShowTagInfo Then
            If CustSupplyNoFarmer.Tag <> "" And CustSupplyNoFarmer.Tag <> Nothing Then
                InfoToolTip.Show("" & CustSupplyNoFarmer.Text & "" & CustSupplyNoFarmer.Tag, CustSupplyNoFarmer)
            Else
                InfoToolTip.Show("" & CustSupplyNoFarmer.Text, CustSupplyNoFarmer)
            End If
        Else
            InfoToolTip.Show("" & CustSupplyNoFarmer.Text, CustSupplyNoFarmer)
        End If
    End Sub

    Private Sub NoFarmer_AlignRemarks(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.ChangeAlways = True
        If sender.RightToLeft = 1 Then
            TextRemarks.TextAlign = HorizontalAlignment.Right
        Else
            TextRemarks.TextAlign = HorizontalAlignment.Left
        End If
    End Sub

    Private Sub NumberExVatNoFarmer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsTabKey(e.KeyChar) Then
            If ASCII(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub NumberExVatNoFarmer_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(NumberExVatNoFarmer.Text) Then
            NumberExVatNoFarmer.Text = "0"
        End If
        If IsEmptyNumber(NumberExVatNoFarmer.Text) Then
            NumberExVatNoFarmer.Text = CStr(0)
        End If
        If CInt(NumberExVatNoFarmer.Text) > 100 Then
            NumberExVatNoFarmer.Text = CStr(100)
        End If
    End Sub

    Private Sub NumberExVatNoFarmer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(NumberExVatNoFarmer, "")
        End If
    End Sub

    Private Sub NumberExVatNoFarmer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.ChangeAlways = True
    End Sub

    Private Sub NumberEstimatedProfitNoFarmer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsTabKey(e.KeyChar) Then
            If ASCII(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub NumberEstimatedProfitNoFarmer_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(NumberEstimatedProfitNoFarmer.Text) Then
            NumberEstimatedProfitNoFarmer.Text = "0"
        End If
        If Not IsEmptyNumber(NumberEstimatedProfitNoFarmer.Text) Then
            If CInt(NumberEstimatedProfitNoFarmer.Text) = 0 Then
                If CheckNoFarmer.Checked Then
                    NumberPriceNoFarmer.Text = CStr(85)
                Else
                    NumberPriceNoFarmer.Text = CStr(-85)
                End If
            End If
            If CInt(NumberEstimatedProfitNoFarmer.Text) > 100 Then
                NumberEstimatedProfitNoFarmer.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub NumberEstimatedProfitNoFarmer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(NumberEstimatedProfitNoFarmer, "")
        End If
    End Sub

    Private Sub NumberEstimatedProfitNoFarmer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If NumberEstimatedProfitNoFarmer.Text <> "" Then
            If IsNumeric(NumberEstimatedProfitNoFarmer.Text) Then
                If CInt(NumberEstimatedProfitNoFarmer.Text) <> 0 Then
                    If CheckNoFarmer.Checked Then
                        ' When CheckNoFarmer is ticked, 85 goes to this profit box itself rather
                        ' than to the price.
                        NumberEstimatedProfitNoFarmer.Text = CStr(85)
                    Else
                        NumberPriceNoFarmer.Text = CStr(100 - CDbl(NumberEstimatedProfitNoFarmer.Text))
                    End If
                End If
            End If
            ' Unlike the price handlers, this raises ChangeAlways for any non-empty text, numeric
            ' or not.
            Me.ChangeAlways = True
        End If
    End Sub

    Private Sub NumberPriceNoFarmer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsTabKey(e.KeyChar) Then
            If ASCII(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub NumberPriceNoFarmer_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(NumberPriceNoFarmer.Text) Then
            NumberPriceNoFarmer.Text = "0"
        End If
        If Not IsEmptyNumber(NumberPriceNoFarmer.Text) Then
            If CInt(NumberPriceNoFarmer.Text) = 0 Then
                If CheckNoFarmer.Checked Then
                    NumberEstimatedProfitNoFarmer.Text = CStr(85)
                Else
                    NumberEstimatedProfitNoFarmer.Text = CStr(-85)
                End If
            End If
            If CInt(NumberPriceNoFarmer.Text) > 100 Then
                NumberPriceNoFarmer.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub NumberPriceNoFarmer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(NumberPriceNoFarmer, "")
        End If
    End Sub

    Private Sub NumberPriceNoFarmer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If NumberPriceNoFarmer.Text <> "" Then
            If IsNumeric(NumberPriceNoFarmer.Text) Then
                If CInt(NumberPriceNoFarmer.Text) <> 0 Then
                    If CheckNoFarmer.Checked Then
                        NumberEstimatedProfitNoFarmer.Text = CStr(85)
                    Else
                        ' A price of 40 writes 60 to the profit, so the NoFarmer pair sums to 100
                        ' while CheckNoFarmer is unticked.
                        NumberEstimatedProfitNoFarmer.Text = CStr(100 - CDbl(NumberPriceNoFarmer.Text))
                    End If
                End If
                Me.ChangeAlways = True
            End If
        End If
    End Sub

#End Region

#Region "Buyer"

    Private Sub CheckBuyer_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If CheckBuyer.CheckState = CheckState.Checked Then
            NumberEstimatedProfitBuyer.Text = "0"
            NumberEstimatedProfitBuyer.Enabled = False
            NumberPriceBuyer.Text = "0"
            NumberPriceBuyer.Enabled = False
        End If
        If CheckBuyer.CheckState = CheckState.Unchecked Then
            ' NumberEstimatedProfitBuyer_TextChanged skips empty text, so the "" written here
            ' stays empty.
            NumberEstimatedProfitBuyer.Text = ""
            NumberEstimatedProfitBuyer.Enabled = True
            NumberPriceBuyer.Text = "0"
            NumberPriceBuyer.Enabled = True
        End If
        Me.ChangeAlways = True
    End Sub

    Private Sub CheckBuyer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(CheckBuyer, "")
        End If
    End Sub

    Private Sub CustSupplyBuyer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(CustSupplyBuyer, "")
        End If
        If Me.ShowTagInfo Then
            If CustSupplyBuyer.Tag <> "" And CustSupplyBuyer.Tag <> Nothing Then
                InfoToolTip.Show("" & CustSupplyBuyer.Text & "" & CustSupplyBuyer.Tag, CustSupplyBuyer)
            Else
                InfoToolTip.Show("" & CustSupplyBuyer.Text, CustSupplyBuyer)
            End If
        Else
            InfoToolTip.Show("" & CustSupplyBuyer.Text, CustSupplyBuyer)
        End If
    End Sub

    Private Sub Buyer_AlignRemarks(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.ChangeAlways = True
        If sender.RightToLeft = 1 Then
            TextRemarks.TextAlign = HorizontalAlignment.Right
        Else
            TextRemarks.TextAlign = HorizontalAlignment.Left
        End If
    End Sub

    Private Sub NumberExVatBuyer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsTabKey(e.KeyChar) Then
            If ASCII(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub NumberExVatBuyer_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(NumberExVatBuyer.Text) Then
            NumberExVatBuyer.Text = "0"
        End If
        If IsEmptyNumber(NumberExVatBuyer.Text) Then
            NumberExVatBuyer.Text = CStr(0)
        End If
        If CInt(NumberExVatBuyer.Text) > 100 Then
            NumberExVatBuyer.Text = CStr(100)
        End If
    End Sub

    Private Sub NumberExVatBuyer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(NumberExVatBuyer, "")
        End If
    End Sub

    Private Sub NumberExVatBuyer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.ChangeAlways = True
    End Sub

    Private Sub NumberEstimatedProfitBuyer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsTabKey(e.KeyChar) Then
            If ASCII(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub NumberEstimatedProfitBuyer_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(NumberEstimatedProfitBuyer.Text) Then
            NumberEstimatedProfitBuyer.Text = "0"
        End If
        If Not IsEmptyNumber(NumberEstimatedProfitBuyer.Text) Then
            If CInt(NumberEstimatedProfitBuyer.Text) = 0 Then
                If CheckBuyer.Checked Then
                    NumberPriceBuyer.Text = CStr(85)
                Else
                    NumberPriceBuyer.Text = CStr(-85)
                End If
            End If
            If CInt(NumberEstimatedProfitBuyer.Text) > 100 Then
                NumberEstimatedProfitBuyer.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub NumberEstimatedProfitBuyer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(NumberEstimatedProfitBuyer, "")
        End If
    End Sub

    Private Sub NumberEstimatedProfitBuyer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If NumberEstimatedProfitBuyer.Text <> "" Then
            If IsNumeric(NumberEstimatedProfitBuyer.Text) Then
                If CInt(NumberEstimatedProfitBuyer.Text) <> 0 Then
                    If CheckBuyer.Checked Then
                        ' When CheckBuyer is ticked, 85 goes to this profit box itself rather than
                        ' to the price.
                        NumberEstimatedProfitBuyer.Text = CStr(85)
                    Else
                        NumberPriceBuyer.Text = CStr(100 - CDbl(NumberEstimatedProfitBuyer.Text))
                    End If
                End If
            End If
            Me.ChangeAlways = True
        End If
    End Sub

    Private Sub NumberPriceBuyer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsTabKey(e.KeyChar) Then
            If ASCII(e.KeyChar) <> "|" Then
                If e.KeyChar <> ControlChars.Cr Then
                    If e.KeyChar <> ControlChars.Tab Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub NumberPriceBuyer_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not IsNumeric(NumberPriceBuyer.Text) Then
            NumberPriceBuyer.Text = "0"
        End If
        If Not IsEmptyNumber(NumberPriceBuyer.Text) Then
            If CInt(NumberPriceBuyer.Text) = 0 Then
                If CheckBuyer.Checked Then
                    NumberEstimatedProfitBuyer.Text = CStr(85)
                Else
                    NumberEstimatedProfitBuyer.Text = CStr(-85)
                End If
            End If
            If CInt(NumberPriceBuyer.Text) > 100 Then
                NumberPriceBuyer.Text = CStr(100)
            End If
        End If
    End Sub

    Private Sub NumberPriceBuyer_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ActionV = Modes.NewRecord Then
            HelpToolTip.ToolTipTitle = ""
            HelpToolTip.SetToolTip(NumberPriceBuyer, "")
        End If
    End Sub

    Private Sub NumberPriceBuyer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If NumberPriceBuyer.Text <> "" Then
            If IsNumeric(NumberPriceBuyer.Text) Then
                If CInt(NumberPriceBuyer.Text) <> 0 Then
                    If CheckBuyer.Checked Then
                        NumberEstimatedProfitBuyer.Text = CStr(85)
                    Else
                        ' A price of 40 writes 60 to the profit, so the Buyer pair sums to 100
                        ' while CheckBuyer is unticked.
                        NumberEstimatedProfitBuyer.Text = CStr(100 - CDbl(NumberPriceBuyer.Text))
                    End If
                End If
                Me.ChangeAlways = True
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Same tick rule as the other groups: ticking zeroes and disables the Transport pair, and
    ''' unticking reopens it with profit empty and price "0".
    ''' </summary>
    Private Sub CheckTransport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If CheckTransport.CheckState = CheckState.Checked Then
            NumberEstimatedProfitTransport.Text = "0"
            NumberEstimatedProfitTransport.Enabled = False
            NumberPriceTransport.Text = "0"
            NumberPriceTransport.Enabled = False
        End If
        If CheckTransport.CheckState = CheckState.Unchecked Then
            NumberEstimatedProfitTransport.Text = ""
            NumberEstimatedProfitTransport.Enabled = True
            NumberPriceTransport.Text = "0"
            NumberPriceTransport.Enabled = True
        End If
        Me.ChangeAlways = True
    End Sub

End Class
