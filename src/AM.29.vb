' Builds one long text in the local rtf from the values currently on this form when
' BBCodeToolStripMenuItem is clicked, and hands the finished text to YCQ.A together with
' DCQ.A(V.bf). Control runs straight down a single Try block. It adds fixed pieces from PV.A,
' three converted values, one value combined from twenty fields and a fourth value, then
' twenty-three sections of four counts each, and finally an optional trailing value. Each step
' takes the text built so far and returns the longer text, so statement order is output order. The
' only branch is the closing If, and any exception jumps to the Catch block before YCQ.A is
' reached.
Partial Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every piece of intermediate text lives in locals, so each click rebuilds the whole text from
    ''' the form's current values and nothing is kept between clicks.
    ''' </summary>
    Private Sub JSW(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBCodeToolStripMenuItem.Click
        Try
            ' The text starts from a three-argument OX.A call: a fixed PV.A string, then the form
            ' value read through SD.A and TY.A, then another fixed string.
            Dim rtf As String = OX.A(PV.A(249182), TY.A(SD.A(Me)), String.Concat(PV.A(249191), String.Empty))

            ' The inner String.Concat with String.Empty leaves the content of its first argument
            ' as it is, so only the PV.A(249206) text is appended here. The same wrapping recurs
            ' for most fixed pieces below.
            rtf = String.Concat(rtf, String.Concat(PV.A(249206), String.Empty))

            ' RIZ.A produces the Decimal for each single value. If reading through RNZ.A and TY.A
            ' or the conversion throws, all remaining output is skipped and control goes straight
            ' to the Catch block.
            Dim firstValue As Decimal = RIZ.A(TY.A(RNZ.A(Me)))
            ' previousRtf refers to the same text as rtf at this point, so KO.A below still
            ' extends everything built so far.
            Dim previousRtf As String = rtf
            Dim label As String = PV.A(249255)
            ' PV.A(209233) is the format argument shared by the first three values, the combined
            ' total and the first count of every section, so changing it changes all of them
            ' together.
            Dim formatted As String = UWS.A(firstValue, PV.A(209233))
            ' The fourth KO.A argument here comes from an array whose size is set by
            ' HWJ.C(XV.W(138032)). Each slot index comes from XV.W, and an index outside that
            ' array throws IndexOutOfRangeException, which lands in the Catch block.
            Dim parts As String() = HWJ.C(XV.W(138032))
            ' Slots alternate between fixed PV.A strings and form values read through DNZ.A and
            ' UNZ.A, so JD.A receives labels and those two values interleaved in slot order.
            parts(XV.W(138036)) = PV.A(209244)
            parts(XV.W(138040)) = TY.A(DNZ.A(Me))
            parts(XV.W(138044)) = PV.A(209255)
            parts(XV.W(138048)) = TY.A(UNZ.A(Me))
            parts(XV.W(138052)) = PV.A(249324)
            ' The last slot is set to String.Empty, so JD.A sees an empty string in that position.
            parts(XV.W(138056)) = String.Empty
            ' KO.A takes the text so far, a label, a formatted value and a trailing piece. Every
            ' later value is added through this same four-argument shape, which is the pattern to
            ' copy when adding a value.
            rtf = KO.A(previousRtf, label, formatted, JD.A(parts))

            ' secondValue and thirdValue follow firstValue but pass their trailing piece directly
            ' instead of through an array. Both end with PV.A(249406), the same suffix used after
            ' the combined total.
            Dim secondValue As Decimal = RIZ.A(TY.A(SDQ.A(Me)))
            rtf = KO.A(rtf, PV.A(249355), UWS.A(secondValue, PV.A(209233)), String.Concat(PV.A(249406), String.Empty))

            Dim thirdValue As Decimal = RIZ.A(TY.A(WDQ.A(Me)))
            rtf = KO.A(rtf, PV.A(249433), UWS.A(thirdValue, PV.A(209233)), String.Concat(PV.A(249406), String.Empty))

            ' The combined value reads twenty fields, LAZ.A through DCZ.A, each converted by EBM.A
            ' rather than RIZ.A, and folds them through CSS.A. sum1 holds one field, and sum2 to
            ' sum10 each add two more, giving 1 + 2×9 = 19 fields; total then adds the twentieth.
            Dim sum1 As Decimal = EBM.A(TY.A(LAZ.A(Me)))
            ' Nesting is CSS.A(CSS.A(previous, a), b), so fields are combined in the written
            ' order. A new field must be placed inside this chain or it will be missing from
            ' total.
            Dim sum2 As Decimal = CSS.A(CSS.A(sum1, EBM.A(TY.A(OAZ.A(Me)))), EBM.A(TY.A(ZAZ.A(Me))))
            Dim sum3 As Decimal = CSS.A(CSS.A(sum2, EBM.A(TY.A(VAZ.A(Me)))), EBM.A(TY.A(MAZ.A(Me))))
            Dim sum4 As Decimal = CSS.A(CSS.A(sum3, EBM.A(TY.A(QAZ.A(Me)))), EBM.A(TY.A(SAZ.A(Me))))
            Dim sum5 As Decimal = CSS.A(CSS.A(sum4, EBM.A(TY.A(WAZ.A(Me)))), EBM.A(TY.A(AAZ.A(Me))))
            Dim sum6 As Decimal = CSS.A(CSS.A(sum5, EBM.A(TY.A(CAZ.A(Me)))), EBM.A(TY.A(XCZ.A(Me))))
            Dim sum7 As Decimal = CSS.A(CSS.A(sum6, EBM.A(TY.A(PCZ.A(Me)))), EBM.A(TY.A(ECZ.A(Me))))
            Dim sum8 As Decimal = CSS.A(CSS.A(sum7, EBM.A(TY.A(HCZ.A(Me)))), EBM.A(TY.A(TCZ.A(Me))))
            Dim sum9 As Decimal = CSS.A(CSS.A(sum8, EBM.A(TY.A(GCZ.A(Me)))), EBM.A(TY.A(UCZ.A(Me))))
            Dim sum10 As Decimal = CSS.A(CSS.A(sum9, EBM.A(TY.A(RCZ.A(Me)))), EBM.A(TY.A(BCZ.A(Me))))
            Dim total As Decimal = CSS.A(sum10, EBM.A(TY.A(DCZ.A(Me))))
            ' Only total is written out. The intermediate sum1 to sum10 never reach the text.
            rtf = KO.A(rtf, PV.A(249484), UWS.A(total, PV.A(209233)), String.Concat(PV.A(249406), String.Empty))

            ' fourthValue uses format PV.A(209378) and suffix PV.A(249606), unlike the three
            ' values above, so it is rendered differently from them.
            Dim fourthValue As Decimal = RIZ.A(TY.A(Global.A.PZA.A(Me)))
            rtf = KO.A(rtf, PV.A(249543), UWS.A(fourthValue, PV.A(209378)), String.Concat(PV.A(249606), String.Empty))

            ' PV.A(249637) closes the top part here and is appended again after the last section.
            ' PV.A(249206) repeats the piece appended right after the opening OX.A call.
            rtf = String.Concat(rtf, String.Concat(PV.A(249637), String.Empty))
            rtf = String.Concat(rtf, String.Concat(PV.A(249206), String.Empty))
            rtf = String.Concat(rtf, String.Concat(PV.A(249658), String.Empty))

            ' Every section follows one template. PV.A(250052) opens it, a heading follows, four
            ' counts are added through KO.A with the same label PV.A(250096), and PV.A(250249)
            ' closes it. There are 23 sections in all, giving 92 count entries.
            rtf = String.Concat(rtf, PV.A(250052))
            ' The first three sections have fixed headings, PV.A(250061), PV.A(250264) and
            ' PV.A(250287). From the fourth section on, the heading carries a form value.
            rtf = String.Concat(rtf, PV.A(250061))
            ' Counts go through KY.A instead of TY.A before RIZ.A, so they are read differently
            ' from the values at the top of the text.
            Dim firstCount As Decimal = RIZ.A(KY.A(IEO.A(Me)))
            ' Within a section, the four positions pair format and suffix the same way each time:
            ' 209233 with 250121, 209378 with 250152, 209526 with 250187, and 209378 with 250216.
            ' The second and fourth counts share a format but differ in suffix.
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            Dim secondCount As Decimal = RIZ.A(KY.A(Global.A.EOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            Dim thirdCount As Decimal = RIZ.A(KY.A(JEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            Dim fourthCount As Decimal = RIZ.A(KY.A(LEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, PV.A(250264))
            ' firstCount to fourthCount are reused for every section. Each is overwritten before
            ' it is written out, so no value carries over from the previous section.
            firstCount = RIZ.A(KY.A(SEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(HOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(MEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(AEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, PV.A(250287))
            firstCount = RIZ.A(KY.A(THO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.TOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(EHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(UHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            ' From here on, the heading is OX.A(PV.A(250310), value, PV.A(250319)), with the value
            ' read through an accessor such as KK.A and then TY.A. The headings change with the
            ' form while the surrounding pieces stay fixed.
            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(KK.A(Me)), PV.A(250319)))
            ' Worked example for this section: the heading comes from KK.A, then the counts come
            ' from MHO.A, Global.A.UOA.A, ZHO.A and SHO.A in that order, with formats 209233,
            ' 209378, 209526 and 209378. Each later section changes only these five accessors.
            firstCount = RIZ.A(KY.A(MHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            ' The second count of every section is reached through the Global-qualified path
            ' A.xxA. That path resolves from the root namespace, so a same-named member added to
            ' AM would not be picked up here.
            secondCount = RIZ.A(KY.A(Global.A.UOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(ZHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(SHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(YK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(ETO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.ROA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(XTO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(HTO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(JK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(WHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.BOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(CHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(QHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(FK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(IHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.DOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(LHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(JHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(IK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(RHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.KOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(BHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(GHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            ' Accessor names do not follow one pattern across sections; here CEO.A and WEO.A sit
            ' among HO-style names. Each section's five reads must therefore be edited
            ' individually rather than derived from a neighbour.
            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(NK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(CEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.YOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(PHO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(WEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(LK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(OEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.JOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(VEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(NEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(OK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(KEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.FOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(YEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(DEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(ZK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(UEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.IOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(REO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(GEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(VK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(EEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.NOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(HEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(PEO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(MK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(FPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.LOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(IPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(JPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(QK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(KPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.OOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(YPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(DPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(SK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(RPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.ZOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(BPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(UPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(WK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(TPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.VOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(GPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(HPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(AK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(PPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.MOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(EPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(XPO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(CK.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(AXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.QOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(CXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(WXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(XY.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(QXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.SOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(SXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(MXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(PY.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(ZXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.WOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(VXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(OXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(EY.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(NXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.AOA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(LXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(IXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            ' This is the twenty-third and last section. A new section needs a full opener,
            ' heading, four counts and closer block placed before the PV.A(249637) line that
            ' follows, or the closing pieces will be out of order.
            rtf = String.Concat(rtf, PV.A(250052))
            rtf = String.Concat(rtf, OX.A(PV.A(250310), TY.A(HY.A(Me)), PV.A(250319)))
            firstCount = RIZ.A(KY.A(KXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(firstCount, PV.A(209233)), PV.A(250121))
            secondCount = RIZ.A(KY.A(Global.A.COA.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(secondCount, PV.A(209378)), PV.A(250152))
            thirdCount = RIZ.A(KY.A(JXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(thirdCount, PV.A(209526)), PV.A(250187))
            fourthCount = RIZ.A(KY.A(BXO.A(Me)))
            rtf = KO.A(rtf, PV.A(250096), UWS.A(fourthCount, PV.A(209378)), PV.A(250216))
            rtf = String.Concat(rtf, String.Concat(PV.A(250249), String.Empty))

            ' PV.A(249637) closes the section list, matching its use after the top part.
            rtf = String.Concat(rtf, String.Concat(PV.A(249637), String.Empty))

            ' The optional tail depends on DY.A comparing the value from OUZ.A(MUZ.A(Me)) with
            ' String.Empty. Its third argument is a Boolean that is True when XV.W(138060) is
            ' nonzero. Only a nonzero result from DY.A adds the tail.
            If DY.A(OUZ.A(MUZ.A(Me)), String.Empty, XV.W(138060) <> 0) <> 0 Then
                ' rtf is passed as the first of three OX.A arguments, the same OUZ.A(MUZ.A(Me))
                ' value, read a second time, as the second, and PV.A(8358), wrapped by another
                ' OX.A between two String.Empty arguments, as the third. Both reads must return
                ' the same value for the test and the output to agree.
                rtf = OX.A(rtf, OUZ.A(MUZ.A(Me)), OX.A(String.Empty, PV.A(8358), String.Empty))
            End If

            ' YCQ.A is the last statement of the Try block, so it receives the text only when
            ' every read and step above has succeeded. A failure anywhere means no partial text is
            ' passed on.
            YCQ.A(DCQ.A(V.bf), rtf)
        Catch ex As Exception
            ' Catching Exception means a failure in any step ends here, including a failure while
            ' reading a form field. The exception is not rethrown. It goes to HZ.A and then to
            ' Utilities.LogError, the message box shows text that includes PO.A(failure), TZ.A runs last, and
            ' the handler returns normally.
            HZ.A(ex)

            ' failure and ex name the same exception object.
            Dim failure As Exception = ex
            ' LogError receives the exception object itself, alongside the fixed PV.A(212898)
            ' text, rather than only its message.
            Utilities.LogError(PV.A(212898), failure)
            ' The text passed to HO.A is the fixed PV.A(212985) prefix followed by PO.A(failure).
            ' XV.W(138064) and Nothing fill its other two arguments.
            Dim result As MsgBoxResult = HO.A(String.Concat(PV.A(212985), PO.A(failure)), XV.W(138064), Nothing)

            TZ.A()
        End Try
    End Sub

End Class
