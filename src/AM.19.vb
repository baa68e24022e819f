' Handles mouse-enter, key-press, text-change, leave and check-change events for four numbered
' control groups, flav16 to flav18 each wiring a Check, Name, Pct, PGPct and VGPct control and
' flav19 only its Check and Name. MouseEnter work runs only while PLA equals a per-handler
' constant, and the Name handlers then build a string for INN from TY's reading of the control.
' Key presses in the Pct-style controls pass three gates before PON.A is applied to the event.
' Each PGPct and VGPct control is paired with its group's other one: a zero CLW reading, or
' leaving with an accepted value, writes into the partner through YMW, with QB or NNN on the
' group's Check result choosing what is written. Many handlers in every group end by assigning the
' shared field FNA.
Partial Public NotInheritable Class AM
    Inherits Form

    ''' <summary>
    ''' Does nothing unless PLA equals the constant. QYZ then gets UJV's result and a PV entry, and
    ''' PFW gets the same UJV result, JBO's result and PV entry 224022, the entry TGA, ITA and AHA
    ''' pass as well.
    ''' </summary>
    Private Sub MGA(sender As Object, e As EventArgs) Handles flav16Check.MouseEnter
        If Me.PLA = Global.A.XV.W(128996) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(228282))
            Global.A.PFW.A(UJV.A(Me), JBO.A(Me), Global.A.PV.A(224022))
        End If
    End Sub

    ''' <summary>
    ''' The PLA-gated part matches MGA but hands CK's result to PFW. The WIA part runs afterwards
    ''' regardless of PLA, and every branch ends in INN.A with DCO's result first and CK's result
    ''' last, so only the middle string differs.
    ''' </summary>
    Private Sub VGA(sender As Object, e As EventArgs) Handles flav16Name.MouseEnter
        If Me.PLA = Global.A.XV.W(129000) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(228325))
            Global.A.PFW.A(UJV.A(Me), Global.A.CK.A(Me), Global.A.PV.A(228358))
        End If
        If Me.WIA Then
            ' Only this branch folds FNN of CK into the value passed to INN. The other two
            ' branches pass CK's text through String.Concat, each with a different PV entry in front.
            If Global.A.UO.A(Global.A.HBA.A(MRS.A(FNN.A(Global.A.CK.A(Me)), "", Global.A.XV.W(129004)), MRS.A(FNN.A(Global.A.CK.A(Me)), Nothing, Global.A.XV.W(129008)))) Then
                ' OX receives TY's text of CK between PV entries 224295 and 224348; YL combines
                ' that with FNN's reading and JL turns the result into the string INN gets.
                INN.A(DCO.A(Me), Global.A.JL.A(Global.A.YL.A(Global.A.OX.A(Global.A.PV.A(224295), Global.A.TY.A(Global.A.CK.A(Me)), Global.A.PV.A(224348)), FNN.A(Global.A.CK.A(Me)))), Global.A.CK.A(Me))
            Else
                INN.A(DCO.A(Me), String.Concat(Global.A.PV.A(224295), Global.A.TY.A(Global.A.CK.A(Me))), Global.A.CK.A(Me))
            End If
        Else
            ' With WIA off the prefix is PV entry 224399 instead of the 224295 used while WIA is
            ' on.
            INN.A(DCO.A(Me), String.Concat(Global.A.PV.A(224399), Global.A.TY.A(Global.A.CK.A(Me))), Global.A.CK.A(Me))
        End If
    End Sub

    ''' <summary>
    ''' FNA is assigned before the test, so it changes on every text change whatever the outcome.
    ''' XRA gets the sender, PV entry 224430 and the BSJ and XSJ values; TCQ tests that result with
    ''' two constants, and the Boolean picks which of two constants XQM receives with KK's result.
    ''' </summary>
    Private Sub ZGA(sender As Object, e As EventArgs) Handles flav16Name.TextChanged
        FNA = Global.A.XV.W(129012)
        If (TCQ.A(Global.A.XRA.A(sender, Nothing, Global.A.PV.A(224430), BSJ.C(Global.A.XV.W(129016)), Nothing, Nothing, XSJ.C), Global.A.XV.W(129020), Global.A.XV.W(129024))) Then
            XQM.A(Global.A.KK.A(Me), Global.A.XV.W(129028))
        Else
            XQM.A(Global.A.KK.A(Me), Global.A.XV.W(129032))
        End If
    End Sub

    ''' <summary>
    ''' A key reaches PON.A only after three gates in order: CLN.A must be false for the character
    ''' from BX, DY.A must return non-zero for XON's form of it against PV entry 128147, and it must
    ''' differ from both ChrW constants. Failing any gate leaves the event arguments untouched here.
    ''' </summary>
    Private Sub OGA(sender As Object, e As KeyPressEventArgs) Handles flav16Pct.KeyPress
        If Not (CLN.A(Global.A.BX.A(e))) Then
            If Global.A.DY.A(XON.A(Global.A.BX.A(e)), Global.A.PV.A(128147), Global.A.XV.W(129036)) <> 0 Then
                ' The two ChrW constants are exempt: those characters skip PON.A even when the DY
                ' gate above passed.
                If (Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129040)) AndAlso Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129044))) Then
                    PON.A(e, Global.A.XV.W(129048))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Three independent checks on flav16Pct, each calling TY again instead of reusing a stored
    ''' reading: RVM failing writes PV entry 7985, OKQ holding writes CRA of one constant, and a CLW
    ''' value above a limit writes CRA of another.
    ''' </summary>
    Private Sub LGA(sender As Object, e As EventArgs) Handles flav16Pct.TextChanged
        ' PV entry 7985 is the fallback every Pct, PGPct and VGPct TextChanged handler writes when
        ' RVM rejects the text; the Check handlers write it too.
        If Not (RVM.A(Global.A.TY.A(GCZ.A(Me)))) Then
            Global.A.YMW.A(GCZ.A(Me), Global.A.PV.A(7985))
        End If
        If (OKQ.A(Global.A.TY.A(GCZ.A(Me)))) Then
            Global.A.YMW.A(GCZ.A(Me), Global.A.CRA.A(Global.A.XV.W(129052)))
        End If
        ' Unlike the PGPct and VGPct handlers, this limit check is not guarded by OKQ, so it runs
        ' even right after the OKQ branch has written.
        If (Global.A.CLW.A(Global.A.TY.A(GCZ.A(Me))) > Global.A.XV.W(129056)) Then
            Global.A.YMW.A(GCZ.A(Me), Global.A.CRA.A(Global.A.XV.W(129060)))
        End If
    End Sub

    ''' <summary>
    ''' Same PLA-gated pair of calls as MGA, with GCZ's result handed to PFW.
    ''' </summary>
    Private Sub NGA(sender As Object, e As EventArgs) Handles flav16Pct.MouseEnter
        If Me.PLA = Global.A.XV.W(129064) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(228471))
            Global.A.PFW.A(UJV.A(Me), GCZ.A(Me), Global.A.PV.A(228510))
        End If
    End Sub

    ''' <summary>
    ''' Sets FNA and nothing else; the text itself is checked by LGA on TextChanged.
    ''' </summary>
    Private Sub IGA(sender As Object, e As EventArgs) Handles flav16Pct.ModifiedChanged
        FNA = Global.A.XV.W(129068)
    End Sub

    ''' <summary>
    ''' Same three-gate key filter as OGA, with its own XV constants.
    ''' </summary>
    Private Sub FGA(sender As Object, e As KeyPressEventArgs) Handles flav16PGPct.KeyPress
        If Not (CLN.A(Global.A.BX.A(e))) Then
            If Global.A.DY.A(XON.A(Global.A.BX.A(e)), Global.A.PV.A(128147), Global.A.XV.W(129072)) <> 0 Then
                If (Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129076)) AndAlso Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129080))) Then
                    PON.A(e, Global.A.XV.W(129084))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Links flav16PGPct, read through IBO, with its partner read through LBO. After the RVM
    ''' fallback, the rest runs only while OKQ is false: a CLW value of zero makes YMW write CRA of
    ''' one of two constants into the partner, chosen by QB on JBO's result, and a value above a
    ''' limit is replaced in this control by CRA of another constant.
    ''' </summary>
    Private Sub JGA(sender As Object, e As EventArgs) Handles flav16PGPct.TextChanged
        If Not (RVM.A(Global.A.TY.A(IBO.A(Me)))) Then
            Global.A.YMW.A(IBO.A(Me), Global.A.PV.A(7985))
        End If
        ' OKQ is negated here, the reverse of the Pct handlers, so while OKQ holds neither the
        ' partner write nor the limit applies.
        If Not (OKQ.A(Global.A.TY.A(IBO.A(Me)))) Then
            If (Global.A.CLW.A(Global.A.TY.A(IBO.A(Me))) = 0) Then
                ' The partner's new value depends on the JBO control's state at the moment this
                ' text changes.
                If (Global.A.QB.A(JBO.A(Me))) Then
                    Global.A.YMW.A(LBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129088)))
                Else
                    Global.A.YMW.A(LBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129092)))
                End If
            End If
            If (Global.A.CLW.A(Global.A.TY.A(IBO.A(Me))) > Global.A.XV.W(129096)) Then
                Global.A.YMW.A(IBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129100)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same PLA-gated pair of calls as MGA, with IBO's result handed to PFW.
    ''' </summary>
    Private Sub YGA(sender As Object, e As EventArgs) Handles flav16PGPct.MouseEnter
        If Me.PLA = Global.A.XV.W(129104) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(228644))
            Global.A.PFW.A(UJV.A(Me), IBO.A(Me), Global.A.PV.A(228697))
        End If
    End Sub

    ''' <summary>
    ''' Nothing happens unless DY returns non-zero for the text against String.Empty. Then, if RVM
    ''' accepts the text and CLW is non-zero, QB true on JBO overwrites this control with CRA of a
    ''' constant, while QB false writes a derived value into the partner LBO.
    ''' </summary>
    Private Sub KGA(sender As Object, e As EventArgs) Handles flav16PGPct.Leave
        If Global.A.DY.A(Global.A.TY.A(IBO.A(Me)), String.Empty, Global.A.XV.W(129108)) <> 0 Then
            If RVM.A(Global.A.TY.A(IBO.A(Me))) Then
                If Global.A.CLW.A(Global.A.TY.A(IBO.A(Me))) <> 0 Then
                    If (Global.A.QB.A(JBO.A(Me))) Then
                        Global.A.YMW.A(IBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129112)))
                    Else
                        ' The subtraction happens before UZA, so the partner gets UZA of a fixed
                        ' XV.V value minus YY's reading of this text; raising that reading by 5
                        ' lowers the difference by 5.
                        Global.A.YMW.A(LBO.A(Me), Global.A.UZA.A(Global.A.XV.V(129116) - Global.A.YY.A(Global.A.TY.A(IBO.A(Me)))))
                    End If
                End If
            End If
            ' Outside the RVM check, so FNA is assigned whenever the DY gate passes; UGA, LTA, TTA
            ' and XTA assign it only inside their RVM check.
            FNA = Global.A.XV.W(129124)
        End If
    End Sub

    ''' <summary>
    ''' Same three-gate key filter as OGA.
    ''' </summary>
    Private Sub DGA(sender As Object, e As KeyPressEventArgs) Handles flav16VGPct.KeyPress
        If Not (CLN.A(Global.A.BX.A(e))) Then
            If Global.A.DY.A(XON.A(Global.A.BX.A(e)), Global.A.PV.A(128147), Global.A.XV.W(129128)) <> 0 Then
                If (Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129132)) AndAlso Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129136))) Then
                    PON.A(e, Global.A.XV.W(129140))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of JGA with the roles swapped: LBO is read and limited, and IBO is the partner
    ''' written when CLW reads zero, still chosen by QB on JBO.
    ''' </summary>
    Private Sub BGA(sender As Object, e As EventArgs) Handles flav16VGPct.TextChanged
        If Not (RVM.A(Global.A.TY.A(LBO.A(Me)))) Then
            Global.A.YMW.A(LBO.A(Me), Global.A.PV.A(7985))
        End If
        If Not (OKQ.A(Global.A.TY.A(LBO.A(Me)))) Then
            If (Global.A.CLW.A(Global.A.TY.A(LBO.A(Me))) = 0) Then
                If (Global.A.QB.A(JBO.A(Me))) Then
                    Global.A.YMW.A(IBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129144)))
                Else
                    Global.A.YMW.A(IBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129148)))
                End If
            End If
            If (Global.A.CLW.A(Global.A.TY.A(LBO.A(Me))) > Global.A.XV.W(129152)) Then
                Global.A.YMW.A(LBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129156)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same PLA-gated pair of calls as MGA, with LBO's result handed to PFW.
    ''' </summary>
    Private Sub RGA(sender As Object, e As EventArgs) Handles flav16VGPct.MouseEnter
        If Me.PLA = Global.A.XV.W(129160) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(228798))
            Global.A.PFW.A(UJV.A(Me), LBO.A(Me), Global.A.PV.A(228851))
        End If
    End Sub

    ''' <summary>
    ''' Unlike KGA, both QB outcomes write into the partner IBO: CRA of a constant when QB holds,
    ''' otherwise UZA of a fixed value minus YY's reading of LBO's text. FNA is set only when RVM
    ''' accepts the text.
    ''' </summary>
    Private Sub UGA(sender As Object, e As EventArgs) Handles flav16VGPct.Leave
        If Global.A.DY.A(Global.A.TY.A(LBO.A(Me)), String.Empty, Global.A.XV.W(129164)) <> 0 Then
            If RVM.A(Global.A.TY.A(LBO.A(Me))) Then
                If Global.A.CLW.A(Global.A.TY.A(LBO.A(Me))) <> 0 Then
                    If (Global.A.QB.A(JBO.A(Me))) Then
                        Global.A.YMW.A(IBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129168)))
                    Else
                        Global.A.YMW.A(IBO.A(Me), Global.A.UZA.A(Global.A.XV.V(129172) - Global.A.YY.A(Global.A.TY.A(LBO.A(Me)))))
                    End If
                End If
                FNA = Global.A.XV.W(129180)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets flav17PGPct (BBO) and flav17VGPct (KBO) by NNN's reading of the Check's UBO result.
    ''' The two separate If blocks mean a reading matching neither value leaves both controls alone,
    ''' yet FNA is still assigned afterwards.
    ''' </summary>
    Private Sub GGA(sender As Object, e As EventArgs) Handles flav17Check.CheckedChanged
        If NNN.A(UBO.A(Me)) = Global.A.XV.W(129184) Then
            ' In the first case both controls get PV entry 7985, each followed by an XP call with
            ' its own constant.
            Global.A.YMW.A(BBO.A(Me), Global.A.PV.A(7985))
            Global.A.XP.A(BBO.A(Me), Global.A.XV.W(129188))
            Global.A.YMW.A(KBO.A(Me), Global.A.PV.A(7985))
            Global.A.XP.A(KBO.A(Me), Global.A.XV.W(129192))
        End If
        If NNN.A(UBO.A(Me)) = 0 Then
            ' When NNN reads zero, BBO gets PV entry 60931 instead, while KBO still gets 7985.
            Global.A.YMW.A(BBO.A(Me), Global.A.PV.A(60931))
            Global.A.XP.A(BBO.A(Me), Global.A.XV.W(129196))
            Global.A.YMW.A(KBO.A(Me), Global.A.PV.A(7985))
            Global.A.XP.A(KBO.A(Me), Global.A.XV.W(129200))
        End If
        FNA = Global.A.XV.W(129204)
    End Sub

    ''' <summary>
    ''' Same PLA-gated pair of calls as MGA, with UBO's result and PV entry 224022.
    ''' </summary>
    Private Sub TGA(sender As Object, e As EventArgs) Handles flav17Check.MouseEnter
        If Me.PLA = Global.A.XV.W(129208) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(228952))
            Global.A.PFW.A(UJV.A(Me), UBO.A(Me), Global.A.PV.A(224022))
        End If
    End Sub

    ''' <summary>
    ''' Same flow as VGA, with XY's result in place of CK's in every call, including the WIA
    ''' branches.
    ''' </summary>
    Private Sub HGA(sender As Object, e As EventArgs) Handles flav17Name.MouseEnter
        If Me.PLA = Global.A.XV.W(129212) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(228995))
            Global.A.PFW.A(UJV.A(Me), Global.A.XY.A(Me), Global.A.PV.A(229028))
        End If
        If Me.WIA Then
            If Global.A.UO.A(Global.A.HBA.A(MRS.A(FNN.A(Global.A.XY.A(Me)), "", Global.A.XV.W(129216)), MRS.A(FNN.A(Global.A.XY.A(Me)), Nothing, Global.A.XV.W(129220)))) Then
                INN.A(DCO.A(Me), Global.A.JL.A(Global.A.YL.A(Global.A.OX.A(Global.A.PV.A(224295), Global.A.TY.A(Global.A.XY.A(Me)), Global.A.PV.A(224348)), FNN.A(Global.A.XY.A(Me)))), Global.A.XY.A(Me))
            Else
                INN.A(DCO.A(Me), String.Concat(Global.A.PV.A(224295), Global.A.TY.A(Global.A.XY.A(Me))), Global.A.XY.A(Me))
            End If
        Else
            INN.A(DCO.A(Me), String.Concat(Global.A.PV.A(224399), Global.A.TY.A(Global.A.XY.A(Me))), Global.A.XY.A(Me))
        End If
    End Sub

    ''' <summary>
    ''' Same as ZGA for flav17Name: FNA first, then the TCQ test picks the constant given to XQM.
    ''' </summary>
    Private Sub EGA(sender As Object, e As EventArgs) Handles flav17Name.TextChanged
        FNA = Global.A.XV.W(129224)
        If (TCQ.A(Global.A.XRA.A(sender, Nothing, Global.A.PV.A(224430), BSJ.C(Global.A.XV.W(129228)), Nothing, Nothing, XSJ.C), Global.A.XV.W(129232), Global.A.XV.W(129236))) Then
            XQM.A(Global.A.KK.A(Me), Global.A.XV.W(129240))
        Else
            XQM.A(Global.A.KK.A(Me), Global.A.XV.W(129244))
        End If
    End Sub

    ''' <summary>
    ''' Same three-gate key filter as OGA.
    ''' </summary>
    Private Sub PGA(sender As Object, e As KeyPressEventArgs) Handles flav17Pct.KeyPress
        If Not (CLN.A(Global.A.BX.A(e))) Then
            If Global.A.DY.A(XON.A(Global.A.BX.A(e)), Global.A.PV.A(128147), Global.A.XV.W(129248)) <> 0 Then
                If (Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129252)) AndAlso Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129256))) Then
                    PON.A(e, Global.A.XV.W(129260))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of LGA on UCZ: RVM fallback, the OKQ replacement and the unguarded upper limit run in
    ''' the same order.
    ''' </summary>
    Private Sub XGA(sender As Object, e As EventArgs) Handles flav17Pct.TextChanged
        If Not (RVM.A(Global.A.TY.A(UCZ.A(Me)))) Then
            Global.A.YMW.A(UCZ.A(Me), Global.A.PV.A(7985))
        End If
        If (OKQ.A(Global.A.TY.A(UCZ.A(Me)))) Then
            Global.A.YMW.A(UCZ.A(Me), Global.A.CRA.A(Global.A.XV.W(129264)))
        End If
        If (Global.A.CLW.A(Global.A.TY.A(UCZ.A(Me))) > Global.A.XV.W(129268)) Then
            Global.A.YMW.A(UCZ.A(Me), Global.A.CRA.A(Global.A.XV.W(129272)))
        End If
    End Sub

    ''' <summary>
    ''' Same PLA-gated pair of calls as MGA, with UCZ's result handed to PFW.
    ''' </summary>
    Private Sub CTA(sender As Object, e As EventArgs) Handles flav17Pct.MouseEnter
        If Me.PLA = Global.A.XV.W(129276) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(229141))
            Global.A.PFW.A(UJV.A(Me), UCZ.A(Me), Global.A.PV.A(229180))
        End If
    End Sub

    ''' <summary>
    ''' Only assigns FNA, as IGA does for flav16Pct.
    ''' </summary>
    Private Sub ATA(sender As Object, e As EventArgs) Handles flav17Pct.ModifiedChanged
        FNA = Global.A.XV.W(129280)
    End Sub

    ''' <summary>
    ''' Same three-gate key filter as OGA.
    ''' </summary>
    Private Sub WTA(sender As Object, e As KeyPressEventArgs) Handles flav17PGPct.KeyPress
        If Not (CLN.A(Global.A.BX.A(e))) Then
            If Global.A.DY.A(XON.A(Global.A.BX.A(e)), Global.A.PV.A(128147), Global.A.XV.W(129284)) <> 0 Then
                If (Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129288)) AndAlso Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129292))) Then
                    PON.A(e, Global.A.XV.W(129296))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' JGA's pattern for flav17: BBO is read and limited, KBO is the partner written on a zero CLW
    ''' value, and QB on UBO picks the constant.
    ''' </summary>
    Private Sub STA(sender As Object, e As EventArgs) Handles flav17PGPct.TextChanged
        If Not (RVM.A(Global.A.TY.A(BBO.A(Me)))) Then
            Global.A.YMW.A(BBO.A(Me), Global.A.PV.A(7985))
        End If
        If Not (OKQ.A(Global.A.TY.A(BBO.A(Me)))) Then
            If (Global.A.CLW.A(Global.A.TY.A(BBO.A(Me))) = 0) Then
                If (Global.A.QB.A(UBO.A(Me))) Then
                    Global.A.YMW.A(KBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129300)))
                Else
                    Global.A.YMW.A(KBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129304)))
                End If
            End If
            If (Global.A.CLW.A(Global.A.TY.A(BBO.A(Me))) > Global.A.XV.W(129308)) Then
                Global.A.YMW.A(BBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129312)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same PLA-gated pair of calls as MGA, with BBO's result handed to PFW.
    ''' </summary>
    Private Sub QTA(sender As Object, e As EventArgs) Handles flav17PGPct.MouseEnter
        If Me.PLA = Global.A.XV.W(129316) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(229314))
            Global.A.PFW.A(UJV.A(Me), BBO.A(Me), Global.A.PV.A(229367))
        End If
    End Sub

    ''' <summary>
    ''' KGA's pattern: QB true on UBO overwrites BBO itself, otherwise KBO receives UZA of a fixed
    ''' value minus YY's reading; FNA is assigned outside the RVM check, as in KGA.
    ''' </summary>
    Private Sub MTA(sender As Object, e As EventArgs) Handles flav17PGPct.Leave
        If Global.A.DY.A(Global.A.TY.A(BBO.A(Me)), String.Empty, Global.A.XV.W(129320)) <> 0 Then
            If RVM.A(Global.A.TY.A(BBO.A(Me))) Then
                If Global.A.CLW.A(Global.A.TY.A(BBO.A(Me))) <> 0 Then
                    If (Global.A.QB.A(UBO.A(Me))) Then
                        Global.A.YMW.A(BBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129324)))
                    Else
                        Global.A.YMW.A(KBO.A(Me), Global.A.UZA.A(Global.A.XV.V(129328) - Global.A.YY.A(Global.A.TY.A(BBO.A(Me)))))
                    End If
                End If
            End If
            FNA = Global.A.XV.W(129336)
        End If
    End Sub

    ''' <summary>
    ''' Same three-gate key filter as OGA.
    ''' </summary>
    Private Sub VTA(sender As Object, e As KeyPressEventArgs) Handles flav17VGPct.KeyPress
        If Not (CLN.A(Global.A.BX.A(e))) Then
            If Global.A.DY.A(XON.A(Global.A.BX.A(e)), Global.A.PV.A(128147), Global.A.XV.W(129340)) <> 0 Then
                If (Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129344)) AndAlso Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129348))) Then
                    PON.A(e, Global.A.XV.W(129352))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' BGA's pattern: KBO is read and limited, and BBO is the partner written when CLW reads zero.
    ''' </summary>
    Private Sub ZTA(sender As Object, e As EventArgs) Handles flav17VGPct.TextChanged
        If Not (RVM.A(Global.A.TY.A(KBO.A(Me)))) Then
            Global.A.YMW.A(KBO.A(Me), Global.A.PV.A(7985))
        End If
        If Not (OKQ.A(Global.A.TY.A(KBO.A(Me)))) Then
            If (Global.A.CLW.A(Global.A.TY.A(KBO.A(Me))) = 0) Then
                If (Global.A.QB.A(UBO.A(Me))) Then
                    Global.A.YMW.A(BBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129356)))
                Else
                    Global.A.YMW.A(BBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129360)))
                End If
            End If
            If (Global.A.CLW.A(Global.A.TY.A(KBO.A(Me))) > Global.A.XV.W(129364)) Then
                Global.A.YMW.A(KBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129368)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same PLA-gated pair of calls as MGA, with KBO's result handed to PFW.
    ''' </summary>
    Private Sub OTA(sender As Object, e As EventArgs) Handles flav17VGPct.MouseEnter
        If Me.PLA = Global.A.XV.W(129372) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(229468))
            Global.A.PFW.A(UJV.A(Me), KBO.A(Me), Global.A.PV.A(229521))
        End If
    End Sub

    ''' <summary>
    ''' UGA's pattern: both QB outcomes write into the partner BBO, and FNA changes only when RVM
    ''' accepts KBO's text.
    ''' </summary>
    Private Sub LTA(sender As Object, e As EventArgs) Handles flav17VGPct.Leave
        If Global.A.DY.A(Global.A.TY.A(KBO.A(Me)), String.Empty, Global.A.XV.W(129376)) <> 0 Then
            If RVM.A(Global.A.TY.A(KBO.A(Me))) Then
                If Global.A.CLW.A(Global.A.TY.A(KBO.A(Me))) <> 0 Then
                    If (Global.A.QB.A(UBO.A(Me))) Then
                        Global.A.YMW.A(BBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129380)))
                    Else
                        Global.A.YMW.A(BBO.A(Me), Global.A.UZA.A(Global.A.XV.V(129384) - Global.A.YY.A(Global.A.TY.A(KBO.A(Me)))))
                    End If
                End If
                FNA = Global.A.XV.W(129392)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same two-case reset as GGA for flav18, with XBO as the Check result, EBO receiving 7985 or
    ''' 60931 and TBO receiving 7985 in both cases.
    ''' </summary>
    Private Sub NTA(sender As Object, e As EventArgs) Handles flav18Check.CheckedChanged
        If NNN.A(XBO.A(Me)) = Global.A.XV.W(129396) Then
            Global.A.YMW.A(EBO.A(Me), Global.A.PV.A(7985))
            Global.A.XP.A(EBO.A(Me), Global.A.XV.W(129400))
            Global.A.YMW.A(TBO.A(Me), Global.A.PV.A(7985))
            Global.A.XP.A(TBO.A(Me), Global.A.XV.W(129404))
        End If
        If NNN.A(XBO.A(Me)) = 0 Then
            Global.A.YMW.A(EBO.A(Me), Global.A.PV.A(60931))
            Global.A.XP.A(EBO.A(Me), Global.A.XV.W(129408))
            Global.A.YMW.A(TBO.A(Me), Global.A.PV.A(7985))
            Global.A.XP.A(TBO.A(Me), Global.A.XV.W(129412))
        End If
        FNA = Global.A.XV.W(129416)
    End Sub

    ''' <summary>
    ''' Same PLA-gated pair of calls as MGA, with XBO's result and PV entry 224022.
    ''' </summary>
    Private Sub ITA(sender As Object, e As EventArgs) Handles flav18Check.MouseEnter
        If Me.PLA = Global.A.XV.W(129420) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(229622))
            Global.A.PFW.A(UJV.A(Me), XBO.A(Me), Global.A.PV.A(224022))
        End If
    End Sub

    ''' <summary>
    ''' Same flow as VGA, with PY's result in place of CK's.
    ''' </summary>
    Private Sub FTA(sender As Object, e As EventArgs) Handles flav18Name.MouseEnter
        If Me.PLA = Global.A.XV.W(129424) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(229665))
            Global.A.PFW.A(UJV.A(Me), Global.A.PY.A(Me), Global.A.PV.A(229698))
        End If
        If Me.WIA Then
            If Global.A.UO.A(Global.A.HBA.A(MRS.A(FNN.A(Global.A.PY.A(Me)), "", Global.A.XV.W(129428)), MRS.A(FNN.A(Global.A.PY.A(Me)), Nothing, Global.A.XV.W(129432)))) Then
                INN.A(DCO.A(Me), Global.A.JL.A(Global.A.YL.A(Global.A.OX.A(Global.A.PV.A(224295), Global.A.TY.A(Global.A.PY.A(Me)), Global.A.PV.A(224348)), FNN.A(Global.A.PY.A(Me)))), Global.A.PY.A(Me))
            Else
                INN.A(DCO.A(Me), String.Concat(Global.A.PV.A(224295), Global.A.TY.A(Global.A.PY.A(Me))), Global.A.PY.A(Me))
            End If
        Else
            INN.A(DCO.A(Me), String.Concat(Global.A.PV.A(224399), Global.A.TY.A(Global.A.PY.A(Me))), Global.A.PY.A(Me))
        End If
    End Sub

    ''' <summary>
    ''' Same as ZGA for flav18Name.
    ''' </summary>
    Private Sub JTA(sender As Object, e As EventArgs) Handles flav18Name.TextChanged
        FNA = Global.A.XV.W(129436)
        If (TCQ.A(Global.A.XRA.A(sender, Nothing, Global.A.PV.A(224430), BSJ.C(Global.A.XV.W(129440)), Nothing, Nothing, XSJ.C), Global.A.XV.W(129444), Global.A.XV.W(129448))) Then
            XQM.A(Global.A.KK.A(Me), Global.A.XV.W(129452))
        Else
            XQM.A(Global.A.KK.A(Me), Global.A.XV.W(129456))
        End If
    End Sub

    ''' <summary>
    ''' Same three-gate key filter as OGA.
    ''' </summary>
    Private Sub YTA(sender As Object, e As KeyPressEventArgs) Handles flav18Pct.KeyPress
        If Not (CLN.A(Global.A.BX.A(e))) Then
            If Global.A.DY.A(XON.A(Global.A.BX.A(e)), Global.A.PV.A(128147), Global.A.XV.W(129460)) <> 0 Then
                If (Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129464)) AndAlso Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129468))) Then
                    PON.A(e, Global.A.XV.W(129472))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of LGA on RCZ, with the limit check unguarded by OKQ.
    ''' </summary>
    Private Sub KTA(sender As Object, e As EventArgs) Handles flav18Pct.TextChanged
        If Not (RVM.A(Global.A.TY.A(RCZ.A(Me)))) Then
            Global.A.YMW.A(RCZ.A(Me), Global.A.PV.A(7985))
        End If
        If (OKQ.A(Global.A.TY.A(RCZ.A(Me)))) Then
            Global.A.YMW.A(RCZ.A(Me), Global.A.CRA.A(Global.A.XV.W(129476)))
        End If
        If (Global.A.CLW.A(Global.A.TY.A(RCZ.A(Me))) > Global.A.XV.W(129480)) Then
            Global.A.YMW.A(RCZ.A(Me), Global.A.CRA.A(Global.A.XV.W(129484)))
        End If
    End Sub

    ''' <summary>
    ''' Same PLA-gated pair of calls as MGA, with RCZ's result handed to PFW.
    ''' </summary>
    Private Sub DTA(sender As Object, e As EventArgs) Handles flav18Pct.MouseEnter
        If Me.PLA = Global.A.XV.W(129488) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(229811))
            Global.A.PFW.A(UJV.A(Me), RCZ.A(Me), Global.A.PV.A(229850))
        End If
    End Sub

    ''' <summary>
    ''' Only assigns FNA, as IGA does.
    ''' </summary>
    Private Sub BTA(sender As Object, e As EventArgs) Handles flav18Pct.ModifiedChanged
        FNA = Global.A.XV.W(129492)
    End Sub

    ''' <summary>
    ''' Same three-gate key filter as OGA.
    ''' </summary>
    Private Sub RTA(sender As Object, e As KeyPressEventArgs) Handles flav18PGPct.KeyPress
        If Not (CLN.A(Global.A.BX.A(e))) Then
            If Global.A.DY.A(XON.A(Global.A.BX.A(e)), Global.A.PV.A(128147), Global.A.XV.W(129496)) <> 0 Then
                If (Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129500)) AndAlso Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129504))) Then
                    PON.A(e, Global.A.XV.W(129508))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' JGA's pattern for flav18: EBO is read and limited, TBO is the partner, and QB on XBO picks
    ''' the constant written on a zero CLW value.
    ''' </summary>
    Private Sub UTA(sender As Object, e As EventArgs) Handles flav18PGPct.TextChanged
        If Not (RVM.A(Global.A.TY.A(EBO.A(Me)))) Then
            Global.A.YMW.A(EBO.A(Me), Global.A.PV.A(7985))
        End If
        If Not (OKQ.A(Global.A.TY.A(EBO.A(Me)))) Then
            If (Global.A.CLW.A(Global.A.TY.A(EBO.A(Me))) = 0) Then
                If (Global.A.QB.A(XBO.A(Me))) Then
                    Global.A.YMW.A(TBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129512)))
                Else
                    Global.A.YMW.A(TBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129516)))
                End If
            End If
            If (Global.A.CLW.A(Global.A.TY.A(EBO.A(Me))) > Global.A.XV.W(129520)) Then
                Global.A.YMW.A(EBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129524)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same PLA-gated pair of calls as MGA, with EBO's result handed to PFW.
    ''' </summary>
    Private Sub GTA(sender As Object, e As EventArgs) Handles flav18PGPct.MouseEnter
        If Me.PLA = Global.A.XV.W(129528) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(229984))
            Global.A.PFW.A(UJV.A(Me), EBO.A(Me), Global.A.PV.A(230037))
        End If
    End Sub

    ''' <summary>
    ''' KGA's write pattern, QB true overwriting EBO itself and otherwise TBO receiving UZA of the
    ''' difference, but FNA sits inside the RVM check, unlike KGA and MTA.
    ''' </summary>
    Private Sub TTA(sender As Object, e As EventArgs) Handles flav18PGPct.Leave
        If Global.A.DY.A(Global.A.TY.A(EBO.A(Me)), String.Empty, Global.A.XV.W(129532)) <> 0 Then
            If RVM.A(Global.A.TY.A(EBO.A(Me))) Then
                If Global.A.CLW.A(Global.A.TY.A(EBO.A(Me))) <> 0 Then
                    If (Global.A.QB.A(XBO.A(Me))) Then
                        Global.A.YMW.A(EBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129536)))
                    Else
                        Global.A.YMW.A(TBO.A(Me), Global.A.UZA.A(Global.A.XV.V(129540) - Global.A.YY.A(Global.A.TY.A(EBO.A(Me)))))
                    End If
                End If
                FNA = Global.A.XV.W(129548)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same three-gate key filter as OGA.
    ''' </summary>
    Private Sub HTA(sender As Object, e As KeyPressEventArgs) Handles flav18VGPct.KeyPress
        If Not (CLN.A(Global.A.BX.A(e))) Then
            If Global.A.DY.A(XON.A(Global.A.BX.A(e)), Global.A.PV.A(128147), Global.A.XV.W(129552)) <> 0 Then
                If (Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129556)) AndAlso Global.A.BX.A(e) <> ChrW(Global.A.XV.W(129560))) Then
                    PON.A(e, Global.A.XV.W(129564))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' BGA's pattern: TBO is read and limited, and EBO is the partner written when CLW reads zero.
    ''' </summary>
    Private Sub ETA(sender As Object, e As EventArgs) Handles flav18VGPct.TextChanged
        If Not (RVM.A(Global.A.TY.A(TBO.A(Me)))) Then
            Global.A.YMW.A(TBO.A(Me), Global.A.PV.A(7985))
        End If
        If Not (OKQ.A(Global.A.TY.A(TBO.A(Me)))) Then
            If (Global.A.CLW.A(Global.A.TY.A(TBO.A(Me))) = 0) Then
                If (Global.A.QB.A(XBO.A(Me))) Then
                    Global.A.YMW.A(EBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129568)))
                Else
                    Global.A.YMW.A(EBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129572)))
                End If
            End If
            If (Global.A.CLW.A(Global.A.TY.A(TBO.A(Me))) > Global.A.XV.W(129576)) Then
                Global.A.YMW.A(TBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129580)))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same PLA-gated pair of calls as MGA, with TBO's result handed to PFW.
    ''' </summary>
    Private Sub PTA(sender As Object, e As EventArgs) Handles flav18VGPct.MouseEnter
        If Me.PLA = Global.A.XV.W(129584) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(230138))
            Global.A.PFW.A(UJV.A(Me), TBO.A(Me), Global.A.PV.A(230191))
        End If
    End Sub

    ''' <summary>
    ''' UGA's pattern: both QB outcomes write into the partner EBO, and FNA is assigned only when
    ''' RVM accepts TBO's text.
    ''' </summary>
    Private Sub XTA(sender As Object, e As EventArgs) Handles flav18VGPct.Leave
        If Global.A.DY.A(Global.A.TY.A(TBO.A(Me)), String.Empty, Global.A.XV.W(129588)) <> 0 Then
            If RVM.A(Global.A.TY.A(TBO.A(Me))) Then
                If Global.A.CLW.A(Global.A.TY.A(TBO.A(Me))) <> 0 Then
                    If (Global.A.QB.A(XBO.A(Me))) Then
                        Global.A.YMW.A(EBO.A(Me), Global.A.CRA.A(Global.A.XV.W(129592)))
                    Else
                        Global.A.YMW.A(EBO.A(Me), Global.A.UZA.A(Global.A.XV.V(129596) - Global.A.YY.A(Global.A.TY.A(TBO.A(Me)))))
                    End If
                End If
                FNA = Global.A.XV.W(129604)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same two-case reset as GGA for flav19, with MRO as the Check result and SRO and ARO as the
    ''' written pair; a reading matching neither value still reaches the FNA assignment.
    ''' </summary>
    Private Sub CHA(sender As Object, e As EventArgs) Handles flav19Check.CheckedChanged
        If NNN.A(MRO.A(Me)) = Global.A.XV.W(129608) Then
            Global.A.YMW.A(SRO.A(Me), Global.A.PV.A(7985))
            Global.A.XP.A(SRO.A(Me), Global.A.XV.W(129612))
            Global.A.YMW.A(ARO.A(Me), Global.A.PV.A(7985))
            Global.A.XP.A(ARO.A(Me), Global.A.XV.W(129616))
        End If
        If NNN.A(MRO.A(Me)) = 0 Then
            Global.A.YMW.A(SRO.A(Me), Global.A.PV.A(60931))
            Global.A.XP.A(SRO.A(Me), Global.A.XV.W(129620))
            Global.A.YMW.A(ARO.A(Me), Global.A.PV.A(7985))
            Global.A.XP.A(ARO.A(Me), Global.A.XV.W(129624))
        End If
        FNA = Global.A.XV.W(129628)
    End Sub

    ''' <summary>
    ''' Same PLA-gated pair of calls as MGA, with MRO's result and PV entry 224022.
    ''' </summary>
    Private Sub AHA(sender As Object, e As EventArgs) Handles flav19Check.MouseEnter
        If Me.PLA = Global.A.XV.W(129632) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(230292))
            Global.A.PFW.A(UJV.A(Me), MRO.A(Me), Global.A.PV.A(224022))
        End If
    End Sub

    ''' <summary>
    ''' Same flow as VGA, with EY's result in place of CK's.
    ''' </summary>
    Private Sub WHA(sender As Object, e As EventArgs) Handles flav19Name.MouseEnter
        If Me.PLA = Global.A.XV.W(129636) Then
            QYZ.A(UJV.A(Me), Global.A.PV.A(230335))
            Global.A.PFW.A(UJV.A(Me), Global.A.EY.A(Me), Global.A.PV.A(230368))
        End If
        If Me.WIA Then
            If Global.A.UO.A(Global.A.HBA.A(MRS.A(FNN.A(Global.A.EY.A(Me)), "", Global.A.XV.W(129640)), MRS.A(FNN.A(Global.A.EY.A(Me)), Nothing, Global.A.XV.W(129644)))) Then
                INN.A(DCO.A(Me), Global.A.JL.A(Global.A.YL.A(Global.A.OX.A(Global.A.PV.A(224295), Global.A.TY.A(Global.A.EY.A(Me)), Global.A.PV.A(224348)), FNN.A(Global.A.EY.A(Me)))), Global.A.EY.A(Me))
            Else
                INN.A(DCO.A(Me), String.Concat(Global.A.PV.A(224295), Global.A.TY.A(Global.A.EY.A(Me))), Global.A.EY.A(Me))
            End If
        Else
            INN.A(DCO.A(Me), String.Concat(Global.A.PV.A(224399), Global.A.TY.A(Global.A.EY.A(Me))), Global.A.EY.A(Me))
        End If
    End Sub

    ''' <summary>
    ''' Same as ZGA for flav19Name: FNA is set before the TCQ test chooses XQM's constant.
    ''' </summary>
    Private Sub SHA(sender As Object, e As EventArgs) Handles flav19Name.TextChanged
        FNA = Global.A.XV.W(129648)
        If (TCQ.A(Global.A.XRA.A(sender, Nothing, Global.A.PV.A(224430), BSJ.C(Global.A.XV.W(129652)), Nothing, Nothing, XSJ.C), Global.A.XV.W(129656), Global.A.XV.W(129660))) Then
            XQM.A(Global.A.KK.A(Me), Global.A.XV.W(129664))
        Else
            XQM.A(Global.A.KK.A(Me), Global.A.XV.W(129668))
        End If
    End Sub
End Class
