' Runs as the Click handler of btnCalc. It can refill data through Global.A.XVA.A(Me).Fill, puts
' eight result controls back to a starting state, and stops when any of a fixed list of text boxes
' fails RVM.A. It then computes twenty-one shares of one entered length plus two remainder
' figures, in either a Double branch or a branch that keeps some values as Object. Both branches
' send the same result controls and four sums through AI.A, and their low-value checks can end the
' click. Afterwards four subtotals are sent; when WIA is set, row columns reached through
' Global.A.PVA.A(Me) are scanned, reduced by the computed figures and passed back through Update.
' Help is shown through Utilities.ShowHelp only when no earlier Return or Exit Sub ran.
Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' sender and e are never read. Results exist only in the form's controls and in the rows
    ''' reached through Global.A.PVA.A(Me). Every Exit Sub or Return skips everything after it,
    ''' including the subtotals, the row passes and the help step. The order of the blocks therefore
    ''' decides which figures are current after an early exit.
    ''' </summary>
    Private Sub TotalOrders(sender As Object, e As EventArgs) Handles btnCalc.Click
        ' Declared at method scope with no initializer, so it starts at 0 and is never cleared
        ' between rows. In both row passes under FWM, a row whose key or box name matches none of
        ' the tested texts keeps the value the previous row left. That carried value then drives
        ' the warn and alert tests, and it is what CZA.A receives for that row.
        Dim remainingDays As Double
        ' Starts False. The fixed-range row pass assigns it when EOA or GOA equals a constant, and
        ' assigns it again from a constant after each row's tests. Whatever it holds therefore
        ' governs one row's warn and alert tests at a time. The per-box pass never reads it.
        Dim lockedFlag As Boolean

        ' The refill is skipped when Me.LFA equals the constant. Otherwise the rows are loaded
        ' again before anything reads them, so the row passes under WIA work on data fetched in
        ' this click.
        If Me.LFA <> XV.W(119076) Then
            Try
                ' ClearBeforeFill is set from a constant before Fill is called, so the setting is
                ' already in place when Fill runs. Update later receives the same
                ' Global.A.EVA.A(Global.A.PVA.A(Me)) expression that Fill gets here.
                Global.A.XVA.A(Me).ClearBeforeFill = XV.W(119080) <> 0
                Dim rowIndexFound As Integer = Global.A.XVA.A(Me).Fill(Global.A.EVA.A(Global.A.PVA.A(Me)))
            Catch ex As Exception
                ' The Catch reports through HZ.A, Utilities.LogError and a HO.A box built from a
                ' PV.A text and PO.A(ex), then calls TZ.A. It does not leave, so the calculation
                ' still runs on whatever rows were already loaded.
                HZ.A(ex)
                Utilities.LogError(PV.A(213192), ex)
                Dim Msg As MsgBoxResult = HO.A(String.Concat(PV.A(213291), PO.A(ex)), XV.W(119084), Nothing)
                TZ.A()
            End Try
        End If

        ' dontLeave takes a constant here. It can be reassigned when CLW.A of the ADQ text matches
        ' either of two constants, and it is one of the two conditions that choose the Double
        ' branch. It is reassigned after that branch and again after the subtotals.
        Dim dontLeave As Boolean = XV.W(119088) <> 0
        ' These eight controls are the ones the low-value paths at the end pass to Global.A.UGA.A with
        ' Global.A.XGA.A(). Passing them through Global.A.GGA.A() first, on every run, puts them back in their
        ' starting state, so a mark left by an earlier run does not survive a run in which the
        ' values are fine.
        DLN.A(JXZ.A(Me))
        Global.A.UGA.A(HOA.A(Me), Global.A.GGA.A())
        Global.A.UGA.A(AEO.A(Me), Global.A.GGA.A())
        Global.A.UGA.A(MEO.A(Me), Global.A.GGA.A())
        Global.A.UGA.A(SEO.A(Me), Global.A.GGA.A())
        Global.A.UGA.A(Global.A.TOA.A(Me), Global.A.GGA.A())
        Global.A.UGA.A(UHO.A(Me), Global.A.GGA.A())
        Global.A.UGA.A(EHO.A(Me), Global.A.GGA.A())
        Global.A.UGA.A(THO.A(Me), Global.A.GGA.A())

        ' This test runs before the check over Boxes. An ADQ value other than the constant,
        ' together with an RNZ value equal to the other constant, ends the click with only the
        ' GGA.A pass applied. Both texts are parsed again inside the branches.
        If YY.A(TY.A(ADQ.A(Me))) <> XV.V(119092) Then
            If YY.A(TY.A(RNZ.A(Me))) = XV.V(119100) Then
                ' The message, then LCL.A on ADQ with a constant, then VLN.A on ADQ with a PV.A
                ' text, all take JXZ.A(Me), the object DLN.A received before the GGA.A pass. The
                ' Return means no share, remainder or total is recomputed on this path.
                Dim Msg As MsgBoxResult = HO.A(KLN.A(), XV.W(119108), Nothing)
                LCL.A(JXZ.A(Me), ADQ.A(Me), XV.W(119112))
                VLN.A(JXZ.A(Me), ADQ.A(Me), PV.A(213394))
                Return
            End If
        End If

        ' Or evaluates both operands, so CLW.A runs twice on the same ADQ text even when the first
        ' comparison already holds. A match assigns dontLeave from another constant. dontLeave
        ' then takes part in choosing the Double branch whatever QB.A(KJV.A(Me)) gives.
        If CLW.A(TY.A(ADQ.A(Me))) = XV.W(119116) Or CLW.A(TY.A(ADQ.A(Me))) = XV.W(119120) Then
            dontLeave = XV.W(119124) <> 0 ' don't check required fields
        End If

        ' Holds every box the branches later parse: the twenty share inputs, the twenty Image
        ' store and twenty Source store boxes, and PZA, RNZ, ADQ, DNZ, UNZ, SDQ, WDQ and BNZ. The
        ' switch controls such as RDO are not listed. A box added to either branch's arithmetic
        ' must be added here too, or its text reaches the arithmetic without this check.
        Dim Boxes As TextBox() = {LAZ.A(Me), OAZ.A(Me), ZAZ.A(Me), VAZ.A(Me), MAZ.A(Me), QAZ.A(Me), SAZ.A(Me), WAZ.A(Me), AAZ.A(Me), CAZ.A(Me),
                                  XKO.A(Me), RKO.A(Me), LKO.A(Me), XYO.A(Me), DYO.A(Me), CKO.A(Me), NKO.A(Me), ADO.A(Me), LDO.A(Me), MUO.A(Me),
                                  EKO.A(Me), BKO.A(Me), ZKO.A(Me), EYO.A(Me), RYO.A(Me), WKO.A(Me), FKO.A(Me), WDO.A(Me), IDO.A(Me), SUO.A(Me),
                                  DNZ.A(Me), UNZ.A(Me), RNZ.A(Me), ADQ.A(Me), Global.A.PZA.A(Me), BNZ.A(Me), SDQ.A(Me), WDQ.A(Me),
                                  XCZ.A(Me), PCZ.A(Me), ECZ.A(Me), HCZ.A(Me), TCZ.A(Me), GCZ.A(Me), UCZ.A(Me), RCZ.A(Me), BCZ.A(Me), DCZ.A(Me),
                                  XDO.A(Me), FUO.A(Me), UUO.A(Me), CGO.A(Me), MBO.A(Me), IBO.A(Me), BBO.A(Me), EBO.A(Me), SRO.A(Me), LRO.A(Me),
                                  EDO.A(Me), NUO.A(Me), BUO.A(Me), PUO.A(Me), SBO.A(Me), LBO.A(Me), KBO.A(Me), TBO.A(Me), ARO.A(Me), ZRO.A(Me)}

        ' The loop stops at the first box whose text fails RVM.A. AAA.A shows the same PV.A texts
        ' whichever box failed. The Return leaves every result control as the GGA.A pass left it.
        For Each box As TextBox In Boxes
            If Not RVM.A(TY.A(box)) Then
                Dim Myresult As DialogResult = AAA.A(PV.A(214258), PV.A(20695), XV.W(119408), XV.W(119412))
                Return
            End If
        Next

        ' The two branches write the same controls. The first works in Double throughout. The
        ' Else branch keeps the store values and divZero as Object and combines them through
        ' Global.A.TZA.A, AWA.A, KKM.A and XRA.A. A change to an item, a control or a rate usually has
        ' to be made in both branches.
        If QB.A(KJV.A(Me)) Or dontLeave Then
            ' Both operands of the Or above this Try are evaluated, so QB.A(KJV.A(Me)) runs even
            ' when dontLeave is already True. One Catch covers this whole Try, including the early
            ' exits. An exception keeps whatever AI.A calls already ran and carries on to the
            ' subtotals after the branch.
            Try
                ' The twenty KK.A through HY.A values go to NHO.A through NPO.A in the same order
                ' as the numbers array used under WIA. The copies come before any check below, so
                ' they take effect even on runs that then stop on a bad value.
                AI.A(NHO.A(Me), TY.A(KK.A(Me)))
                AI.A(AHO.A(Me), TY.A(YK.A(Me)))
                AI.A(PTO.A(Me), TY.A(JK.A(Me)))
                AI.A(VHO.A(Me), TY.A(FK.A(Me)))
                AI.A(KHO.A(Me), TY.A(IK.A(Me)))
                AI.A(HHO.A(Me), TY.A(NK.A(Me)))
                AI.A(QEO.A(Me), TY.A(LK.A(Me)))
                AI.A(FEO.A(Me), TY.A(OK.A(Me)))
                AI.A(BEO.A(Me), TY.A(ZK.A(Me)))
                AI.A(TEO.A(Me), TY.A(VK.A(Me)))
                AI.A(APO.A(Me), TY.A(MK.A(Me)))
                AI.A(WPO.A(Me), TY.A(QK.A(Me)))
                AI.A(SPO.A(Me), TY.A(SK.A(Me)))
                AI.A(QPO.A(Me), TY.A(WK.A(Me)))
                AI.A(MPO.A(Me), TY.A(AK.A(Me)))
                AI.A(VPO.A(Me), TY.A(CK.A(Me)))
                AI.A(ZPO.A(Me), TY.A(XY.A(Me)))
                AI.A(OPO.A(Me), TY.A(PY.A(Me)))
                AI.A(LPO.A(Me), TY.A(EY.A(Me)))
                AI.A(NPO.A(Me), TY.A(HY.A(Me)))
                ' tgt is built once by YLN.A and reused by every failed check below; only the
                ' constant passed beside it differs between checks.
                Dim tgt As String = YLN.A()
                ' Here RVM.A takes the parsed Double, while the loop over Boxes gave it the raw
                ' text. PZA, RNZ and ADQ therefore meet both forms of the test.
                Dim linedImageDataLength As Double = YY.A(TY.A(Global.A.PZA.A(Me)))
                If Not RVM.A(linedImageDataLength) Then
                    Dim answer As MsgBoxResult = HO.A(tgt, XV.W(119420), Nothing)
                    Exit Sub
                End If
                ' saveValue starts as the parsed RNZ value but can be replaced further down.
                ' Several later formulas parse RNZ again rather than use saveValue, so those
                ' replacements reach only the ratio that divides by saveValue.
                Dim saveValue As Double = YY.A(TY.A(RNZ.A(Me)))
                If Not RVM.A(saveValue) Then
                    Dim answer As MsgBoxResult = HO.A(tgt, XV.W(119424), Nothing)
                    Exit Sub
                End If
                ' tMultiplier is ADQ's value. It divides saveValue inside the ratio below, and it
                ' can trigger the saveValue replacement that follows.
                Dim tMultiplier As Double = YY.A(TY.A(ADQ.A(Me)))
                If Not RVM.A(saveValue) Then
                    Dim answer As MsgBoxResult = HO.A(tgt, XV.W(119428), Nothing)
                    Exit Sub
                End If
                ' When tMultiplier equals the constant, saveValue is replaced before the ratio
                ' divides by saveValue / tMultiplier. textFieldHeightV1 re-reads RNZ and ADQ from
                ' their boxes, so this replacement does not reach it.
                If tMultiplier = XV.V(119432) Then
                    saveValue = XV.V(119440)
                End If
                Dim srcRatio As Double = YY.A(TY.A(SDQ.A(Me))) / XV.V(119448)
                If Not RVM.A(saveValue) Then
                    Dim answer As MsgBoxResult = HO.A(tgt, XV.W(119456), Nothing)
                    Exit Sub
                End If
                Dim destRatio As Double = YY.A(TY.A(WDQ.A(Me))) / XV.V(119460)
                If Not RVM.A(saveValue) Then
                    Dim answer As MsgBoxResult = HO.A(tgt, XV.W(119468), Nothing)
                    Exit Sub
                End If

                ' Each of the twenty-one shares is linedImageDataLength times one input divided by
                ' its own constant. With linedImageDataLength 300 and LAZ 20, tR is 6000 over the
                ' constant. Every share scales the same length, and nothing here checks that the
                ' inputs add up to any total.
                Dim tR As Double = linedImageDataLength * YY.A(TY.A(LAZ.A(Me))) / XV.V(119472)
                Dim gR As Double = linedImageDataLength * YY.A(TY.A(OAZ.A(Me))) / XV.V(119480)
                Dim bR As Double = linedImageDataLength * YY.A(TY.A(ZAZ.A(Me))) / XV.V(119488)
                Dim Y As Double = linedImageDataLength * YY.A(TY.A(VAZ.A(Me))) / XV.V(119496)
                Dim M As Double = linedImageDataLength * YY.A(TY.A(MAZ.A(Me))) / XV.V(119504)
                Dim C As Double = linedImageDataLength * YY.A(TY.A(QAZ.A(Me))) / XV.V(119512)
                Dim metersLength As Double = linedImageDataLength * YY.A(TY.A(SAZ.A(Me))) / XV.V(119520)
                Dim centimetersLength As Double = linedImageDataLength * YY.A(TY.A(WAZ.A(Me))) / XV.V(119528)
                Dim millimetersLength As Double = linedImageDataLength * YY.A(TY.A(AAZ.A(Me))) / XV.V(119536)
                Dim inchLength As Double = linedImageDataLength * YY.A(TY.A(CAZ.A(Me))) / XV.V(119544)
                Dim ytHeight As Double = linedImageDataLength * YY.A(TY.A(XCZ.A(Me))) / XV.V(119552)
                Dim stnHeight As Double = linedImageDataLength * YY.A(TY.A(PCZ.A(Me))) / XV.V(119560)
                Dim sodaHeight As Double = linedImageDataLength * YY.A(TY.A(ECZ.A(Me))) / XV.V(119568)
                Dim miscTubHeight As Double = linedImageDataLength * YY.A(TY.A(HCZ.A(Me))) / XV.V(119576)
                Dim skinniesHeight As Double = linedImageDataLength * YY.A(TY.A(TCZ.A(Me))) / XV.V(119584)
                Dim truckHeight As Double = linedImageDataLength * YY.A(TY.A(GCZ.A(Me))) / XV.V(119592)
                Dim bowlingHeight As Double = linedImageDataLength * YY.A(TY.A(UCZ.A(Me))) / XV.V(119600)
                Dim miscBswHeight As Double = linedImageDataLength * YY.A(TY.A(RCZ.A(Me))) / XV.V(119608)
                Dim miscLswHeight As Double = linedImageDataLength * YY.A(TY.A(BCZ.A(Me))) / XV.V(119616)
                Dim miscMswHeight As Double = linedImageDataLength * YY.A(TY.A(DCZ.A(Me))) / XV.V(119624)
                ' TCHT is computed like the shares but stays out of LabelSegment and
                ' LabelSegment2. It is taken off HOA and TOA separately, divided by a constant,
                ' and it feeds GOA with its own multipliers Me.WOA and Me.UVA.
                Dim TCHT As Double = linedImageDataLength * YY.A(TY.A(BNZ.A(Me))) / XV.V(119632)

                ' DNZ is tested here as text rather than as a parsed Double. This test must pass
                ' before its value is divided into
                ' SROsourceRibbonHeightToPrintedTextHeightRatioBDM.
                If Not RVM.A(TY.A(DNZ.A(Me))) Then
                    Dim answer As MsgBoxResult = HO.A(tgt, XV.W(119640), Nothing)
                    Exit Sub
                End If
                ' The two ribbon ratios, and the two background ratios after them, are used only
                ' in the case where RNZ and ADQ both equal their constants. The general formulas
                ' below divide DNZ, UNZ, SDQ and WDQ by constants inline.
                Dim SROsourceRibbonHeightToPrintedTextHeightRatioBDM As Double = YY.A(TY.A(DNZ.A(Me))) / XV.V(119644)
                Dim SROdestRibbonHeightToPrintedTextHeightRatioBDM As Double = YY.A(TY.A(SDQ.A(Me))) / XV.V(119652)

                If Not RVM.A(TY.A(UNZ.A(Me))) Then
                    Dim answer As MsgBoxResult = HO.A(tgt, XV.W(119660), Nothing)
                    Exit Sub
                End If
                Dim SROsourceBackgroundHeightToPrintedTextHeightRatioBDM As Double = YY.A(TY.A(UNZ.A(Me))) / XV.V(119664)
                Dim SROdestBackgroundHeightToPrintedTextHeightRatioBDM As Double = YY.A(TY.A(WDQ.A(Me))) / XV.V(119672)
                ' A division by a division, equal to linedImageDataLength times tMultiplier over
                ' saveValue. With linedImageDataLength 300, saveValue 6 and tMultiplier 2 it is
                ' 300 / 3 = 100. A saveValue of 0 makes the inner quotient 0 and the ratio
                ' Infinity under Double rules, with no exception raised here.
                Dim sourceImageHeightToBackgroundHeightRatioBDM As Double = linedImageDataLength / (saveValue / tMultiplier)

                ' When DY.A returns 0 for the ADQ text against PV.A(7985), saveValue and the ratio
                ' are both replaced by constants. This happens after the ratio was computed, so
                ' the constant replaces it outright, and EOA below is derived from that constant.
                If DY.A(TY.A(ADQ.A(Me)), PV.A(7985), XV.W(119680) <> 0) = 0 Then
                    saveValue = XV.V(119684)
                    sourceImageHeightToBackgroundHeightRatioBDM = XV.V(119692)
                End If

                ' Re-reads PZA, RNZ and ADQ from their boxes, so neither the tMultiplier
                ' replacement nor the DY.A replacement affects it. With PZA 300, RNZ 6 and ADQ 2
                ' it is 300 / 3 = 100.
                Dim textFieldHeightV1 As Double = YY.A(TY.A(Global.A.PZA.A(Me))) / (YY.A(TY.A(RNZ.A(Me))) / YY.A(TY.A(ADQ.A(Me))))
                ' With RNZ 6 and textFieldHeightV1 100, clearedTextFieldHeight is 600 over the
                ' constant. The four values after it all subtract it. A cleared height above
                ' textFieldHeightV1 or linedImageDataLength makes their first factor negative.
                Dim clearedTextFieldHeight As Double = YY.A(TY.A(RNZ.A(Me))) / XV.V(119700) * textFieldHeightV1
                ' Each of these four multiplies a height difference by one box value over a
                ' constant. The Rtn pair uses textFieldHeightV1 less the cleared height, with DNZ
                ' and UNZ. The Px pair uses linedImageDataLength less the cleared height, with SDQ
                ' and WDQ, and then subtracts the matching Rtn value. usedBGHtDstPx feeds HOA and
                ' usedBGHtSrcPx feeds TOA.
                Dim usedBGHtDstRtn As Double = (textFieldHeightV1 - clearedTextFieldHeight) * (YY.A(TY.A(DNZ.A(Me))) / XV.V(119708))
                Dim usedBGHtSrcRtn As Double = (textFieldHeightV1 - clearedTextFieldHeight) * (YY.A(TY.A(UNZ.A(Me))) / XV.V(119716))
                Dim usedBGHtDstPx As Double = (linedImageDataLength - clearedTextFieldHeight) * (YY.A(TY.A(SDQ.A(Me))) / XV.V(119724)) - usedBGHtDstRtn
                Dim usedBGHtSrcPx As Double = (linedImageDataLength - clearedTextFieldHeight) * (YY.A(TY.A(WDQ.A(Me))) / XV.V(119732)) - usedBGHtSrcRtn

                ' When RNZ and ADQ both equal their constants, the four values are recomputed. The
                ' cleared height becomes a constant, the Rtn values become constants times the
                ' source ratios, and the Px values use the destination ratios. The same pair of
                ' conditions later overrides EOA and JEO.
                If YY.A(TY.A(RNZ.A(Me))) = XV.V(119740) Then
                    If YY.A(TY.A(ADQ.A(Me))) = XV.V(119748) Then
                        clearedTextFieldHeight = XV.V(119756)
                        usedBGHtDstRtn = XV.V(119764) * SROsourceRibbonHeightToPrintedTextHeightRatioBDM
                        usedBGHtSrcRtn = XV.V(119772) * SROsourceBackgroundHeightToPrintedTextHeightRatioBDM
                        usedBGHtDstPx = (linedImageDataLength - clearedTextFieldHeight) * SROdestRibbonHeightToPrintedTextHeightRatioBDM - usedBGHtDstRtn
                        usedBGHtSrcPx = (linedImageDataLength - clearedTextFieldHeight) * SROdestBackgroundHeightToPrintedTextHeightRatioBDM - usedBGHtSrcRtn
                    End If
                End If

                ' Each of the twenty Image/Source pairs follows one pattern: when QB.A of a switch
                ' control is False both boxes are parsed, otherwise both take constants. The
                ' switch is a control separate from the two boxes. Adding a pair means naming
                ' three controls and keeping its place in LabelSegment and LabelSegment2.
                Dim ImageStoreMeters As Double
                Dim SourceStoreMeters As Double
                ' RDO switches XKO and EKO, which scale tR in the two sums.
                If Not QB.A(RDO.A(Me)) Then
                    ImageStoreMeters = YY.A(TY.A(XKO.A(Me)))
                    SourceStoreMeters = YY.A(TY.A(EKO.A(Me)))
                Else
                    ImageStoreMeters = XV.V(119780)
                    SourceStoreMeters = XV.V(119788)
                End If

                Dim ImageStoreCentimeters As Double
                Dim SourceStoreCentimeters As Double
                ' UKO switches RKO and BKO, which scale gR.
                If Not QB.A(UKO.A(Me)) Then
                    ImageStoreCentimeters = YY.A(TY.A(RKO.A(Me)))
                    SourceStoreCentimeters = YY.A(TY.A(BKO.A(Me)))
                Else
                    ImageStoreCentimeters = XV.V(119796)
                    SourceStoreCentimeters = XV.V(119804)
                End If

                Dim ImageStoreMillimeters As Double
                Dim SourceStoreMillimeters As Double
                ' IKO switches LKO and ZKO, which scale bR.
                If Not QB.A(IKO.A(Me)) Then
                    ImageStoreMillimeters = YY.A(TY.A(LKO.A(Me)))
                    SourceStoreMillimeters = YY.A(TY.A(ZKO.A(Me)))
                Else
                    ImageStoreMillimeters = XV.V(119812)
                    SourceStoreMillimeters = XV.V(119820)
                End If

                Dim ImageStoreOnePixel As Double
                Dim SourceStoreOnePixel As Double
                ' AKO switches XYO and EYO, which scale Y.
                If Not QB.A(AKO.A(Me)) Then
                    ImageStoreOnePixel = YY.A(TY.A(XYO.A(Me)))
                    SourceStoreOnePixel = YY.A(TY.A(EYO.A(Me)))
                Else
                    ImageStoreOnePixel = XV.V(119828)
                    SourceStoreOnePixel = XV.V(119836)
                End If

                Dim ImageStoreOneInch As Double
                Dim SourceStoreOneInch As Double
                ' BYO switches DYO and RYO, which scale M.
                If Not QB.A(BYO.A(Me)) Then
                    ImageStoreOneInch = YY.A(TY.A(DYO.A(Me)))
                    SourceStoreOneInch = YY.A(TY.A(RYO.A(Me)))
                Else
                    ImageStoreOneInch = XV.V(119844)
                    SourceStoreOneInch = XV.V(119852)
                End If

                Dim ImageStorePrintedTextHeight As Double
                Dim SourceStorePrintedTextHeight As Double
                ' PYO switches CKO and WKO, which scale C.
                If Not QB.A(PYO.A(Me)) Then
                    ImageStorePrintedTextHeight = YY.A(TY.A(CKO.A(Me)))
                    SourceStorePrintedTextHeight = YY.A(TY.A(WKO.A(Me)))
                Else
                    ImageStorePrintedTextHeight = XV.V(119860)
                    SourceStorePrintedTextHeight = XV.V(119868)
                End If

                Dim ImageStoreDottedLineHeight As Double
                Dim SourceStoreDottedLineHeight As Double
                ' OKO switches NKO and FKO, which scale metersLength.
                If Not QB.A(OKO.A(Me)) Then
                    ImageStoreDottedLineHeight = YY.A(TY.A(NKO.A(Me)))
                    SourceStoreDottedLineHeight = YY.A(TY.A(FKO.A(Me)))
                Else
                    ImageStoreDottedLineHeight = XV.V(119876)
                    SourceStoreDottedLineHeight = XV.V(119884)
                End If

                Dim ImageStoreRibbonWidth As Double
                Dim SourceStoreRibbonWidth As Double
                ' PKO switches ADO and WDO, which scale centimetersLength.
                If Not QB.A(PKO.A(Me)) Then
                    ImageStoreRibbonWidth = YY.A(TY.A(ADO.A(Me)))
                    SourceStoreRibbonWidth = YY.A(TY.A(WDO.A(Me)))
                Else
                    ImageStoreRibbonWidth = XV.V(119892)
                    SourceStoreRibbonWidth = XV.V(119900)
                End If

                Dim ImageStoreBackgroundHeight As Double
                Dim SourceStoreBackgroundHeight As Double
                ' ODO switches LDO and IDO, which scale millimetersLength.
                If Not QB.A(ODO.A(Me)) Then
                    ImageStoreBackgroundHeight = YY.A(TY.A(LDO.A(Me)))
                    SourceStoreBackgroundHeight = YY.A(TY.A(IDO.A(Me)))
                Else
                    ImageStoreBackgroundHeight = XV.V(119908)
                    SourceStoreBackgroundHeight = XV.V(119916)
                End If

                Dim ImageStoreMarkerOffset As Double
                Dim SourceStoreMarkerOffset As Double
                ' ZUO switches MUO and SUO, which scale inchLength.
                If Not QB.A(ZUO.A(Me)) Then
                    ImageStoreMarkerOffset = YY.A(TY.A(MUO.A(Me)))
                    SourceStoreMarkerOffset = YY.A(TY.A(SUO.A(Me)))
                Else
                    ImageStoreMarkerOffset = XV.V(119924)
                    SourceStoreMarkerOffset = XV.V(119932)
                End If

                Dim ImageStoreFullSecondaryHeight As Double
                Dim SourceStoreFullSecondaryHeight As Double
                ' ABO switches XDO and EDO, which scale ytHeight.
                If Not QB.A(ABO.A(Me)) Then
                    ImageStoreFullSecondaryHeight = YY.A(TY.A(XDO.A(Me)))
                    SourceStoreFullSecondaryHeight = YY.A(TY.A(EDO.A(Me)))
                Else
                    ImageStoreFullSecondaryHeight = XV.V(119940)
                    SourceStoreFullSecondaryHeight = XV.V(119948)
                End If

                Dim ImageStoreSecondaryOffset As Double
                Dim SourceStoreSecondaryOffset As Double
                ' YUO switches FUO and NUO, which scale stnHeight.
                If Not QB.A(YUO.A(Me)) Then
                    ImageStoreSecondaryOffset = YY.A(TY.A(FUO.A(Me)))
                    SourceStoreSecondaryOffset = YY.A(TY.A(NUO.A(Me)))
                Else
                    ImageStoreSecondaryOffset = XV.V(119956)
                    SourceStoreSecondaryOffset = XV.V(119964)
                End If

                Dim ImageStorePrimaryOffset As Double
                Dim SourceStorePrimaryOffset As Double
                ' TUO switches UUO and BUO, which scale sodaHeight.
                If Not QB.A(TUO.A(Me)) Then
                    ImageStorePrimaryOffset = YY.A(TY.A(UUO.A(Me)))
                    SourceStorePrimaryOffset = YY.A(TY.A(BUO.A(Me)))
                Else
                    ImageStorePrimaryOffset = XV.V(119972)
                    SourceStorePrimaryOffset = XV.V(119980)
                End If

                Dim ImageStoreCurrentTop As Double
                Dim SourceStoreCurrentTop As Double
                ' WGO switches CGO and PUO, which scale miscTubHeight.
                If Not QB.A(WGO.A(Me)) Then
                    ImageStoreCurrentTop = YY.A(TY.A(CGO.A(Me)))
                    SourceStoreCurrentTop = YY.A(TY.A(PUO.A(Me)))
                Else
                    ImageStoreCurrentTop = XV.V(119988)
                    SourceStoreCurrentTop = XV.V(119996)
                End If

                Dim ImageStorePrevTop As Double
                Dim SourceStorePrevTop As Double
                ' ZBO switches MBO and SBO, which scale skinniesHeight.
                If Not QB.A(ZBO.A(Me)) Then
                    ImageStorePrevTop = YY.A(TY.A(MBO.A(Me)))
                    SourceStorePrevTop = YY.A(TY.A(SBO.A(Me)))
                Else
                    ImageStorePrevTop = XV.V(120004)
                    SourceStorePrevTop = XV.V(120012)
                End If

                Dim ImageStorePrevNextTop As Double
                Dim SourceStorePrevNextTop As Double
                ' JBO switches IBO and LBO, which scale truckHeight.
                If Not QB.A(JBO.A(Me)) Then
                    ImageStorePrevNextTop = YY.A(TY.A(IBO.A(Me)))
                    SourceStorePrevNextTop = YY.A(TY.A(LBO.A(Me)))
                Else
                    ImageStorePrevNextTop = XV.V(120020)
                    SourceStorePrevNextTop = XV.V(120028)
                End If

                Dim ImageStoreNextTop As Double
                Dim SourceStoreNextTop As Double
                ' UBO switches BBO and KBO, which scale bowlingHeight.
                If Not QB.A(UBO.A(Me)) Then
                    ImageStoreNextTop = YY.A(TY.A(BBO.A(Me)))
                    SourceStoreNextTop = YY.A(TY.A(KBO.A(Me)))
                Else
                    ImageStoreNextTop = XV.V(120036)
                    SourceStoreNextTop = XV.V(120044)
                End If

                Dim ImageStoreNextNextTop As Double
                Dim SourceStoreNextNextTop As Double
                ' XBO switches EBO and TBO, which scale miscBswHeight.
                If Not QB.A(XBO.A(Me)) Then
                    ImageStoreNextNextTop = YY.A(TY.A(EBO.A(Me)))
                    SourceStoreNextNextTop = YY.A(TY.A(TBO.A(Me)))
                Else
                    ImageStoreNextNextTop = XV.V(120052)
                    SourceStoreNextNextTop = XV.V(120060)
                End If

                Dim ImageStoreNum01 As Double
                Dim SourceStoreNum01 As Double
                ' MRO switches SRO and ARO, which scale miscLswHeight.
                If Not QB.A(MRO.A(Me)) Then
                    ImageStoreNum01 = YY.A(TY.A(SRO.A(Me)))
                    SourceStoreNum01 = YY.A(TY.A(ARO.A(Me)))
                Else
                    ImageStoreNum01 = XV.V(120068)
                    SourceStoreNum01 = XV.V(120076)
                End If

                Dim ImageStoreNum02 As Double
                Dim SourceStoreNum02 As Double
                ' IRO switches LRO and ZRO, which scale miscMswHeight, the last term of both sums.
                If Not QB.A(IRO.A(Me)) Then
                    ImageStoreNum02 = YY.A(TY.A(LRO.A(Me)))
                    SourceStoreNum02 = YY.A(TY.A(ZRO.A(Me)))
                Else
                    ImageStoreNum02 = XV.V(120084)
                    SourceStoreNum02 = XV.V(120092)
                End If

                ' Each term share / (constant / store) equals share times store over the constant.
                ' With tR 12 and ImageStoreMeters 2, the first term is 24 over its constant. For a
                ' nonzero constant a store of 0 gives a term of 0, because the constant over 0 is
                ' an infinity under Double rules. LabelSegment is taken off HOA.
                Dim LabelSegment As Double = tR / (XV.V(120100) / ImageStoreMeters) _
                                             + gR / (XV.V(120108) / ImageStoreCentimeters) _
                                             + bR / (XV.V(120116) / ImageStoreMillimeters) _
                                             + Y / (XV.V(120124) / ImageStoreOnePixel) _
                                             + M / (XV.V(120132) / ImageStoreOneInch) _
                                             + C / (XV.V(120140) / ImageStorePrintedTextHeight) _
                                             + metersLength / (XV.V(120148) / ImageStoreDottedLineHeight) _
                                             + centimetersLength / (XV.V(120156) / ImageStoreRibbonWidth) _
                                             + millimetersLength / (XV.V(120164) / ImageStoreBackgroundHeight) _
                                             + inchLength / (XV.V(120172) / ImageStoreMarkerOffset) _
                                             + ytHeight / (XV.V(120180) / ImageStoreFullSecondaryHeight) _
                                             + stnHeight / (XV.V(120188) / ImageStoreSecondaryOffset) _
                                             + sodaHeight / (XV.V(120196) / ImageStorePrimaryOffset) _
                                             + miscTubHeight / (XV.V(120204) / ImageStoreCurrentTop) _
                                             + skinniesHeight / (XV.V(120212) / ImageStorePrevTop) _
                                             + truckHeight / (XV.V(120220) / ImageStorePrevNextTop) _
                                             + bowlingHeight / (XV.V(120228) / ImageStoreNextTop) _
                                             + miscBswHeight / (XV.V(120236) / ImageStoreNextNextTop) _
                                             + miscLswHeight / (XV.V(120244) / ImageStoreNum01) _
                                             + miscMswHeight / (XV.V(120252) / ImageStoreNum02)

                ' The same twenty terms in the same order, using the Source store values. The
                ' result is taken off TOA, so the Image stores govern HOA and the Source stores
                ' govern TOA.
                Dim LabelSegment2 As Double = tR / (XV.V(120260) / SourceStoreMeters) _
                                              + gR / (XV.V(120268) / SourceStoreCentimeters) _
                                              + bR / (XV.V(120276) / SourceStoreMillimeters) _
                                              + Y / (XV.V(120284) / SourceStoreOnePixel) _
                                              + M / (XV.V(120292) / SourceStoreOneInch) _
                                              + C / (XV.V(120300) / SourceStorePrintedTextHeight) _
                                              + metersLength / (XV.V(120308) / SourceStoreDottedLineHeight) _
                                              + centimetersLength / (XV.V(120316) / SourceStoreRibbonWidth) _
                                              + millimetersLength / (XV.V(120324) / SourceStoreBackgroundHeight) _
                                              + inchLength / (XV.V(120332) / SourceStoreMarkerOffset) _
                                              + ytHeight / (XV.V(120340) / SourceStoreFullSecondaryHeight) _
                                              + stnHeight / (XV.V(120348) / SourceStoreSecondaryOffset) _
                                              + sodaHeight / (XV.V(120356) / SourceStorePrimaryOffset) _
                                              + miscTubHeight / (XV.V(120364) / SourceStoreCurrentTop) _
                                              + skinniesHeight / (XV.V(120372) / SourceStorePrevTop) _
                                              + truckHeight / (XV.V(120380) / SourceStorePrevNextTop) _
                                              + bowlingHeight / (XV.V(120388) / SourceStoreNextTop) _
                                              + miscBswHeight / (XV.V(120396) / SourceStoreNextNextTop) _
                                              + miscLswHeight / (XV.V(120404) / SourceStoreNum01) _
                                              + miscMswHeight / (XV.V(120412) / SourceStoreNum02)

                ' EOA gets CRA.A of a constant when the ratio equals a given value, and otherwise
                ' the ratio through Global.A.UZA.A. Later steps take EOA back through KY.A instead
                ' of reusing the variable, so they see whichever of the two was sent.
                If sourceImageHeightToBackgroundHeightRatioBDM = XV.V(120420) Then
                    AI.A(Global.A.EOA.A(Me), CRA.A(XV.W(120428)))
                Else
                    AI.A(Global.A.EOA.A(Me), Global.A.UZA.A(sourceImageHeightToBackgroundHeightRatioBDM))
                End If

                ' Blends three form members by the RNZ value. RNZ over a constant weights Me.COA,
                ' and a constant less RNZ over a constant weights OV.NA of the DNZ text times
                ' Me.AOA and OV.NA of the UNZ text times Me.SOA. Me.COA, Me.AOA and Me.SOA are
                ' members of this form, distinct from Global.A.COA.A, Global.A.AOA.A and
                ' Global.A.SOA.A.
                Dim dataWidthM16 As Double = YY.A(TY.A(RNZ.A(Me))) / XV.V(120432) * Me.COA +
                                             (XV.V(120440) - YY.A(TY.A(RNZ.A(Me))) / XV.V(120448)) * OV.NA(TY.A(DNZ.A(Me))) * Me.AOA +
                                             (XV.V(120456) - YY.A(TY.A(RNZ.A(Me))) / XV.V(120464)) * OV.NA(TY.A(UNZ.A(Me))) * Me.SOA
                ' This is the rounding scheme repeated for every rounded figure below. QZA and
                ' MZA select one of four forms: Utilities.RoundUp with a fixed second argument, OV.SA on a
                ' Decimal, Utilities.RoundUp with a second argument taken from OV.DA of the same product
                ' less a constant, or the plain product. New Decimal throws OverflowException
                ' for NaN, Infinity or a value outside Decimal's range, and that exception
                ' lands in the Catch at the end of this branch. EOA is compared with a
                ' constant first, so a matching EOA gives LEO a fixed value instead of a
                ' product.
                If Me.QZA = XV.W(120472) Then
                    ' Me.QZA and Me.MZA are form members, separate from Global.A.QZA.A and
                    ' Global.A.MZA.W used in the row chain under WIA. The same two tests recur in
                    ' every rounded block, so a change to the scheme has to be repeated in each
                    ' one.
                    If Me.MZA = XV.W(120476) Then
                        ' EOA is taken back through KY.A and YY.A, so LEO follows the value EOA
                        ' holds, including a CRA.A constant, rather than the ratio variable.
                        If YY.A(KY.A(Global.A.EOA.A(Me))) = XV.V(120480) Then
                            AI.A(LEO.A(Me), CRA.A(XV.W(120488)))
                        Else
                            ' With EOA at 100 and dataWidthM16 at 0.25, Utilities.RoundUp receives
                            ' 25 together with the fixed second argument.
                            AI.A(LEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(Global.A.EOA.A(Me))) * dataWidthM16, XV.W(120492))))
                        End If
                    ElseIf YY.A(KY.A(Global.A.EOA.A(Me))) = XV.V(120496) Then
                        AI.A(LEO.A(Me), CRA.A(XV.W(120504)))
                    Else
                        AI.A(LEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(YY.A(KY.A(Global.A.EOA.A(Me))) * dataWidthM16), XV.W(120508))))
                    End If
                ElseIf Me.MZA = XV.W(120512) Then
                    If YY.A(KY.A(Global.A.EOA.A(Me))) = XV.V(120516) Then
                        AI.A(LEO.A(Me), CRA.A(XV.W(120524)))
                    Else
                        ' In this form the second Utilities.RoundUp argument is OV.DA of the same product
                        ' less a constant, so it changes with the value being rounded.
                        Dim divBy16 As Integer = OV.DA(YY.A(KY.A(Global.A.EOA.A(Me))) * dataWidthM16)
                        ' The product is computed twice, once for OV.DA and once for
                        ' Utilities.RoundUp, from the same EOA value, so both calls see the same
                        ' number.
                        AI.A(LEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(Global.A.EOA.A(Me))) * dataWidthM16, divBy16 - XV.W(120528))))
                    End If
                ElseIf YY.A(KY.A(Global.A.EOA.A(Me))) = XV.V(120532) Then
                    AI.A(LEO.A(Me), CRA.A(XV.W(120540)))
                Else
                    ' The fourth form sends the product unrounded.
                    AI.A(LEO.A(Me), Global.A.UZA.A(YY.A(KY.A(Global.A.EOA.A(Me))) * dataWidthM16))
                End If
                ' JEO uses the ratio variable directly rather than EOA's value, multiplied by
                ' Me.BVA and passed to FLN.A with a constant. With the ratio at 100 and BVA at
                ' 0.02, FLN.A receives 2.
                AI.A(JEO.A(Me), Global.A.UZA.A(FLN.A(sourceImageHeightToBackgroundHeightRatioBDM * Me.BVA, XV.W(120544))))

                ' This override comes after LEO and JEO were computed. When RNZ and ADQ equal
                ' their constants, LEO keeps a value based on the earlier EOA while EOA and JEO
                ' get CRA.A constants. The Object branch handles a similar case with a
                ' greater-than test and a fold of other controls.
                If YY.A(TY.A(RNZ.A(Me))) = XV.V(120548) Then
                    If YY.A(TY.A(ADQ.A(Me))) = XV.V(120556) Then
                        AI.A(Global.A.EOA.A(Me), CRA.A(XV.W(120564)))
                        AI.A(JEO.A(Me), CRA.A(XV.W(120568)))
                    End If
                End If

                ' TCHT follows the same three-control pattern as the twenty shares: GOA gets the
                ' raw value, FHO the scheme-rounded product with Me.WOA, and DHO the FLN.A product
                ' with Me.UVA. FHO takes GOA back through KY.A rather than using TCHT.
                AI.A(Global.A.GOA.A(Me), Global.A.UZA.A(TCHT))
                If Me.QZA = XV.W(120572) Then
                    If Me.MZA = XV.W(120576) Then
                        AI.A(FHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(Global.A.GOA.A(Me))) * Me.WOA, XV.W(120580))))
                    Else
                        AI.A(FHO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(YY.A(KY.A(Global.A.GOA.A(Me))) * Me.WOA), XV.W(120584))))
                    End If
                ElseIf Me.MZA = XV.W(120588) Then
                    Dim dm16 As Integer = OV.DA(YY.A(KY.A(Global.A.GOA.A(Me))) * Me.WOA)
                    AI.A(FHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(Global.A.GOA.A(Me))) * Me.WOA, dm16 - XV.W(120592))))
                Else
                    AI.A(FHO.A(Me), Global.A.UZA.A(YY.A(KY.A(Global.A.GOA.A(Me))) * Me.WOA))
                End If
                ' DHO uses the TCHT variable, not GOA's value, unlike FHO above it.
                AI.A(DHO.A(Me), Global.A.UZA.A(FLN.A(TCHT * Me.UVA, XV.W(120596))))

                ' tR goes raw to Global.A.UOA.A, times Me.VZA through the scheme to SHO, and times
                ' Me.EMA through FLN.A to ZHO. These products use the tR variable, not a value
                ' taken back from UOA. With tR 12 and VZA 1.5 the product rounded is 18.
                AI.A(Global.A.UOA.A(Me), Global.A.UZA.A(tR))
                If Me.QZA = XV.W(120600) Then
                    If Me.MZA = XV.W(120604) Then
                        AI.A(SHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(tR * Me.VZA, XV.W(120608))))
                    Else
                        AI.A(SHO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(tR * Me.VZA), XV.W(120612))))
                    End If
                ElseIf Me.MZA = XV.W(120616) Then
                    Dim dm16 As Integer = OV.DA(tR * Me.VZA)
                    AI.A(SHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(tR * Me.VZA, dm16 - XV.W(120620))))
                Else
                    AI.A(SHO.A(Me), Global.A.UZA.A(tR * Me.VZA))
                End If
                AI.A(ZHO.A(Me), Global.A.UZA.A(FLN.A(tR * Me.EMA, XV.W(120624))))

                ' gR goes raw to ROA, times Me.BZA to HTO, and times Me.OVA to XTO. Me.BZA is a
                ' form member, not Global.A.BZA.A from the Object branch.
                AI.A(Global.A.ROA.A(Me), Global.A.UZA.A(gR))
                If Me.QZA = XV.W(120628) Then
                    If Me.MZA = XV.W(120632) Then
                        AI.A(HTO.A(Me), Global.A.UZA.A(Utilities.RoundUp(gR * Me.BZA, XV.W(120636))))
                    Else
                        AI.A(HTO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(gR * Me.BZA), XV.W(120640))))
                    End If
                ElseIf Me.MZA = XV.W(120644) Then
                    Dim dm16 As Integer = OV.DA(gR * Me.BZA)
                    AI.A(HTO.A(Me), Global.A.UZA.A(Utilities.RoundUp(gR * Me.BZA, dm16 - XV.W(120648))))
                Else
                    AI.A(HTO.A(Me), Global.A.UZA.A(gR * Me.BZA))
                End If
                AI.A(XTO.A(Me), Global.A.UZA.A(FLN.A(gR * Me.OVA, XV.W(120652))))

                ' bR goes raw to BOA, times Me.UZA to QHO, and times Me.NVA to CHO. Me.UZA is not
                ' Global.A.UZA.A, which wraps the values sent here.
                AI.A(Global.A.BOA.A(Me), Global.A.UZA.A(bR))
                If Me.QZA = XV.W(120656) Then
                    If Me.MZA = XV.W(120660) Then
                        AI.A(QHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(bR * Me.UZA, XV.W(120664))))
                    Else
                        AI.A(QHO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(bR * Me.UZA), XV.W(120668))))
                    End If
                ElseIf Me.MZA = XV.W(120672) Then
                    Dim dm16 As Integer = OV.DA(bR * Me.UZA)
                    AI.A(QHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(bR * Me.UZA, dm16 - XV.W(120676))))
                Else
                    AI.A(QHO.A(Me), Global.A.UZA.A(bR * Me.UZA))
                End If
                AI.A(CHO.A(Me), Global.A.UZA.A(FLN.A(bR * Me.NVA, XV.W(120680))))

                ' Y goes raw to DOA, times Me.GZA to JHO, and times Me.IVA to LHO.
                AI.A(Global.A.DOA.A(Me), Global.A.UZA.A(Y))
                If Me.QZA = XV.W(120684) Then
                    If Me.MZA = XV.W(120688) Then
                        AI.A(JHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(Y * Me.GZA, XV.W(120692))))
                    Else
                        AI.A(JHO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(Y * Me.GZA), XV.W(120696))))
                    End If
                ElseIf Me.MZA = XV.W(120700) Then
                    Dim dm16 As Integer = OV.DA(Y * Me.GZA)
                    AI.A(JHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(Y * Me.GZA, dm16 - XV.W(120704))))
                Else
                    AI.A(JHO.A(Me), Global.A.UZA.A(Y * Me.GZA))
                End If
                AI.A(LHO.A(Me), Global.A.UZA.A(FLN.A(Y * Me.IVA, XV.W(120708))))

                ' M goes raw to KOA, times Me.TZA to GHO, and times Me.FVA to BHO. Me.TZA is a
                ' form member, not Global.A.TZA.A from the Object sums.
                AI.A(Global.A.KOA.A(Me), Global.A.UZA.A(M))
                If Me.QZA = XV.W(120712) Then
                    If Me.MZA = XV.W(120716) Then
                        AI.A(GHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(M * Me.TZA, XV.W(120720))))
                    Else
                        AI.A(GHO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(M * Me.TZA), XV.W(120724))))
                    End If
                ElseIf Me.MZA = XV.W(120728) Then
                    Dim dm16 As Integer = OV.DA(M * Me.TZA)
                    AI.A(GHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(M * Me.TZA, dm16 - XV.W(120732))))
                Else
                    AI.A(GHO.A(Me), Global.A.UZA.A(M * Me.TZA))
                End If
                AI.A(BHO.A(Me), Global.A.UZA.A(FLN.A(M * Me.FVA, XV.W(120736))))

                ' C goes raw to YOA, times Me.HZA to WEO, and times Me.JVA to PHO. Me.HZA is
                ' distinct from Global.A.HZA.A, which later receives the sum of the raw controls.
                AI.A(Global.A.YOA.A(Me), Global.A.UZA.A(C))
                If Me.QZA = XV.W(120740) Then
                    If Me.MZA = XV.W(120744) Then
                        AI.A(WEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(C * Me.HZA, XV.W(120748))))
                    Else
                        AI.A(WEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(C * Me.HZA), XV.W(120752))))
                    End If
                ElseIf Me.MZA = XV.W(120756) Then
                    Dim dm16 As Integer = OV.DA(C * Me.HZA)
                    AI.A(WEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(C * Me.HZA, dm16 - XV.W(120760))))
                Else
                    AI.A(WEO.A(Me), Global.A.UZA.A(C * Me.HZA))
                End If
                AI.A(PHO.A(Me), Global.A.UZA.A(FLN.A(C * Me.JVA, XV.W(120764))))

                ' metersLength goes raw to JOA, times Me.EZA to NEO, and times Me.YVA to VEO.
                AI.A(Global.A.JOA.A(Me), Global.A.UZA.A(metersLength))
                If Me.QZA = XV.W(120768) Then
                    If Me.MZA = XV.W(120772) Then
                        AI.A(NEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(metersLength * Me.EZA, XV.W(120776))))
                    Else
                        AI.A(NEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(metersLength * Me.EZA), XV.W(120780))))
                    End If
                ElseIf Me.MZA = XV.W(120784) Then
                    Dim dm16 As Integer = OV.DA(metersLength * Me.EZA)
                    AI.A(NEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(metersLength * Me.EZA, dm16 - XV.W(120788))))
                Else
                    AI.A(NEO.A(Me), Global.A.UZA.A(metersLength * Me.EZA))
                End If
                AI.A(VEO.A(Me), Global.A.UZA.A(FLN.A(metersLength * Me.YVA, XV.W(120792))))

                ' centimetersLength goes raw to FOA, times Me.PZA to DEO, and times Me.KVA to YEO.
                ' Me.PZA is not Global.A.PZA.A, the box that supplies linedImageDataLength.
                AI.A(Global.A.FOA.A(Me), Global.A.UZA.A(centimetersLength))
                If Me.QZA = XV.W(120796) Then
                    If Me.MZA = XV.W(120800) Then
                        AI.A(DEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(centimetersLength * Me.PZA, XV.W(120804))))
                    Else
                        AI.A(DEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(centimetersLength * Me.PZA), XV.W(120808))))
                    End If
                ElseIf Me.MZA = XV.W(120812) Then
                    Dim dm16 As Integer = OV.DA(centimetersLength * Me.PZA)
                    AI.A(DEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(centimetersLength * Me.PZA, dm16 - XV.W(120816))))
                Else
                    AI.A(DEO.A(Me), Global.A.UZA.A(centimetersLength * Me.PZA))
                End If
                AI.A(YEO.A(Me), Global.A.UZA.A(FLN.A(centimetersLength * Me.KVA, XV.W(120820))))

                ' millimetersLength goes raw to IOA, times Me.XZA to GEO, and times Me.DVA to REO.
                ' Me.XZA is not Global.A.XZA.A from the Object branch.
                AI.A(Global.A.IOA.A(Me), Global.A.UZA.A(millimetersLength))
                If Me.QZA = XV.W(120824) Then
                    If Me.MZA = XV.W(120828) Then
                        AI.A(GEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(millimetersLength * Me.XZA, XV.W(120832))))
                    Else
                        AI.A(GEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(millimetersLength * Me.XZA), XV.W(120836))))
                    End If
                ElseIf Me.MZA = XV.W(120840) Then
                    Dim dm16 As Integer = OV.DA(millimetersLength * Me.XZA)
                    AI.A(GEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(millimetersLength * Me.XZA, dm16 - XV.W(120844))))
                Else
                    AI.A(GEO.A(Me), Global.A.UZA.A(millimetersLength * Me.XZA))
                End If
                AI.A(REO.A(Me), Global.A.UZA.A(FLN.A(millimetersLength * Me.DVA, XV.W(120848))))

                ' inchLength goes raw to NOA, times Me.ZZA to PEO, and times Me.PMA to HEO.
                AI.A(Global.A.NOA.A(Me), Global.A.UZA.A(inchLength))
                If Me.QZA = XV.W(120852) Then
                    If Me.MZA = XV.W(120856) Then
                        AI.A(PEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(inchLength * Me.ZZA, XV.W(120860))))
                    Else
                        AI.A(PEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(inchLength * Me.ZZA), XV.W(120864))))
                    End If
                ElseIf Me.MZA = XV.W(120868) Then
                    Dim dm16 As Integer = OV.DA(inchLength * Me.ZZA)
                    AI.A(PEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(inchLength * Me.ZZA, dm16 - XV.W(120872))))
                Else
                    AI.A(PEO.A(Me), Global.A.UZA.A(inchLength * Me.ZZA))
                End If
                AI.A(HEO.A(Me), Global.A.UZA.A(FLN.A(inchLength * Me.PMA, XV.W(120876))))

                ' ytHeight goes raw to LOA, times Me.OZA to JPO, and times Me.XMA to IPO.
                AI.A(Global.A.LOA.A(Me), Global.A.UZA.A(ytHeight))
                If Me.QZA = XV.W(120880) Then
                    If Me.MZA = XV.W(120884) Then
                        AI.A(JPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(ytHeight * Me.OZA, XV.W(120888))))
                    Else
                        AI.A(JPO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(ytHeight * Me.OZA), XV.W(120892))))
                    End If
                ElseIf Me.MZA = XV.W(120896) Then
                    Dim dm16 As Integer = OV.DA(ytHeight * Me.OZA)
                    AI.A(JPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(ytHeight * Me.OZA, dm16 - XV.W(120900))))
                Else
                    AI.A(JPO.A(Me), Global.A.UZA.A(ytHeight * Me.OZA))
                End If
                AI.A(IPO.A(Me), Global.A.UZA.A(FLN.A(ytHeight * Me.XMA, XV.W(120904))))

                ' stnHeight goes raw to OOA, times Me.LZA to DPO, and times Me.CVA to YPO.
                AI.A(Global.A.OOA.A(Me), Global.A.UZA.A(stnHeight))
                If Me.QZA = XV.W(120908) Then
                    If Me.MZA = XV.W(120912) Then
                        AI.A(DPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(stnHeight * Me.LZA, XV.W(120916))))
                    Else
                        AI.A(DPO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(stnHeight * Me.LZA), XV.W(120920))))
                    End If
                ElseIf Me.MZA = XV.W(120924) Then
                    Dim dm16 As Integer = OV.DA(stnHeight * Me.LZA)
                    AI.A(DPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(stnHeight * Me.LZA, dm16 - XV.W(120928))))
                Else
                    AI.A(DPO.A(Me), Global.A.UZA.A(stnHeight * Me.LZA))
                End If
                AI.A(YPO.A(Me), Global.A.UZA.A(FLN.A(stnHeight * Me.CVA, XV.W(120932))))

                ' sodaHeight goes raw to ZOA, times Me.NZA to UPO, and times Me.AVA to BPO.
                AI.A(Global.A.ZOA.A(Me), Global.A.UZA.A(sodaHeight))
                If Me.QZA = XV.W(120936) Then
                    If Me.MZA = XV.W(120940) Then
                        AI.A(UPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(sodaHeight * Me.NZA, XV.W(120944))))
                    Else
                        AI.A(UPO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(sodaHeight * Me.NZA), XV.W(120948))))
                    End If
                ElseIf Me.MZA = XV.W(120952) Then
                    Dim dm16 As Integer = OV.DA(sodaHeight * Me.NZA)
                    AI.A(UPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(sodaHeight * Me.NZA, dm16 - XV.W(120956))))
                Else
                    AI.A(UPO.A(Me), Global.A.UZA.A(sodaHeight * Me.NZA))
                End If
                AI.A(BPO.A(Me), Global.A.UZA.A(FLN.A(sodaHeight * Me.AVA, XV.W(120960))))

                ' miscTubHeight goes raw to VOA, times Me.IZA to HPO, and times Me.WVA to GPO.
                AI.A(Global.A.VOA.A(Me), Global.A.UZA.A(miscTubHeight))
                If Me.QZA = XV.W(120964) Then
                    If Me.MZA = XV.W(120968) Then
                        AI.A(HPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscTubHeight * Me.IZA, XV.W(120972))))
                    Else
                        AI.A(HPO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(miscTubHeight * Me.IZA), XV.W(120976))))
                    End If
                ElseIf Me.MZA = XV.W(120980) Then
                    Dim dm16 As Integer = OV.DA(miscTubHeight * Me.IZA)
                    AI.A(HPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscTubHeight * Me.IZA, dm16 - XV.W(120984))))
                Else
                    AI.A(HPO.A(Me), Global.A.UZA.A(miscTubHeight * Me.IZA))
                End If
                AI.A(GPO.A(Me), Global.A.UZA.A(FLN.A(miscTubHeight * Me.WVA, XV.W(120988))))

                ' skinniesHeight goes raw to MOA, times Me.FZA to XPO, and times Me.SVA to EPO.
                AI.A(Global.A.MOA.A(Me), Global.A.UZA.A(skinniesHeight))
                If Me.QZA = XV.W(120992) Then
                    If Me.MZA = XV.W(120996) Then
                        AI.A(XPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(skinniesHeight * Me.FZA, XV.W(121000))))
                    Else
                        AI.A(XPO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(skinniesHeight * Me.FZA), XV.W(121004))))
                    End If
                ElseIf Me.MZA = XV.W(121008) Then
                    Dim dm16 As Integer = OV.DA(skinniesHeight * Me.FZA)
                    AI.A(XPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(skinniesHeight * Me.FZA, dm16 - XV.W(121012))))
                Else
                    AI.A(XPO.A(Me), Global.A.UZA.A(skinniesHeight * Me.FZA))
                End If
                AI.A(EPO.A(Me), Global.A.UZA.A(FLN.A(skinniesHeight * Me.SVA, XV.W(121016))))

                ' truckHeight goes raw to QOA, times Me.JZA to WXO, and times Me.QVA to CXO.
                ' Global.A.QOA.A is not Me.QOA, which is set after the branches.
                AI.A(Global.A.QOA.A(Me), Global.A.UZA.A(truckHeight))
                If Me.QZA = XV.W(121020) Then
                    If Me.MZA = XV.W(121024) Then
                        AI.A(WXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(truckHeight * Me.JZA, XV.W(121028))))
                    Else
                        AI.A(WXO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(truckHeight * Me.JZA), XV.W(121032))))
                    End If
                ElseIf Me.MZA = XV.W(121036) Then
                    Dim dm16 As Integer = OV.DA(truckHeight * Me.JZA)
                    AI.A(WXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(truckHeight * Me.JZA, dm16 - XV.W(121040))))
                Else
                    AI.A(WXO.A(Me), Global.A.UZA.A(truckHeight * Me.JZA))
                End If
                AI.A(CXO.A(Me), Global.A.UZA.A(FLN.A(truckHeight * Me.QVA, XV.W(121044))))

                ' bowlingHeight goes raw to SOA, times Me.YZA to MXO, and times Me.MVA to SXO.
                ' Global.A.SOA.A here is not Me.SOA used in dataWidthM16 and UHO.
                AI.A(Global.A.SOA.A(Me), Global.A.UZA.A(bowlingHeight))
                If Me.QZA = XV.W(121048) Then
                    If Me.MZA = XV.W(121052) Then
                        AI.A(MXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(bowlingHeight * Me.YZA, XV.W(121056))))
                    Else
                        AI.A(MXO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(bowlingHeight * Me.YZA), XV.W(121060))))
                    End If
                ElseIf Me.MZA = XV.W(121064) Then
                    Dim dm16 As Integer = OV.DA(bowlingHeight * Me.YZA)
                    AI.A(MXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(bowlingHeight * Me.YZA, dm16 - XV.W(121068))))
                Else
                    AI.A(MXO.A(Me), Global.A.UZA.A(bowlingHeight * Me.YZA))
                End If
                AI.A(SXO.A(Me), Global.A.UZA.A(FLN.A(bowlingHeight * Me.MVA, XV.W(121072))))

                ' miscBswHeight goes raw to WOA, times Me.KZA to OXO, and times Me.VVA to VXO.
                ' Global.A.WOA.A is not Me.WOA, the FHO multiplier.
                AI.A(Global.A.WOA.A(Me), Global.A.UZA.A(miscBswHeight))
                If Me.QZA = XV.W(121076) Then
                    If Me.MZA = XV.W(121080) Then
                        AI.A(OXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscBswHeight * Me.KZA, XV.W(121084))))
                    Else
                        AI.A(OXO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(miscBswHeight * Me.KZA), XV.W(121088))))
                    End If
                ElseIf Me.MZA = XV.W(121092) Then
                    Dim dm16 As Integer = OV.DA(miscBswHeight * Me.KZA)
                    AI.A(OXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscBswHeight * Me.KZA, dm16 - XV.W(121096))))
                Else
                    AI.A(OXO.A(Me), Global.A.UZA.A(miscBswHeight * Me.KZA))
                End If
                AI.A(VXO.A(Me), Global.A.UZA.A(FLN.A(miscBswHeight * Me.VVA, XV.W(121100))))

                ' miscLswHeight goes raw to AOA, times Me.DZA to IXO, and times Me.ZVA to LXO.
                ' Global.A.AOA.A is not Me.AOA.
                AI.A(Global.A.AOA.A(Me), Global.A.UZA.A(miscLswHeight))
                If Me.QZA = XV.W(121104) Then
                    If Me.MZA = XV.W(121108) Then
                        AI.A(IXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscLswHeight * Me.DZA, XV.W(121112))))
                    Else
                        AI.A(IXO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(miscLswHeight * Me.DZA), XV.W(121116))))
                    End If
                ElseIf Me.MZA = XV.W(121120) Then
                    Dim dm16 As Integer = OV.DA(miscLswHeight * Me.DZA)
                    AI.A(IXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscLswHeight * Me.DZA, dm16 - XV.W(121124))))
                Else
                    AI.A(IXO.A(Me), Global.A.UZA.A(miscLswHeight * Me.DZA))
                End If
                AI.A(LXO.A(Me), Global.A.UZA.A(FLN.A(miscLswHeight * Me.ZVA, XV.W(121128))))

                ' miscMswHeight goes raw to COA, times Me.RZA to BXO, and times Me.LVA to JXO.
                ' Global.A.COA.A is not Me.COA.
                AI.A(Global.A.COA.A(Me), Global.A.UZA.A(miscMswHeight))
                If Me.QZA = XV.W(121132) Then
                    If Me.MZA = XV.W(121136) Then
                        AI.A(BXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscMswHeight * Me.RZA, XV.W(121140))))
                    Else
                        AI.A(BXO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(miscMswHeight * Me.RZA), XV.W(121144))))
                    End If
                ElseIf Me.MZA = XV.W(121148) Then
                    Dim dm16 As Integer = OV.DA(miscMswHeight * Me.RZA)
                    AI.A(BXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscMswHeight * Me.RZA, dm16 - XV.W(121152))))
                Else
                    AI.A(BXO.A(Me), Global.A.UZA.A(miscMswHeight * Me.RZA))
                End If
                AI.A(JXO.A(Me), Global.A.UZA.A(FLN.A(miscMswHeight * Me.LVA, XV.W(121156))))

                ' HOA is usedBGHtDstPx less TCHT over a constant, less LabelSegment. With
                ' usedBGHtDstPx 500, TCHT 80 and LabelSegment 120, HOA is 380 less 80 over the
                ' constant. The low-value tests below compare this value with a constant.
                AI.A(HOA.A(Me), Global.A.UZA.A(usedBGHtDstPx - TCHT / XV.V(121160) - LabelSegment))
                If Me.QZA = XV.W(121168) Then
                    If Me.MZA = XV.W(121172) Then
                        ' AEO is HOA's value times Me.AOA, the same member that weights the DNZ
                        ' part of dataWidthM16.
                        AI.A(AEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(HOA.A(Me))) * Me.AOA, XV.W(121176))))
                    Else
                        AI.A(AEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(YY.A(KY.A(HOA.A(Me))) * Me.AOA), XV.W(121180))))
                    End If
                ElseIf Me.MZA = XV.W(121184) Then
                    Dim dm16 As Integer = OV.DA(YY.A(KY.A(HOA.A(Me))) * Me.AOA)
                    AI.A(AEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(HOA.A(Me))) * Me.AOA, dm16 - XV.W(121188))))
                Else
                    AI.A(AEO.A(Me), Global.A.UZA.A(YY.A(KY.A(HOA.A(Me))) * Me.AOA))
                End If

                ' TOA mirrors HOA using usedBGHtSrcPx and LabelSegment2, the Source store sum. UHO
                ' then uses Me.SOA, the member that weights the UNZ part of dataWidthM16.
                AI.A(Global.A.TOA.A(Me), Global.A.UZA.A(usedBGHtSrcPx - TCHT / XV.V(121192) - LabelSegment2))
                If Me.QZA = XV.W(121200) Then
                    If Me.MZA = XV.W(121204) Then
                        AI.A(UHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(Global.A.TOA.A(Me))) * Me.SOA, XV.W(121208))))
                    Else
                        AI.A(UHO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(YY.A(KY.A(Global.A.TOA.A(Me))) * Me.SOA), XV.W(121212))))
                    End If
                ElseIf Me.MZA = XV.W(121216) Then
                    Dim dm16 As Integer = OV.DA(YY.A(KY.A(Global.A.TOA.A(Me))) * Me.SOA)
                    AI.A(UHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(Global.A.TOA.A(Me))) * Me.SOA, dm16 - XV.W(121220))))
                Else
                    AI.A(UHO.A(Me), Global.A.UZA.A(YY.A(KY.A(Global.A.TOA.A(Me))) * Me.SOA))
                End If

                ' MEO and EHO take HOA's and TOA's values times Me.RVA and Me.GVA, with neither
                ' the rounding scheme nor FLN.A. They do not depend on AEO or UHO.
                AI.A(MEO.A(Me), Global.A.UZA.A(YY.A(KY.A(HOA.A(Me))) * Me.RVA))
                AI.A(EHO.A(Me), Global.A.UZA.A(YY.A(KY.A(Global.A.TOA.A(Me))) * Me.GVA))

                ' Each of these twenty divides a share by linedImageDataLength and scales it by a
                ' constant before FLN.A. The length cancels out: tR / linedImageDataLength is LAZ
                ' over tR's constant, so MHO depends only on LAZ and two constants.
                AI.A(MHO.A(Me), Global.A.UZA.A(FLN.A(tR / linedImageDataLength * XV.V(121224), XV.W(121232))))
                AI.A(ETO.A(Me), Global.A.UZA.A(FLN.A(gR / linedImageDataLength * XV.V(121236), XV.W(121244))))
                AI.A(WHO.A(Me), Global.A.UZA.A(FLN.A(bR / linedImageDataLength * XV.V(121248), XV.W(121256))))
                AI.A(IHO.A(Me), Global.A.UZA.A(FLN.A(Y / linedImageDataLength * XV.V(121260), XV.W(121268))))
                AI.A(RHO.A(Me), Global.A.UZA.A(FLN.A(M / linedImageDataLength * XV.V(121272), XV.W(121280))))
                AI.A(CEO.A(Me), Global.A.UZA.A(FLN.A(C / linedImageDataLength * XV.V(121284), XV.W(121292))))
                AI.A(OEO.A(Me), Global.A.UZA.A(FLN.A(metersLength / linedImageDataLength * XV.V(121296), XV.W(121304))))
                AI.A(KEO.A(Me), Global.A.UZA.A(FLN.A(centimetersLength / linedImageDataLength * XV.V(121308), XV.W(121316))))
                AI.A(UEO.A(Me), Global.A.UZA.A(FLN.A(millimetersLength / linedImageDataLength * XV.V(121320), XV.W(121328))))
                AI.A(EEO.A(Me), Global.A.UZA.A(FLN.A(inchLength / linedImageDataLength * XV.V(121332), XV.W(121340))))
                AI.A(FPO.A(Me), Global.A.UZA.A(FLN.A(ytHeight / linedImageDataLength * XV.V(121344), XV.W(121352))))
                AI.A(KPO.A(Me), Global.A.UZA.A(FLN.A(stnHeight / linedImageDataLength * XV.V(121356), XV.W(121364))))
                AI.A(RPO.A(Me), Global.A.UZA.A(FLN.A(sodaHeight / linedImageDataLength * XV.V(121368), XV.W(121376))))
                AI.A(TPO.A(Me), Global.A.UZA.A(FLN.A(miscTubHeight / linedImageDataLength * XV.V(121380), XV.W(121388))))
                AI.A(PPO.A(Me), Global.A.UZA.A(FLN.A(skinniesHeight / linedImageDataLength * XV.V(121392), XV.W(121400))))
                AI.A(AXO.A(Me), Global.A.UZA.A(FLN.A(truckHeight / linedImageDataLength * XV.V(121404), XV.W(121412))))
                AI.A(QXO.A(Me), Global.A.UZA.A(FLN.A(bowlingHeight / linedImageDataLength * XV.V(121416), XV.W(121424))))
                AI.A(ZXO.A(Me), Global.A.UZA.A(FLN.A(miscBswHeight / linedImageDataLength * XV.V(121428), XV.W(121436))))
                AI.A(NXO.A(Me), Global.A.UZA.A(FLN.A(miscLswHeight / linedImageDataLength * XV.V(121440), XV.W(121448))))
                AI.A(KXO.A(Me), Global.A.UZA.A(FLN.A(miscMswHeight / linedImageDataLength * XV.V(121452), XV.W(121460))))
                ' The last four take back EOA, HOA, TOA and GOA, pass the fraction through JLN.A
                ' before scaling, and go to IEO, SEO, THO and YHO. SEO and THO are among the eight
                ' controls marked on the low-value paths.
                AI.A(IEO.A(Me), Global.A.UZA.A(FLN.A(JLN.A(YY.A(KY.A(Global.A.EOA.A(Me))) / linedImageDataLength) * XV.V(121464), XV.W(121472))))
                AI.A(SEO.A(Me), Global.A.UZA.A(FLN.A(JLN.A(YY.A(KY.A(HOA.A(Me))) / linedImageDataLength) * XV.V(121476), XV.W(121484))))
                AI.A(THO.A(Me), Global.A.UZA.A(FLN.A(JLN.A(YY.A(KY.A(Global.A.TOA.A(Me))) / linedImageDataLength) * XV.V(121488), XV.W(121496))))
                AI.A(YHO.A(Me), Global.A.UZA.A(FLN.A(JLN.A(YY.A(KY.A(Global.A.GOA.A(Me))) / linedImageDataLength) * XV.V(121500), XV.W(121508))))

                ' Global.A.HZA.A receives the MLN.A sum of twenty-four raw controls: EOA, GOA, HOA
                ' and TOA plus the twenty share controls. All four totals are sent before the
                ' low-value checks, so they are current even when those checks end the click.
                AI.A(Global.A.HZA.A(Me), Global.A.UZA.A(MLN.A(KY.A(Global.A.EOA.A(Me))) + MLN.A(KY.A(Global.A.GOA.A(Me))) + MLN.A(KY.A(HOA.A(Me))) + MLN.A(KY.A(Global.A.TOA.A(Me))) +
                    MLN.A(KY.A(Global.A.UOA.A(Me))) + MLN.A(KY.A(Global.A.ROA.A(Me))) + MLN.A(KY.A(Global.A.BOA.A(Me))) + MLN.A(KY.A(Global.A.DOA.A(Me))) +
                    MLN.A(KY.A(Global.A.KOA.A(Me))) + MLN.A(KY.A(Global.A.YOA.A(Me))) + MLN.A(KY.A(Global.A.JOA.A(Me))) + MLN.A(KY.A(Global.A.FOA.A(Me))) +
                    MLN.A(KY.A(Global.A.IOA.A(Me))) + MLN.A(KY.A(Global.A.NOA.A(Me))) + MLN.A(KY.A(Global.A.LOA.A(Me))) + MLN.A(KY.A(Global.A.OOA.A(Me))) +
                    MLN.A(KY.A(Global.A.ZOA.A(Me))) + MLN.A(KY.A(Global.A.VOA.A(Me))) + MLN.A(KY.A(Global.A.MOA.A(Me))) + MLN.A(KY.A(Global.A.QOA.A(Me))) +
                    MLN.A(KY.A(Global.A.SOA.A(Me))) + MLN.A(KY.A(Global.A.WOA.A(Me))) + MLN.A(KY.A(Global.A.AOA.A(Me))) + MLN.A(KY.A(Global.A.COA.A(Me)))))
                ' TTO sums the twenty-four rounded-product controls: LEO, FHO, AEO and UHO, then
                ' the twenty item controls in share order.
                AI.A(TTO.A(Me), Global.A.UZA.A(MLN.A(KY.A(LEO.A(Me))) + MLN.A(KY.A(FHO.A(Me))) + MLN.A(KY.A(AEO.A(Me))) + MLN.A(KY.A(UHO.A(Me))) +
                    MLN.A(KY.A(SHO.A(Me))) + MLN.A(KY.A(HTO.A(Me))) + MLN.A(KY.A(QHO.A(Me))) + MLN.A(KY.A(JHO.A(Me))) +
                    MLN.A(KY.A(GHO.A(Me))) + MLN.A(KY.A(WEO.A(Me))) + MLN.A(KY.A(NEO.A(Me))) + MLN.A(KY.A(DEO.A(Me))) +
                    MLN.A(KY.A(GEO.A(Me))) + MLN.A(KY.A(PEO.A(Me))) + MLN.A(KY.A(JPO.A(Me))) + MLN.A(KY.A(DPO.A(Me))) +
                    MLN.A(KY.A(UPO.A(Me))) + MLN.A(KY.A(HPO.A(Me))) + MLN.A(KY.A(XPO.A(Me))) + MLN.A(KY.A(WXO.A(Me))) +
                    MLN.A(KY.A(MXO.A(Me))) + MLN.A(KY.A(OXO.A(Me))) + MLN.A(KY.A(IXO.A(Me))) + MLN.A(KY.A(BXO.A(Me)))))
                ' UTO sums JEO, DHO, MEO and EHO plus the twenty FLN.A item controls.
                AI.A(UTO.A(Me), Global.A.UZA.A(MLN.A(KY.A(JEO.A(Me))) + MLN.A(KY.A(DHO.A(Me))) + MLN.A(KY.A(MEO.A(Me))) + MLN.A(KY.A(EHO.A(Me))) +
                    MLN.A(KY.A(ZHO.A(Me))) + MLN.A(KY.A(XTO.A(Me))) + MLN.A(KY.A(CHO.A(Me))) + MLN.A(KY.A(LHO.A(Me))) +
                    MLN.A(KY.A(BHO.A(Me))) + MLN.A(KY.A(PHO.A(Me))) + MLN.A(KY.A(VEO.A(Me))) + MLN.A(KY.A(YEO.A(Me))) +
                    MLN.A(KY.A(REO.A(Me))) + MLN.A(KY.A(HEO.A(Me))) + MLN.A(KY.A(IPO.A(Me))) + MLN.A(KY.A(YPO.A(Me))) +
                    MLN.A(KY.A(BPO.A(Me))) + MLN.A(KY.A(GPO.A(Me))) + MLN.A(KY.A(EPO.A(Me))) + MLN.A(KY.A(CXO.A(Me))) +
                    MLN.A(KY.A(SXO.A(Me))) + MLN.A(KY.A(VXO.A(Me))) + MLN.A(KY.A(LXO.A(Me))) + MLN.A(KY.A(JXO.A(Me)))))
                ' GTO sums the fraction controls: IEO, YHO, SEO and THO plus the twenty per-item
                ' fractions.
                AI.A(GTO.A(Me), Global.A.UZA.A(MLN.A(KY.A(IEO.A(Me))) + MLN.A(KY.A(YHO.A(Me))) + MLN.A(KY.A(SEO.A(Me))) + MLN.A(KY.A(THO.A(Me))) +
                    MLN.A(KY.A(MHO.A(Me))) + MLN.A(KY.A(ETO.A(Me))) + MLN.A(KY.A(WHO.A(Me))) + MLN.A(KY.A(IHO.A(Me))) +
                    MLN.A(KY.A(RHO.A(Me))) + MLN.A(KY.A(CEO.A(Me))) + MLN.A(KY.A(OEO.A(Me))) + MLN.A(KY.A(KEO.A(Me))) +
                    MLN.A(KY.A(UEO.A(Me))) + MLN.A(KY.A(EEO.A(Me))) + MLN.A(KY.A(FPO.A(Me))) + MLN.A(KY.A(KPO.A(Me))) +
                    MLN.A(KY.A(RPO.A(Me))) + MLN.A(KY.A(TPO.A(Me))) + MLN.A(KY.A(PPO.A(Me))) + MLN.A(KY.A(AXO.A(Me))) +
                    MLN.A(KY.A(QXO.A(Me))) + MLN.A(KY.A(ZXO.A(Me))) + MLN.A(KY.A(NXO.A(Me))) + MLN.A(KY.A(KXO.A(Me)))))

                ' msgStr from ILN.A and msg from NLN.A are passed to VLN.A with ZEO and XHO. They
                ' are built even when no check fails.
                Dim msgStr As String = ILN.A()
                Dim msg As String = NLN.A()
                ' The both-low case is tested first because each single-side path ends in Exit
                ' Sub and would leave the other side unreported. Every path here marks its
                ' controls through Global.A.UGA.A with Global.A.XGA.A() and then leaves. Leaving skips the four
                ' subtotals, the stamping and saving under WIA, and the KMA step.
                If YY.A(KY.A(HOA.A(Me))) < XV.V(121512) Then
                    ' When both HOA and TOA are below their constants there is one LLN.A message,
                    ' VLN.A on both ZEO and XHO, and all eight controls are marked.
                    If YY.A(KY.A(Global.A.TOA.A(Me))) < XV.V(121520) Then
                        Dim wtop As MsgBoxResult = HO.A(LLN.A(), XV.W(121528), Nothing)
                        VLN.A(JXZ.A(Me), ZEO.A(Me), msgStr)
                        VLN.A(JXZ.A(Me), XHO.A(Me), msg)
                        Global.A.UGA.A(HOA.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(AEO.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(MEO.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(SEO.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(Global.A.TOA.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(UHO.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(EHO.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(THO.A(Me), Global.A.XGA.A())
                        Exit Sub
                    End If
                End If
                ' HOA alone below its constant gives the OLN.A message, VLN.A on ZEO, and marks
                ' the HOA-side controls HOA, AEO, MEO and SEO.
                If YY.A(KY.A(HOA.A(Me))) < XV.V(121532) Then
                    Dim wtop As MsgBoxResult = HO.A(OLN.A(), XV.W(121540), Nothing)
                    VLN.A(JXZ.A(Me), ZEO.A(Me), msgStr)
                    Global.A.UGA.A(HOA.A(Me), Global.A.XGA.A())
                    Global.A.UGA.A(AEO.A(Me), Global.A.XGA.A())
                    Global.A.UGA.A(MEO.A(Me), Global.A.XGA.A())
                    Global.A.UGA.A(SEO.A(Me), Global.A.XGA.A())
                    Exit Sub
                End If
                ' TOA alone below its constant gives the ZLN.A message, VLN.A on XHO, and marks
                ' the TOA-side controls TOA, UHO, EHO and THO.
                If YY.A(KY.A(Global.A.TOA.A(Me))) < XV.V(121544) Then
                    Dim wtop As MsgBoxResult = HO.A(ZLN.A(), XV.W(121552), Nothing)
                    VLN.A(JXZ.A(Me), XHO.A(Me), msg)
                    Global.A.UGA.A(Global.A.TOA.A(Me), Global.A.XGA.A())
                    Global.A.UGA.A(UHO.A(Me), Global.A.XGA.A())
                    Global.A.UGA.A(EHO.A(Me), Global.A.XGA.A())
                    Global.A.UGA.A(THO.A(Me), Global.A.XGA.A())
                    Exit Sub
                End If

            Catch ex As Exception
                ' This Catch has no Exit Sub. After a failure the method goes on to the subtotals
                ' and the WIA steps with whatever the controls held when the exception was thrown.
                HZ.A(ex)
                Utilities.LogError(PV.A(214500), ex)
                Dim Msg As MsgBoxResult = HO.A(String.Concat(PV.A(214623), PO.A(ex)), XV.W(121556), Nothing)
                TZ.A()
            End Try
            ' Reached after the Try completes or its Catch runs; the early checks and the
            ' low-value paths leave before it.
            dontLeave = XV.W(121560) <> 0
        Else

            ' Object branch. It writes the same controls as the Double branch, but the store
            ' values and divZero can hold either a parsed Double or an Integer fallback, and
            ' every sum over them goes through Global.A.TZA.A, AWA.A and KKM.A.
            Try
                ' The same twenty KK.A through HY.A copies as in the Double branch, again made
                ' before any check.
                AI.A(NHO.A(Me), TY.A(KK.A(Me)))
                AI.A(AHO.A(Me), TY.A(YK.A(Me)))
                AI.A(PTO.A(Me), TY.A(JK.A(Me)))
                AI.A(VHO.A(Me), TY.A(FK.A(Me)))
                AI.A(KHO.A(Me), TY.A(IK.A(Me)))
                AI.A(HHO.A(Me), TY.A(NK.A(Me)))
                AI.A(QEO.A(Me), TY.A(LK.A(Me)))
                AI.A(FEO.A(Me), TY.A(OK.A(Me)))
                AI.A(BEO.A(Me), TY.A(ZK.A(Me)))
                AI.A(TEO.A(Me), TY.A(VK.A(Me)))
                AI.A(APO.A(Me), TY.A(MK.A(Me)))
                AI.A(WPO.A(Me), TY.A(QK.A(Me)))
                AI.A(SPO.A(Me), TY.A(SK.A(Me)))
                AI.A(QPO.A(Me), TY.A(WK.A(Me)))
                AI.A(MPO.A(Me), TY.A(AK.A(Me)))
                AI.A(VPO.A(Me), TY.A(CK.A(Me)))
                AI.A(ZPO.A(Me), TY.A(XY.A(Me)))
                AI.A(OPO.A(Me), TY.A(PY.A(Me)))
                AI.A(LPO.A(Me), TY.A(EY.A(Me)))
                AI.A(NPO.A(Me), TY.A(HY.A(Me)))

                ' As in the other branch, tgt serves all five checks; the first two test
                ' linedImageDataLength and saveValue.
                Dim tgt As String = YLN.A()
                Dim linedImageDataLength As Double = YY.A(TY.A(Global.A.PZA.A(Me)))
                If Not RVM.A(linedImageDataLength) Then
                    Dim answer As MsgBoxResult = HO.A(tgt, XV.W(121564), Nothing)
                    Exit Sub
                End If
                Dim saveValue As Double = YY.A(TY.A(RNZ.A(Me)))
                If Not RVM.A(saveValue) Then
                    Dim answer As MsgBoxResult = HO.A(tgt, XV.W(121568), Nothing)
                    Exit Sub
                End If
                ' diamVers1 takes the place of tMultiplier from the Double branch. No saveValue
                ' replacement follows when it equals a constant.
                Dim diamVers1 As Double = YY.A(TY.A(ADQ.A(Me)))
                If Not RVM.A(saveValue) Then
                    Dim answer As MsgBoxResult = HO.A(tgt, XV.W(121572), Nothing)
                    Exit Sub
                End If
                ' sourceContent and destContent stay undivided until headerRemainder and
                ' labelRemainder divide them in.
                Dim sourceContent As Double = YY.A(TY.A(SDQ.A(Me)))
                If Not RVM.A(saveValue) Then
                    Dim answer As MsgBoxResult = HO.A(tgt, XV.W(121576), Nothing)
                    Exit Sub
                End If
                Dim destContent As Double = YY.A(TY.A(WDQ.A(Me)))
                If Not RVM.A(saveValue) Then
                    Dim answer As MsgBoxResult = HO.A(tgt, XV.W(121580), Nothing)
                    Exit Sub
                End If

                ' ribbonValue and backgroundValue are the DNZ and UNZ values. Unlike the Double
                ' branch, no RVM.A test runs on them here beyond the text test over Boxes.
                Dim ribbonValue As Double = YY.A(TY.A(DNZ.A(Me)))
                Dim backgroundValue As Double = YY.A(TY.A(UNZ.A(Me)))
                ' Both ratios scale linedImageDataLength by diamVers1 / saveValue, then by a box
                ' value over a constant. With linedImageDataLength 300, diamVers1 2, saveValue 6
                ' and ribbonValue 15, 300 * (2 / 6) is 100 and the result is 1500 over the
                ' constant. The second ratio uses backgroundValue. A saveValue of 0 makes both
                ' Infinity or NaN under Double rules.
                Dim SROsourceRibbonHeightToPrintedTextHeightRatioBDM As Double = linedImageDataLength * (diamVers1 / saveValue) / (XV.V(121584) / ribbonValue)
                Dim SROdestRibbonHeightToPrintedTextHeightRatioBDM As Double = linedImageDataLength * (diamVers1 / saveValue) / (XV.V(121592) / backgroundValue)
                ' The twenty-one shares use the same formulas as the Double branch, item for item,
                ' each with its own constant.
                Dim tR As Double = linedImageDataLength * YY.A(TY.A(LAZ.A(Me))) / XV.V(121600)
                Dim gR As Double = linedImageDataLength * YY.A(TY.A(OAZ.A(Me))) / XV.V(121608)
                Dim bR As Double = linedImageDataLength * YY.A(TY.A(ZAZ.A(Me))) / XV.V(121616)
                Dim Y As Double = linedImageDataLength * YY.A(TY.A(VAZ.A(Me))) / XV.V(121624)
                Dim M As Double = linedImageDataLength * YY.A(TY.A(MAZ.A(Me))) / XV.V(121632)
                Dim C As Double = linedImageDataLength * YY.A(TY.A(QAZ.A(Me))) / XV.V(121640)
                Dim metersLength As Double = linedImageDataLength * YY.A(TY.A(SAZ.A(Me))) / XV.V(121648)
                Dim centimetersLength As Double = linedImageDataLength * YY.A(TY.A(WAZ.A(Me))) / XV.V(121656)
                Dim millimetersLength As Double = linedImageDataLength * YY.A(TY.A(AAZ.A(Me))) / XV.V(121664)
                Dim inchLength As Double = linedImageDataLength * YY.A(TY.A(CAZ.A(Me))) / XV.V(121672)
                Dim ytHeight As Double = linedImageDataLength * YY.A(TY.A(XCZ.A(Me))) / XV.V(121680)
                Dim stnHeight As Double = linedImageDataLength * YY.A(TY.A(PCZ.A(Me))) / XV.V(121688)
                Dim sodaHeight As Double = linedImageDataLength * YY.A(TY.A(ECZ.A(Me))) / XV.V(121696)
                Dim miscTubHeight As Double = linedImageDataLength * YY.A(TY.A(HCZ.A(Me))) / XV.V(121704)
                Dim skinniesHeight As Double = linedImageDataLength * YY.A(TY.A(TCZ.A(Me))) / XV.V(121712)
                Dim truckHeight As Double = linedImageDataLength * YY.A(TY.A(GCZ.A(Me))) / XV.V(121720)
                Dim bowlingHeight As Double = linedImageDataLength * YY.A(TY.A(UCZ.A(Me))) / XV.V(121728)
                Dim miscBswHeight As Double = linedImageDataLength * YY.A(TY.A(RCZ.A(Me))) / XV.V(121736)
                Dim miscLswHeight As Double = linedImageDataLength * YY.A(TY.A(BCZ.A(Me))) / XV.V(121744)
                Dim miscMswHeight As Double = linedImageDataLength * YY.A(TY.A(DCZ.A(Me))) / XV.V(121752)
                ' TCHT enters both remainders below, divided by a constant, and goes to GOA as in
                ' the Double branch.
                Dim TCHT As Double = linedImageDataLength * YY.A(TY.A(BNZ.A(Me))) / XV.V(121760)

                ' divZero holds either the quotient, a Double, or an Integer constant, so the
                ' later Global.A.BZA.A and LQW.A tests on it work on an Object. The equality test on
                ' saveValue keeps the division from running for that one value.
                Dim divZero As Object
                ' With linedImageDataLength 300, saveValue 6 and diamVers1 2, divZero holds the
                ' Double 300 / 3 = 100. With diamVers1 0, saveValue / diamVers1 is Infinity under
                ' Double rules, and divZero becomes 0 rather than throwing.
                If saveValue <> XV.V(121768) Then
                    divZero = linedImageDataLength / (saveValue / diamVers1)
                Else
                    divZero = XV.W(121776)
                End If

                ' As in the Double branch, a DY.A result of 0 for the ADQ text replaces saveValue
                ' and divZero with constants. divZero then holds an Integer, and that is what
                ' Global.A.BZA.A and LQW.A receive below.
                If DY.A(TY.A(ADQ.A(Me)), PV.A(7985), XV.W(121780) <> 0) = 0 Then
                    saveValue = XV.V(121784)
                    divZero = XV.W(121792)
                End If

                ' The pairs use the same switch controls and boxes as the Double branch. Their
                ' fallbacks come from XV.W instead of XV.V and are held as Object, so one pair can
                ' hold Integers while another holds Doubles.
                Dim ImageStoreMeters As Object
                Dim SourceStoreMeters As Object
                If Not QB.A(RDO.A(Me)) Then
                    ImageStoreMeters = YY.A(TY.A(XKO.A(Me)))
                    SourceStoreMeters = YY.A(TY.A(EKO.A(Me)))
                Else
                    ImageStoreMeters = XV.W(121796)
                    SourceStoreMeters = XV.W(121800)
                End If

                Dim ImageStoreCentimeters As Object
                Dim SourceStoreCentimeters As Object
                If Not QB.A(UKO.A(Me)) Then
                    ImageStoreCentimeters = YY.A(TY.A(RKO.A(Me)))
                    SourceStoreCentimeters = YY.A(TY.A(BKO.A(Me)))
                Else
                    ImageStoreCentimeters = XV.W(121804)
                    SourceStoreCentimeters = XV.W(121808)
                End If

                Dim ImageStoreMillimeters As Object
                Dim SourceStoreMillimeters As Object
                If Not QB.A(IKO.A(Me)) Then
                    ImageStoreMillimeters = YY.A(TY.A(LKO.A(Me)))
                    SourceStoreMillimeters = YY.A(TY.A(ZKO.A(Me)))
                Else
                    ImageStoreMillimeters = XV.W(121812)
                    SourceStoreMillimeters = XV.W(121816)
                End If

                Dim ImageStoreOnePixel As Object
                Dim SourceStoreOnePixel As Object
                If Not QB.A(AKO.A(Me)) Then
                    ImageStoreOnePixel = YY.A(TY.A(XYO.A(Me)))
                    SourceStoreOnePixel = YY.A(TY.A(EYO.A(Me)))
                Else
                    ImageStoreOnePixel = XV.W(121820)
                    SourceStoreOnePixel = XV.W(121824)
                End If

                Dim ImageStoreOneInch As Object
                Dim SourceStoreOneInch As Object
                If Not QB.A(BYO.A(Me)) Then
                    ImageStoreOneInch = YY.A(TY.A(DYO.A(Me)))
                    SourceStoreOneInch = YY.A(TY.A(RYO.A(Me)))
                Else
                    ImageStoreOneInch = XV.W(121828)
                    SourceStoreOneInch = XV.W(121832)
                End If

                Dim ImageStorePrintedTextHeight As Object
                Dim SourceStorePrintedTextHeight As Object
                If Not QB.A(PYO.A(Me)) Then
                    ImageStorePrintedTextHeight = YY.A(TY.A(CKO.A(Me)))
                    SourceStorePrintedTextHeight = YY.A(TY.A(WKO.A(Me)))
                Else
                    ImageStorePrintedTextHeight = XV.W(121836)
                    SourceStorePrintedTextHeight = XV.W(121840)
                End If

                Dim ImageStoreDottedLineHeight As Object
                Dim SourceStoreDottedLineHeight As Object
                If Not QB.A(OKO.A(Me)) Then
                    ImageStoreDottedLineHeight = YY.A(TY.A(NKO.A(Me)))
                    SourceStoreDottedLineHeight = YY.A(TY.A(FKO.A(Me)))
                Else
                    ImageStoreDottedLineHeight = XV.W(121844)
                    SourceStoreDottedLineHeight = XV.W(121848)
                End If

                Dim ImageStoreRibbonWidth As Object
                Dim SourceStoreRibbonWidth As Object
                If Not QB.A(PKO.A(Me)) Then
                    ImageStoreRibbonWidth = YY.A(TY.A(ADO.A(Me)))
                    SourceStoreRibbonWidth = YY.A(TY.A(WDO.A(Me)))
                Else
                    ImageStoreRibbonWidth = XV.W(121852)
                    SourceStoreRibbonWidth = XV.W(121856)
                End If

                Dim ImageStoreBackgroundHeight As Object
                Dim SourceStoreBackgroundHeight As Object
                If Not QB.A(ODO.A(Me)) Then
                    ImageStoreBackgroundHeight = YY.A(TY.A(LDO.A(Me)))
                    SourceStoreBackgroundHeight = YY.A(TY.A(IDO.A(Me)))
                Else
                    ImageStoreBackgroundHeight = XV.W(121860)
                    SourceStoreBackgroundHeight = XV.W(121864)
                End If

                Dim ImageStoreMarkerOffset As Object
                Dim SourceStoreMarkerOffset As Object
                If Not QB.A(ZUO.A(Me)) Then
                    ImageStoreMarkerOffset = YY.A(TY.A(MUO.A(Me)))
                    SourceStoreMarkerOffset = YY.A(TY.A(SUO.A(Me)))
                Else
                    ImageStoreMarkerOffset = XV.W(121868)
                    SourceStoreMarkerOffset = XV.W(121872)
                End If

                Dim ImageStoreFullSecondaryHeight As Object
                Dim SourceStoreFullSecondaryHeight As Object
                If Not QB.A(ABO.A(Me)) Then
                    ImageStoreFullSecondaryHeight = YY.A(TY.A(XDO.A(Me)))
                    SourceStoreFullSecondaryHeight = YY.A(TY.A(EDO.A(Me)))
                Else
                    ImageStoreFullSecondaryHeight = XV.W(121876)
                    SourceStoreFullSecondaryHeight = XV.W(121880)
                End If

                Dim ImageStoreSecondaryOffset As Object
                Dim SourceStoreSecondaryOffset As Object
                If Not QB.A(YUO.A(Me)) Then
                    ImageStoreSecondaryOffset = YY.A(TY.A(FUO.A(Me)))
                    SourceStoreSecondaryOffset = YY.A(TY.A(NUO.A(Me)))
                Else
                    ImageStoreSecondaryOffset = XV.W(121884)
                    SourceStoreSecondaryOffset = XV.W(121888)
                End If

                Dim ImageStorePrimaryOffset As Object
                Dim SourceStorePrimaryOffset As Object
                If Not QB.A(TUO.A(Me)) Then
                    ImageStorePrimaryOffset = YY.A(TY.A(UUO.A(Me)))
                    SourceStorePrimaryOffset = YY.A(TY.A(BUO.A(Me)))
                Else
                    ImageStorePrimaryOffset = XV.W(121892)
                    SourceStorePrimaryOffset = XV.W(121896)
                End If

                Dim ImageStoreCurrentTop As Object
                Dim SourceStoreCurrentTop As Object
                If Not QB.A(WGO.A(Me)) Then
                    ImageStoreCurrentTop = YY.A(TY.A(CGO.A(Me)))
                    SourceStoreCurrentTop = YY.A(TY.A(PUO.A(Me)))
                Else
                    ImageStoreCurrentTop = XV.W(121900)
                    SourceStoreCurrentTop = XV.W(121904)
                End If

                Dim ImageStorePrevTop As Object
                Dim SourceStorePrevTop As Object
                If Not QB.A(ZBO.A(Me)) Then
                    ImageStorePrevTop = YY.A(TY.A(MBO.A(Me)))
                    SourceStorePrevTop = YY.A(TY.A(SBO.A(Me)))
                Else
                    ImageStorePrevTop = XV.W(121908)
                    SourceStorePrevTop = XV.W(121912)
                End If

                Dim ImageStorePrevNextTop As Object
                Dim SourceStorePrevNextTop As Object
                If Not QB.A(JBO.A(Me)) Then
                    ImageStorePrevNextTop = YY.A(TY.A(IBO.A(Me)))
                    SourceStorePrevNextTop = YY.A(TY.A(LBO.A(Me)))
                Else
                    ImageStorePrevNextTop = XV.W(121916)
                    SourceStorePrevNextTop = XV.W(121920)
                End If

                Dim ImageStoreNextTop As Object
                Dim SourceStoreNextTop As Object
                If Not QB.A(UBO.A(Me)) Then
                    ImageStoreNextTop = YY.A(TY.A(BBO.A(Me)))
                    SourceStoreNextTop = YY.A(TY.A(KBO.A(Me)))
                Else
                    ImageStoreNextTop = XV.W(121924)
                    SourceStoreNextTop = XV.W(121928)
                End If

                Dim ImageStoreNextNextTop As Object
                Dim SourceStoreNextNextTop As Object
                If Not QB.A(XBO.A(Me)) Then
                    ImageStoreNextNextTop = YY.A(TY.A(EBO.A(Me)))
                    SourceStoreNextNextTop = YY.A(TY.A(TBO.A(Me)))
                Else
                    ImageStoreNextNextTop = XV.W(121932)
                    SourceStoreNextNextTop = XV.W(121936)
                End If

                Dim ImageStoreNum01 As Object
                Dim SourceStoreNum01 As Object
                If Not QB.A(MRO.A(Me)) Then
                    ImageStoreNum01 = YY.A(TY.A(SRO.A(Me)))
                    SourceStoreNum01 = YY.A(TY.A(ARO.A(Me)))
                Else
                    ImageStoreNum01 = XV.W(121940)
                    SourceStoreNum01 = XV.W(121944)
                End If

                Dim ImageStoreNum02 As Object
                Dim SourceStoreNum02 As Object
                If Not QB.A(IRO.A(Me)) Then
                    ImageStoreNum02 = YY.A(TY.A(LRO.A(Me)))
                    SourceStoreNum02 = YY.A(TY.A(ZRO.A(Me)))
                Else
                    ImageStoreNum02 = XV.W(121948)
                    SourceStoreNum02 = XV.W(121952)
                End If

                ' Nineteen AWA.A calls fold twenty Global.A.TZA.A terms left to right, one term per
                ' item, each pairing a share with its Image store value. Adding an item needs
                ' one more AWA.A( at the front and one more term at the end. The item order
                ' must match sourceTotal and the Double branch's LabelSegment.
                Dim imageTotal As Object =
                    AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(
                        Global.A.TZA.A(tR, Global.A.TZA.A(XV.W(121956), ImageStoreMeters)),
                        Global.A.TZA.A(gR, Global.A.TZA.A(XV.W(121960), ImageStoreCentimeters))),
                        Global.A.TZA.A(bR, Global.A.TZA.A(XV.W(121964), ImageStoreMillimeters))),
                        Global.A.TZA.A(Y, Global.A.TZA.A(XV.W(121968), ImageStoreOnePixel))),
                        Global.A.TZA.A(M, Global.A.TZA.A(XV.W(121972), ImageStoreOneInch))),
                        Global.A.TZA.A(C, Global.A.TZA.A(XV.W(121976), ImageStorePrintedTextHeight))),
                        Global.A.TZA.A(metersLength, Global.A.TZA.A(XV.W(121980), ImageStoreDottedLineHeight))),
                        Global.A.TZA.A(centimetersLength, Global.A.TZA.A(XV.W(121984), ImageStoreRibbonWidth))),
                        Global.A.TZA.A(millimetersLength, Global.A.TZA.A(XV.W(121988), ImageStoreBackgroundHeight))),
                        Global.A.TZA.A(inchLength, Global.A.TZA.A(XV.W(121992), ImageStoreMarkerOffset))),
                        Global.A.TZA.A(ytHeight, Global.A.TZA.A(XV.W(121996), ImageStoreFullSecondaryHeight))),
                        Global.A.TZA.A(stnHeight, Global.A.TZA.A(XV.W(122000), ImageStoreSecondaryOffset))),
                        Global.A.TZA.A(sodaHeight, Global.A.TZA.A(XV.W(122004), ImageStorePrimaryOffset))),
                        Global.A.TZA.A(miscTubHeight, Global.A.TZA.A(XV.W(122008), ImageStoreCurrentTop))),
                        Global.A.TZA.A(skinniesHeight, Global.A.TZA.A(XV.W(122012), ImageStorePrevTop))),
                        Global.A.TZA.A(truckHeight, Global.A.TZA.A(XV.W(122016), ImageStorePrevNextTop))),
                        Global.A.TZA.A(bowlingHeight, Global.A.TZA.A(XV.W(122020), ImageStoreNextTop))),
                        Global.A.TZA.A(miscBswHeight, Global.A.TZA.A(XV.W(122024), ImageStoreNextNextTop))),
                        Global.A.TZA.A(miscLswHeight, Global.A.TZA.A(XV.W(122028), ImageStoreNum01))),
                        Global.A.TZA.A(miscMswHeight, Global.A.TZA.A(XV.W(122032), ImageStoreNum02)))

                ' sourceTotal repeats imageTotal term for term, using the Source store values and
                ' its own constants. sourceTotal feeds labelRemainder and imageTotal feeds
                ' headerRemainder.
                Dim sourceTotal As Object =
                    AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(AWA.A(
                        Global.A.TZA.A(tR, Global.A.TZA.A(XV.W(122036), SourceStoreMeters)),
                        Global.A.TZA.A(gR, Global.A.TZA.A(XV.W(122040), SourceStoreCentimeters))),
                        Global.A.TZA.A(bR, Global.A.TZA.A(XV.W(122044), SourceStoreMillimeters))),
                        Global.A.TZA.A(Y, Global.A.TZA.A(XV.W(122048), SourceStoreOnePixel))),
                        Global.A.TZA.A(M, Global.A.TZA.A(XV.W(122052), SourceStoreOneInch))),
                        Global.A.TZA.A(C, Global.A.TZA.A(XV.W(122056), SourceStorePrintedTextHeight))),
                        Global.A.TZA.A(metersLength, Global.A.TZA.A(XV.W(122060), SourceStoreDottedLineHeight))),
                        Global.A.TZA.A(centimetersLength, Global.A.TZA.A(XV.W(122064), SourceStoreRibbonWidth))),
                        Global.A.TZA.A(millimetersLength, Global.A.TZA.A(XV.W(122068), SourceStoreBackgroundHeight))),
                        Global.A.TZA.A(inchLength, Global.A.TZA.A(XV.W(122072), SourceStoreMarkerOffset))),
                        Global.A.TZA.A(ytHeight, Global.A.TZA.A(XV.W(122076), SourceStoreFullSecondaryHeight))),
                        Global.A.TZA.A(stnHeight, Global.A.TZA.A(XV.W(122080), SourceStoreSecondaryOffset))),
                        Global.A.TZA.A(sodaHeight, Global.A.TZA.A(XV.W(122084), SourceStorePrimaryOffset))),
                        Global.A.TZA.A(miscTubHeight, Global.A.TZA.A(XV.W(122088), SourceStoreCurrentTop))),
                        Global.A.TZA.A(skinniesHeight, Global.A.TZA.A(XV.W(122092), SourceStorePrevTop))),
                        Global.A.TZA.A(truckHeight, Global.A.TZA.A(XV.W(122096), SourceStorePrevNextTop))),
                        Global.A.TZA.A(bowlingHeight, Global.A.TZA.A(XV.W(122100), SourceStoreNextTop))),
                        Global.A.TZA.A(miscBswHeight, Global.A.TZA.A(XV.W(122104), SourceStoreNextNextTop))),
                        Global.A.TZA.A(miscLswHeight, Global.A.TZA.A(XV.W(122108), SourceStoreNum01))),
                        Global.A.TZA.A(miscMswHeight, Global.A.TZA.A(XV.W(122112), SourceStoreNum02)))

                ' The Double part is linedImageDataLength times sourceContent over a constant,
                ' less the source ribbon ratio, less TCHT over a constant. KKM.A then combines it
                ' with imageTotal. With linedImageDataLength 300, sourceContent 10, the ratio 20
                ' and TCHT 80, the Double part is 3000 over the first constant, less 20, less 80
                ' over the second. The result is rounded later and becomes HOA.
                Dim headerRemainder As Object = KKM.A(linedImageDataLength / (XV.V(122116) / sourceContent) - SROsourceRibbonHeightToPrintedTextHeightRatioBDM - TCHT / XV.V(122124), imageTotal)
                ' labelRemainder has the same shape, using destContent, the background-based ratio
                ' and sourceTotal, and becomes TOA.
                Dim labelRemainder As Object = KKM.A(linedImageDataLength / (XV.V(122132) / destContent) - SROdestRibbonHeightToPrintedTextHeightRatioBDM - TCHT / XV.V(122140), sourceTotal)

                ' EOA takes a fixed value when Global.A.BZA.A matches divZero. Otherwise divZero is
                ' passed through XRA.A with roundArgs.
                If Global.A.BZA.A(divZero, XV.W(122148), XV.W(122152) <> 0) Then
                    AI.A(Global.A.EOA.A(Me), CRA.A(XV.W(122156)))
                Else
                    ' roundArgs from BSJ.C carries divZero and a constant into XRA.A. roundFlags
                    ' from AMJ.C has one entry set from a constant before the call and read after
                    ' it.
                    Dim roundArgs As Object() = BSJ.C(XV.W(122160))
                    roundArgs(XV.W(122164)) = divZero
                    roundArgs(XV.W(122168)) = XV.W(122172)
                    Dim roundFlags As Boolean() = AMJ.C(XV.W(122176))
                    roundFlags(XV.W(122180)) = XV.W(122184) <> 0
                    ' XRA.A receives Nothing, WL.A(LOJ.C()), the PV.A(214765) text, the argument
                    ' array, two Nothings and the flag array. The same call shape with
                    ' PV.A(214765) produces JEO, HOA, TOA, MEO and EHO in this branch.
                    Dim rounded As Object = XRA.A(Nothing, WL.A(LOJ.C()), PV.A(214765), roundArgs, Nothing, Nothing, roundFlags)
                    ' When the flag entry is True after the call, divZero is reloaded from
                    ' roundArgs. The LQW.A test and the JEO computation below then use the value
                    ' the call left there, not the original quotient.
                    If roundFlags(XV.W(122188)) Then
                        divZero = roundArgs(XV.W(122192))
                    End If
                    ' EOA receives JL.A of the result, where the Double branch sends the ratio
                    ' through Global.A.UZA.A.
                    AI.A(Global.A.EOA.A(Me), JL.A(rounded))
                End If

                Dim lengthMinusBG As Object
                ' dataWidthM16's formula is used only when LQW.A holds for divZero; otherwise
                ' lengthMinusBG is an Integer constant. The Double branch computes the formula
                ' every time.
                If LQW.A(divZero, XV.W(122196), XV.W(122200) <> 0) Then
                    lengthMinusBG = YY.A(TY.A(RNZ.A(Me))) / XV.V(122204) * Me.COA +
                                    (XV.V(122212) - YY.A(TY.A(RNZ.A(Me))) / XV.V(122220)) * OV.NA(TY.A(DNZ.A(Me))) * Me.AOA +
                                    (XV.V(122228) - YY.A(TY.A(RNZ.A(Me))) / XV.V(122236)) * OV.NA(TY.A(UNZ.A(Me))) * Me.SOA
                Else
                    lengthMinusBG = XV.W(122244)
                End If

                ' LEO's four forms combine EOA's value with lengthMinusBG through Global.A.XZA.A,
                ' because lengthMinusBG may be an Object Integer. The first and third forms
                ' convert through Global.A.JZA.A and the second through Global.A.GZA.A. The fourth
                ' sends JL.A of the product without Global.A.UZA.A.
                If Me.QZA = XV.W(122248) Then
                    If Me.MZA = XV.W(122252) Then
                        If YY.A(KY.A(Global.A.EOA.A(Me))) = XV.V(122256) Then
                            AI.A(LEO.A(Me), CRA.A(XV.W(122264)))
                        Else
                            AI.A(LEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(Global.A.JZA.A(Global.A.XZA.A(KY.A(Global.A.EOA.A(Me)), lengthMinusBG)), XV.W(122268))))
                        End If
                    ElseIf YY.A(KY.A(Global.A.EOA.A(Me))) = XV.V(122272) Then
                        AI.A(LEO.A(Me), CRA.A(XV.W(122280)))
                    Else
                        AI.A(LEO.A(Me), Global.A.UZA.A(OV.SA(Global.A.GZA.A(Global.A.XZA.A(KY.A(Global.A.EOA.A(Me)), lengthMinusBG)), XV.W(122284))))
                    End If
                ElseIf Me.MZA = XV.W(122288) Then
                    ' Unlike the Double branch, the third and fourth forms here have no equality
                    ' test on EOA. A CRA.A constant in EOA therefore still goes into the product.
                    Dim divBy16 As Integer = OV.DA(Global.A.JZA.A(Global.A.XZA.A(KY.A(Global.A.EOA.A(Me)), lengthMinusBG)))
                    AI.A(LEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(Global.A.JZA.A(Global.A.XZA.A(KY.A(Global.A.EOA.A(Me)), lengthMinusBG)), divBy16 - XV.W(122292))))
                Else
                    AI.A(LEO.A(Me), JL.A(Global.A.XZA.A(KY.A(Global.A.EOA.A(Me)), lengthMinusBG)))
                End If

                ' JEO is divZero combined with Me.BVA through Global.A.XZA.A, then passed to
                ' XRA.A. The Double branch applies FLN.A to the ratio times BVA instead.
                Dim marginArgs As Object() = BSJ.C(XV.W(122296))
                marginArgs(XV.W(122300)) = Global.A.XZA.A(divZero, Me.BVA)
                marginArgs(XV.W(122304)) = XV.W(122308)
                ' XSJ.C stands where the other calls pass a flag array, and nothing is read back
                ' from marginArgs.
                AI.A(JEO.A(Me), JL.A(XRA.A(Nothing, WL.A(LOJ.C()), PV.A(214765), marginArgs, Nothing, Nothing, XSJ.C)))

                ' From GOA through the twenty item blocks the code follows the Double branch line
                ' for line, with different XV.W and XV.V indices.
                AI.A(Global.A.GOA.A(Me), Global.A.UZA.A(TCHT))
                If Me.QZA = XV.W(122312) Then
                    If Me.MZA = XV.W(122316) Then
                        AI.A(FHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(Global.A.GOA.A(Me))) * Me.WOA, XV.W(122320))))
                    Else
                        AI.A(FHO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(YY.A(KY.A(Global.A.GOA.A(Me))) * Me.WOA), XV.W(122324))))
                    End If
                ElseIf Me.MZA = XV.W(122328) Then
                    Dim dm16 As Integer = OV.DA(YY.A(KY.A(Global.A.GOA.A(Me))) * Me.WOA)
                    AI.A(FHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(Global.A.GOA.A(Me))) * Me.WOA, dm16 - XV.W(122332))))
                Else
                    AI.A(FHO.A(Me), Global.A.UZA.A(YY.A(KY.A(Global.A.GOA.A(Me))) * Me.WOA))
                End If
                AI.A(DHO.A(Me), Global.A.UZA.A(FLN.A(TCHT * Me.UVA, XV.W(122336))))

                ' As in the Double branch, tR feeds UOA, SHO with Me.VZA and ZHO with Me.EMA. Any
                ' change to an item block has to be mirrored in the matching Double block.
                AI.A(Global.A.UOA.A(Me), Global.A.UZA.A(tR))
                If Me.QZA = XV.W(122340) Then
                    If Me.MZA = XV.W(122344) Then
                        AI.A(SHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(tR * Me.VZA, XV.W(122348))))
                    Else
                        AI.A(SHO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(tR * Me.VZA), XV.W(122352))))
                    End If
                ElseIf Me.MZA = XV.W(122356) Then
                    Dim dm16 As Integer = OV.DA(tR * Me.VZA)
                    AI.A(SHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(tR * Me.VZA, dm16 - XV.W(122360))))
                Else
                    AI.A(SHO.A(Me), Global.A.UZA.A(tR * Me.VZA))
                End If
                AI.A(ZHO.A(Me), Global.A.UZA.A(FLN.A(tR * Me.EMA, XV.W(122364))))

                AI.A(Global.A.ROA.A(Me), Global.A.UZA.A(gR))
                If Me.QZA = XV.W(122368) Then
                    If Me.MZA = XV.W(122372) Then
                        AI.A(HTO.A(Me), Global.A.UZA.A(Utilities.RoundUp(gR * Me.BZA, XV.W(122376))))
                    Else
                        AI.A(HTO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(gR * Me.BZA), XV.W(122380))))
                    End If
                ElseIf Me.MZA = XV.W(122384) Then
                    Dim dm16 As Integer = OV.DA(gR * Me.BZA)
                    AI.A(HTO.A(Me), Global.A.UZA.A(Utilities.RoundUp(gR * Me.BZA, dm16 - XV.W(122388))))
                Else
                    AI.A(HTO.A(Me), Global.A.UZA.A(gR * Me.BZA))
                End If
                AI.A(XTO.A(Me), Global.A.UZA.A(FLN.A(gR * Me.OVA, XV.W(122392))))

                AI.A(Global.A.BOA.A(Me), Global.A.UZA.A(bR))
                If Me.QZA = XV.W(122396) Then
                    If Me.MZA = XV.W(122400) Then
                        AI.A(QHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(bR * Me.UZA, XV.W(122404))))
                    Else
                        AI.A(QHO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(bR * Me.UZA), XV.W(122408))))
                    End If
                ElseIf Me.MZA = XV.W(122412) Then
                    Dim dm16 As Integer = OV.DA(bR * Me.UZA)
                    AI.A(QHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(bR * Me.UZA, dm16 - XV.W(122416))))
                Else
                    AI.A(QHO.A(Me), Global.A.UZA.A(bR * Me.UZA))
                End If
                AI.A(CHO.A(Me), Global.A.UZA.A(FLN.A(bR * Me.NVA, XV.W(122420))))

                AI.A(Global.A.DOA.A(Me), Global.A.UZA.A(Y))
                If Me.QZA = XV.W(122424) Then
                    If Me.MZA = XV.W(122428) Then
                        AI.A(JHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(Y * Me.GZA, XV.W(122432))))
                    Else
                        AI.A(JHO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(Y * Me.GZA), XV.W(122436))))
                    End If
                ElseIf Me.MZA = XV.W(122440) Then
                    Dim dm16 As Integer = OV.DA(Y * Me.GZA)
                    AI.A(JHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(Y * Me.GZA, dm16 - XV.W(122444))))
                Else
                    AI.A(JHO.A(Me), Global.A.UZA.A(Y * Me.GZA))
                End If
                AI.A(LHO.A(Me), Global.A.UZA.A(FLN.A(Y * Me.IVA, XV.W(122448))))

                AI.A(Global.A.KOA.A(Me), Global.A.UZA.A(M))
                If Me.QZA = XV.W(122452) Then
                    If Me.MZA = XV.W(122456) Then
                        AI.A(GHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(M * Me.TZA, XV.W(122460))))
                    Else
                        AI.A(GHO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(M * Me.TZA), XV.W(122464))))
                    End If
                ElseIf Me.MZA = XV.W(122468) Then
                    Dim dm16 As Integer = OV.DA(M * Me.TZA)
                    AI.A(GHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(M * Me.TZA, dm16 - XV.W(122472))))
                Else
                    AI.A(GHO.A(Me), Global.A.UZA.A(M * Me.TZA))
                End If
                AI.A(BHO.A(Me), Global.A.UZA.A(FLN.A(M * Me.FVA, XV.W(122476))))

                AI.A(Global.A.YOA.A(Me), Global.A.UZA.A(C))
                If Me.QZA = XV.W(122480) Then
                    If Me.MZA = XV.W(122484) Then
                        AI.A(WEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(C * Me.HZA, XV.W(122488))))
                    Else
                        AI.A(WEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(C * Me.HZA), XV.W(122492))))
                    End If
                ElseIf Me.MZA = XV.W(122496) Then
                    Dim dm16 As Integer = OV.DA(C * Me.HZA)
                    AI.A(WEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(C * Me.HZA, dm16 - XV.W(122500))))
                Else
                    AI.A(WEO.A(Me), Global.A.UZA.A(C * Me.HZA))
                End If
                AI.A(PHO.A(Me), Global.A.UZA.A(FLN.A(C * Me.JVA, XV.W(122504))))

                AI.A(Global.A.JOA.A(Me), Global.A.UZA.A(metersLength))
                If Me.QZA = XV.W(122508) Then
                    If Me.MZA = XV.W(122512) Then
                        AI.A(NEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(metersLength * Me.EZA, XV.W(122516))))
                    Else
                        AI.A(NEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(metersLength * Me.EZA), XV.W(122520))))
                    End If
                ElseIf Me.MZA = XV.W(122524) Then
                    Dim dm16 As Integer = OV.DA(metersLength * Me.EZA)
                    AI.A(NEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(metersLength * Me.EZA, dm16 - XV.W(122528))))
                Else
                    AI.A(NEO.A(Me), Global.A.UZA.A(metersLength * Me.EZA))
                End If
                AI.A(VEO.A(Me), Global.A.UZA.A(FLN.A(metersLength * Me.YVA, XV.W(122532))))

                AI.A(Global.A.FOA.A(Me), Global.A.UZA.A(centimetersLength))
                If Me.QZA = XV.W(122536) Then
                    If Me.MZA = XV.W(122540) Then
                        AI.A(DEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(centimetersLength * Me.PZA, XV.W(122544))))
                    Else
                        AI.A(DEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(centimetersLength * Me.PZA), XV.W(122548))))
                    End If
                ElseIf Me.MZA = XV.W(122552) Then
                    Dim dm16 As Integer = OV.DA(centimetersLength * Me.PZA)
                    AI.A(DEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(centimetersLength * Me.PZA, dm16 - XV.W(122556))))
                Else
                    AI.A(DEO.A(Me), Global.A.UZA.A(centimetersLength * Me.PZA))
                End If
                AI.A(YEO.A(Me), Global.A.UZA.A(FLN.A(centimetersLength * Me.KVA, XV.W(122560))))

                AI.A(Global.A.IOA.A(Me), Global.A.UZA.A(millimetersLength))
                If Me.QZA = XV.W(122564) Then
                    If Me.MZA = XV.W(122568) Then
                        AI.A(GEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(millimetersLength * Me.XZA, XV.W(122572))))
                    Else
                        AI.A(GEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(millimetersLength * Me.XZA), XV.W(122576))))
                    End If
                ElseIf Me.MZA = XV.W(122580) Then
                    Dim dm16 As Integer = OV.DA(millimetersLength * Me.XZA)
                    AI.A(GEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(millimetersLength * Me.XZA, dm16 - XV.W(122584))))
                Else
                    AI.A(GEO.A(Me), Global.A.UZA.A(millimetersLength * Me.XZA))
                End If
                AI.A(REO.A(Me), Global.A.UZA.A(FLN.A(millimetersLength * Me.DVA, XV.W(122588))))

                AI.A(Global.A.NOA.A(Me), Global.A.UZA.A(inchLength))
                If Me.QZA = XV.W(122592) Then
                    If Me.MZA = XV.W(122596) Then
                        AI.A(PEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(inchLength * Me.ZZA, XV.W(122600))))
                    Else
                        AI.A(PEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(inchLength * Me.ZZA), XV.W(122604))))
                    End If
                ElseIf Me.MZA = XV.W(122608) Then
                    Dim dm16 As Integer = OV.DA(inchLength * Me.ZZA)
                    AI.A(PEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(inchLength * Me.ZZA, dm16 - XV.W(122612))))
                Else
                    AI.A(PEO.A(Me), Global.A.UZA.A(inchLength * Me.ZZA))
                End If
                AI.A(HEO.A(Me), Global.A.UZA.A(FLN.A(inchLength * Me.PMA, XV.W(122616))))

                AI.A(Global.A.LOA.A(Me), Global.A.UZA.A(ytHeight))
                If Me.QZA = XV.W(122620) Then
                    If Me.MZA = XV.W(122624) Then
                        AI.A(JPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(ytHeight * Me.OZA, XV.W(122628))))
                    Else
                        AI.A(JPO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(ytHeight * Me.OZA), XV.W(122632))))
                    End If
                ElseIf Me.MZA = XV.W(122636) Then
                    Dim dm16 As Integer = OV.DA(ytHeight * Me.OZA)
                    AI.A(JPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(ytHeight * Me.OZA, dm16 - XV.W(122640))))
                Else
                    AI.A(JPO.A(Me), Global.A.UZA.A(ytHeight * Me.OZA))
                End If
                AI.A(IPO.A(Me), Global.A.UZA.A(FLN.A(ytHeight * Me.XMA, XV.W(122644))))

                AI.A(Global.A.OOA.A(Me), Global.A.UZA.A(stnHeight))
                If Me.QZA = XV.W(122648) Then
                    If Me.MZA = XV.W(122652) Then
                        AI.A(DPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(stnHeight * Me.LZA, XV.W(122656))))
                    Else
                        AI.A(DPO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(stnHeight * Me.LZA), XV.W(122660))))
                    End If
                ElseIf Me.MZA = XV.W(122664) Then
                    Dim dm16 As Integer = OV.DA(stnHeight * Me.LZA)
                    AI.A(DPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(stnHeight * Me.LZA, dm16 - XV.W(122668))))
                Else
                    AI.A(DPO.A(Me), Global.A.UZA.A(stnHeight * Me.LZA))
                End If
                AI.A(YPO.A(Me), Global.A.UZA.A(FLN.A(stnHeight * Me.CVA, XV.W(122672))))

                AI.A(Global.A.ZOA.A(Me), Global.A.UZA.A(sodaHeight))
                If Me.QZA = XV.W(122676) Then
                    If Me.MZA = XV.W(122680) Then
                        AI.A(UPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(sodaHeight * Me.NZA, XV.W(122684))))
                    Else
                        AI.A(UPO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(sodaHeight * Me.NZA), XV.W(122688))))
                    End If
                ElseIf Me.MZA = XV.W(122692) Then
                    Dim dm16 As Integer = OV.DA(sodaHeight * Me.NZA)
                    AI.A(UPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(sodaHeight * Me.NZA, dm16 - XV.W(122696))))
                Else
                    AI.A(UPO.A(Me), Global.A.UZA.A(sodaHeight * Me.NZA))
                End If
                AI.A(BPO.A(Me), Global.A.UZA.A(FLN.A(sodaHeight * Me.AVA, XV.W(122700))))

                AI.A(Global.A.VOA.A(Me), Global.A.UZA.A(miscTubHeight))
                If Me.QZA = XV.W(122704) Then
                    If Me.MZA = XV.W(122708) Then
                        AI.A(HPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscTubHeight * Me.IZA, XV.W(122712))))
                    Else
                        AI.A(HPO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(miscTubHeight * Me.IZA), XV.W(122716))))
                    End If
                ElseIf Me.MZA = XV.W(122720) Then
                    Dim dm16 As Integer = OV.DA(miscTubHeight * Me.IZA)
                    AI.A(HPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscTubHeight * Me.IZA, dm16 - XV.W(122724))))
                Else
                    AI.A(HPO.A(Me), Global.A.UZA.A(miscTubHeight * Me.IZA))
                End If
                AI.A(GPO.A(Me), Global.A.UZA.A(FLN.A(miscTubHeight * Me.WVA, XV.W(122728))))

                AI.A(Global.A.MOA.A(Me), Global.A.UZA.A(skinniesHeight))
                If Me.QZA = XV.W(122732) Then
                    If Me.MZA = XV.W(122736) Then
                        AI.A(XPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(skinniesHeight * Me.FZA, XV.W(122740))))
                    Else
                        AI.A(XPO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(skinniesHeight * Me.FZA), XV.W(122744))))
                    End If
                ElseIf Me.MZA = XV.W(122748) Then
                    Dim dm16 As Integer = OV.DA(skinniesHeight * Me.FZA)
                    AI.A(XPO.A(Me), Global.A.UZA.A(Utilities.RoundUp(skinniesHeight * Me.FZA, dm16 - XV.W(122752))))
                Else
                    AI.A(XPO.A(Me), Global.A.UZA.A(skinniesHeight * Me.FZA))
                End If
                AI.A(EPO.A(Me), Global.A.UZA.A(FLN.A(skinniesHeight * Me.SVA, XV.W(122756))))

                AI.A(Global.A.QOA.A(Me), Global.A.UZA.A(truckHeight))
                If Me.QZA = XV.W(122760) Then
                    If Me.MZA = XV.W(122764) Then
                        AI.A(WXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(truckHeight * Me.JZA, XV.W(122768))))
                    Else
                        AI.A(WXO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(truckHeight * Me.JZA), XV.W(122772))))
                    End If
                ElseIf Me.MZA = XV.W(122776) Then
                    Dim dm16 As Integer = OV.DA(truckHeight * Me.JZA)
                    AI.A(WXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(truckHeight * Me.JZA, dm16 - XV.W(122780))))
                Else
                    AI.A(WXO.A(Me), Global.A.UZA.A(truckHeight * Me.JZA))
                End If
                AI.A(CXO.A(Me), Global.A.UZA.A(FLN.A(truckHeight * Me.QVA, XV.W(122784))))

                AI.A(Global.A.SOA.A(Me), Global.A.UZA.A(bowlingHeight))
                If Me.QZA = XV.W(122788) Then
                    If Me.MZA = XV.W(122792) Then
                        AI.A(MXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(bowlingHeight * Me.YZA, XV.W(122796))))
                    Else
                        AI.A(MXO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(bowlingHeight * Me.YZA), XV.W(122800))))
                    End If
                ElseIf Me.MZA = XV.W(122804) Then
                    Dim dm16 As Integer = OV.DA(bowlingHeight * Me.YZA)
                    AI.A(MXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(bowlingHeight * Me.YZA, dm16 - XV.W(122808))))
                Else
                    AI.A(MXO.A(Me), Global.A.UZA.A(bowlingHeight * Me.YZA))
                End If
                AI.A(SXO.A(Me), Global.A.UZA.A(FLN.A(bowlingHeight * Me.MVA, XV.W(122812))))

                AI.A(Global.A.WOA.A(Me), Global.A.UZA.A(miscBswHeight))
                If Me.QZA = XV.W(122816) Then
                    If Me.MZA = XV.W(122820) Then
                        AI.A(OXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscBswHeight * Me.KZA, XV.W(122824))))
                    Else
                        AI.A(OXO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(miscBswHeight * Me.KZA), XV.W(122828))))
                    End If
                ElseIf Me.MZA = XV.W(122832) Then
                    Dim dm16 As Integer = OV.DA(miscBswHeight * Me.KZA)
                    AI.A(OXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscBswHeight * Me.KZA, dm16 - XV.W(122836))))
                Else
                    AI.A(OXO.A(Me), Global.A.UZA.A(miscBswHeight * Me.KZA))
                End If
                AI.A(VXO.A(Me), Global.A.UZA.A(FLN.A(miscBswHeight * Me.VVA, XV.W(122840))))

                AI.A(Global.A.AOA.A(Me), Global.A.UZA.A(miscLswHeight))
                If Me.QZA = XV.W(122844) Then
                    If Me.MZA = XV.W(122848) Then
                        AI.A(IXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscLswHeight * Me.DZA, XV.W(122852))))
                    Else
                        AI.A(IXO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(miscLswHeight * Me.DZA), XV.W(122856))))
                    End If
                ElseIf Me.MZA = XV.W(122860) Then
                    Dim dm16 As Integer = OV.DA(miscLswHeight * Me.DZA)
                    AI.A(IXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscLswHeight * Me.DZA, dm16 - XV.W(122864))))
                Else
                    AI.A(IXO.A(Me), Global.A.UZA.A(miscLswHeight * Me.DZA))
                End If
                AI.A(LXO.A(Me), Global.A.UZA.A(FLN.A(miscLswHeight * Me.ZVA, XV.W(122868))))

                AI.A(Global.A.COA.A(Me), Global.A.UZA.A(miscMswHeight))
                If Me.QZA = XV.W(122872) Then
                    If Me.MZA = XV.W(122876) Then
                        AI.A(BXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscMswHeight * Me.RZA, XV.W(122880))))
                    Else
                        AI.A(BXO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(miscMswHeight * Me.RZA), XV.W(122884))))
                    End If
                ElseIf Me.MZA = XV.W(122888) Then
                    Dim dm16 As Integer = OV.DA(miscMswHeight * Me.RZA)
                    AI.A(BXO.A(Me), Global.A.UZA.A(Utilities.RoundUp(miscMswHeight * Me.RZA, dm16 - XV.W(122892))))
                Else
                    AI.A(BXO.A(Me), Global.A.UZA.A(miscMswHeight * Me.RZA))
                End If
                AI.A(JXO.A(Me), Global.A.UZA.A(FLN.A(miscMswHeight * Me.LVA, XV.W(122896))))

                ' headerRemainder goes through XRA.A with a flag array, as divZero did, and may be
                ' reloaded from headerArgs afterwards. HOA gets the call's result through JL.A.
                Dim headerArgs As Object() = BSJ.C(XV.W(122900))
                headerArgs(XV.W(122904)) = headerRemainder
                headerArgs(XV.W(122908)) = XV.W(122912)
                Dim headerFlags As Boolean() = AMJ.C(XV.W(122916))
                headerFlags(XV.W(122920)) = XV.W(122924) <> 0
                Dim headerRounded As Object = XRA.A(Nothing, WL.A(LOJ.C()), PV.A(214765), headerArgs, Nothing, Nothing, headerFlags)
                If headerFlags(XV.W(122928)) Then
                    headerRemainder = headerArgs(XV.W(122932))
                End If
                ' HOA is sent before AEO is computed from its value times Me.AOA, the same order
                ' as in the Double branch.
                AI.A(HOA.A(Me), JL.A(headerRounded))
                If Me.QZA = XV.W(122936) Then
                    If Me.MZA = XV.W(122940) Then
                        AI.A(AEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(HOA.A(Me))) * Me.AOA, XV.W(122944))))
                    Else
                        AI.A(AEO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(YY.A(KY.A(HOA.A(Me))) * Me.AOA), XV.W(122948))))
                    End If
                ElseIf Me.MZA = XV.W(122952) Then
                    Dim dm16 As Integer = OV.DA(YY.A(KY.A(HOA.A(Me))) * Me.AOA)
                    AI.A(AEO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(HOA.A(Me))) * Me.AOA, dm16 - XV.W(122956))))
                Else
                    AI.A(AEO.A(Me), Global.A.UZA.A(YY.A(KY.A(HOA.A(Me))) * Me.AOA))
                End If

                ' labelRemainder follows the same steps into TOA and then UHO with Me.SOA.
                Dim labelArgs As Object() = BSJ.C(XV.W(122960))
                labelArgs(XV.W(122964)) = labelRemainder
                labelArgs(XV.W(122968)) = XV.W(122972)
                Dim labelFlags As Boolean() = AMJ.C(XV.W(122976))
                labelFlags(XV.W(122980)) = XV.W(122984) <> 0
                Dim labelRounded As Object = XRA.A(Nothing, WL.A(LOJ.C()), PV.A(214765), labelArgs, Nothing, Nothing, labelFlags)
                If labelFlags(XV.W(122988)) Then
                    labelRemainder = labelArgs(XV.W(122992))
                End If
                AI.A(Global.A.TOA.A(Me), JL.A(labelRounded))
                If Me.QZA = XV.W(122996) Then
                    If Me.MZA = XV.W(123000) Then
                        AI.A(UHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(Global.A.TOA.A(Me))) * Me.SOA, XV.W(123004))))
                    Else
                        AI.A(UHO.A(Me), Global.A.UZA.A(OV.SA(New Decimal(YY.A(KY.A(Global.A.TOA.A(Me))) * Me.SOA), XV.W(123008))))
                    End If
                ElseIf Me.MZA = XV.W(123012) Then
                    Dim dm16 As Integer = OV.DA(YY.A(KY.A(Global.A.TOA.A(Me))) * Me.SOA)
                    AI.A(UHO.A(Me), Global.A.UZA.A(Utilities.RoundUp(YY.A(KY.A(Global.A.TOA.A(Me))) * Me.SOA, dm16 - XV.W(123016))))
                Else
                    AI.A(UHO.A(Me), Global.A.UZA.A(YY.A(KY.A(Global.A.TOA.A(Me))) * Me.SOA))
                End If

                ' MEO uses headerRemainder, as the call above may have reloaded it, times Me.RVA,
                ' passed through XRA.A. It does not use HOA's value as the Double branch does.
                Dim headerShareArgs As Object() = BSJ.C(XV.W(123020))
                headerShareArgs(XV.W(123024)) = Global.A.XZA.A(headerRemainder, Me.RVA)
                headerShareArgs(XV.W(123028)) = XV.W(123032)
                AI.A(MEO.A(Me), JL.A(XRA.A(Nothing, WL.A(LOJ.C()), PV.A(214765), headerShareArgs, Nothing, Nothing, XSJ.C)))
                ' EHO does the same with labelRemainder and Me.GVA.
                Dim labelShareArgs As Object() = BSJ.C(XV.W(123036))
                labelShareArgs(XV.W(123040)) = Global.A.XZA.A(labelRemainder, Me.GVA)
                labelShareArgs(XV.W(123044)) = XV.W(123048)
                AI.A(EHO.A(Me), JL.A(XRA.A(Nothing, WL.A(LOJ.C()), PV.A(214765), labelShareArgs, Nothing, Nothing, XSJ.C)))

                ' The twenty-four fractions repeat the Double branch's, computed after HOA and TOA
                ' were sent from the rounded remainders.
                AI.A(MHO.A(Me), Global.A.UZA.A(FLN.A(tR / linedImageDataLength * XV.V(123052), XV.W(123060))))
                AI.A(ETO.A(Me), Global.A.UZA.A(FLN.A(gR / linedImageDataLength * XV.V(123064), XV.W(123072))))
                AI.A(WHO.A(Me), Global.A.UZA.A(FLN.A(bR / linedImageDataLength * XV.V(123076), XV.W(123084))))
                AI.A(IHO.A(Me), Global.A.UZA.A(FLN.A(Y / linedImageDataLength * XV.V(123088), XV.W(123096))))
                AI.A(RHO.A(Me), Global.A.UZA.A(FLN.A(M / linedImageDataLength * XV.V(123100), XV.W(123108))))
                AI.A(CEO.A(Me), Global.A.UZA.A(FLN.A(C / linedImageDataLength * XV.V(123112), XV.W(123120))))
                AI.A(OEO.A(Me), Global.A.UZA.A(FLN.A(metersLength / linedImageDataLength * XV.V(123124), XV.W(123132))))
                AI.A(KEO.A(Me), Global.A.UZA.A(FLN.A(centimetersLength / linedImageDataLength * XV.V(123136), XV.W(123144))))
                AI.A(UEO.A(Me), Global.A.UZA.A(FLN.A(millimetersLength / linedImageDataLength * XV.V(123148), XV.W(123156))))
                AI.A(EEO.A(Me), Global.A.UZA.A(FLN.A(inchLength / linedImageDataLength * XV.V(123160), XV.W(123168))))
                AI.A(FPO.A(Me), Global.A.UZA.A(FLN.A(ytHeight / linedImageDataLength * XV.V(123172), XV.W(123180))))
                AI.A(KPO.A(Me), Global.A.UZA.A(FLN.A(stnHeight / linedImageDataLength * XV.V(123184), XV.W(123192))))
                AI.A(RPO.A(Me), Global.A.UZA.A(FLN.A(sodaHeight / linedImageDataLength * XV.V(123196), XV.W(123204))))
                AI.A(TPO.A(Me), Global.A.UZA.A(FLN.A(miscTubHeight / linedImageDataLength * XV.V(123208), XV.W(123216))))
                AI.A(PPO.A(Me), Global.A.UZA.A(FLN.A(skinniesHeight / linedImageDataLength * XV.V(123220), XV.W(123228))))
                AI.A(AXO.A(Me), Global.A.UZA.A(FLN.A(truckHeight / linedImageDataLength * XV.V(123232), XV.W(123240))))
                AI.A(QXO.A(Me), Global.A.UZA.A(FLN.A(bowlingHeight / linedImageDataLength * XV.V(123244), XV.W(123252))))
                AI.A(ZXO.A(Me), Global.A.UZA.A(FLN.A(miscBswHeight / linedImageDataLength * XV.V(123256), XV.W(123264))))
                AI.A(NXO.A(Me), Global.A.UZA.A(FLN.A(miscLswHeight / linedImageDataLength * XV.V(123268), XV.W(123276))))
                AI.A(KXO.A(Me), Global.A.UZA.A(FLN.A(miscMswHeight / linedImageDataLength * XV.V(123280), XV.W(123288))))
                AI.A(IEO.A(Me), Global.A.UZA.A(FLN.A(JLN.A(YY.A(KY.A(Global.A.EOA.A(Me))) / linedImageDataLength) * XV.V(123292), XV.W(123300))))
                AI.A(SEO.A(Me), Global.A.UZA.A(FLN.A(JLN.A(YY.A(KY.A(HOA.A(Me))) / linedImageDataLength) * XV.V(123304), XV.W(123312))))
                AI.A(THO.A(Me), Global.A.UZA.A(FLN.A(JLN.A(YY.A(KY.A(Global.A.TOA.A(Me))) / linedImageDataLength) * XV.V(123316), XV.W(123324))))
                AI.A(YHO.A(Me), Global.A.UZA.A(FLN.A(JLN.A(YY.A(KY.A(Global.A.GOA.A(Me))) / linedImageDataLength) * XV.V(123328), XV.W(123336))))

                ' This case tests RNZ with greater-than, where the Double branch's similar case
                ' tests equality. Instead of sending constants it folds pairs: each sum goes to
                ' one control and the two sources then get CRA.A constants.
                If YY.A(TY.A(RNZ.A(Me))) > XV.V(123340) Then
                    If YY.A(TY.A(ADQ.A(Me))) = XV.V(123348) Then
                        ' The sum is read from MEO and EHO before the two CRA.A calls that follow
                        ' it, so it must stay above them. The JEO value produced through XRA.A
                        ' earlier is replaced here.
                        AI.A(JEO.A(Me), Global.A.UZA.A(FZM.A(KY.A(MEO.A(Me))) + FZM.A(KY.A(EHO.A(Me)))))
                        AI.A(MEO.A(Me), CRA.A(XV.W(123356)))
                        AI.A(EHO.A(Me), CRA.A(XV.W(123360)))
                        ' EOA becomes HOA plus TOA through FZM.A, replacing the value derived from
                        ' divZero. LEO, already computed from the earlier EOA, is not recomputed.
                        AI.A(Global.A.EOA.A(Me), Global.A.UZA.A(FZM.A(KY.A(HOA.A(Me))) + FZM.A(KY.A(Global.A.TOA.A(Me)))))
                        AI.A(HOA.A(Me), CRA.A(XV.W(123364)))
                        AI.A(Global.A.TOA.A(Me), CRA.A(XV.W(123368)))
                        ' IEO becomes SEO plus THO, replacing its fraction. The sums and the
                        ' low-value checks below see the folded values.
                        AI.A(IEO.A(Me), Global.A.UZA.A(FZM.A(KY.A(SEO.A(Me))) + FZM.A(KY.A(THO.A(Me)))))
                        AI.A(SEO.A(Me), CRA.A(XV.W(123372)))
                        AI.A(THO.A(Me), CRA.A(XV.W(123376)))
                    End If
                End If

                ' These sums run after the fold, so HZA, TTO, UTO and GTO include the moved
                ' values.
                AI.A(Global.A.HZA.A(Me), Global.A.UZA.A(MLN.A(KY.A(Global.A.EOA.A(Me))) + MLN.A(KY.A(Global.A.GOA.A(Me))) + MLN.A(KY.A(HOA.A(Me))) + MLN.A(KY.A(Global.A.TOA.A(Me))) +
                    MLN.A(KY.A(Global.A.UOA.A(Me))) + MLN.A(KY.A(Global.A.ROA.A(Me))) + MLN.A(KY.A(Global.A.BOA.A(Me))) + MLN.A(KY.A(Global.A.DOA.A(Me))) +
                    MLN.A(KY.A(Global.A.KOA.A(Me))) + MLN.A(KY.A(Global.A.YOA.A(Me))) + MLN.A(KY.A(Global.A.JOA.A(Me))) + MLN.A(KY.A(Global.A.FOA.A(Me))) +
                    MLN.A(KY.A(Global.A.IOA.A(Me))) + MLN.A(KY.A(Global.A.NOA.A(Me))) + MLN.A(KY.A(Global.A.LOA.A(Me))) + MLN.A(KY.A(Global.A.OOA.A(Me))) +
                    MLN.A(KY.A(Global.A.ZOA.A(Me))) + MLN.A(KY.A(Global.A.VOA.A(Me))) + MLN.A(KY.A(Global.A.MOA.A(Me))) + MLN.A(KY.A(Global.A.QOA.A(Me))) +
                    MLN.A(KY.A(Global.A.SOA.A(Me))) + MLN.A(KY.A(Global.A.WOA.A(Me))) + MLN.A(KY.A(Global.A.AOA.A(Me))) + MLN.A(KY.A(Global.A.COA.A(Me)))))
                AI.A(TTO.A(Me), Global.A.UZA.A(MLN.A(KY.A(LEO.A(Me))) + MLN.A(KY.A(FHO.A(Me))) + MLN.A(KY.A(AEO.A(Me))) + MLN.A(KY.A(UHO.A(Me))) +
                    MLN.A(KY.A(SHO.A(Me))) + MLN.A(KY.A(HTO.A(Me))) + MLN.A(KY.A(QHO.A(Me))) + MLN.A(KY.A(JHO.A(Me))) +
                    MLN.A(KY.A(GHO.A(Me))) + MLN.A(KY.A(WEO.A(Me))) + MLN.A(KY.A(NEO.A(Me))) + MLN.A(KY.A(DEO.A(Me))) +
                    MLN.A(KY.A(GEO.A(Me))) + MLN.A(KY.A(PEO.A(Me))) + MLN.A(KY.A(JPO.A(Me))) + MLN.A(KY.A(DPO.A(Me))) +
                    MLN.A(KY.A(UPO.A(Me))) + MLN.A(KY.A(HPO.A(Me))) + MLN.A(KY.A(XPO.A(Me))) + MLN.A(KY.A(WXO.A(Me))) +
                    MLN.A(KY.A(MXO.A(Me))) + MLN.A(KY.A(OXO.A(Me))) + MLN.A(KY.A(IXO.A(Me))) + MLN.A(KY.A(BXO.A(Me)))))
                AI.A(UTO.A(Me), Global.A.UZA.A(MLN.A(KY.A(JEO.A(Me))) + MLN.A(KY.A(DHO.A(Me))) + MLN.A(KY.A(MEO.A(Me))) + MLN.A(KY.A(EHO.A(Me))) +
                    MLN.A(KY.A(ZHO.A(Me))) + MLN.A(KY.A(XTO.A(Me))) + MLN.A(KY.A(CHO.A(Me))) + MLN.A(KY.A(LHO.A(Me))) +
                    MLN.A(KY.A(BHO.A(Me))) + MLN.A(KY.A(PHO.A(Me))) + MLN.A(KY.A(VEO.A(Me))) + MLN.A(KY.A(YEO.A(Me))) +
                    MLN.A(KY.A(REO.A(Me))) + MLN.A(KY.A(HEO.A(Me))) + MLN.A(KY.A(IPO.A(Me))) + MLN.A(KY.A(YPO.A(Me))) +
                    MLN.A(KY.A(BPO.A(Me))) + MLN.A(KY.A(GPO.A(Me))) + MLN.A(KY.A(EPO.A(Me))) + MLN.A(KY.A(CXO.A(Me))) +
                    MLN.A(KY.A(SXO.A(Me))) + MLN.A(KY.A(VXO.A(Me))) + MLN.A(KY.A(LXO.A(Me))) + MLN.A(KY.A(JXO.A(Me)))))
                AI.A(GTO.A(Me), Global.A.UZA.A(MLN.A(KY.A(IEO.A(Me))) + MLN.A(KY.A(YHO.A(Me))) + MLN.A(KY.A(SEO.A(Me))) + MLN.A(KY.A(THO.A(Me))) +
                    MLN.A(KY.A(MHO.A(Me))) + MLN.A(KY.A(ETO.A(Me))) + MLN.A(KY.A(WHO.A(Me))) + MLN.A(KY.A(IHO.A(Me))) +
                    MLN.A(KY.A(RHO.A(Me))) + MLN.A(KY.A(CEO.A(Me))) + MLN.A(KY.A(OEO.A(Me))) + MLN.A(KY.A(KEO.A(Me))) +
                    MLN.A(KY.A(UEO.A(Me))) + MLN.A(KY.A(EEO.A(Me))) + MLN.A(KY.A(FPO.A(Me))) + MLN.A(KY.A(KPO.A(Me))) +
                    MLN.A(KY.A(RPO.A(Me))) + MLN.A(KY.A(TPO.A(Me))) + MLN.A(KY.A(PPO.A(Me))) + MLN.A(KY.A(AXO.A(Me))) +
                    MLN.A(KY.A(QXO.A(Me))) + MLN.A(KY.A(ZXO.A(Me))) + MLN.A(KY.A(NXO.A(Me))) + MLN.A(KY.A(KXO.A(Me)))))

                Dim msgStr As String = ILN.A()
                Dim msg As String = NLN.A()
                ' These checks read HOA and TOA after the fold. When the fold ran, they compare
                ' CRA.A values rather than the computed remainders.
                If YY.A(KY.A(HOA.A(Me))) < XV.V(123380) Then
                    If YY.A(KY.A(Global.A.TOA.A(Me))) < XV.V(123388) Then
                        Dim wtop As MsgBoxResult = HO.A(LLN.A(), XV.W(123396), Nothing)
                        VLN.A(JXZ.A(Me), ZEO.A(Me), msgStr)
                        VLN.A(JXZ.A(Me), XHO.A(Me), msg)
                        Global.A.UGA.A(HOA.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(AEO.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(MEO.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(SEO.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(Global.A.TOA.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(UHO.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(EHO.A(Me), Global.A.XGA.A())
                        Global.A.UGA.A(THO.A(Me), Global.A.XGA.A())
                        Exit Sub
                    End If
                End If
                If YY.A(KY.A(HOA.A(Me))) < XV.V(123400) Then
                    Dim wtop As MsgBoxResult = HO.A(OLN.A(), XV.W(123408), Nothing)
                    VLN.A(JXZ.A(Me), ZEO.A(Me), msgStr)
                    Global.A.UGA.A(HOA.A(Me), Global.A.XGA.A())
                    Global.A.UGA.A(AEO.A(Me), Global.A.XGA.A())
                    Global.A.UGA.A(MEO.A(Me), Global.A.XGA.A())
                    Global.A.UGA.A(SEO.A(Me), Global.A.XGA.A())
                    Exit Sub
                End If
                If YY.A(KY.A(Global.A.TOA.A(Me))) < XV.V(123412) Then
                    Dim wtop As MsgBoxResult = HO.A(ZLN.A(), XV.W(123420), Nothing)
                    VLN.A(JXZ.A(Me), XHO.A(Me), msg)
                    Global.A.UGA.A(Global.A.TOA.A(Me), Global.A.XGA.A())
                    Global.A.UGA.A(UHO.A(Me), Global.A.XGA.A())
                    Global.A.UGA.A(EHO.A(Me), Global.A.XGA.A())
                    Global.A.UGA.A(THO.A(Me), Global.A.XGA.A())
                    Exit Sub
                End If

            Catch ex As Exception
                ' Logs under a different PV.A text from the Double branch's Catch but shows the
                ' same PV.A(214623) prefix. Like that Catch, it does not leave.
                HZ.A(ex)
                Utilities.LogError(PV.A(214776), ex)
                Dim Msg As MsgBoxResult = HO.A(String.Concat(PV.A(214623), PO.A(ex)), XV.W(123424), Nothing)
                TZ.A()
            End Try

        End If

        ' Or evaluates both operands, so the If() on Me.TMA is computed even when the constant
        ' operand alone decides. The message that may follow does not stop the method.
        If (If(Me.TMA, 1, 0) = XV.W(123428)) Or (XV.W(123432) <> 0) Then
            ' Reached whichever branch ran, including after either branch's Catch; ADQ is parsed
            ' once more here.
            If YY.A(TY.A(ADQ.A(Me))) >= XV.V(123436) Then
                Dim msg As MsgBoxResult = HO.A(PV.A(214895), XV.W(123444), Nothing)
            End If
        End If

        ' FXO adds the four non-item raw controls, EOA, HOA, TOA and GOA, the same four that
        ' Global.A.HZA.A adds besides the items. These sums run after either Catch too, so after a
        ' failed calculation they add whatever the controls held.
        AI.A(FXO.A(Me), Global.A.UZA.A(MLN.A(KY.A(Global.A.EOA.A(Me))) + MLN.A(KY.A(HOA.A(Me))) + MLN.A(KY.A(Global.A.TOA.A(Me))) + MLN.A(KY.A(Global.A.GOA.A(Me)))))
        ' YXO adds the non-item rounded controls LEO, AEO, UHO and FHO.
        AI.A(YXO.A(Me), Global.A.UZA.A(MLN.A(KY.A(LEO.A(Me))) + MLN.A(KY.A(AEO.A(Me))) + MLN.A(KY.A(UHO.A(Me))) + MLN.A(KY.A(FHO.A(Me)))))
        ' UXO adds JEO, MEO, EHO and DHO.
        AI.A(UXO.A(Me), Global.A.UZA.A(MLN.A(KY.A(JEO.A(Me))) + MLN.A(KY.A(MEO.A(Me))) + MLN.A(KY.A(EHO.A(Me))) + MLN.A(KY.A(DHO.A(Me)))))
        ' DXO adds the non-item fractions IEO, SEO, THO and YHO.
        AI.A(DXO.A(Me), Global.A.UZA.A(MLN.A(KY.A(IEO.A(Me))) + MLN.A(KY.A(SEO.A(Me))) + MLN.A(KY.A(THO.A(Me))) + MLN.A(KY.A(YHO.A(Me)))))
        ' Me.QOA is set from a constant once the subtotals are sent. It is a form member, separate
        ' from Global.A.QOA.A, the truckHeight control.
        Me.QOA = XV.W(123448) <> 0

        dontLeave = XV.W(123452) <> 0

        ' Each row access in this section goes through the same chain from Global.A.PVA.A(Me) with
        ' PV.A(18796) rather than a held reference.
        If Me.WIA Then
            ' These four are shared by the two row passes under FWM. storeLevel and storeThreshold
            ' are reloaded for each row they are used on.
            Dim matchKey As Object
            Dim storeKey As Object
            Dim storeLevel As Double
            Dim storeThreshold As Double
            ' Global.A.RZA.A supplies three lists: expiredList for the DIA search, and warnList
            ' and alertList for the FWM passes. The fixed-range pass and its messages use warnList
            ' and alertList as supplied here.
            Dim warnList As ArrayList = Global.A.RZA.A()
            Dim alertList As ArrayList = Global.A.RZA.A()
            Dim expiredList As ArrayList = Global.A.RZA.A()

            ' numbers holds KK.A through HY.A in the same order as the copies at the start of each
            ' branch. Both box-driven scans compare each row's key with these boxes' text.
            Dim numbers As TextBox() = {KK.A(Me), YK.A(Me), JK.A(Me), FK.A(Me), IK.A(Me), NK.A(Me), LK.A(Me), OK.A(Me), ZK.A(Me), VK.A(Me),
                                        MK.A(Me), QK.A(Me), SK.A(Me), WK.A(Me), AK.A(Me), CK.A(Me), XY.A(Me), PY.A(Me), EY.A(Me), HY.A(Me)}
            Dim rowIndex As Integer

            ' The DIA search has its own Try. Its Catch does not leave, so a failure here still
            ' lets the FWM block run.
            If Me.DIA Then
                Try
                    'search for entered existing values
                    Dim lastRow As Integer = Global.A.KZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796)))) - XV.W(123540)
                    ' The row range is fixed by constants. A row is collected when its date is
                    ' present, passes Global.A.XOA.A and DXS.A, and GKS.A of it against RO.A(Global.A.AZA.A())
                    ' reaches the constant.
                    For rowIndex = XV.W(123544) To XV.W(123556)
                        ' Each column is read through the full chain from Global.A.PVA.A(Me), so
                        ' the row is looked up once per column.
                        Dim entryKey As Object = Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowIndex), PV.A(18837))
                        Dim entryDate As Object = Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowIndex), PV.A(65728))
                        ' The Nothing test has to come first because Global.A.XOA.A and DXS.A are
                        ' applied to entryDate only once it is known to be present.
                        If entryDate IsNot Nothing Then
                            ' A row is dropped when Global.A.XOA.A holds for its date or DXS.A
                            ' does not; only then is GKS.A computed.
                            If Not Global.A.XOA.A(entryDate) Then
                                If DXS.A(entryDate) Then
                                    ' GKS.A receives HKS.A of RO.A(Global.A.AZA.A()) and TKS.A of
                                    ' the row's date. A result at or above the constant collects
                                    ' the key.
                                    If GKS.A(HKS.A(RO.A(Global.A.AZA.A())), TKS.A(entryDate)) >= XV.W(123548) Then
                                        Global.A.IZA.A(expiredList, Global.A.ZZA.W(entryKey))
                                    End If
                                End If
                            End If
                        End If
                    Next

                    ' Second expiry pass, driven by the number boxes. A row counts only if its
                    ' key matches a box's text under Global.A.YZA.A and its PV.A(18922) column passes
                    ' UO.A(GO.A(...)). A key collected by both passes is added to expiredList
                    ' twice.
                    For Each numberBox As TextBox In numbers
                        ' A For loop fixes its upper bound when it starts, so the row bound is
                        ' taken once per number box. Each box's scan starts again from the
                        ' constant first row.
                        For rowNumber As Integer = XV.W(123568) To Global.A.KZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796)))) - XV.W(123564)
                            Dim rowKey As Object = Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowNumber), PV.A(18837))
                            Dim rowDate As Object = Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowNumber), PV.A(65728))
                            Dim rowFlag As Object = Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowNumber), PV.A(18922))
                            ' DY.A compares the Global.A.YZA.A forms of the row key and the box
                            ' text, and only a result of 0 counts as a match. Every row is tested
                            ' against every box.
                            If DY.A(Global.A.YZA.A(Global.A.ZZA.W(rowKey)), Global.A.YZA.A(TY.A(numberBox)), XV.W(123572) <> 0) = 0 Then
                                ' Exit For leaves only the row loop. A matching row with no date
                                ' ends the scan for this box, and the next box begins from the
                                ' first row.
                                If rowDate Is Nothing Then
                                    Exit For
                                End If
                                If Not Global.A.XOA.A(rowDate) Then
                                    If DXS.A(rowDate) Then
                                        If GKS.A(HKS.A(RO.A(Global.A.AZA.A())), TKS.A(rowDate)) >= XV.W(123576) Then
                                            ' Unlike the fixed-range search, a row is collected
                                            ' here only when UO.A(GO.A(rowFlag)) also holds.
                                            If UO.A(GO.A(rowFlag)) Then
                                                Global.A.IZA.A(expiredList, Global.A.ZZA.W(rowKey))
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    Next

                    ' The collected keys are joined into one string and shown once; the loop's
                    ' branches pick the separator by position.
                    If Global.A.NZA.A(expiredList) > XV.W(123588) Then
                        Dim trstr As String = String.Empty
                        ' QuiJ holds Global.A.NZA.A of the list and never changes inside the loop,
                        ' while Qi starts equal to it. The QuiJ tests come first, so when QuiJ
                        ' matches either of the first two constants those branches handle every
                        ' item and the Qi tests are never reached.
                        Dim QuiJ As Integer = Global.A.NZA.A(expiredList)
                        Dim Qi As Integer = QuiJ
                        For Each listItem As Object In expiredList
                            ' Replaces trstr with the item, whatever it held.
                            If QuiJ = XV.W(123592) Then
                                trstr = JL.A(listItem)
                            ElseIf QuiJ = XV.W(123596) Then
                                If DY.A(trstr, String.Empty, XV.W(123600) <> 0) = 0 Then
                                    trstr = Global.A.ZZA.W(listItem)
                                Else
                                    trstr = OX.A(trstr, PV.A(18966), Global.A.ZZA.W(listItem))
                                End If
                            ElseIf Qi = QuiJ Then
                                trstr = JL.A(listItem)
                            ElseIf Qi = XV.W(123604) Then
                                If DY.A(trstr, String.Empty, XV.W(123608) <> 0) = 0 Then
                                    trstr = JL.A(listItem)
                                Else
                                    trstr = JL.A(YL.A(String.Concat(trstr, PV.A(18966)), listItem))
                                End If
                            ElseIf Qi <> QuiJ Then
                                trstr = JL.A(YL.A(String.Concat(trstr, PV.A(18977)), listItem))
                            End If
                            ' Qi drops by the same constant after every item, whichever branch
                            ' ran.
                            Qi = Qi - XV.W(123612)
                        Next
                        ' The message is OX.A of a leading PV.A text, the joined keys and a
                        ' trailing PV.A text. This search makes no CZA.A calls.
                        Dim Result As MsgBoxResult = HO.A(OX.A(PV.A(215207), trstr, PV.A(215244)), XV.W(123616), Nothing)
                    End If

                Catch ex As Exception
                    ' Reports through the same four calls as the other Catches and falls through
                    ' to the FWM test.
                    HZ.A(ex)
                    Utilities.LogError(PV.A(215347), ex)
                    Dim Msg As MsgBoxResult = HO.A(String.Concat(PV.A(215434), PO.A(ex)), XV.W(123620), Nothing)
                    TZ.A()
                End Try
            End If

            ' The level pass runs only when QB.A(FWM.A(Me)) holds; it does not depend on whether
            ' the DIA search ran.
            If QB.A(FWM.A(Me)) Then
                ' AndAlso keeps the HO.A prompt from showing unless BIA is set. A reply matching
                ' the constant ends the click before any row is touched and skips the help step.
                If Me.BIA AndAlso CInt(HO.A(PV.A(215598), XV.W(123624), Nothing)) = XV.W(123628) Then
                    Exit Sub
                End If
                ' One Try covers the fixed-range pass, its messages, the first Update and the
                ' per-box pass. Its Catch returns, so any exception not caught by the inner Try
                ' skips the rest, including the help step.
                Try
                    rowIndex = Global.A.KZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796)))) - XV.W(123632)
                    ' The row range is fixed by two constants, not by the KZA.A value read just
                    ' above.
                    For rowIndex = XV.W(123636) To XV.W(123736)
                        storeKey = Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowIndex), PV.A(18837))
                        ' storeLevel and storeThreshold come from the PV.A(18866) and PV.A(18897)
                        ' columns through Global.A.JZA.A. PV.A(18866) is also the column that
                        ' CZA.A later receives remainingDays for.
                        storeLevel = Global.A.JZA.A(Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowIndex), PV.A(18866)))
                        storeThreshold = Global.A.JZA.A(Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowIndex), PV.A(18897)))
                        ' Four keys are tested, each tied to one non-item control: EOA, HOA, TOA
                        ' and GOA, the four FXO adds. Any other key leaves remainingDays as the
                        ' previous row left it.
                        If Global.A.BZA.A(storeKey, PV.A(16487), XV.W(123640) <> 0) Then
                            ' With storeLevel 50 and EOA at 12.4, the Decimal passed to OV.SA is
                            ' 37.6. An EOA value of NaN or Infinity makes New Decimal throw, and
                            ' the outer Catch then returns.
                            remainingDays = OV.SA(New Decimal(storeLevel - YY.A(KY.A(Global.A.EOA.A(Me)))), XV.W(123644))
                            ' When EOA equals the constant, lockedFlag is assigned for this row;
                            ' while it is True, the warn and alert tests add nothing.
                            If YY.A(KY.A(Global.A.EOA.A(Me))) = XV.V(123648) Then
                                lockedFlag = CByte(XV.W(123656)) <> 0
                            End If
                        ElseIf Global.A.BZA.A(storeKey, PV.A(16504), XV.W(123660) <> 0) Then
                            ' The second key subtracts HOA's value and never touches lockedFlag.
                            remainingDays = OV.SA(New Decimal(storeLevel - YY.A(KY.A(HOA.A(Me)))), XV.W(123664))
                        ElseIf Global.A.BZA.A(storeKey, PV.A(16509), XV.W(123668) <> 0) Then
                            ' The third key subtracts TOA's value.
                            remainingDays = OV.SA(New Decimal(storeLevel - YY.A(KY.A(Global.A.TOA.A(Me)))), XV.W(123672))
                        ElseIf Global.A.BZA.A(storeKey, PV.A(16514), XV.W(123676) <> 0) Then
                            ' The fourth key subtracts GOA's value and, like the EOA key, assigns
                            ' lockedFlag when GOA equals a constant.
                            remainingDays = OV.SA(New Decimal(storeLevel - YY.A(KY.A(Global.A.GOA.A(Me)))), XV.W(123680))
                            If YY.A(KY.A(Global.A.GOA.A(Me))) = XV.V(123684) Then
                                lockedFlag = CByte(XV.W(123692)) <> 0
                            End If
                        End If
                        ' A warn entry needs ENA, remainingDays at or below storeThreshold and not
                        ' at or below a constant, lockedFlag False, and the PV.A(18922) column
                        ' passing UO.A(GO.A(...)). With threshold 10 and remainingDays 8, the row
                        ' qualifies when 8 is above that constant.
                        If Me.ENA AndAlso remainingDays <= storeThreshold Then
                            If Not (remainingDays <= XV.V(123696)) AndAlso Not lockedFlag Then
                                If UO.A(GO.A(Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowIndex), PV.A(18922)))) Then
                                    Global.A.IZA.A(warnList, Global.A.ZZA.W(storeKey))
                                End If
                            End If
                        End If
                        ' An alert entry needs XNA, remainingDays at or below a constant,
                        ' lockedFlag False and the same column test.
                        If Me.XNA Then
                            If remainingDays <= XV.V(123704) AndAlso Not lockedFlag Then
                                If UO.A(GO.A(Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowIndex), PV.A(18922)))) Then
                                    Global.A.IZA.A(alertList, Global.A.ZZA.W(storeKey))
                                End If
                            End If
                        End If
                        ' lockedFlag is reassigned from a constant after the tests, so a value set
                        ' by the EOA or GOA key covers only this row.
                        lockedFlag = CByte(XV.W(123712)) <> 0
                        ' A remainingDays at or below a constant is replaced by another constant
                        ' before it goes to CZA.A. This runs after the tests, so the warn and
                        ' alert checks saw the unreplaced value.
                        If remainingDays <= XV.V(123716) Then
                            remainingDays = XV.V(123724)
                        End If
                        ' In this pass only rows that pass the PV.A(18922) test get the new
                        ' level and the RO.A(Global.A.AZA.A()) value in PV.A(18945).
                        If UO.A(GO.A(Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowIndex), PV.A(18922)))) Then
                            ' The two CZA.A calls go to the same row index the values were read
                            ' from; no other call in this pass targets the rows.
                            Global.A.CZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowIndex), PV.A(18866), remainingDays)
                            Global.A.CZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowIndex), PV.A(18945), RO.A(Global.A.AZA.A()))
                        End If
                    Next

                    ' The alert keys are joined with the same positional rules as expiredList and
                    ' shown in one message after the row loop.
                    If Global.A.NZA.A(alertList) <> 0 Then
                        Dim trstr As String = String.Empty
                        Dim QuiJ As Integer = Global.A.NZA.A(alertList)
                        Dim Qi As Integer = QuiJ
                        For Each listItem As Object In alertList
                            If QuiJ = XV.W(123740) Then
                                trstr = JL.A(listItem)
                            ElseIf QuiJ = XV.W(123744) Then
                                If DY.A(trstr, String.Empty, XV.W(123748) <> 0) = 0 Then
                                    trstr = Global.A.ZZA.W(listItem)
                                Else
                                    trstr = OX.A(trstr, PV.A(18966), Global.A.ZZA.W(listItem))
                                End If
                            ElseIf Qi = QuiJ Then
                                trstr = JL.A(listItem)
                            ElseIf Qi = XV.W(123752) Then
                                If DY.A(trstr, String.Empty, XV.W(123756) <> 0) = 0 Then
                                    trstr = JL.A(listItem)
                                Else
                                    trstr = JL.A(YL.A(String.Concat(trstr, PV.A(18966)), listItem))
                                End If
                            ElseIf Qi <> QuiJ Then
                                trstr = JL.A(YL.A(String.Concat(trstr, PV.A(18977)), listItem))
                            End If
                            Qi = Qi - XV.W(123760)
                        Next
                        Dim Result As MsgBoxResult = HO.A(OX.A(PV.A(18982), trstr, PV.A(215820)), XV.W(123764), Nothing)
                    End If

                    ' The warn message requires ENA again and places sofix between two PV.A texts.
                    If Global.A.NZA.A(warnList) <> 0 AndAlso Me.ENA Then
                        Dim trstr As String = String.Empty
                        Dim QuiJ As Integer = Global.A.NZA.A(warnList)
                        Dim Qi As Integer = QuiJ
                        Dim sofix As Object
                        For Each listItem As Object In warnList
                            If QuiJ = XV.W(123768) Then
                                trstr = JL.A(listItem)
                            ElseIf QuiJ = XV.W(123772) Then
                                If DY.A(trstr, String.Empty, XV.W(123776) <> 0) = 0 Then
                                    trstr = Global.A.ZZA.W(listItem)
                                Else
                                    trstr = OX.A(trstr, PV.A(18966), Global.A.ZZA.W(listItem))
                                End If
                            ElseIf Qi = QuiJ Then
                                trstr = JL.A(listItem)
                            ElseIf Qi = XV.W(123780) Then
                                If DY.A(trstr, String.Empty, XV.W(123784) <> 0) = 0 Then
                                    trstr = JL.A(listItem)
                                Else
                                    trstr = JL.A(YL.A(String.Concat(trstr, PV.A(18966)), listItem))
                                End If
                            ElseIf Qi <> QuiJ Then
                                trstr = JL.A(YL.A(String.Concat(trstr, PV.A(18977)), listItem))
                            End If
                            Qi = Qi - XV.W(123788)
                        Next
                        ' sofix is PV.A(215982) when QuiJ equals a constant and PV.A(215987)
                        ' otherwise.
                        If QuiJ = XV.W(123792) Then
                            sofix = PV.A(215982)
                        Else
                            sofix = PV.A(215987)
                        End If
                        ' YL.A appends sofix and then PV.A(216128) to the OX.A result of the
                        ' leading text, the joined keys and a middle text.
                        Dim Result As MsgBoxResult = HO.A(YL.A(YL.A(OX.A(PV.A(215996), trstr, PV.A(216043)), sofix), PV.A(216128)), XV.W(123796), Nothing)
                    End If

                    ' Update receives the same object and argument that Fill used. Only the outer
                    ' Try covers it, so a failure here returns without the per-box pass or the
                    ' help step.
                    Dim savedRows As Integer = Global.A.XVA.A(Me).Update(Global.A.EVA.A(Global.A.PVA.A(Me)))
                    ' The per-box pass runs only when the row count less a constant reaches a
                    ' constant. warnList and alertList are passed to Global.A.DZA.A before being
                    ' refilled.
                    If Global.A.KZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796)))) - XV.W(123800) >= XV.W(123804) Then
                        Global.A.DZA.A(warnList)
                        Global.A.DZA.A(alertList)
                        For Each numberBox As TextBox In numbers
                            ' The upper bound is the KZA.A value less a constant, fixed when each
                            ' box's loop starts, so every row is compared with every box.
                            For rowNumber As Integer = XV.W(123816) To Global.A.KZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796)))) - XV.W(123812)
                                matchKey = Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowNumber), PV.A(18837))
                                ' Rows are matched to number boxes by key under Global.A.YZA.A. The
                                ' box's name from Global.A.FZA.A then picks which of the twenty item
                                ' amounts is taken off the stored level.
                                If DY.A(Global.A.YZA.A(Global.A.ZZA.W(matchKey)), Global.A.YZA.A(TY.A(numberBox)), XV.W(123820) <> 0) = 0 Then
                                    ' PV.A(18866) is read again, the column the fixed-range pass
                                    ' just gave CZA.A for some rows. A row handled in both passes
                                    ' therefore starts here from the level that pass produced.
                                    storeLevel = Global.A.JZA.A(Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowNumber), PV.A(18866)))
                                    storeThreshold = Global.A.JZA.A(Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowNumber), PV.A(18897)))
                                    ' boxName from Global.A.FZA.A is compared with twenty PV.A
                                    ' texts in turn. A match picks one of the twenty raw share
                                    ' controls, in share order, and subtracts its value from
                                    ' storeLevel. A name that matches none leaves remainingDays as
                                    ' it was.
                                    Dim boxName As String = Global.A.FZA.A(numberBox)
                                    If DY.A(boxName, PV.A(19893), XV.W(123824) <> 0) = 0 Then
                                        ' Only the first four matches, UOA, ROA, BOA and DOA, go
                                        ' through OV.SA(New Decimal(...)). With storeLevel 50 and
                                        ' UOA at 6.25, the Decimal is 43.75.
                                        remainingDays = OV.SA(New Decimal(storeLevel - YY.A(KY.A(Global.A.UOA.A(Me)))), XV.W(123828))
                                    ElseIf DY.A(boxName, PV.A(19912), XV.W(123832) <> 0) = 0 Then
                                        remainingDays = OV.SA(New Decimal(storeLevel - YY.A(KY.A(Global.A.ROA.A(Me)))), XV.W(123836))
                                    ElseIf DY.A(boxName, PV.A(19931), XV.W(123840) <> 0) = 0 Then
                                        remainingDays = OV.SA(New Decimal(storeLevel - YY.A(KY.A(Global.A.BOA.A(Me)))), XV.W(123844))
                                    ElseIf DY.A(boxName, PV.A(19950), XV.W(123848) <> 0) = 0 Then
                                        remainingDays = OV.SA(New Decimal(storeLevel - YY.A(KY.A(Global.A.DOA.A(Me)))), XV.W(123852))
                                    ElseIf DY.A(boxName, PV.A(19969), XV.W(123856) <> 0) = 0 Then
                                        ' From KOA onward the difference is kept as a plain
                                        ' Double: with storeLevel 50 and KOA at 6.25,
                                        ' remainingDays is 43.75.
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.KOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(19988), XV.W(123860) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.YOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20007), XV.W(123864) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.JOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20026), XV.W(123868) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.FOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20045), XV.W(123872) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.IOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20064), XV.W(123876) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.NOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20085), XV.W(123880) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.LOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20106), XV.W(123884) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.OOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20127), XV.W(123888) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.ZOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20148), XV.W(123892) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.VOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20169), XV.W(123896) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.MOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20190), XV.W(123900) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.QOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20211), XV.W(123904) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.SOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20232), XV.W(123908) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.WOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20253), XV.W(123912) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.AOA.A(Me)))
                                    ElseIf DY.A(boxName, PV.A(20274), XV.W(123916) <> 0) = 0 Then
                                        remainingDays = storeLevel - YY.A(KY.A(Global.A.COA.A(Me)))
                                    End If
                                    ' Neither lockedFlag nor the PV.A(18922) column test applies
                                    ' to the warn and alert additions in this pass, unlike the
                                    ' fixed-range pass.
                                    If Me.ENA AndAlso remainingDays <= storeThreshold Then
                                        If Not (remainingDays <= XV.V(123920)) Then
                                            Global.A.IZA.A(warnList, Global.A.ZZA.W(matchKey))
                                        End If
                                    End If
                                    If Me.XNA Then
                                        If remainingDays <= XV.V(123928) Then
                                            Global.A.IZA.A(alertList, Global.A.ZZA.W(matchKey))
                                        End If
                                    End If

                                    ' The alert and warn messages sit inside the row loop. Each
                                    ' matched row shows the lists as they stand, including keys
                                    ' added by earlier matches in this pass.
                                    If Global.A.NZA.A(alertList) <> 0 Then
                                        Dim trstr As String = String.Empty
                                        Dim QuiJ As Integer = Global.A.NZA.A(alertList)
                                        Dim Qi As Integer = QuiJ
                                        For Each listItem As Object In alertList
                                            If QuiJ = XV.W(123936) Then
                                                trstr = JL.A(listItem)
                                            ElseIf QuiJ = XV.W(123940) Then
                                                ' Unlike the earlier copies of this join, the QuiJ
                                                ' branch passes trstr to OX.A without first testing
                                                ' whether it is empty.
                                                trstr = OX.A(trstr, PV.A(18966), Global.A.ZZA.W(listItem))
                                            ElseIf Qi = QuiJ Then
                                                trstr = JL.A(listItem)
                                            ElseIf Qi = XV.W(123944) Then
                                                trstr = JL.A(YL.A(String.Concat(trstr, PV.A(18966)), listItem))
                                            ElseIf Qi <> QuiJ Then
                                                trstr = JL.A(YL.A(String.Concat(trstr, PV.A(18977)), listItem))
                                            End If
                                            Qi = Qi - XV.W(123948)
                                        Next
                                        Dim Result As MsgBoxResult = HO.A(OX.A(PV.A(18982), trstr, PV.A(215820)), XV.W(123952), Nothing)
                                    End If

                                    ' Repeats the fixed-range pass's warn wording, including
                                    ' sofix, and likewise requires ENA.
                                    If Global.A.NZA.A(warnList) <> 0 AndAlso Me.ENA Then
                                        Dim trstr As String = String.Empty
                                        Dim QuiJ As Integer = Global.A.NZA.A(warnList)
                                        Dim Qi As Integer = QuiJ
                                        Dim sofix As Object
                                        For Each listItem As Object In warnList
                                            If QuiJ = XV.W(123956) Then
                                                trstr = JL.A(listItem)
                                            ElseIf QuiJ = XV.W(123960) Then
                                                trstr = OX.A(trstr, PV.A(18966), Global.A.ZZA.W(listItem))
                                            ElseIf Qi = QuiJ Then
                                                trstr = JL.A(listItem)
                                            ElseIf Qi = XV.W(123964) Then
                                                trstr = JL.A(YL.A(String.Concat(trstr, PV.A(18966)), listItem))
                                            ElseIf Qi <> QuiJ Then
                                                trstr = JL.A(YL.A(String.Concat(trstr, PV.A(18977)), listItem))
                                            End If
                                            Qi = Qi - XV.W(123968)
                                        Next
                                        If QuiJ = XV.W(123972) Then
                                            sofix = PV.A(215982)
                                        Else
                                            sofix = PV.A(215987)
                                        End If
                                        Dim Result As MsgBoxResult = HO.A(YL.A(YL.A(OX.A(PV.A(215996), trstr, PV.A(216043)), sofix), PV.A(216128)), XV.W(123976), Nothing)
                                    End If

                                    ' The same replacement as in the fixed-range pass, applied
                                    ' after the tests and the messages.
                                    If remainingDays <= XV.V(123980) Then
                                        remainingDays = XV.V(123988)
                                    End If
                                    ' CZA.A gets the level only when the flag column passes, but
                                    ' the PV.A(18945) call below runs for every matched row. The
                                    ' fixed-range pass puts both calls under the flag test.
                                    If UO.A(GO.A(Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowNumber), PV.A(18922)))) Then
                                        Global.A.CZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowNumber), PV.A(18866), remainingDays)
                                    End If
                                    Global.A.CZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), PV.A(18796))), rowNumber), PV.A(18945), RO.A(Global.A.AZA.A()))
                                End If
                            Next
                        Next

                        ' A second Update follows the per-box changes. It has its own Try so that
                        ' DBConcurrencyException can be reported apart from other failures.
                        Try
                            Dim updatedRows As Integer = Global.A.XVA.A(Me).Update(Global.A.EVA.A(Global.A.PVA.A(Me)))
                        Catch ex As DBConcurrencyException
                            HZ.A(ex)
                            Utilities.LogError(PV.A(19183), ex)
                            Dim Msg As MsgBoxResult = HO.A(String.Concat(PV.A(216187), PO.A(ex)), XV.W(124004), Nothing)
                            TZ.A()
                            Return
                        Catch ex As Exception
                            HZ.A(ex)
                            Utilities.LogError(PV.A(19667), ex)
                            Dim Msg As MsgBoxResult = HO.A(String.Concat(PV.A(19768), PO.A(ex)), XV.W(124008), Nothing)
                            TZ.A()
                            Return
                        End Try
                    End If

                Catch ex As Exception
                    ' This Catch shows UAA.A(ex) where the others show PO.A(ex), and it returns.
                    HZ.A(ex)
                    Utilities.LogError(PV.A(216497), ex)
                    Dim Msg As MsgBoxResult = HO.A(String.Concat(PV.A(216594), UAA.A(ex)), XV.W(124012), Nothing)
                    TZ.A()
                    Return
                End Try
            End If
        End If

        ' Reached only when no earlier Return or Exit Sub ran. Failed validation, a low-value
        ' result, the BIA prompt's exit and failed updates all skip the help step.
        If KMA Then
            Utilities.ShowHelp(LO.A(), Me, PV.A(216721))
        End If

    End Sub

End Class
