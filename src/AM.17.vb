' Handles menu clicks and three parallel groups of row controls (flav10, flav11, flav12) on the AM
' form. Each group pairs a check box and a name field with three further fields. The check box
' resets and toggles two paired fields, and KeyPress handlers filter keys. TextChanged handlers
' reset or cap a field and may seed its partner, and Leave handlers write the partner from a
' constant or from an XV.V value minus this field's number. Most handlers set the shared FNA flag,
' and MouseEnter handlers act only while PLA equals their XV.W value.
Imports System.IO

Partial Public NotInheritable Class AM
    Inherits Form

    ''' <summary>
    ''' Both menu items share this handler. HO.A is shown first with a PV.A text and an XV.W style,
    ''' and QDA runs only after HO.A returns.
    ''' </summary>
    Private Sub DateTicketBegin_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MicrosoftExcelWorkbookxlsxToolStripMenuItem.Click, ExcelWorkbookxlsToolStripMenuItem.Click
        Dim message As MsgBoxResult = HO.A(PV.A(218897), CType(XV.W(127484), MsgBoxStyle), Nothing)
        Me.QDA(XV.W(127488))
    End Sub

    ''' <summary>
    ''' Both exit menu items end up in CD.W with this form.
    ''' </summary>
    Private Sub DateTicketEnd_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, ExitToolStripMenuItem1.Click
        CD.W(Me)
    End Sub

    ''' <summary>
    ''' Builds the info text in three stages. It starts from form properties, lets DOA or BOA
    ''' replace three of them from a file, and then swaps in PV.A(122998) for any value whose test
    ''' below fires.
    ''' </summary>
    Private Sub ShowRateCardIdColumns(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileInfoToolStripMenuItem.Click
        Dim cardType As String = Me.RLA
        Dim entityClass As String = Me.GLA
        Dim classType As String = Me.YMA
        Dim rateType As String = Me.TVA
        Dim truckType As String
        Dim sourceOrDestination As String = Me.YIA
        ' DOA is tested before BOA, so when both are true the GIM.A path wins. With neither,
        ' truckType gets PV.A(122998) and the other values stay as read from the form.
        If Me.DOA Then
            ' truckType comes from the value CNW.W returns for the same DD.A(GIM.A(Me)) value that
            ' names the FileInfo on the next line. UpdateForm.BytesToString turns that value into
            ' a string.
            truckType = JL.A(UpdateForm.BytesToString(CNW.W(NIM.A(DD.A(GIM.A(Me))))))
            Dim destinationTruckProfile As FileInfo = ANW.A(XD.A(V.bf), DD.A(GIM.A(Me)))
            ' sourceOrDestination and entityClass are overwritten from this FileInfo, replacing
            ' the YIA and GLA values.
            sourceOrDestination = ABW.A(QIM.A(destinationTruckProfile))
            entityClass = ABW.A(LNN.A(destinationTruckProfile))
        ElseIf Me.BOA Then
            ' Same steps as the DOA branch, keyed on HCL.A(Me) instead of GIM.A(Me).
            truckType = JL.A(UpdateForm.BytesToString(CNW.W(NIM.A(DD.A(HCL.A(Me))))))
            Dim sourceTruckProfile As FileInfo = ANW.A(XD.A(V.bf), DD.A(HCL.A(Me)))
            sourceOrDestination = ABW.A(QIM.A(sourceTruckProfile))
            entityClass = ABW.A(LNN.A(sourceTruckProfile))
        Else
            truckType = PV.A(122998)
        End If

        ' The inner If yields 1 or 0, which is then Or-ed with XV.W(127620). When that value is
        ' nonzero, cardType is replaced whatever DY.A returns. The same shape repeats for the next
        ' three values.
        If (If(DY.A(Me.RLA, String.Empty, XV.W(127612) <> 0) = XV.W(127616), 1, 0) Or XV.W(127620)) <> 0 Then
            cardType = PV.A(122998)
        End If
        ' This test reads Me.GLA, not the local entityClass. So a value taken from the file above
        ' is still replaced when GLA meets the test.
        If (If(DY.A(Me.GLA, String.Empty, XV.W(127624) <> 0) = XV.W(127628), 1, 0) Or XV.W(127632)) <> 0 Then
            entityClass = PV.A(122998)
        End If
        If (If(DY.A(Me.YMA, String.Empty, XV.W(127636) <> 0) = XV.W(127640), 1, 0) Or XV.W(127644)) <> 0 Then
            classType = PV.A(122998)
        End If
        If (If(DY.A(Me.TVA, String.Empty, XV.W(127648) <> 0) = XV.W(127652), 1, 0) Or XV.W(127656)) <> 0 Then
            rateType = PV.A(122998)
        End If

        ' Slots alternate between a PV.A label and the value it introduces, six pairs in all. The
        ' size from XV.W(127660) must cover every index written below.
        Dim parameters As String() = HWJ.C(XV.W(127660))
        parameters(XV.W(127664)) = PV.A(223743)
        parameters(XV.W(127668)) = cardType
        parameters(XV.W(127672)) = PV.A(223782)
        parameters(XV.W(127676)) = classType
        parameters(XV.W(127680)) = PV.A(223811)
        parameters(XV.W(127684)) = sourceOrDestination
        parameters(XV.W(127688)) = PV.A(223866)
        parameters(XV.W(127692)) = entityClass
        parameters(XV.W(127696)) = PV.A(223915)
        parameters(XV.W(127700)) = rateType
        parameters(XV.W(127704)) = PV.A(223952)
        parameters(XV.W(127708)) = truckType

        ' JD.A turns the array into one value, which AAA.A receives with PV.A(20695) and the given
        ' buttons and icon.
        Dim mb As DialogResult = AAA.A(JD.A(parameters), PV.A(20695), CType(XV.W(127712), MessageBoxButtons), CType(XV.W(127716), MessageBoxIcon))
    End Sub

    ''' <summary>
    ''' Unlike the three mark-info handlers, this one shows the V.L.EQ entry without passing it to
    ''' Dispose.
    ''' </summary>
    Private Sub global_HidePadlock(sender As Object, e As EventArgs)
        Dim result As DialogResult = V.L.EQ.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each mark-info handler shows its V.L entry and then hands the same key to Dispose, so the two
    ''' keys must stay matched.
    ''' </summary>
    Private Sub global_ShowRecoilExdMarkInfo(sender As Object, e As EventArgs)
        Dim result As DialogResult = V.L.MQ.ShowDialog()
        V.L.MQ.Dispose()
    End Sub

    Private Sub global_ShowRecoilMarkInfo(sender As Object, e As EventArgs)
        ' ShowDialog returns only after the dialog closes, so Dispose never runs while it is still
        ' shown.
        Dim result As DialogResult = V.L.UQ.ShowDialog()
        V.L.UQ.Dispose()
    End Sub

    Private Sub global_ShowPadlockMarkInfo(sender As Object, e As EventArgs)
        ' Same show-then-Dispose order with the CM key.
        Dim result As DialogResult = V.L.CM.ShowDialog()
        V.L.CM.Dispose()
    End Sub

    ''' <summary>
    ''' The state read through NNN.A picks how MUO and SUO are reset. One state sets both to
    ''' PV.A(7985), while the 0 state gives MUO PV.A(60931) instead. XP.A then applies an XV.W flag
    ''' to each.
    ''' </summary>
    Private Sub TypeA_Click(sender As Object, e As EventArgs) Handles flav10Check.CheckedChanged
        If CInt(NNN.A(ZUO.A(Me))) = XV.W(127720) Then
            YMW.A(MUO.A(Me), PV.A(7985))
            XP.A(MUO.A(Me), XV.W(127724) <> 0)
            YMW.A(SUO.A(Me), PV.A(7985))
            XP.A(SUO.A(Me), XV.W(127728) <> 0)
        End If
        ' This is a separate If, not ElseIf, so NNN.A is read again after the first block has run.
        If CInt(NNN.A(ZUO.A(Me))) = 0 Then
            YMW.A(MUO.A(Me), PV.A(60931))
            XP.A(MUO.A(Me), XV.W(127732) <> 0)
            YMW.A(SUO.A(Me), PV.A(7985))
            XP.A(SUO.A(Me), XV.W(127736) <> 0)
        End If
        ' FNA is set whatever the check state.
        Me.FNA = XV.W(127740) <> 0
    End Sub

    ''' <summary>
    ''' MouseEnter handlers act only while PLA equals their XV.W value. Each sends a text to
    ''' UJV.A(Me) through QYZ.A, then ties the hovered control to a second text through PFW.A.
    ''' </summary>
    Private Sub TypeA_Enter(sender As Object, e As EventArgs) Handles flav10Check.MouseEnter
        If Me.PLA = XV.W(127744) Then
            QYZ.A(UJV.A(Me), PV.A(223979))
            PFW.A(UJV.A(Me), ZUO.A(Me), PV.A(224022))
        End If
    End Sub

    ''' <summary>
    ''' After the PLA step, WIA decides which prefix and form of text INN.A attaches to VK.A(Me)
    ''' through DCO.A(Me).
    ''' </summary>
    Private Sub RateA_Enter(sender As Object, e As EventArgs) Handles flav10Name.MouseEnter
        If Me.PLA = XV.W(127748) Then
            QYZ.A(UJV.A(Me), PV.A(224149))
            PFW.A(UJV.A(Me), VK.A(Me), PV.A(224182))
        End If
        If Me.WIA Then
            ' The longer text also brings in FNN.A(VK.A(Me)), wrapped by OX.A, YL.A and JL.A. It
            ' is used only when UO.A accepts HBA.A of two MRS.A comparisons of that value, one
            ' with an empty string and one with Nothing.
            If UO.A(HBA.A(MRS.A(FNN.A(VK.A(Me)), "", XV.W(127752) <> 0), MRS.A(FNN.A(VK.A(Me)), Nothing, XV.W(127756) <> 0))) Then
                INN.A(DCO.A(Me), JL.A(YL.A(OX.A(PV.A(224295), TY.A(VK.A(Me)), PV.A(224348)), FNN.A(VK.A(Me)))), VK.A(Me))
            Else
                INN.A(DCO.A(Me), String.Concat(PV.A(224295), TY.A(VK.A(Me))), VK.A(Me))
            End If
        Else
            INN.A(DCO.A(Me), String.Concat(PV.A(224399), TY.A(VK.A(Me))), VK.A(Me))
        End If
    End Sub

    ''' <summary>
    ''' FNA is set before the alignment test, so it changes even when the alignment stays the same.
    ''' </summary>
    Private Sub RateA_Changed(sender As Object, e As EventArgs) Handles flav10Name.TextChanged
        Me.FNA = XV.W(127760) <> 0
        ' The test reads from sender through XRA.A rather than from VK.A(Me), so it follows
        ' whichever control raised the event. KK.A(Me) then gets one of two HorizontalAlignment
        ' values.
        If TCQ.A(XRA.A(sender, Nothing, PV.A(224430), BSJ.C(XV.W(127764)), Nothing, Nothing, XSJ.C), XV.W(127768), XV.W(127772) <> 0) Then
            XQM.A(KK.A(Me), CType(XV.W(127776), HorizontalAlignment))
        Else
            XQM.A(KK.A(Me), CType(XV.W(127780), HorizontalAlignment))
        End If
    End Sub

    ''' <summary>
    ''' PON.A is called only when the key fails CLN.A, DY.A of XON.A against PV.A(128147) gives
    ''' nonzero, and the key is neither ChrW code. If any check fails, e is left as is. The same
    ''' filter guards every KeyPress handler here.
    ''' </summary>
    Private Sub RateA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles flav10Pct.KeyPress
        If Not CLN.A(BX.A(e)) Then
            If DY.A(XON.A(BX.A(e)), PV.A(128147), XV.W(127784) <> 0) <> 0 Then
                If BX.A(e) <> ChrW(XV.W(127788)) Then
                    If BX.A(e) <> ChrW(XV.W(127792)) Then
                        PON.A(e, XV.W(127796) <> 0)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on each flav10Pct text change but edits CAZ.A(Me). Each step rereads the value through
    ''' TY.A, so a reset made by one step is what the next step tests.
    ''' </summary>
    Private Sub NoteA_Leave(sender As Object, e As EventArgs) Handles flav10Pct.TextChanged
        If Not RVM.A(TY.A(CAZ.A(Me))) Then
            YMW.A(CAZ.A(Me), PV.A(7985))
        End If
        ' Unlike the paired handlers, OKQ.A is not negated here. When it holds, the value becomes
        ' CRA.A of a constant, and the CLW.A check after it still runs.
        If OKQ.A(TY.A(CAZ.A(Me))) Then
            YMW.A(CAZ.A(Me), CRA.A(XV.W(127800)))
        End If
        ' Values whose CLW.A result exceeds XV.W(127804) are replaced by CRA.A(XV.W(127808)).
        If CLW.A(TY.A(CAZ.A(Me))) > XV.W(127804) Then
            YMW.A(CAZ.A(Me), CRA.A(XV.W(127808)))
        End If
    End Sub

    Private Sub NoteA_Enter(sender As Object, e As EventArgs) Handles flav10Pct.MouseEnter
        If Me.PLA = XV.W(127812) Then
            QYZ.A(UJV.A(Me), PV.A(224451))
            PFW.A(UJV.A(Me), CAZ.A(Me), PV.A(224490))
        End If
    End Sub

    ''' <summary>
    ''' ModifiedChanged only marks FNA; no value is checked.
    ''' </summary>
    Private Sub NoteA_Changed(sender As Object, e As EventArgs) Handles flav10Pct.ModifiedChanged
        Me.FNA = XV.W(127816) <> 0
    End Sub

    Private Sub NoteA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles flav10PGPct.KeyPress
        If Not CLN.A(BX.A(e)) Then
            If DY.A(XON.A(BX.A(e)), PV.A(128147), XV.W(127820) <> 0) <> 0 Then
                If BX.A(e) <> ChrW(XV.W(127824)) Then
                    If BX.A(e) <> ChrW(XV.W(127828)) Then
                        PON.A(e, XV.W(127832) <> 0)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Guards MUO.A(Me) and seeds its partner SUO.A(Me). A value RVM.A rejects becomes PV.A(7985).
    ''' Then, unless OKQ.A holds, a zero CLW.A result writes a constant into SUO.A(Me), chosen by
    ''' QB.A(ZUO.A(Me)). An over-limit result is replaced in MUO.A(Me) itself.
    ''' </summary>
    Private Sub SourceA_Leave(sender As Object, e As EventArgs) Handles flav10PGPct.TextChanged
        If Not RVM.A(TY.A(MUO.A(Me))) Then
            YMW.A(MUO.A(Me), PV.A(7985))
        End If
        If Not OKQ.A(TY.A(MUO.A(Me))) Then
            If CLW.A(TY.A(MUO.A(Me))) = 0 Then
                If QB.A(ZUO.A(Me)) Then
                    YMW.A(SUO.A(Me), CRA.A(XV.W(127836)))
                Else
                    YMW.A(SUO.A(Me), CRA.A(XV.W(127840)))
                End If
            End If
            If CLW.A(TY.A(MUO.A(Me))) > XV.W(127844) Then
                YMW.A(MUO.A(Me), CRA.A(XV.W(127848)))
            End If
        End If
    End Sub

    Private Sub SourceA_Enter(sender As Object, e As EventArgs) Handles flav10PGPct.MouseEnter
        If Me.PLA = XV.W(127852) Then
            QYZ.A(UJV.A(Me), PV.A(224624))
            PFW.A(UJV.A(Me), MUO.A(Me), PV.A(224677))
        End If
    End Sub

    ''' <summary>
    ''' On Leave, a value must pass DY.A, RVM.A and a nonzero CLW.A. It then either resets this
    ''' field to a constant when QB.A(ZUO.A(Me)) holds, or sets SUO.A(Me) from XV.V(127864) minus
    ''' YY.A of this value. With that XV.V value as T and field x, UZA.A receives T - x.
    ''' </summary>
    Private Sub SourceA_Changed(sender As Object, e As EventArgs) Handles flav10PGPct.Leave
        If DY.A(TY.A(MUO.A(Me)), String.Empty, XV.W(127856) <> 0) <> 0 Then
            If RVM.A(TY.A(MUO.A(Me))) Then
                If CLW.A(TY.A(MUO.A(Me))) <> 0 Then
                    If QB.A(ZUO.A(Me)) Then
                        YMW.A(MUO.A(Me), CRA.A(XV.W(127860)))
                    Else
                        YMW.A(SUO.A(Me), Global.A.UZA.A(XV.V(127864) - YY.A(TY.A(MUO.A(Me)))))
                    End If
                End If
            End If
            ' FNA is set for any value passing DY.A, even when RVM.A rejects it and nothing is
            ' written.
            Me.FNA = XV.W(127872) <> 0
        End If
    End Sub

    Private Sub SourceA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles flav10VGPct.KeyPress
        If Not CLN.A(BX.A(e)) Then
            If DY.A(XON.A(BX.A(e)), PV.A(128147), XV.W(127876) <> 0) <> 0 Then
                If BX.A(e) <> ChrW(XV.W(127880)) Then
                    If BX.A(e) <> ChrW(XV.W(127884)) Then
                        PON.A(e, XV.W(127888) <> 0)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the MUO.A(Me) TextChanged handler with the roles swapped: it guards SUO.A(Me) and
    ''' seeds MUO.A(Me). Both QB.A branches write MUO.A(Me).
    ''' </summary>
    Private Sub DestinationA_Leave(sender As Object, e As EventArgs) Handles flav10VGPct.TextChanged
        If Not RVM.A(TY.A(SUO.A(Me))) Then
            YMW.A(SUO.A(Me), PV.A(7985))
        End If
        If Not OKQ.A(TY.A(SUO.A(Me))) Then
            If CLW.A(TY.A(SUO.A(Me))) = 0 Then
                If QB.A(ZUO.A(Me)) Then
                    YMW.A(MUO.A(Me), CRA.A(XV.W(127892)))
                Else
                    YMW.A(MUO.A(Me), CRA.A(XV.W(127896)))
                End If
            End If
            If CLW.A(TY.A(SUO.A(Me))) > XV.W(127900) Then
                YMW.A(SUO.A(Me), CRA.A(XV.W(127904)))
            End If
        End If
    End Sub

    Private Sub DestinationA_Enter(sender As Object, e As EventArgs) Handles flav10VGPct.MouseEnter
        If Me.PLA = XV.W(127908) Then
            QYZ.A(UJV.A(Me), PV.A(224778))
            PFW.A(UJV.A(Me), SUO.A(Me), PV.A(224831))
        End If
    End Sub

    ''' <summary>
    ''' Leave handler for SUO.A(Me). Both branches write the partner MUO.A(Me); the second uses
    ''' UZA.A of XV.V(127920) minus this field's YY.A value.
    ''' </summary>
    Private Sub DestinationA_Changed(sender As Object, e As EventArgs) Handles flav10VGPct.Leave
        If DY.A(TY.A(SUO.A(Me)), String.Empty, XV.W(127912) <> 0) <> 0 Then
            If RVM.A(TY.A(SUO.A(Me))) Then
                If CLW.A(TY.A(SUO.A(Me))) <> 0 Then
                    If QB.A(ZUO.A(Me)) Then
                        YMW.A(MUO.A(Me), CRA.A(XV.W(127916)))
                    Else
                        YMW.A(MUO.A(Me), Global.A.UZA.A(XV.V(127920) - YY.A(TY.A(SUO.A(Me)))))
                    End If
                End If
                ' Here FNA is set only after RVM.A accepts the value, a narrower condition than in
                ' the MUO.A(Me) Leave handler.
                Me.FNA = XV.W(127928) <> 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Group B repeats group A with ABO.A for ZUO.A, XDO.A for MUO.A, EDO.A for SUO.A, XCZ.A for
    ''' CAZ.A and MK.A for VK.A. The order of steps is the same.
    ''' </summary>
    Private Sub TypeB_Click(sender As Object, e As EventArgs) Handles flav11Check.CheckedChanged
        If CInt(NNN.A(ABO.A(Me))) = XV.W(127932) Then
            YMW.A(XDO.A(Me), PV.A(7985))
            XP.A(XDO.A(Me), XV.W(127936) <> 0)
            YMW.A(EDO.A(Me), PV.A(7985))
            XP.A(EDO.A(Me), XV.W(127940) <> 0)
        End If
        If CInt(NNN.A(ABO.A(Me))) = 0 Then
            YMW.A(XDO.A(Me), PV.A(60931))
            XP.A(XDO.A(Me), XV.W(127944) <> 0)
            YMW.A(EDO.A(Me), PV.A(7985))
            XP.A(EDO.A(Me), XV.W(127948) <> 0)
        End If
        Me.FNA = XV.W(127952) <> 0
    End Sub

    Private Sub TypeB_Enter(sender As Object, e As EventArgs) Handles flav11Check.MouseEnter
        If Me.PLA = XV.W(127956) Then
            QYZ.A(UJV.A(Me), PV.A(224932))
            ' The second PFW.A text PV.A(224022) is shared with groups A and C; only the QYZ.A
            ' text differs.
            PFW.A(UJV.A(Me), ABO.A(Me), PV.A(224022))
        End If
    End Sub

    Private Sub RateB_Enter(sender As Object, e As EventArgs) Handles flav11Name.MouseEnter
        If Me.PLA = XV.W(127960) Then
            QYZ.A(UJV.A(Me), PV.A(224975))
            PFW.A(UJV.A(Me), MK.A(Me), PV.A(225008))
        End If
        If Me.WIA Then
            ' Same UO.A test and three text forms as group A, built from MK.A(Me).
            If UO.A(HBA.A(MRS.A(FNN.A(MK.A(Me)), "", XV.W(127964) <> 0), MRS.A(FNN.A(MK.A(Me)), Nothing, XV.W(127968) <> 0))) Then
                INN.A(DCO.A(Me), JL.A(YL.A(OX.A(PV.A(224295), TY.A(MK.A(Me)), PV.A(224348)), FNN.A(MK.A(Me)))), MK.A(Me))
            Else
                INN.A(DCO.A(Me), String.Concat(PV.A(224295), TY.A(MK.A(Me))), MK.A(Me))
            End If
        Else
            INN.A(DCO.A(Me), String.Concat(PV.A(224399), TY.A(MK.A(Me))), MK.A(Me))
        End If
    End Sub

    Private Sub RateB_Changed(sender As Object, e As EventArgs) Handles flav11Name.TextChanged
        Me.FNA = XV.W(127972) <> 0
        If TCQ.A(XRA.A(sender, Nothing, PV.A(224430), BSJ.C(XV.W(127976)), Nothing, Nothing, XSJ.C), XV.W(127980), XV.W(127984) <> 0) Then
            XQM.A(KK.A(Me), CType(XV.W(127988), HorizontalAlignment))
        Else
            XQM.A(KK.A(Me), CType(XV.W(127992), HorizontalAlignment))
        End If
    End Sub

    Private Sub RateB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles flav11Pct.KeyPress
        If Not CLN.A(BX.A(e)) Then
            If DY.A(XON.A(BX.A(e)), PV.A(128147), XV.W(127996) <> 0) <> 0 Then
                If BX.A(e) <> ChrW(XV.W(128000)) Then
                    If BX.A(e) <> ChrW(XV.W(128004)) Then
                        PON.A(e, XV.W(128008) <> 0)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Edits XCZ.A(Me) on each flav11Pct change, with the non-negated OKQ.A step as in group A.
    ''' </summary>
    Private Sub NoteB_Leave(sender As Object, e As EventArgs) Handles flav11Pct.TextChanged
        If Not RVM.A(TY.A(XCZ.A(Me))) Then
            YMW.A(XCZ.A(Me), PV.A(7985))
        End If
        If OKQ.A(TY.A(XCZ.A(Me))) Then
            YMW.A(XCZ.A(Me), CRA.A(XV.W(128012)))
        End If
        If CLW.A(TY.A(XCZ.A(Me))) > XV.W(128016) Then
            YMW.A(XCZ.A(Me), CRA.A(XV.W(128020)))
        End If
    End Sub

    Private Sub NoteB_Enter(sender As Object, e As EventArgs) Handles flav11Pct.MouseEnter
        If Me.PLA = XV.W(128024) Then
            QYZ.A(UJV.A(Me), PV.A(225121))
            PFW.A(UJV.A(Me), XCZ.A(Me), PV.A(225160))
        End If
    End Sub

    Private Sub NoteB_Changed(sender As Object, e As EventArgs) Handles flav11Pct.ModifiedChanged
        Me.FNA = XV.W(128028) <> 0
    End Sub

    Private Sub NoteB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles flav11PGPct.KeyPress
        If Not CLN.A(BX.A(e)) Then
            If DY.A(XON.A(BX.A(e)), PV.A(128147), XV.W(128032) <> 0) <> 0 Then
                If BX.A(e) <> ChrW(XV.W(128036)) Then
                    If BX.A(e) <> ChrW(XV.W(128040)) Then
                        PON.A(e, XV.W(128044) <> 0)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Guards XDO.A(Me) and seeds EDO.A(Me), choosing the seed constant through QB.A(ABO.A(Me)).
    ''' </summary>
    Private Sub SourceB_Leave(sender As Object, e As EventArgs) Handles flav11PGPct.TextChanged
        If Not RVM.A(TY.A(XDO.A(Me))) Then
            YMW.A(XDO.A(Me), PV.A(7985))
        End If
        If Not OKQ.A(TY.A(XDO.A(Me))) Then
            If CLW.A(TY.A(XDO.A(Me))) = 0 Then
                If QB.A(ABO.A(Me)) Then
                    YMW.A(EDO.A(Me), CRA.A(XV.W(128048)))
                Else
                    YMW.A(EDO.A(Me), CRA.A(XV.W(128052)))
                End If
            End If
            If CLW.A(TY.A(XDO.A(Me))) > XV.W(128056) Then
                YMW.A(XDO.A(Me), CRA.A(XV.W(128060)))
            End If
        End If
    End Sub

    Private Sub SourceB_Enter(sender As Object, e As EventArgs) Handles flav11PGPct.MouseEnter
        If Me.PLA = XV.W(128064) Then
            QYZ.A(UJV.A(Me), PV.A(225294))
            PFW.A(UJV.A(Me), XDO.A(Me), PV.A(225347))
        End If
    End Sub

    ''' <summary>
    ''' On Leave, either resets XDO.A(Me) or sets EDO.A(Me) from XV.V(128076) minus YY.A of this
    ''' field. FNA depends on the DY.A test alone.
    ''' </summary>
    Private Sub SourceB_Changed(sender As Object, e As EventArgs) Handles flav11PGPct.Leave
        If DY.A(TY.A(XDO.A(Me)), String.Empty, XV.W(128068) <> 0) <> 0 Then
            If RVM.A(TY.A(XDO.A(Me))) Then
                If CLW.A(TY.A(XDO.A(Me))) <> 0 Then
                    If QB.A(ABO.A(Me)) Then
                        YMW.A(XDO.A(Me), CRA.A(XV.W(128072)))
                    Else
                        YMW.A(EDO.A(Me), Global.A.UZA.A(XV.V(128076) - YY.A(TY.A(XDO.A(Me)))))
                    End If
                End If
            End If
            Me.FNA = XV.W(128084) <> 0
        End If
    End Sub

    Private Sub SourceB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles flav11VGPct.KeyPress
        If Not CLN.A(BX.A(e)) Then
            If DY.A(XON.A(BX.A(e)), PV.A(128147), XV.W(128088) <> 0) <> 0 Then
                If BX.A(e) <> ChrW(XV.W(128092)) Then
                    If BX.A(e) <> ChrW(XV.W(128096)) Then
                        PON.A(e, XV.W(128100) <> 0)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Guards EDO.A(Me) and seeds XDO.A(Me); both QB.A branches write XDO.A(Me).
    ''' </summary>
    Private Sub DestinationB_Leave(sender As Object, e As EventArgs) Handles flav11VGPct.TextChanged
        If Not RVM.A(TY.A(EDO.A(Me))) Then
            YMW.A(EDO.A(Me), PV.A(7985))
        End If
        If Not OKQ.A(TY.A(EDO.A(Me))) Then
            If CLW.A(TY.A(EDO.A(Me))) = 0 Then
                If QB.A(ABO.A(Me)) Then
                    YMW.A(XDO.A(Me), CRA.A(XV.W(128104)))
                Else
                    YMW.A(XDO.A(Me), CRA.A(XV.W(128108)))
                End If
            End If
            If CLW.A(TY.A(EDO.A(Me))) > XV.W(128112) Then
                YMW.A(EDO.A(Me), CRA.A(XV.W(128116)))
            End If
        End If
    End Sub

    Private Sub DestinationB_Enter(sender As Object, e As EventArgs) Handles flav11VGPct.MouseEnter
        If Me.PLA = XV.W(128120) Then
            QYZ.A(UJV.A(Me), PV.A(225448))
            PFW.A(UJV.A(Me), EDO.A(Me), PV.A(225501))
        End If
    End Sub

    ''' <summary>
    ''' Writes XDO.A(Me) from a constant or from XV.V(128132) minus this field, and sets FNA only
    ''' after RVM.A accepts.
    ''' </summary>
    Private Sub DestinationB_Changed(sender As Object, e As EventArgs) Handles flav11VGPct.Leave
        If DY.A(TY.A(EDO.A(Me)), String.Empty, XV.W(128124) <> 0) <> 0 Then
            If RVM.A(TY.A(EDO.A(Me))) Then
                If CLW.A(TY.A(EDO.A(Me))) <> 0 Then
                    If QB.A(ABO.A(Me)) Then
                        YMW.A(XDO.A(Me), CRA.A(XV.W(128128)))
                    Else
                        YMW.A(XDO.A(Me), Global.A.UZA.A(XV.V(128132) - YY.A(TY.A(EDO.A(Me)))))
                    End If
                End If
                Me.FNA = XV.W(128140) <> 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Group C repeats the pattern with YUO.A as the check box and FUO.A and NUO.A as the paired
    ''' fields. It uses PCZ.A for the flav12Pct value and QK.A for the name field.
    ''' </summary>
    Private Sub TypeC_Click(sender As Object, e As EventArgs) Handles flav12Check.CheckedChanged
        If CInt(NNN.A(YUO.A(Me))) = XV.W(128144) Then
            YMW.A(FUO.A(Me), PV.A(7985))
            XP.A(FUO.A(Me), XV.W(128148) <> 0)
            YMW.A(NUO.A(Me), PV.A(7985))
            XP.A(NUO.A(Me), XV.W(128152) <> 0)
        End If
        If CInt(NNN.A(YUO.A(Me))) = 0 Then
            YMW.A(FUO.A(Me), PV.A(60931))
            XP.A(FUO.A(Me), XV.W(128156) <> 0)
            YMW.A(NUO.A(Me), PV.A(7985))
            XP.A(NUO.A(Me), XV.W(128160) <> 0)
        End If
        Me.FNA = XV.W(128164) <> 0
    End Sub

    Private Sub TypeC_Enter(sender As Object, e As EventArgs) Handles flav12Check.MouseEnter
        If Me.PLA = XV.W(128168) Then
            QYZ.A(UJV.A(Me), PV.A(225602))
            PFW.A(UJV.A(Me), YUO.A(Me), PV.A(224022))
        End If
    End Sub

    Private Sub RateC_Enter(sender As Object, e As EventArgs) Handles flav12Name.MouseEnter
        If Me.PLA = XV.W(128172) Then
            QYZ.A(UJV.A(Me), PV.A(225645))
            PFW.A(UJV.A(Me), QK.A(Me), PV.A(225678))
        End If
        If Me.WIA Then
            ' Builds the text from QK.A(Me) in the same three forms as groups A and B.
            If UO.A(HBA.A(MRS.A(FNN.A(QK.A(Me)), "", XV.W(128176) <> 0), MRS.A(FNN.A(QK.A(Me)), Nothing, XV.W(128180) <> 0))) Then
                INN.A(DCO.A(Me), JL.A(YL.A(OX.A(PV.A(224295), TY.A(QK.A(Me)), PV.A(224348)), FNN.A(QK.A(Me)))), QK.A(Me))
            Else
                INN.A(DCO.A(Me), String.Concat(PV.A(224295), TY.A(QK.A(Me))), QK.A(Me))
            End If
        Else
            INN.A(DCO.A(Me), String.Concat(PV.A(224399), TY.A(QK.A(Me))), QK.A(Me))
        End If
    End Sub

    Private Sub RateC_Changed(sender As Object, e As EventArgs) Handles flav12Name.TextChanged
        Me.FNA = XV.W(128184) <> 0
        If TCQ.A(XRA.A(sender, Nothing, PV.A(224430), BSJ.C(XV.W(128188)), Nothing, Nothing, XSJ.C), XV.W(128192), XV.W(128196) <> 0) Then
            XQM.A(KK.A(Me), CType(XV.W(128200), HorizontalAlignment))
        Else
            XQM.A(KK.A(Me), CType(XV.W(128204), HorizontalAlignment))
        End If
    End Sub

    Private Sub RateC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles flav12Pct.KeyPress
        If Not CLN.A(BX.A(e)) Then
            If DY.A(XON.A(BX.A(e)), PV.A(128147), XV.W(128208) <> 0) <> 0 Then
                If BX.A(e) <> ChrW(XV.W(128212)) Then
                    If BX.A(e) <> ChrW(XV.W(128216)) Then
                        PON.A(e, XV.W(128220) <> 0)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Edits PCZ.A(Me): it resets on RVM.A failure, replaces the value when OKQ.A holds, then caps
    ''' it by CLW.A.
    ''' </summary>
    Private Sub NoteC_Leave(sender As Object, e As EventArgs) Handles flav12Pct.TextChanged
        If Not RVM.A(TY.A(PCZ.A(Me))) Then
            YMW.A(PCZ.A(Me), PV.A(7985))
        End If
        If OKQ.A(TY.A(PCZ.A(Me))) Then
            YMW.A(PCZ.A(Me), CRA.A(XV.W(128224)))
        End If
        If CLW.A(TY.A(PCZ.A(Me))) > XV.W(128228) Then
            YMW.A(PCZ.A(Me), CRA.A(XV.W(128232)))
        End If
    End Sub

    Private Sub NoteC_Enter(sender As Object, e As EventArgs) Handles flav12Pct.MouseEnter
        If Me.PLA = XV.W(128236) Then
            QYZ.A(UJV.A(Me), PV.A(225791))
            PFW.A(UJV.A(Me), PCZ.A(Me), PV.A(225830))
        End If
    End Sub

    Private Sub NoteC_Changed(sender As Object, e As EventArgs) Handles flav12Pct.ModifiedChanged
        Me.FNA = XV.W(128240) <> 0
    End Sub

    Private Sub NoteC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles flav12PGPct.KeyPress
        If Not CLN.A(BX.A(e)) Then
            If DY.A(XON.A(BX.A(e)), PV.A(128147), XV.W(128244) <> 0) <> 0 Then
                If BX.A(e) <> ChrW(XV.W(128248)) Then
                    If BX.A(e) <> ChrW(XV.W(128252)) Then
                        PON.A(e, XV.W(128256) <> 0)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Guards FUO.A(Me) and seeds NUO.A(Me), choosing the constant through QB.A(YUO.A(Me)).
    ''' </summary>
    Private Sub SourceC_Leave(sender As Object, e As EventArgs) Handles flav12PGPct.TextChanged
        If Not RVM.A(TY.A(FUO.A(Me))) Then
            YMW.A(FUO.A(Me), PV.A(7985))
        End If
        If Not OKQ.A(TY.A(FUO.A(Me))) Then
            If CLW.A(TY.A(FUO.A(Me))) = 0 Then
                If QB.A(YUO.A(Me)) Then
                    YMW.A(NUO.A(Me), CRA.A(XV.W(128260)))
                Else
                    YMW.A(NUO.A(Me), CRA.A(XV.W(128264)))
                End If
            End If
            If CLW.A(TY.A(FUO.A(Me))) > XV.W(128268) Then
                YMW.A(FUO.A(Me), CRA.A(XV.W(128272)))
            End If
        End If
    End Sub

    Private Sub SourceC_Enter(sender As Object, e As EventArgs) Handles flav12PGPct.MouseEnter
        If Me.PLA = XV.W(128276) Then
            QYZ.A(UJV.A(Me), PV.A(225964))
            PFW.A(UJV.A(Me), FUO.A(Me), PV.A(226017))
        End If
    End Sub

    ''' <summary>
    ''' Leave handler for FUO.A(Me). It resets the field when QB.A(YUO.A(Me)) holds, else sets
    ''' NUO.A(Me) from XV.V(128288) minus this field.
    ''' </summary>
    Private Sub SourceC_Changed(sender As Object, e As EventArgs) Handles flav12PGPct.Leave
        If DY.A(TY.A(FUO.A(Me)), String.Empty, XV.W(128280) <> 0) <> 0 Then
            If RVM.A(TY.A(FUO.A(Me))) Then
                If CLW.A(TY.A(FUO.A(Me))) <> 0 Then
                    If QB.A(YUO.A(Me)) Then
                        YMW.A(FUO.A(Me), CRA.A(XV.W(128284)))
                    Else
                        YMW.A(NUO.A(Me), Global.A.UZA.A(XV.V(128288) - YY.A(TY.A(FUO.A(Me)))))
                    End If
                End If
            End If
            Me.FNA = XV.W(128296) <> 0
        End If
    End Sub

    ''' <summary>
    ''' Key filter for flav12VGPct, identical in its checks to the other groups.
    ''' </summary>
    Private Sub SourceC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles flav12VGPct.KeyPress
        If Not CLN.A(BX.A(e)) Then
            If DY.A(XON.A(BX.A(e)), PV.A(128147), XV.W(128300) <> 0) <> 0 Then
                If BX.A(e) <> ChrW(XV.W(128304)) Then
                    If BX.A(e) <> ChrW(XV.W(128308)) Then
                        PON.A(e, XV.W(128312) <> 0)
                    End If
                End If
            End If
        End If
    End Sub

End Class
