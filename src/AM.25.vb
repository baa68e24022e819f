' Builds a text file from values obtained by calls that take the form, reads the file back into
' XQA and CNA, then either shows the HAO.A(Me) dialog or calls GKM.A on DAO.A(Me). Control first
' passes three gates: QOA, a nonzero RON.A(UON.A()) result, and KON.A on the PrinterSettings that
' BON.A returns and DON.A adjusts. In the write stage nearly every line sits behind its own
' SBQ.A(Me.YLA, …) test, so the text's shape depends on Me.YLA. A Boolean from Me.JOA picks one of
' two row layouts for the same items. The write and print stages each catch, log and report their
' own exceptions, while the read-back between them has no Catch.
Imports System.IO
Imports System.Drawing.Printing

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs for a click on either menu item. sender and e are not read, so both items take exactly
    ''' the same path and produce the same output. The stages run in a fixed order: the gates, the
    ''' write, handing the path to DAO.A(Me), the read-back into XQA and CNA, and then the dialog or
    ''' direct branch. Reordering them would let the read-back or the print stage see a file that
    ''' this run has not written yet.
    ''' </summary>
    Private Sub PWW(ByVal sender As Object, ByVal e As EventArgs) Handles AsSimpleTextListToolStripMenuItem.Click, FullToolStripMenuItem.Click
        ' First gate: with QOA False the method shows the PV.A(209784) message and returns before
        ' any printer settings are fetched or any file is touched.
        If Not Me.QOA Then
            ' The answer variables here and in the later message calls are assigned but never
            ' read. The method therefore continues or returns the same way whichever button the
            ' user picks. The style for this box comes from XV.W(134216).
            Dim answer As MsgBoxResult = Global.A.HO.A(Global.A.PV.A(209784), CType(Global.A.XV.W(134216), MsgBoxStyle), Nothing)
            Exit Sub
        End If
        ' Second gate: only an exact zero from RON.A(UON.A()) stops here, with the PV.A(209877)
        ' message. Any other result, a negative one included, goes on to the printer settings.
        If RON.A(UON.A()) = 0 Then
            Dim answer As MsgBoxResult = Global.A.HO.A(Global.A.PV.A(209877), CType(Global.A.XV.W(134220), MsgBoxStyle), Nothing)
            Exit Sub
        End If
        ' The PrinterSettings object comes from BON.A and goes to DON.A before KON.A tests it, so
        ' whatever DON.A sets is already in place for that test.
        Dim settings As PrinterSettings = BON.A()
        ' The second argument is built from ZD.A(OD.A(Me)). The same expression is later handed to
        ' TKM.A in both print branches. Changing it here but not there would let the settings test
        ' and the print stage work from different inputs.
        DON.A(settings, NBW.A(Global.A.ZD.A(Global.A.OD.A(Me))))
        ' Third gate: when KON.A(settings) is False, the Else at the end shows the PV.A(210175)
        ' message, and nothing is written, read or printed.
        If KON.A(settings) Then
            ' Declared outside the write stage's Try because it is assigned only after that Try
            ' has finished. It is closed by the Finally of the read-back.
            Dim reportStream As FileStream
            Try
                ' The file path is the expression String.Concat(UTA.A(PD.A(XD.A(V.bf))), PV.A(245756)). The
                ' same expression is built twice more: once where the path is handed to DAO.A(Me)
                ' and once where the file is opened for reading. All three must stay identical, or
                ' the read-back and the print use a different file from the one just written. The
                ' third argument is True whenever XV.W(134224) returns anything other than zero.
                Dim writer As StreamWriter = LIZ.A(Global.A.XD.A(Global.A.V.bf), String.Concat(Global.A.UTA.A(Global.A.PD.A(Global.A.XD.A(Global.A.V.bf))), Global.A.PV.A(245756)), Global.A.XV.W(134224) <> 0)
                ' The first content passed is TY.A(SD.A(Me)), followed by an empty string. In this
                ' method, text reaches writer only as FD.A arguments, so the order of the FD.A
                ' calls is the order of the lines. Moving a call moves its line.
                Global.A.FD.A(writer, Global.A.TY.A(Global.A.SD.A(Me)))
                Global.A.FD.A(writer, String.Empty)
                ' The optional section below needs both tests to hold. Because And is used rather
                ' than AndAlso, both SBQ.A calls run even when the first test fails. The first
                ' test turns a Boolean into 1 or 0 and compares it unsigned with XV.W(134232); if
                ' that returned 0, only a True flag would pass, since 1 > 0. The second test
                ' compares 1 or 0 directly with XV.W(134240). A negative XV.W(134232) makes CUInt
                ' throw OverflowException under VB's default overflow checks, which ends the write
                ' stage in the Catch below.
                If CUInt(If(SBQ.A(Me.YLA, Global.A.XV.W(134228)), 1, 0)) > CUInt(Global.A.XV.W(134232)) And If(SBQ.A(Me.YLA, Global.A.XV.W(134236)), 1, 0) = Global.A.XV.W(134240) Then
                    ' Two fixed strings and a blank open the optional section. They are passed
                    ' only when the combined test above holds.
                    Global.A.FD.A(writer, Global.A.PV.A(245791))
                    Global.A.FD.A(writer, Global.A.PV.A(245814))
                    Global.A.FD.A(writer, String.Empty)
                    ' Inside the section each line has its own SBQ.A test, so the two header
                    ' strings can appear with neither of the following lines under them.
                    If SBQ.A(Me.YLA, Global.A.XV.W(134244)) Then
                        Global.A.FD.A(writer, Global.A.OX.A(Global.A.PV.A(245837), Global.A.TY.A(RNZ.A(Me)), Global.A.PV.A(97488)))
                    End If
                    ' KO.A takes two values here, DNZ.A and UNZ.A, around PV.A(97493). The same
                    ' PV.A(245884)/PV.A(97493) pairing is reused further down for SDQ.A and WDQ.A,
                    ' so those two lines share their fixed text.
                    If SBQ.A(Me.YLA, Global.A.XV.W(134248)) Then
                        Global.A.FD.A(writer, Global.A.KO.A(Global.A.PV.A(245884), Global.A.TY.A(DNZ.A(Me)), Global.A.PV.A(97493), Global.A.TY.A(UNZ.A(Me))))
                    End If
                    ' This blank closes the optional section and is skipped together with it.
                    Global.A.FD.A(writer, String.Empty)
                End If
                ' From here on, the text no longer depends on the combined test. These two fixed
                ' strings and a blank are passed on every run that gets this far. PV.A(166631) is
                ' passed again under the final optional heading near the end.
                Global.A.FD.A(writer, Global.A.PV.A(219432))
                Global.A.FD.A(writer, Global.A.PV.A(166631))
                Global.A.FD.A(writer, String.Empty)
                ' Each of the next five lines is switched by its own SBQ.A index, from
                ' XV.W(134252) to XV.W(134268), so any subset of them can appear. This line and
                ' the RNZ.A line in the earlier section both end with PV.A(97488).
                If SBQ.A(Me.YLA, Global.A.XV.W(134252)) Then
                    Global.A.FD.A(writer, Global.A.OX.A(Global.A.PV.A(245939), Global.A.TY.A(ADQ.A(Me)), Global.A.PV.A(97488)))
                End If
                ' The PZA.A line and the BNZ.A line below share the trailing PV.A(93497), so a
                ' change to that string affects both lines.
                If SBQ.A(Me.YLA, Global.A.XV.W(134256)) Then
                    Global.A.FD.A(writer, Global.A.OX.A(Global.A.PV.A(245978), Global.A.TY.A(Global.A.PZA.A(Me)), Global.A.PV.A(93497)))
                End If
                If SBQ.A(Me.YLA, Global.A.XV.W(134260)) Then
                    Global.A.FD.A(writer, Global.A.OX.A(Global.A.PV.A(246011), Global.A.TY.A(BNZ.A(Me)), Global.A.PV.A(93497)))
                End If
                ' Same KO.A pattern as the DNZ.A/UNZ.A line in the optional section, with SDQ.A
                ' and WDQ.A as the two values around PV.A(97493).
                If SBQ.A(Me.YLA, Global.A.XV.W(134264)) Then
                    Global.A.FD.A(writer, Global.A.KO.A(Global.A.PV.A(245884), Global.A.TY.A(SDQ.A(Me)), Global.A.PV.A(97493), Global.A.TY.A(WDQ.A(Me))))
                End If
                ' Unlike its neighbours, this line does not go through TY.A, OX.A or KO.A. CRA.A
                ' is given the form's BVA member, and its result is appended directly to
                ' PV.A(246046).
                If SBQ.A(Me.YLA, Global.A.XV.W(134268)) Then
                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246046), Global.A.CRA.A(Me.BVA)))
                End If
                ' First of twenty blocks with the same shape. The SBQ.A test decides whether the
                ' block writes anything, and HWJ.C sizes a String array from XV.W(134276). Slots
                ' chosen by XV.W values receive, in turn, TY.A(KK.A(Me)), PV.A(246109),
                ' TY.A(XKO.A(Me)), PV.A(246128), TY.A(EKO.A(Me)), PV.A(246141) and
                ' TY.A(LAZ.A(Me)). JD.A then gets the whole array, and FD.A gets JD.A's result.
                ' All twenty blocks reuse PV.A(246109), PV.A(246128) and PV.A(246141) as
                ' separators, so changing one of those strings changes every block.
                If SBQ.A(Me.YLA, Global.A.XV.W(134272)) Then
                    ' The array must be long enough for every XV.W index assigned below. An index
                    ' at or past its length throws IndexOutOfRangeException, which the write
                    ' stage's Catch logs and shows. Everything after that point in the write stage
                    ' is then not passed.
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134276))
                    parts(Global.A.XV.W(134280)) = Global.A.TY.A(Global.A.KK.A(Me))
                    parts(Global.A.XV.W(134284)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134288)) = Global.A.TY.A(XKO.A(Me))
                    parts(Global.A.XV.W(134292)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134296)) = Global.A.TY.A(EKO.A(Me))
                    parts(Global.A.XV.W(134300)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134304)) = Global.A.TY.A(LAZ.A(Me))
                    ' JD.A receives the array only after all seven slots are set. The order of the
                    ' assignments above therefore does not matter, but the slot indices do.
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    ' An optional detail line for the same item follows the block only when this
                    ' second SBQ.A test also holds. It also needs LQW.A to accept FNN.A(KK.A(Me))
                    ' together with String.Empty and the Boolean from XV.W(134312).
                    ' FNN.A(KK.A(Me)) is called twice, once for the test and once for the text, so
                    ' both calls must resolve to the same item.
                    If SBQ.A(Me.YLA, Global.A.XV.W(134308)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.KK.A(Me)), String.Empty, Global.A.XV.W(134312) <> 0) Then
                            ' The detail text is PV.A(246170) followed by ZZA.W applied to
                            ' FNN.A(KK.A(Me)). The detail lines in this section and those in the
                            ' wide layout below all use this PV.A(246170) prefix.
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.KK.A(Me)))))
                        End If
                    End If
                End If
                ' Second block, built from YK.A, with RKO.A, BKO.A and OAZ.A in the value slots.
                ' Its gate, array size and slot indices all come from its own XV.W values, so each
                ' block can be switched or resized without touching the others.
                If SBQ.A(Me.YLA, Global.A.XV.W(134316)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134320))
                    parts(Global.A.XV.W(134324)) = Global.A.TY.A(Global.A.YK.A(Me))
                    parts(Global.A.XV.W(134328)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134332)) = Global.A.TY.A(RKO.A(Me))
                    parts(Global.A.XV.W(134336)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134340)) = Global.A.TY.A(BKO.A(Me))
                    parts(Global.A.XV.W(134344)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134348)) = Global.A.TY.A(OAZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134352)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.YK.A(Me)), String.Empty, Global.A.XV.W(134356) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.YK.A(Me)))))
                        End If
                    End If
                End If
                ' Third block, JK.A with LKO.A, ZKO.A and ZAZ.A. As in every block, the getter in
                ' the first slot is also the one passed to FNN.A for the detail line, so keep the
                ' two the same when editing.
                If SBQ.A(Me.YLA, Global.A.XV.W(134360)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134364))
                    parts(Global.A.XV.W(134368)) = Global.A.TY.A(Global.A.JK.A(Me))
                    parts(Global.A.XV.W(134372)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134376)) = Global.A.TY.A(LKO.A(Me))
                    parts(Global.A.XV.W(134380)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134384)) = Global.A.TY.A(ZKO.A(Me))
                    parts(Global.A.XV.W(134388)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134392)) = Global.A.TY.A(ZAZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134396)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.JK.A(Me)), String.Empty, Global.A.XV.W(134400) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.JK.A(Me)))))
                        End If
                    End If
                End If
                ' Fourth block, FK.A with XYO.A, EYO.A and VAZ.A. FK.A also supplies caption4 for
                ' the layout rows further down.
                If SBQ.A(Me.YLA, Global.A.XV.W(134404)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134408))
                    parts(Global.A.XV.W(134412)) = Global.A.TY.A(Global.A.FK.A(Me))
                    parts(Global.A.XV.W(134416)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134420)) = Global.A.TY.A(XYO.A(Me))
                    parts(Global.A.XV.W(134424)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134428)) = Global.A.TY.A(EYO.A(Me))
                    parts(Global.A.XV.W(134432)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134436)) = Global.A.TY.A(VAZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134440)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.FK.A(Me)), String.Empty, Global.A.XV.W(134444) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.FK.A(Me)))))
                        End If
                    End If
                End If
                ' Fifth block, IK.A with DYO.A, RYO.A and MAZ.A. The order of the blocks in the
                ' text follows the order of these If statements, not the size of the XV.W indices.
                If SBQ.A(Me.YLA, Global.A.XV.W(134448)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134452))
                    parts(Global.A.XV.W(134456)) = Global.A.TY.A(Global.A.IK.A(Me))
                    parts(Global.A.XV.W(134460)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134464)) = Global.A.TY.A(DYO.A(Me))
                    parts(Global.A.XV.W(134468)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134472)) = Global.A.TY.A(RYO.A(Me))
                    parts(Global.A.XV.W(134476)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134480)) = Global.A.TY.A(MAZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134484)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.IK.A(Me)), String.Empty, Global.A.XV.W(134488) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.IK.A(Me)))))
                        End If
                    End If
                End If
                ' Sixth block, NK.A with CKO.A, WKO.A and QAZ.A. When its gate is False, neither
                ' the row nor its detail line is written, because the detail test sits inside the
                ' gate.
                If SBQ.A(Me.YLA, Global.A.XV.W(134492)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134496))
                    parts(Global.A.XV.W(134500)) = Global.A.TY.A(Global.A.NK.A(Me))
                    parts(Global.A.XV.W(134504)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134508)) = Global.A.TY.A(CKO.A(Me))
                    parts(Global.A.XV.W(134512)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134516)) = Global.A.TY.A(WKO.A(Me))
                    parts(Global.A.XV.W(134520)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134524)) = Global.A.TY.A(QAZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134528)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.NK.A(Me)), String.Empty, Global.A.XV.W(134532) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.NK.A(Me)))))
                        End If
                    End If
                End If
                ' Seventh block, LK.A with NKO.A, FKO.A and SAZ.A. Its detail line needs three
                ' conditions at once: this gate, the XV.W(134572) gate, and a True result from
                ' LQW.A.
                If SBQ.A(Me.YLA, Global.A.XV.W(134536)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134540))
                    parts(Global.A.XV.W(134544)) = Global.A.TY.A(Global.A.LK.A(Me))
                    parts(Global.A.XV.W(134548)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134552)) = Global.A.TY.A(NKO.A(Me))
                    parts(Global.A.XV.W(134556)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134560)) = Global.A.TY.A(FKO.A(Me))
                    parts(Global.A.XV.W(134564)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134568)) = Global.A.TY.A(SAZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134572)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.LK.A(Me)), String.Empty, Global.A.XV.W(134576) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.LK.A(Me)))))
                        End If
                    End If
                End If
                ' Eighth block, OK.A with ADO.A, WDO.A and WAZ.A, laid out in the same seven slots
                ' as the blocks before it.
                If SBQ.A(Me.YLA, Global.A.XV.W(134580)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134584))
                    parts(Global.A.XV.W(134588)) = Global.A.TY.A(Global.A.OK.A(Me))
                    parts(Global.A.XV.W(134592)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134596)) = Global.A.TY.A(ADO.A(Me))
                    parts(Global.A.XV.W(134600)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134604)) = Global.A.TY.A(WDO.A(Me))
                    parts(Global.A.XV.W(134608)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134612)) = Global.A.TY.A(WAZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134616)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.OK.A(Me)), String.Empty, Global.A.XV.W(134620) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.OK.A(Me)))))
                        End If
                    End If
                End If
                ' Ninth block, ZK.A with LDO.A, IDO.A and AAZ.A. ZK.A is also the getter behind
                ' caption9.
                If SBQ.A(Me.YLA, Global.A.XV.W(134624)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134628))
                    parts(Global.A.XV.W(134632)) = Global.A.TY.A(Global.A.ZK.A(Me))
                    parts(Global.A.XV.W(134636)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134640)) = Global.A.TY.A(LDO.A(Me))
                    parts(Global.A.XV.W(134644)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134648)) = Global.A.TY.A(IDO.A(Me))
                    parts(Global.A.XV.W(134652)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134656)) = Global.A.TY.A(AAZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134660)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.ZK.A(Me)), String.Empty, Global.A.XV.W(134664) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.ZK.A(Me)))))
                        End If
                    End If
                End If
                ' Tenth block, VK.A with MUO.A, SUO.A and CAZ.A. VK.A is also the getter behind
                ' caption10.
                If SBQ.A(Me.YLA, Global.A.XV.W(134668)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134672))
                    parts(Global.A.XV.W(134676)) = Global.A.TY.A(Global.A.VK.A(Me))
                    parts(Global.A.XV.W(134680)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134684)) = Global.A.TY.A(MUO.A(Me))
                    parts(Global.A.XV.W(134688)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134692)) = Global.A.TY.A(SUO.A(Me))
                    parts(Global.A.XV.W(134696)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134700)) = Global.A.TY.A(CAZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134704)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.VK.A(Me)), String.Empty, Global.A.XV.W(134708) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.VK.A(Me)))))
                        End If
                    End If
                End If
                ' Eleventh block, MK.A with XDO.A, EDO.A and XCZ.A. From here the last value comes
                ' from a getter ending in CZ rather than AZ, with no other change to the layout.
                If SBQ.A(Me.YLA, Global.A.XV.W(134712)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134716))
                    parts(Global.A.XV.W(134720)) = Global.A.TY.A(Global.A.MK.A(Me))
                    parts(Global.A.XV.W(134724)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134728)) = Global.A.TY.A(XDO.A(Me))
                    parts(Global.A.XV.W(134732)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134736)) = Global.A.TY.A(EDO.A(Me))
                    parts(Global.A.XV.W(134740)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134744)) = Global.A.TY.A(XCZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134748)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.MK.A(Me)), String.Empty, Global.A.XV.W(134752) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.MK.A(Me)))))
                        End If
                    End If
                End If
                ' Twelfth block, QK.A with FUO.A, NUO.A and PCZ.A. The third argument of its LQW.A
                ' test is True whenever XV.W(134796) is nonzero.
                If SBQ.A(Me.YLA, Global.A.XV.W(134756)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134760))
                    parts(Global.A.XV.W(134764)) = Global.A.TY.A(Global.A.QK.A(Me))
                    parts(Global.A.XV.W(134768)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134772)) = Global.A.TY.A(FUO.A(Me))
                    parts(Global.A.XV.W(134776)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134780)) = Global.A.TY.A(NUO.A(Me))
                    parts(Global.A.XV.W(134784)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134788)) = Global.A.TY.A(PCZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134792)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.QK.A(Me)), String.Empty, Global.A.XV.W(134796) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.QK.A(Me)))))
                        End If
                    End If
                End If
                ' Thirteenth block, SK.A with UUO.A, BUO.A and ECZ.A, gated by XV.W(134800), with
                ' its detail line gated by XV.W(134836).
                If SBQ.A(Me.YLA, Global.A.XV.W(134800)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134804))
                    parts(Global.A.XV.W(134808)) = Global.A.TY.A(Global.A.SK.A(Me))
                    parts(Global.A.XV.W(134812)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134816)) = Global.A.TY.A(UUO.A(Me))
                    parts(Global.A.XV.W(134820)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134824)) = Global.A.TY.A(BUO.A(Me))
                    parts(Global.A.XV.W(134828)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134832)) = Global.A.TY.A(ECZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134836)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.SK.A(Me)), String.Empty, Global.A.XV.W(134840) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.SK.A(Me)))))
                        End If
                    End If
                End If
                ' Fourteenth block, WK.A with CGO.A, PUO.A and HCZ.A. WK.A also supplies
                ' caption14.
                If SBQ.A(Me.YLA, Global.A.XV.W(134844)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134848))
                    parts(Global.A.XV.W(134852)) = Global.A.TY.A(Global.A.WK.A(Me))
                    parts(Global.A.XV.W(134856)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134860)) = Global.A.TY.A(CGO.A(Me))
                    parts(Global.A.XV.W(134864)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134868)) = Global.A.TY.A(PUO.A(Me))
                    parts(Global.A.XV.W(134872)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134876)) = Global.A.TY.A(HCZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134880)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.WK.A(Me)), String.Empty, Global.A.XV.W(134884) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.WK.A(Me)))))
                        End If
                    End If
                End If
                ' Fifteenth block, AK.A with MBO.A, SBO.A and TCZ.A. AK.A also supplies caption15.
                If SBQ.A(Me.YLA, Global.A.XV.W(134888)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134892))
                    parts(Global.A.XV.W(134896)) = Global.A.TY.A(Global.A.AK.A(Me))
                    parts(Global.A.XV.W(134900)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134904)) = Global.A.TY.A(MBO.A(Me))
                    parts(Global.A.XV.W(134908)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134912)) = Global.A.TY.A(SBO.A(Me))
                    parts(Global.A.XV.W(134916)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134920)) = Global.A.TY.A(TCZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134924)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.AK.A(Me)), String.Empty, Global.A.XV.W(134928) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.AK.A(Me)))))
                        End If
                    End If
                End If
                ' Sixteenth block, CK.A with IBO.A, LBO.A and GCZ.A. CK.A also supplies caption16.
                If SBQ.A(Me.YLA, Global.A.XV.W(134932)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134936))
                    parts(Global.A.XV.W(134940)) = Global.A.TY.A(Global.A.CK.A(Me))
                    parts(Global.A.XV.W(134944)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134948)) = Global.A.TY.A(IBO.A(Me))
                    parts(Global.A.XV.W(134952)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(134956)) = Global.A.TY.A(LBO.A(Me))
                    parts(Global.A.XV.W(134960)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(134964)) = Global.A.TY.A(GCZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(134968)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.CK.A(Me)), String.Empty, Global.A.XV.W(134972) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.CK.A(Me)))))
                        End If
                    End If
                End If
                ' Seventeenth block, XY.A with BBO.A, KBO.A and UCZ.A. XY.A also supplies
                ' caption17.
                If SBQ.A(Me.YLA, Global.A.XV.W(134976)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(134980))
                    parts(Global.A.XV.W(134984)) = Global.A.TY.A(Global.A.XY.A(Me))
                    parts(Global.A.XV.W(134988)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(134992)) = Global.A.TY.A(BBO.A(Me))
                    parts(Global.A.XV.W(134996)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(135000)) = Global.A.TY.A(KBO.A(Me))
                    parts(Global.A.XV.W(135004)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(135008)) = Global.A.TY.A(UCZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(135012)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.XY.A(Me)), String.Empty, Global.A.XV.W(135016) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.XY.A(Me)))))
                        End If
                    End If
                End If
                ' Eighteenth block, PY.A with EBO.A, TBO.A and RCZ.A. PY.A also supplies
                ' caption18.
                If SBQ.A(Me.YLA, Global.A.XV.W(135020)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(135024))
                    parts(Global.A.XV.W(135028)) = Global.A.TY.A(Global.A.PY.A(Me))
                    parts(Global.A.XV.W(135032)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(135036)) = Global.A.TY.A(EBO.A(Me))
                    parts(Global.A.XV.W(135040)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(135044)) = Global.A.TY.A(TBO.A(Me))
                    parts(Global.A.XV.W(135048)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(135052)) = Global.A.TY.A(RCZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(135056)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.PY.A(Me)), String.Empty, Global.A.XV.W(135060) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.PY.A(Me)))))
                        End If
                    End If
                End If
                ' Nineteenth block, EY.A with SRO.A, ARO.A and BCZ.A. EY.A also supplies
                ' caption19.
                If SBQ.A(Me.YLA, Global.A.XV.W(135064)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(135068))
                    parts(Global.A.XV.W(135072)) = Global.A.TY.A(Global.A.EY.A(Me))
                    parts(Global.A.XV.W(135076)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(135080)) = Global.A.TY.A(SRO.A(Me))
                    parts(Global.A.XV.W(135084)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(135088)) = Global.A.TY.A(ARO.A(Me))
                    parts(Global.A.XV.W(135092)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(135096)) = Global.A.TY.A(BCZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(135100)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.EY.A(Me)), String.Empty, Global.A.XV.W(135104) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.EY.A(Me)))))
                        End If
                    End If
                End If
                ' Last of the twenty blocks, HY.A with LRO.A, ZRO.A and DCZ.A. A new block added
                ' after it would need its own gate, size and slot indices, as each block here has.
                If SBQ.A(Me.YLA, Global.A.XV.W(135108)) Then
                    Dim parts As String() = HWJ.C(Global.A.XV.W(135112))
                    parts(Global.A.XV.W(135116)) = Global.A.TY.A(Global.A.HY.A(Me))
                    parts(Global.A.XV.W(135120)) = Global.A.PV.A(246109)
                    parts(Global.A.XV.W(135124)) = Global.A.TY.A(LRO.A(Me))
                    parts(Global.A.XV.W(135128)) = Global.A.PV.A(246128)
                    parts(Global.A.XV.W(135132)) = Global.A.TY.A(ZRO.A(Me))
                    parts(Global.A.XV.W(135136)) = Global.A.PV.A(246141)
                    parts(Global.A.XV.W(135140)) = Global.A.TY.A(DCZ.A(Me))
                    Global.A.FD.A(writer, Global.A.JD.A(parts))
                    If SBQ.A(Me.YLA, Global.A.XV.W(135144)) Then
                        If Global.A.LQW.A(FNN.A(Global.A.HY.A(Me)), String.Empty, Global.A.XV.W(135148) <> 0) Then
                            Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.HY.A(Me)))))
                        End If
                    End If
                End If
                ' This blank follows the twenty blocks even when none of them wrote anything.
                Global.A.FD.A(writer, String.Empty)

                ' Twenty captions are computed here whether or not their rows are written later,
                ' and both layout branches reuse them. Each caption is TY.A of a getter, or
                ' PV.A(246199) in its place when OKQ.A accepts that text. For example, if OKQ.A
                ' returns True for TY.A(KK.A(Me)), caption1 becomes PV.A(246199) in either branch.
                ' TY.A is called twice per caption on the same getter, once for the test and once
                ' for the value.
                Dim caption1 As String
                If OKQ.A(Global.A.TY.A(Global.A.KK.A(Me))) Then
                    caption1 = Global.A.PV.A(246199)
                Else
                    caption1 = Global.A.TY.A(Global.A.KK.A(Me))
                End If
                ' caption2 through caption20 repeat this rule. They use the first-slot getters of
                ' the twenty blocks above, in the same order, so caption n and block n refer to
                ' the same item.
                Dim caption2 As String
                If OKQ.A(Global.A.TY.A(Global.A.YK.A(Me))) Then
                    caption2 = Global.A.PV.A(246199)
                Else
                    caption2 = Global.A.TY.A(Global.A.YK.A(Me))
                End If
                Dim caption3 As String
                If OKQ.A(Global.A.TY.A(Global.A.JK.A(Me))) Then
                    caption3 = Global.A.PV.A(246199)
                Else
                    caption3 = Global.A.TY.A(Global.A.JK.A(Me))
                End If
                Dim caption4 As String
                If OKQ.A(Global.A.TY.A(Global.A.FK.A(Me))) Then
                    caption4 = Global.A.PV.A(246199)
                Else
                    caption4 = Global.A.TY.A(Global.A.FK.A(Me))
                End If
                ' caption5 heads a row that carries three values rather than four in the wide
                ' layout. Captions 6 to 10 share that shorter form.
                Dim caption5 As String
                If OKQ.A(Global.A.TY.A(Global.A.IK.A(Me))) Then
                    caption5 = Global.A.PV.A(246199)
                Else
                    caption5 = Global.A.TY.A(Global.A.IK.A(Me))
                End If
                Dim caption6 As String
                If OKQ.A(Global.A.TY.A(Global.A.NK.A(Me))) Then
                    caption6 = Global.A.PV.A(246199)
                Else
                    caption6 = Global.A.TY.A(Global.A.NK.A(Me))
                End If
                ' caption7 comes from LK.A, while its rows take their first value from
                ' Global.A.JOA.A(Me).
                Dim caption7 As String
                If OKQ.A(Global.A.TY.A(Global.A.LK.A(Me))) Then
                    caption7 = Global.A.PV.A(246199)
                Else
                    caption7 = Global.A.TY.A(Global.A.LK.A(Me))
                End If
                Dim caption8 As String
                If OKQ.A(Global.A.TY.A(Global.A.OK.A(Me))) Then
                    caption8 = Global.A.PV.A(246199)
                Else
                    caption8 = Global.A.TY.A(Global.A.OK.A(Me))
                End If
                Dim caption9 As String
                If OKQ.A(Global.A.TY.A(Global.A.ZK.A(Me))) Then
                    caption9 = Global.A.PV.A(246199)
                Else
                    caption9 = Global.A.TY.A(Global.A.ZK.A(Me))
                End If
                Dim caption10 As String
                If OKQ.A(Global.A.TY.A(Global.A.VK.A(Me))) Then
                    caption10 = Global.A.PV.A(246199)
                Else
                    caption10 = Global.A.TY.A(Global.A.VK.A(Me))
                End If
                ' caption11 to caption14 head ten-slot rows again in the wide layout, like
                ' caption1 to caption4.
                Dim caption11 As String
                If OKQ.A(Global.A.TY.A(Global.A.MK.A(Me))) Then
                    caption11 = Global.A.PV.A(246199)
                Else
                    caption11 = Global.A.TY.A(Global.A.MK.A(Me))
                End If
                Dim caption12 As String
                If OKQ.A(Global.A.TY.A(Global.A.QK.A(Me))) Then
                    caption12 = Global.A.PV.A(246199)
                Else
                    caption12 = Global.A.TY.A(Global.A.QK.A(Me))
                End If
                Dim caption13 As String
                If OKQ.A(Global.A.TY.A(Global.A.SK.A(Me))) Then
                    caption13 = Global.A.PV.A(246199)
                Else
                    caption13 = Global.A.TY.A(Global.A.SK.A(Me))
                End If
                Dim caption14 As String
                If OKQ.A(Global.A.TY.A(Global.A.WK.A(Me))) Then
                    caption14 = Global.A.PV.A(246199)
                Else
                    caption14 = Global.A.TY.A(Global.A.WK.A(Me))
                End If
                ' caption15 to caption20 head eight-slot rows in both layouts.
                Dim caption15 As String
                If OKQ.A(Global.A.TY.A(Global.A.AK.A(Me))) Then
                    caption15 = Global.A.PV.A(246199)
                Else
                    caption15 = Global.A.TY.A(Global.A.AK.A(Me))
                End If
                Dim caption16 As String
                If OKQ.A(Global.A.TY.A(Global.A.CK.A(Me))) Then
                    caption16 = Global.A.PV.A(246199)
                Else
                    caption16 = Global.A.TY.A(Global.A.CK.A(Me))
                End If
                Dim caption17 As String
                If OKQ.A(Global.A.TY.A(Global.A.XY.A(Me))) Then
                    caption17 = Global.A.PV.A(246199)
                Else
                    caption17 = Global.A.TY.A(Global.A.XY.A(Me))
                End If
                Dim caption18 As String
                If OKQ.A(Global.A.TY.A(Global.A.PY.A(Me))) Then
                    caption18 = Global.A.PV.A(246199)
                Else
                    caption18 = Global.A.TY.A(Global.A.PY.A(Me))
                End If
                Dim caption19 As String
                If OKQ.A(Global.A.TY.A(Global.A.EY.A(Me))) Then
                    caption19 = Global.A.PV.A(246199)
                Else
                    caption19 = Global.A.TY.A(Global.A.EY.A(Me))
                End If
                ' caption20, from HY.A, is the last. All twenty captions are set before any layout
                ' row is written, so no row reads an unset caption.
                Dim caption20 As String
                If OKQ.A(Global.A.TY.A(Global.A.HY.A(Me))) Then
                    caption20 = Global.A.PV.A(246199)
                Else
                    caption20 = Global.A.TY.A(Global.A.HY.A(Me))
                End If

                ' These two fixed strings are passed before the layout rows, so they head the
                ' section whichever layout Me.JOA selects.
                Global.A.FD.A(writer, Global.A.PV.A(55610))
                Global.A.FD.A(writer, Global.A.PV.A(246218))

                ' Me.JOA is read once into layoutFlag, so the branch choice and the comparison
                ' below use the same value. It is a different member from Global.A.JOA.A(Me),
                ' which supplies a value in the caption7 rows.
                Dim layoutFlag As Boolean = Me.JOA
                ' True selects the wide layout. False goes to the Else, which writes the same
                ' twenty-four rows in a narrower form.
                If layoutFlag Then
                    ' layoutFlag is True at this point, so this test compares 1 with XV.W(135152).
                    ' If XV.W(135152) returns anything other than 1, no layout row is written at
                    ' all. The Else below belongs to the outer If, so it is not taken either.
                    If If(layoutFlag, 1, 0) = Global.A.XV.W(135152) Then
                        ' First of four rows with fixed labels. Values in this section go through
                        ' KY.A, not TY.A as in the blocks above. The row has nine slots: the label
                        ' PV.A(246233), then four KY.A values separated by PV.A(246256),
                        ' PV.A(246267) and PV.A(246274), and PV.A(246291) at the end.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135156)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135160))
                            parts(Global.A.XV.W(135164)) = Global.A.PV.A(246233)
                            parts(Global.A.XV.W(135168)) = Global.A.KY.A(Global.A.EOA.A(Me))
                            parts(Global.A.XV.W(135172)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135176)) = Global.A.KY.A(LEO.A(Me))
                            parts(Global.A.XV.W(135180)) = Global.A.PV.A(246267)
                            parts(Global.A.XV.W(135184)) = Global.A.KY.A(JEO.A(Me))
                            parts(Global.A.XV.W(135188)) = Global.A.PV.A(246274)
                            parts(Global.A.XV.W(135192)) = Global.A.KY.A(IEO.A(Me))
                            parts(Global.A.XV.W(135196)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                        End If
                        ' Second fixed row, labelled PV.A(246314), with HOA.A, AEO.A, MEO.A and
                        ' SEO.A in the same nine-slot order as the row above.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135200)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135204))
                            parts(Global.A.XV.W(135208)) = Global.A.PV.A(246314)
                            parts(Global.A.XV.W(135212)) = Global.A.KY.A(Global.A.HOA.A(Me))
                            parts(Global.A.XV.W(135216)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135220)) = Global.A.KY.A(AEO.A(Me))
                            parts(Global.A.XV.W(135224)) = Global.A.PV.A(246267)
                            parts(Global.A.XV.W(135228)) = Global.A.KY.A(MEO.A(Me))
                            parts(Global.A.XV.W(135232)) = Global.A.PV.A(246274)
                            parts(Global.A.XV.W(135236)) = Global.A.KY.A(SEO.A(Me))
                            parts(Global.A.XV.W(135240)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                        End If
                        ' Third fixed row. Its label PV.A(97468) is the same string the Else
                        ' branch uses for its TOA.A row.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135244)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135248))
                            parts(Global.A.XV.W(135252)) = Global.A.PV.A(97468)
                            parts(Global.A.XV.W(135256)) = Global.A.KY.A(Global.A.TOA.A(Me))
                            parts(Global.A.XV.W(135260)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135264)) = Global.A.KY.A(UHO.A(Me))
                            parts(Global.A.XV.W(135268)) = Global.A.PV.A(246267)
                            parts(Global.A.XV.W(135272)) = Global.A.KY.A(EHO.A(Me))
                            parts(Global.A.XV.W(135276)) = Global.A.PV.A(246274)
                            parts(Global.A.XV.W(135280)) = Global.A.KY.A(THO.A(Me))
                            parts(Global.A.XV.W(135284)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                        End If
                        ' Fourth fixed row, PV.A(246325) with GOA.A, FHO.A, DHO.A and YHO.A. It is
                        ' the last fixed row before the captioned ones.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135288)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135292))
                            parts(Global.A.XV.W(135296)) = Global.A.PV.A(246325)
                            parts(Global.A.XV.W(135300)) = Global.A.KY.A(Global.A.GOA.A(Me))
                            parts(Global.A.XV.W(135304)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135308)) = Global.A.KY.A(FHO.A(Me))
                            parts(Global.A.XV.W(135312)) = Global.A.PV.A(246267)
                            parts(Global.A.XV.W(135316)) = Global.A.KY.A(DHO.A(Me))
                            parts(Global.A.XV.W(135320)) = Global.A.PV.A(246274)
                            parts(Global.A.XV.W(135324)) = Global.A.KY.A(YHO.A(Me))
                            parts(Global.A.XV.W(135328)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                        End If
                        ' Captioned rows start here, with ten slots: the caption, PV.A(97496),
                        ' then four KY.A values with the same separators as the fixed rows.
                        ' Captions 1 to 4 and 11 to 14 use this ten-slot form.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135332)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135336))
                            parts(Global.A.XV.W(135340)) = caption1
                            parts(Global.A.XV.W(135344)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135348)) = Global.A.KY.A(Global.A.UOA.A(Me))
                            parts(Global.A.XV.W(135352)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135356)) = Global.A.KY.A(SHO.A(Me))
                            parts(Global.A.XV.W(135360)) = Global.A.PV.A(246267)
                            parts(Global.A.XV.W(135364)) = Global.A.KY.A(ZHO.A(Me))
                            parts(Global.A.XV.W(135368)) = Global.A.PV.A(246274)
                            parts(Global.A.XV.W(135372)) = Global.A.KY.A(MHO.A(Me))
                            parts(Global.A.XV.W(135376)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            ' The detail line for an item can appear twice: once after its block
                            ' above and once here. Each copy sits behind its own SBQ.A index,
                            ' XV.W(134308) for the block and XV.W(135380) here.
                            If SBQ.A(Me.YLA, Global.A.XV.W(135380)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.KK.A(Me)), String.Empty, Global.A.XV.W(135384) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.KK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption2 row: ROA.A, HTO.A, XTO.A and ETO.A, followed by the YK.A detail
                        ' line behind XV.W(135436).
                        If SBQ.A(Me.YLA, Global.A.XV.W(135388)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135392))
                            parts(Global.A.XV.W(135396)) = caption2
                            parts(Global.A.XV.W(135400)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135404)) = Global.A.KY.A(Global.A.ROA.A(Me))
                            parts(Global.A.XV.W(135408)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135412)) = Global.A.KY.A(HTO.A(Me))
                            parts(Global.A.XV.W(135416)) = Global.A.PV.A(246267)
                            parts(Global.A.XV.W(135420)) = Global.A.KY.A(XTO.A(Me))
                            parts(Global.A.XV.W(135424)) = Global.A.PV.A(246274)
                            parts(Global.A.XV.W(135428)) = Global.A.KY.A(ETO.A(Me))
                            parts(Global.A.XV.W(135432)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(135436)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.YK.A(Me)), String.Empty, Global.A.XV.W(135440) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.YK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption3 row: BOA.A, QHO.A, CHO.A and WHO.A, followed by the JK.A detail
                        ' line.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135444)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135448))
                            parts(Global.A.XV.W(135452)) = caption3
                            parts(Global.A.XV.W(135456)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135460)) = Global.A.KY.A(Global.A.BOA.A(Me))
                            parts(Global.A.XV.W(135464)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135468)) = Global.A.KY.A(QHO.A(Me))
                            parts(Global.A.XV.W(135472)) = Global.A.PV.A(246267)
                            parts(Global.A.XV.W(135476)) = Global.A.KY.A(CHO.A(Me))
                            parts(Global.A.XV.W(135480)) = Global.A.PV.A(246274)
                            parts(Global.A.XV.W(135484)) = Global.A.KY.A(WHO.A(Me))
                            parts(Global.A.XV.W(135488)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(135492)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.JK.A(Me)), String.Empty, Global.A.XV.W(135496) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.JK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption4 row: DOA.A, JHO.A, LHO.A and IHO.A. This is the last ten-slot
                        ' row before the shorter ones.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135500)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135504))
                            parts(Global.A.XV.W(135508)) = caption4
                            parts(Global.A.XV.W(135512)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135516)) = Global.A.KY.A(Global.A.DOA.A(Me))
                            parts(Global.A.XV.W(135520)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135524)) = Global.A.KY.A(JHO.A(Me))
                            parts(Global.A.XV.W(135528)) = Global.A.PV.A(246267)
                            parts(Global.A.XV.W(135532)) = Global.A.KY.A(LHO.A(Me))
                            parts(Global.A.XV.W(135536)) = Global.A.PV.A(246274)
                            parts(Global.A.XV.W(135540)) = Global.A.KY.A(IHO.A(Me))
                            parts(Global.A.XV.W(135544)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(135548)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.FK.A(Me)), String.Empty, Global.A.XV.W(135552) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.FK.A(Me)))))
                                End If
                            End If
                        End If
                        ' From caption5 the row shrinks to eight slots: three KY.A values, with
                        ' PV.A(246362) in place of the PV.A(246267)…PV.A(246274) separators.
                        ' Captions 5 to 10 and 15 to 20 use this form. The Else branch gives these
                        ' rows a different middle getter, here BHO.A instead of GHO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135556)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135560))
                            parts(Global.A.XV.W(135564)) = caption5
                            parts(Global.A.XV.W(135568)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135572)) = Global.A.KY.A(Global.A.KOA.A(Me))
                            parts(Global.A.XV.W(135576)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135580)) = Global.A.KY.A(GHO.A(Me))
                            parts(Global.A.XV.W(135584)) = Global.A.PV.A(246362)
                            parts(Global.A.XV.W(135588)) = Global.A.KY.A(RHO.A(Me))
                            parts(Global.A.XV.W(135592)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(135596)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.IK.A(Me)), String.Empty, Global.A.XV.W(135600) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.IK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption6 row: YOA.A, WEO.A and CEO.A. The narrow layout uses PHO.A in
                        ' place of WEO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135604)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135608))
                            parts(Global.A.XV.W(135612)) = caption6
                            parts(Global.A.XV.W(135616)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135620)) = Global.A.KY.A(Global.A.YOA.A(Me))
                            parts(Global.A.XV.W(135624)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135628)) = Global.A.KY.A(WEO.A(Me))
                            parts(Global.A.XV.W(135632)) = Global.A.PV.A(246362)
                            parts(Global.A.XV.W(135636)) = Global.A.KY.A(CEO.A(Me))
                            parts(Global.A.XV.W(135640)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(135644)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.NK.A(Me)), String.Empty, Global.A.XV.W(135648) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.NK.A(Me)))))
                                End If
                            End If
                        End If
                        ' Global.A.JOA.A(Me) here is a call, not the Me.JOA member that chose this
                        ' branch. The narrow layout uses VEO.A in place of NEO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135652)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135656))
                            parts(Global.A.XV.W(135660)) = caption7
                            parts(Global.A.XV.W(135664)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135668)) = Global.A.KY.A(Global.A.JOA.A(Me))
                            parts(Global.A.XV.W(135672)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135676)) = Global.A.KY.A(NEO.A(Me))
                            parts(Global.A.XV.W(135680)) = Global.A.PV.A(246362)
                            parts(Global.A.XV.W(135684)) = Global.A.KY.A(OEO.A(Me))
                            parts(Global.A.XV.W(135688)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(135692)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.LK.A(Me)), String.Empty, Global.A.XV.W(135696) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.LK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption8 row: FOA.A, DEO.A and KEO.A. The narrow layout uses YEO.A in
                        ' place of DEO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135700)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135704))
                            parts(Global.A.XV.W(135708)) = caption8
                            parts(Global.A.XV.W(135712)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135716)) = Global.A.KY.A(Global.A.FOA.A(Me))
                            parts(Global.A.XV.W(135720)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135724)) = Global.A.KY.A(DEO.A(Me))
                            parts(Global.A.XV.W(135728)) = Global.A.PV.A(246362)
                            parts(Global.A.XV.W(135732)) = Global.A.KY.A(KEO.A(Me))
                            parts(Global.A.XV.W(135736)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(135740)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.OK.A(Me)), String.Empty, Global.A.XV.W(135744) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.OK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption9 row: IOA.A, GEO.A and UEO.A. The narrow layout uses REO.A in
                        ' place of GEO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135748)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135752))
                            parts(Global.A.XV.W(135756)) = caption9
                            parts(Global.A.XV.W(135760)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135764)) = Global.A.KY.A(Global.A.IOA.A(Me))
                            parts(Global.A.XV.W(135768)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135772)) = Global.A.KY.A(GEO.A(Me))
                            parts(Global.A.XV.W(135776)) = Global.A.PV.A(246362)
                            parts(Global.A.XV.W(135780)) = Global.A.KY.A(UEO.A(Me))
                            parts(Global.A.XV.W(135784)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(135788)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.ZK.A(Me)), String.Empty, Global.A.XV.W(135792) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.ZK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption10 row: NOA.A, PEO.A and EEO.A. The narrow layout uses HEO.A in
                        ' place of PEO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135796)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135800))
                            parts(Global.A.XV.W(135804)) = caption10
                            parts(Global.A.XV.W(135808)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135812)) = Global.A.KY.A(Global.A.NOA.A(Me))
                            parts(Global.A.XV.W(135816)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135820)) = Global.A.KY.A(PEO.A(Me))
                            parts(Global.A.XV.W(135824)) = Global.A.PV.A(246362)
                            parts(Global.A.XV.W(135828)) = Global.A.KY.A(EEO.A(Me))
                            parts(Global.A.XV.W(135832)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(135836)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.VK.A(Me)), String.Empty, Global.A.XV.W(135840) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.VK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption11 row returns to ten slots with LOA.A, JPO.A, IPO.A and FPO.A.
                        ' The narrow layout drops JPO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135844)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135848))
                            parts(Global.A.XV.W(135852)) = caption11
                            parts(Global.A.XV.W(135856)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135860)) = Global.A.KY.A(Global.A.LOA.A(Me))
                            parts(Global.A.XV.W(135864)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135868)) = Global.A.KY.A(JPO.A(Me))
                            parts(Global.A.XV.W(135872)) = Global.A.PV.A(246267)
                            parts(Global.A.XV.W(135876)) = Global.A.KY.A(IPO.A(Me))
                            parts(Global.A.XV.W(135880)) = Global.A.PV.A(246274)
                            parts(Global.A.XV.W(135884)) = Global.A.KY.A(FPO.A(Me))
                            parts(Global.A.XV.W(135888)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(135892)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.MK.A(Me)), String.Empty, Global.A.XV.W(135896) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.MK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption12 row: OOA.A, DPO.A, YPO.A and KPO.A. The narrow layout drops
                        ' DPO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135900)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135904))
                            parts(Global.A.XV.W(135908)) = caption12
                            parts(Global.A.XV.W(135912)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135916)) = Global.A.KY.A(Global.A.OOA.A(Me))
                            parts(Global.A.XV.W(135920)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135924)) = Global.A.KY.A(DPO.A(Me))
                            parts(Global.A.XV.W(135928)) = Global.A.PV.A(246267)
                            parts(Global.A.XV.W(135932)) = Global.A.KY.A(YPO.A(Me))
                            parts(Global.A.XV.W(135936)) = Global.A.PV.A(246274)
                            parts(Global.A.XV.W(135940)) = Global.A.KY.A(KPO.A(Me))
                            parts(Global.A.XV.W(135944)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(135948)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.QK.A(Me)), String.Empty, Global.A.XV.W(135952) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.QK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption13 row: ZOA.A, UPO.A, BPO.A and RPO.A. The narrow layout drops
                        ' UPO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(135956)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(135960))
                            parts(Global.A.XV.W(135964)) = caption13
                            parts(Global.A.XV.W(135968)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(135972)) = Global.A.KY.A(Global.A.ZOA.A(Me))
                            parts(Global.A.XV.W(135976)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(135980)) = Global.A.KY.A(UPO.A(Me))
                            parts(Global.A.XV.W(135984)) = Global.A.PV.A(246267)
                            parts(Global.A.XV.W(135988)) = Global.A.KY.A(BPO.A(Me))
                            parts(Global.A.XV.W(135992)) = Global.A.PV.A(246274)
                            parts(Global.A.XV.W(135996)) = Global.A.KY.A(RPO.A(Me))
                            parts(Global.A.XV.W(136000)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(136004)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.SK.A(Me)), String.Empty, Global.A.XV.W(136008) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.SK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption14 row: VOA.A, HPO.A, GPO.A and TPO.A. The narrow layout drops
                        ' HPO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(136012)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(136016))
                            parts(Global.A.XV.W(136020)) = caption14
                            parts(Global.A.XV.W(136024)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(136028)) = Global.A.KY.A(Global.A.VOA.A(Me))
                            parts(Global.A.XV.W(136032)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(136036)) = Global.A.KY.A(HPO.A(Me))
                            parts(Global.A.XV.W(136040)) = Global.A.PV.A(246267)
                            parts(Global.A.XV.W(136044)) = Global.A.KY.A(GPO.A(Me))
                            parts(Global.A.XV.W(136048)) = Global.A.PV.A(246274)
                            parts(Global.A.XV.W(136052)) = Global.A.KY.A(TPO.A(Me))
                            parts(Global.A.XV.W(136056)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(136060)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.WK.A(Me)), String.Empty, Global.A.XV.W(136064) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.WK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption15 row, eight slots again: MOA.A, XPO.A and PPO.A. The narrow
                        ' layout uses EPO.A in place of XPO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(136068)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(136072))
                            parts(Global.A.XV.W(136076)) = caption15
                            parts(Global.A.XV.W(136080)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(136084)) = Global.A.KY.A(Global.A.MOA.A(Me))
                            parts(Global.A.XV.W(136088)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(136092)) = Global.A.KY.A(XPO.A(Me))
                            parts(Global.A.XV.W(136096)) = Global.A.PV.A(246362)
                            parts(Global.A.XV.W(136100)) = Global.A.KY.A(PPO.A(Me))
                            parts(Global.A.XV.W(136104)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(136108)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.AK.A(Me)), String.Empty, Global.A.XV.W(136112) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.AK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption16 row: QOA.A, WXO.A and AXO.A. Global.A.QOA.A(Me) is a call,
                        ' distinct from the Me.QOA member tested by the first gate.
                        If SBQ.A(Me.YLA, Global.A.XV.W(136116)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(136120))
                            parts(Global.A.XV.W(136124)) = caption16
                            parts(Global.A.XV.W(136128)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(136132)) = Global.A.KY.A(Global.A.QOA.A(Me))
                            parts(Global.A.XV.W(136136)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(136140)) = Global.A.KY.A(WXO.A(Me))
                            parts(Global.A.XV.W(136144)) = Global.A.PV.A(246362)
                            parts(Global.A.XV.W(136148)) = Global.A.KY.A(AXO.A(Me))
                            parts(Global.A.XV.W(136152)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(136156)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.CK.A(Me)), String.Empty, Global.A.XV.W(136160) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.CK.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption17 row: SOA.A, MXO.A and QXO.A. The narrow layout uses SXO.A in
                        ' place of MXO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(136164)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(136168))
                            parts(Global.A.XV.W(136172)) = caption17
                            parts(Global.A.XV.W(136176)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(136180)) = Global.A.KY.A(Global.A.SOA.A(Me))
                            parts(Global.A.XV.W(136184)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(136188)) = Global.A.KY.A(MXO.A(Me))
                            parts(Global.A.XV.W(136192)) = Global.A.PV.A(246362)
                            parts(Global.A.XV.W(136196)) = Global.A.KY.A(QXO.A(Me))
                            parts(Global.A.XV.W(136200)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(136204)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.XY.A(Me)), String.Empty, Global.A.XV.W(136208) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.XY.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption18 row: WOA.A, OXO.A and ZXO.A. The narrow layout uses VXO.A in
                        ' place of OXO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(136212)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(136216))
                            parts(Global.A.XV.W(136220)) = caption18
                            parts(Global.A.XV.W(136224)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(136228)) = Global.A.KY.A(Global.A.WOA.A(Me))
                            parts(Global.A.XV.W(136232)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(136236)) = Global.A.KY.A(OXO.A(Me))
                            parts(Global.A.XV.W(136240)) = Global.A.PV.A(246362)
                            parts(Global.A.XV.W(136244)) = Global.A.KY.A(ZXO.A(Me))
                            parts(Global.A.XV.W(136248)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(136252)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.PY.A(Me)), String.Empty, Global.A.XV.W(136256) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.PY.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption19 row: AOA.A, IXO.A and NXO.A. The narrow layout uses LXO.A in
                        ' place of IXO.A.
                        If SBQ.A(Me.YLA, Global.A.XV.W(136260)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(136264))
                            parts(Global.A.XV.W(136268)) = caption19
                            parts(Global.A.XV.W(136272)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(136276)) = Global.A.KY.A(Global.A.AOA.A(Me))
                            parts(Global.A.XV.W(136280)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(136284)) = Global.A.KY.A(IXO.A(Me))
                            parts(Global.A.XV.W(136288)) = Global.A.PV.A(246362)
                            parts(Global.A.XV.W(136292)) = Global.A.KY.A(NXO.A(Me))
                            parts(Global.A.XV.W(136296)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(136300)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.EY.A(Me)), String.Empty, Global.A.XV.W(136304) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.EY.A(Me)))))
                                End If
                            End If
                        End If
                        ' caption20 row: COA.A, BXO.A and KXO.A, followed by the HY.A detail line
                        ' behind XV.W(136348). It ends the wide layout.
                        If SBQ.A(Me.YLA, Global.A.XV.W(136308)) Then
                            Dim parts As String() = HWJ.C(Global.A.XV.W(136312))
                            parts(Global.A.XV.W(136316)) = caption20
                            parts(Global.A.XV.W(136320)) = Global.A.PV.A(97496)
                            parts(Global.A.XV.W(136324)) = Global.A.KY.A(Global.A.COA.A(Me))
                            parts(Global.A.XV.W(136328)) = Global.A.PV.A(246256)
                            parts(Global.A.XV.W(136332)) = Global.A.KY.A(BXO.A(Me))
                            parts(Global.A.XV.W(136336)) = Global.A.PV.A(246362)
                            parts(Global.A.XV.W(136340)) = Global.A.KY.A(KXO.A(Me))
                            parts(Global.A.XV.W(136344)) = Global.A.PV.A(246291)
                            Global.A.FD.A(writer, Global.A.JD.A(parts))
                            If SBQ.A(Me.YLA, Global.A.XV.W(136348)) Then
                                If Global.A.LQW.A(FNN.A(Global.A.HY.A(Me)), String.Empty, Global.A.XV.W(136352) <> 0) Then
                                    Global.A.FD.A(writer, String.Concat(Global.A.PV.A(246170), Global.A.ZZA.W(FNN.A(Global.A.HY.A(Me)))))
                                End If
                            End If
                        End If
                    End If
                Else
                    ' Narrow layout, used when Me.JOA is False. Fixed rows have seven slots: the
                    ' second of the four wide-layout values (LEO.A here) is dropped, and
                    ' PV.A(246385) separates the first and third. No detail lines are written
                    ' anywhere in this branch.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136356)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136360))
                        parts(Global.A.XV.W(136364)) = Global.A.PV.A(246233)
                        parts(Global.A.XV.W(136368)) = Global.A.KY.A(Global.A.EOA.A(Me))
                        parts(Global.A.XV.W(136372)) = Global.A.PV.A(246385)
                        parts(Global.A.XV.W(136376)) = Global.A.KY.A(JEO.A(Me))
                        parts(Global.A.XV.W(136380)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136384)) = Global.A.KY.A(IEO.A(Me))
                        parts(Global.A.XV.W(136388)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' Second fixed row: HOA.A, MEO.A and SEO.A. AEO.A is left out.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136392)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136396))
                        parts(Global.A.XV.W(136400)) = Global.A.PV.A(246314)
                        parts(Global.A.XV.W(136404)) = Global.A.KY.A(Global.A.HOA.A(Me))
                        parts(Global.A.XV.W(136408)) = Global.A.PV.A(246385)
                        parts(Global.A.XV.W(136412)) = Global.A.KY.A(MEO.A(Me))
                        parts(Global.A.XV.W(136416)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136420)) = Global.A.KY.A(SEO.A(Me))
                        parts(Global.A.XV.W(136424)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' Third fixed row: TOA.A, EHO.A and THO.A under PV.A(97468). UHO.A is left
                    ' out.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136428)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136432))
                        parts(Global.A.XV.W(136436)) = Global.A.PV.A(97468)
                        parts(Global.A.XV.W(136440)) = Global.A.KY.A(Global.A.TOA.A(Me))
                        parts(Global.A.XV.W(136444)) = Global.A.PV.A(246385)
                        parts(Global.A.XV.W(136448)) = Global.A.KY.A(EHO.A(Me))
                        parts(Global.A.XV.W(136452)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136456)) = Global.A.KY.A(THO.A(Me))
                        parts(Global.A.XV.W(136460)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' Fourth fixed row: GOA.A, DHO.A and YHO.A under PV.A(246325). FHO.A is left
                    ' out.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136464)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136468))
                        parts(Global.A.XV.W(136472)) = Global.A.PV.A(246325)
                        parts(Global.A.XV.W(136476)) = Global.A.KY.A(Global.A.GOA.A(Me))
                        parts(Global.A.XV.W(136480)) = Global.A.PV.A(246385)
                        parts(Global.A.XV.W(136484)) = Global.A.KY.A(DHO.A(Me))
                        parts(Global.A.XV.W(136488)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136492)) = Global.A.KY.A(YHO.A(Me))
                        parts(Global.A.XV.W(136496)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' Every captioned row in this branch has eight slots, with PV.A(97479) after
                    ' the first value and PV.A(246274) before the last. For captions 1 to 4 and 11
                    ' to 14, the wide layout's second value (SHO.A here) is left out.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136500)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136504))
                        parts(Global.A.XV.W(136508)) = caption1
                        parts(Global.A.XV.W(136512)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136516)) = Global.A.KY.A(Global.A.UOA.A(Me))
                        parts(Global.A.XV.W(136520)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(136524)) = Global.A.KY.A(ZHO.A(Me))
                        parts(Global.A.XV.W(136528)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136532)) = Global.A.KY.A(MHO.A(Me))
                        parts(Global.A.XV.W(136536)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption2 row: ROA.A, XTO.A and ETO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136540)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136544))
                        parts(Global.A.XV.W(136548)) = caption2
                        parts(Global.A.XV.W(136552)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136556)) = Global.A.KY.A(Global.A.ROA.A(Me))
                        parts(Global.A.XV.W(136560)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(136564)) = Global.A.KY.A(XTO.A(Me))
                        parts(Global.A.XV.W(136568)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136572)) = Global.A.KY.A(ETO.A(Me))
                        parts(Global.A.XV.W(136576)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption3 row: BOA.A, CHO.A and WHO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136580)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136584))
                        parts(Global.A.XV.W(136588)) = caption3
                        parts(Global.A.XV.W(136592)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136596)) = Global.A.KY.A(Global.A.BOA.A(Me))
                        parts(Global.A.XV.W(136600)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(136604)) = Global.A.KY.A(CHO.A(Me))
                        parts(Global.A.XV.W(136608)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136612)) = Global.A.KY.A(WHO.A(Me))
                        parts(Global.A.XV.W(136616)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption4 row: DOA.A, LHO.A and IHO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136620)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136624))
                        parts(Global.A.XV.W(136628)) = caption4
                        parts(Global.A.XV.W(136632)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136636)) = Global.A.KY.A(Global.A.DOA.A(Me))
                        parts(Global.A.XV.W(136640)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(136644)) = Global.A.KY.A(LHO.A(Me))
                        parts(Global.A.XV.W(136648)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136652)) = Global.A.KY.A(IHO.A(Me))
                        parts(Global.A.XV.W(136656)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' For captions 5 to 10 and 15 to 20, this branch keeps three values but swaps
                    ' the middle getter: BHO.A here against GHO.A in the wide layout. PV.A(246274)
                    ' also replaces PV.A(246362).
                    If SBQ.A(Me.YLA, Global.A.XV.W(136660)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136664))
                        parts(Global.A.XV.W(136668)) = caption5
                        parts(Global.A.XV.W(136672)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136676)) = Global.A.KY.A(Global.A.KOA.A(Me))
                        parts(Global.A.XV.W(136680)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(136684)) = Global.A.KY.A(BHO.A(Me))
                        parts(Global.A.XV.W(136688)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136692)) = Global.A.KY.A(RHO.A(Me))
                        parts(Global.A.XV.W(136696)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption6 row: YOA.A, PHO.A and CEO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136700)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136704))
                        parts(Global.A.XV.W(136708)) = caption6
                        parts(Global.A.XV.W(136712)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136716)) = Global.A.KY.A(Global.A.YOA.A(Me))
                        parts(Global.A.XV.W(136720)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(136724)) = Global.A.KY.A(PHO.A(Me))
                        parts(Global.A.XV.W(136728)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136732)) = Global.A.KY.A(CEO.A(Me))
                        parts(Global.A.XV.W(136736)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption7 row: Global.A.JOA.A(Me), VEO.A and OEO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136740)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136744))
                        parts(Global.A.XV.W(136748)) = caption7
                        parts(Global.A.XV.W(136752)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136756)) = Global.A.KY.A(Global.A.JOA.A(Me))
                        parts(Global.A.XV.W(136760)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(136764)) = Global.A.KY.A(VEO.A(Me))
                        parts(Global.A.XV.W(136768)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136772)) = Global.A.KY.A(OEO.A(Me))
                        parts(Global.A.XV.W(136776)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption8 row: FOA.A, YEO.A and KEO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136780)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136784))
                        parts(Global.A.XV.W(136788)) = caption8
                        parts(Global.A.XV.W(136792)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136796)) = Global.A.KY.A(Global.A.FOA.A(Me))
                        parts(Global.A.XV.W(136800)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(136804)) = Global.A.KY.A(YEO.A(Me))
                        parts(Global.A.XV.W(136808)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136812)) = Global.A.KY.A(KEO.A(Me))
                        parts(Global.A.XV.W(136816)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption9 row: IOA.A, REO.A and UEO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136820)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136824))
                        parts(Global.A.XV.W(136828)) = caption9
                        parts(Global.A.XV.W(136832)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136836)) = Global.A.KY.A(Global.A.IOA.A(Me))
                        parts(Global.A.XV.W(136840)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(136844)) = Global.A.KY.A(REO.A(Me))
                        parts(Global.A.XV.W(136848)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136852)) = Global.A.KY.A(UEO.A(Me))
                        parts(Global.A.XV.W(136856)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption10 row: NOA.A, HEO.A and EEO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136860)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136864))
                        parts(Global.A.XV.W(136868)) = caption10
                        parts(Global.A.XV.W(136872)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136876)) = Global.A.KY.A(Global.A.NOA.A(Me))
                        parts(Global.A.XV.W(136880)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(136884)) = Global.A.KY.A(HEO.A(Me))
                        parts(Global.A.XV.W(136888)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136892)) = Global.A.KY.A(EEO.A(Me))
                        parts(Global.A.XV.W(136896)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption11 row: LOA.A, IPO.A and FPO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136900)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136904))
                        parts(Global.A.XV.W(136908)) = caption11
                        parts(Global.A.XV.W(136912)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136916)) = Global.A.KY.A(Global.A.LOA.A(Me))
                        parts(Global.A.XV.W(136920)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(136924)) = Global.A.KY.A(IPO.A(Me))
                        parts(Global.A.XV.W(136928)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136932)) = Global.A.KY.A(FPO.A(Me))
                        parts(Global.A.XV.W(136936)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption12 row: OOA.A, YPO.A and KPO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136940)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136944))
                        parts(Global.A.XV.W(136948)) = caption12
                        parts(Global.A.XV.W(136952)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136956)) = Global.A.KY.A(Global.A.OOA.A(Me))
                        parts(Global.A.XV.W(136960)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(136964)) = Global.A.KY.A(YPO.A(Me))
                        parts(Global.A.XV.W(136968)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(136972)) = Global.A.KY.A(KPO.A(Me))
                        parts(Global.A.XV.W(136976)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption13 row: ZOA.A, BPO.A and RPO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(136980)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(136984))
                        parts(Global.A.XV.W(136988)) = caption13
                        parts(Global.A.XV.W(136992)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(136996)) = Global.A.KY.A(Global.A.ZOA.A(Me))
                        parts(Global.A.XV.W(137000)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(137004)) = Global.A.KY.A(BPO.A(Me))
                        parts(Global.A.XV.W(137008)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(137012)) = Global.A.KY.A(RPO.A(Me))
                        parts(Global.A.XV.W(137016)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption14 row: VOA.A, GPO.A and TPO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(137020)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(137024))
                        parts(Global.A.XV.W(137028)) = caption14
                        parts(Global.A.XV.W(137032)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(137036)) = Global.A.KY.A(Global.A.VOA.A(Me))
                        parts(Global.A.XV.W(137040)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(137044)) = Global.A.KY.A(GPO.A(Me))
                        parts(Global.A.XV.W(137048)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(137052)) = Global.A.KY.A(TPO.A(Me))
                        parts(Global.A.XV.W(137056)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption15 row: MOA.A, EPO.A and PPO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(137060)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(137064))
                        parts(Global.A.XV.W(137068)) = caption15
                        parts(Global.A.XV.W(137072)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(137076)) = Global.A.KY.A(Global.A.MOA.A(Me))
                        parts(Global.A.XV.W(137080)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(137084)) = Global.A.KY.A(EPO.A(Me))
                        parts(Global.A.XV.W(137088)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(137092)) = Global.A.KY.A(PPO.A(Me))
                        parts(Global.A.XV.W(137096)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption16 row: QOA.A, CXO.A and AXO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(137100)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(137104))
                        parts(Global.A.XV.W(137108)) = caption16
                        parts(Global.A.XV.W(137112)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(137116)) = Global.A.KY.A(Global.A.QOA.A(Me))
                        parts(Global.A.XV.W(137120)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(137124)) = Global.A.KY.A(CXO.A(Me))
                        parts(Global.A.XV.W(137128)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(137132)) = Global.A.KY.A(AXO.A(Me))
                        parts(Global.A.XV.W(137136)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption17 row: SOA.A, SXO.A and QXO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(137140)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(137144))
                        parts(Global.A.XV.W(137148)) = caption17
                        parts(Global.A.XV.W(137152)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(137156)) = Global.A.KY.A(Global.A.SOA.A(Me))
                        parts(Global.A.XV.W(137160)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(137164)) = Global.A.KY.A(SXO.A(Me))
                        parts(Global.A.XV.W(137168)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(137172)) = Global.A.KY.A(QXO.A(Me))
                        parts(Global.A.XV.W(137176)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption18 row: WOA.A, VXO.A and ZXO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(137180)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(137184))
                        parts(Global.A.XV.W(137188)) = caption18
                        parts(Global.A.XV.W(137192)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(137196)) = Global.A.KY.A(Global.A.WOA.A(Me))
                        parts(Global.A.XV.W(137200)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(137204)) = Global.A.KY.A(VXO.A(Me))
                        parts(Global.A.XV.W(137208)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(137212)) = Global.A.KY.A(ZXO.A(Me))
                        parts(Global.A.XV.W(137216)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption19 row: AOA.A, LXO.A and NXO.A.
                    If SBQ.A(Me.YLA, Global.A.XV.W(137220)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(137224))
                        parts(Global.A.XV.W(137228)) = caption19
                        parts(Global.A.XV.W(137232)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(137236)) = Global.A.KY.A(Global.A.AOA.A(Me))
                        parts(Global.A.XV.W(137240)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(137244)) = Global.A.KY.A(LXO.A(Me))
                        parts(Global.A.XV.W(137248)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(137252)) = Global.A.KY.A(NXO.A(Me))
                        parts(Global.A.XV.W(137256)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                    ' caption20 row: COA.A, JXO.A and KXO.A. It ends the narrow layout.
                    If SBQ.A(Me.YLA, Global.A.XV.W(137260)) Then
                        Dim parts As String() = HWJ.C(Global.A.XV.W(137264))
                        parts(Global.A.XV.W(137268)) = caption20
                        parts(Global.A.XV.W(137272)) = Global.A.PV.A(97496)
                        parts(Global.A.XV.W(137276)) = Global.A.KY.A(Global.A.COA.A(Me))
                        parts(Global.A.XV.W(137280)) = Global.A.PV.A(97479)
                        parts(Global.A.XV.W(137284)) = Global.A.KY.A(JXO.A(Me))
                        parts(Global.A.XV.W(137288)) = Global.A.PV.A(246274)
                        parts(Global.A.XV.W(137292)) = Global.A.KY.A(KXO.A(Me))
                        parts(Global.A.XV.W(137296)) = Global.A.PV.A(246291)
                        Global.A.FD.A(writer, Global.A.JD.A(parts))
                    End If
                End If

                ' Final optional section, gated by XV.W(137300): a blank, PV.A(34102), the
                ' PV.A(166631) string also passed after the opening section, the OUZ.A(MUZ.A(Me))
                ' result, and another blank. It follows the layout rows in both branches.
                If SBQ.A(Me.YLA, Global.A.XV.W(137300)) Then
                    Global.A.FD.A(writer, String.Empty)
                    Global.A.FD.A(writer, Global.A.PV.A(34102))
                    Global.A.FD.A(writer, Global.A.PV.A(166631))
                    Global.A.FD.A(writer, OUZ.A(MUZ.A(Me)))
                    Global.A.FD.A(writer, String.Empty)
                End If

                ' The footer is always passed. Its text PV.A(246392) and the year VFN.A returns
                ' for DateTime.Now go together to String.Concat, with the Integer passed through UY.A.
                Dim footerText As String = Global.A.PV.A(246392)
                Dim currentDate As DateTime = DateTime.Now
                Dim currentYear As Integer = VFN.A(currentDate)
                Global.A.FD.A(writer, String.Concat(footerText, Global.A.UY.A(currentYear)))
                ' ND.A(writer) is the last call on the writer in the successful path. The
                ' read-back opens the same path afterwards, so any new content belongs before this
                ' call.
                Global.A.ND.A(writer)
            Catch ex As Exception
                ' After a write-stage exception is logged and shown, the method does not return.
                ' It still hands the path to DAO.A(Me), reads the file back and runs the print
                ' stage.
                Utilities.LogError(Global.A.PV.A(246505), ex)

                ' The message joins PV.A(166899) with PO.A(ex), and its style comes from
                ' XV.W(137304).
                Dim answer As MsgBoxResult = Global.A.HO.A(String.Concat(Global.A.PV.A(166899), Global.A.PO.A(ex)), CType(Global.A.XV.W(137304), MsgBoxStyle), Nothing)
            End Try

            ' OIZ.A runs whether or not the write stage succeeded. It also runs before the
            ' read-back, so DAO.A(Me) has the path by the time either print branch uses it.
            OIZ.A(DAO.A(Me), String.Concat(Global.A.UTA.A(Global.A.PD.A(Global.A.XD.A(Global.A.V.bf))), Global.A.PV.A(245756)))

            ' The FileMode comes from XV.W(137308). This open and the read below sit outside any
            ' Catch. An exception here therefore leaves PWW to its caller instead of reaching
            ' Utilities.LogError and the HO.A message, unlike failures in the write and print stages. This can
            ' happen, for example, when the mode needs an existing file and the write stage never
            ' created one.
            reportStream = ZIZ.A(String.Concat(Global.A.UTA.A(Global.A.PD.A(Global.A.XD.A(Global.A.V.bf))), Global.A.PV.A(245756)), CType(Global.A.XV.W(137308), FileMode))
            ' The outer Finally passes reportStream to MIZ.A even when SSM.A or the read throws.
            Try
                ' If SSM.A throws, the inner Try is never entered and only the outer Finally runs.
                Dim reader As StreamReader = SSM.A(reportStream)
                Try
                    ' XQA takes whatever OOW.A gets from the reader. It is set before the reader
                    ' is released and is replaced on each run that gets this far.
                    Me.XQA = Global.A.OOW.A(reader)
                Finally
                    ' VIZ.A handles the reader before MIZ.A handles the stream, inner before
                    ' outer.
                    VIZ.A(reader)
                End Try
            Finally
                MIZ.A(reportStream)
            End Try

            ' CNA is derived from XQA right after the streams are closed and before the print
            ' stage, so both are set from this run's file when HAO.A or GKM.A is reached.
            CNA = Global.A.JL.A(Me.XQA)

            ' The print stage has its own Try. A preview or print failure goes through the same
            ' Utilities.LogError call and the same PV.A(246505) and PV.A(166899) strings as a write failure, so
            ' only PO.A(ex) tells the two apart in the message.
            Try
                ' UO.A(Me.VMA) chooses between showing the HAO.A(Me) dialog and calling GKM.A
                ' directly on DAO.A(Me).
                If Global.A.UO.A(Me.VMA) Then
                    ' HAO.A(Me) is fully configured before ShowDialog is called: DAO.A(Me) first, then
                    ' window state, start position, the LN.S flag, the size from OV.QW() and the
                    ' WIZ.A call on SIZ.A's result. Any new setting belongs before ShowDialog too.
                    CIZ.A(DAO.A(Me), AIZ.A())
                    ' In this branch CIZ.A runs before TKM.A. The direct branch below calls them
                    ' in the reverse order.
                    TKM.A(DAO.A(Me), Global.A.ZD.A(Global.A.OD.A(Me)))
                    ' DAO.A(Me) is passed to HAO.A(Me) through VVQ.A only after CIZ.A and TKM.A
                    ' have both been applied to it.
                    VVQ.A(HAO.A(Me), DAO.A(Me))
                    MVQ.A(HAO.A(Me), CType(Global.A.XV.W(137312), FormWindowState))
                    QIZ.A(HAO.A(Me), CType(Global.A.XV.W(137316), FormStartPosition))
                    Global.A.LN.S(HAO.A(Me), Global.A.XV.W(137320) <> 0)
                    Global.A.PN.S(HAO.A(Me), CType(Global.A.OV.QW(), Size))
                    ' This setting reads XV.V rather than XV.W, the only such call in this method.
                    WIZ.A(SIZ.A(HAO.A(Me)), Global.A.XV.V(137324))
                    ' previewResult is never read, so the method ends the same way whatever ShowDialog
                    ' returns.
                    Dim previewResult As DialogResult = HAO.A(Me).ShowDialog()
                Else
                    ' Direct branch: it makes the same TKM.A and CIZ.A calls as the dialog branch,
                    ' but with TKM.A first, and it makes no HAO.A(Me) call.
                    TKM.A(DAO.A(Me), Global.A.ZD.A(Global.A.OD.A(Me)))
                    CIZ.A(DAO.A(Me), AIZ.A())
                    ' GKM.A(DAO.A(Me)) is the last step of this branch. Its exceptions reach the
                    ' Catch below, as those of the dialog branch do.
                    GKM.A(DAO.A(Me))
                End If
            Catch ex As Exception
                ' Print-stage failures end the method here. Nothing after this Catch tries the
                ' preview or print again.
                Utilities.LogError(Global.A.PV.A(246505), ex)

                ' The style index XV.W(137332) is separate from the write stage's XV.W(137304), so
                ' the two message boxes can differ in buttons or icon.
                Dim answer As MsgBoxResult = Global.A.HO.A(String.Concat(Global.A.PV.A(166899), Global.A.PO.A(ex)), CType(Global.A.XV.W(137332), MsgBoxStyle), Nothing)
            End Try
        Else
            ' Reached only when KON.A(settings) returned False. XV.W(137336) sets the style, and
            ' nothing else runs before the method ends.
            Dim answer As MsgBoxResult = Global.A.HO.A(Global.A.PV.A(210175), CType(Global.A.XV.W(137336), MsgBoxStyle), Nothing)
        End If
    End Sub

End Class
