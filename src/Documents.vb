Partial Public NotInheritable Class D
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recalculates the cost list and the form figures. When QB.A(MFA.A(Me)) holds, it also
    ''' rewrites stored prices in two passes and saves after each pass. Everything runs inside
    ''' one outer Try, so an exception in the calculation ends the method with a single message
    ''' and no save.
    ''' </summary>
    Private Sub ApplyBaseWholeToPricesAtExtendedToolStripMenuItems_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' newPrice is declared at method scope, so as a Double it starts at 0 and carries its last
        ' value from one item to the next, and from the first pass into the second. A branch that
        ' leaves it unassigned therefore reuses whatever the previous item produced, or 0 if no
        ' item has set it yet.
        Dim newPrice As Double
        ' noCost is a method-scope Boolean, so it starts as False. Only the first pass reads it,
        ' in its below-cost test, and that pass resets it after every item, so the second pass
        ' never depends on it.
        Dim noCost As Boolean
        ' This is computed once and passed to String.Concat for every line price and for the fourth
        ' total, so all of them carry the same prefix.
        Dim pricePrefix As String = PBA.A(XBA.A(PZ.A()))
        ' The license is built from three inputs: a LicenseStorageMode cast from XV.W(13516), a
        ' JL.A value made from AM.UOA and PV.A(11755) through YL.A, and a JL.A value from
        ' Global.A.V.L.OQ.LMA. This happens before the outer Try, so an exception from KX.A or
        ' from the cast is not handled by this method's Catch.
        Dim license As LogicNP.CryptoLicensing.CryptoLicense = KX.A(CType(XV.W(13516), LogicNP.CryptoLicensing.LicenseStorageMode), JL.A(YL.A(AM.UOA, PV.A(11755))), JL.A(Global.A.V.L.OQ.LMA))
        Dim licenseLoaded As Boolean = YX.A(license)
        ' status comes from JX.A of the same license object. It is the value the branch below
        ' tests, first against LicenseStatus.Valid and then, as an Integer, against XV.W(13520).
        Dim status As LogicNP.CryptoLicensing.LicenseStatus = JX.A(license)
        ' Any status other than Valid shows a message. One status value gets its own text and
        ' all others share a second text. Neither branch has an Exit Sub, so once CD.W(Me)
        ' returns, control continues into the checks below.
        If status <> LogicNP.CryptoLicensing.LicenseStatus.Valid Then
            ' CInt turns the enum into its underlying Integer so it can be compared with
            ' XV.W(13520). A status equal to that value gets the PV.A(11780) message. Every other
            ' non-Valid status, whatever its value, falls through to the PV.A(11893) message.
            If CInt(status) = XV.W(13520) Then
                ' The MsgBox style is cast from XV.W(13524). Passing Nothing as the title leaves
                ' the caption to the MsgBox default.
                MsgBox(PV.A(11780), CType(XV.W(13524), MsgBoxStyle), Nothing)
                ' CD.W(Me) is called with this form right after the message in both branches, so
                ' every non-Valid status reaches this call once before the flag check below.
                CD.W(Me)
            Else
                ' This branch uses its own style constant, XV.W(13528), so the two license
                ' messages can be styled independently of each other.
                MsgBox(PV.A(11893), CType(XV.W(13528), MsgBoxStyle), Nothing)
                CD.W(Me)
            End If
        End If

        ' When Global.A.V.L.OQ.QOA is False, nothing is recalculated or saved and only the
        ' message is shown.
        If Not Global.A.V.L.OQ.QOA Then
            ' Exit Sub follows this message directly, so on this path no list item has been added
            ' and no form value has changed.
            MsgBox(PV.A(18499), CType(XV.W(13532), MsgBoxStyle), Nothing)
            Exit Sub
        End If

        ' A True result from UO.A here also ends the method before the list is touched.
        If UO.A(HBA.A(XOA.A(EZA.A(ASA.A(Global.A.V.L.WS))), EBA.A(EZA.A(ASA.A(Global.A.V.L.WS)), XV.W(13536), XV.W(13540) <> 0))) Then
            ' The UO.A test just above also sits outside the outer Try, so an exception thrown
            ' inside UO.A, HBA.A or EBA.A leaves the method without the final error message. Both
            ' HBA.A arguments start from EZA.A(ASA.A(Global.A.V.L.WS)), the same base that every
            ' cost line below uses.
            MsgBox(PV.A(26617), CType(XV.W(13544), MsgBoxStyle), Nothing)
            Exit Sub
        End If

        ' Only code from here down reaches the Catch at the end of the method. The license, flag
        ' and UO.A checks above run outside it.
        Try
            ' POA.A is applied to FY.A(GIA.A(Me)), the same object that the GY.A calls below add
            ' to and that the IY.A calls read by index. It runs first, so the row indexes used
            ' below refer to the list as it stands after this call and the twenty-five additions
            ' that follow.
            POA.A(FY.A(GIA.A(Me)))
            ' The first four items take fixed PV.A captions. The first price pass compares
            ' item numbers against these same PV.A entries, so the two places have to stay in
            ' step.
            Dim addedItem1 As ListViewItem = GY.A(FY.A(GIA.A(Me)), PV.A(16487))
            ' Every GY.A call passes the same FY.A(GIA.A(Me)) target and one caption. The four
            ' fixed items are therefore added in the order PV.A(16487), PV.A(16504), PV.A(16509),
            ' PV.A(16514), which is also the order of the ElseIf chain in the first price pass.
            Dim addedItem2 As ListViewItem = GY.A(FY.A(GIA.A(Me)), PV.A(16504))
            Dim addedItem3 As ListViewItem = GY.A(FY.A(GIA.A(Me)), PV.A(16509))
            ' PV.A(16514) is the fourth fixed caption, and the first pass pairs it with row3.
            Dim addedItem4 As ListViewItem = GY.A(FY.A(GIA.A(Me)), PV.A(16514))
            ' The next twenty items are built from TY.A of the twenty boxes that are later
            ' gathered in textBoxes, in the same order.
            Dim addedItem5 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(KK.A(Global.A.V.L.OQ)))
            ' From item five on, the captions come from TY.A of boxes reached through
            ' Global.A.V.L.OQ, not through this form. Each item therefore shows whatever that box
            ' holds at the moment of the click.
            Dim addedItem6 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(YK.A(Global.A.V.L.OQ)))
            Dim addedItem7 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(JK.A(Global.A.V.L.OQ)))
            Dim addedItem8 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(FK.A(Global.A.V.L.OQ)))
            Dim addedItem9 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(IK.A(Global.A.V.L.OQ)))
            Dim addedItem10 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(NK.A(Global.A.V.L.OQ)))
            Dim addedItem11 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(LK.A(Global.A.V.L.OQ)))
            Dim addedItem12 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(OK.A(Global.A.V.L.OQ)))
            Dim addedItem13 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(ZK.A(Global.A.V.L.OQ)))
            Dim addedItem14 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(VK.A(Global.A.V.L.OQ)))
            ' MK.A is the eleventh box in this run of twenty calls, and the textBoxes array below
            ' also assigns MK.A eleventh. These calls and that array name the same boxes in the
            ' same order.
            Dim addedItem15 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(MK.A(Global.A.V.L.OQ)))
            Dim addedItem16 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(QK.A(Global.A.V.L.OQ)))
            Dim addedItem17 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(SK.A(Global.A.V.L.OQ)))
            Dim addedItem18 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(WK.A(Global.A.V.L.OQ)))
            Dim addedItem19 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(AK.A(Global.A.V.L.OQ)))
            Dim addedItem20 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(CK.A(Global.A.V.L.OQ)))
            ' The last four box items come from XY.A, PY.A, EY.A and HY.A rather than from the .K
            ' accessors, and the textBoxes array takes these four in the same order.
            Dim addedItem21 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(XY.A(Global.A.V.L.OQ)))
            Dim addedItem22 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(PY.A(Global.A.V.L.OQ)))
            Dim addedItem23 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(EY.A(Global.A.V.L.OQ)))
            Dim addedItem24 As ListViewItem = GY.A(FY.A(GIA.A(Me)), TY.A(HY.A(Global.A.V.L.OQ)))
            ' The last added item takes the fixed PV.A(18783) caption and comes after all twenty
            ' box items.
            Dim addedItem25 As ListViewItem = GY.A(FY.A(GIA.A(Me)), PV.A(18783))
            ' row0 to row23 and totalRow are fetched from the same list by constant index. The
            ' code below reads each row's values back by their own constant index, one per
            ' read, so a change to the column layout means updating every one of those
            ' constants.
            Dim row0 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13548))
            ' row0 to row23 line up one for one with the Global.A.V.L.OQ member in their cost line
            ' and the Global.A.V.L.QS member in their price line. The first price pass reads only
            ' row0 to row3, and the second pass reads only row4 to row23.
            Dim row1 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13552))
            Dim row2 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13556))
            Dim row3 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13560))
            Dim row4 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13564))
            Dim row5 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13568))
            Dim row6 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13572))
            Dim row7 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13576))
            Dim row8 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13580))
            Dim row9 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13584))
            Dim row10 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13588))
            Dim row11 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13592))
            Dim row12 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13596))
            Dim row13 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13600))
            Dim row14 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13604))
            Dim row15 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13608))
            Dim row16 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13612))
            Dim row17 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13616))
            Dim row18 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13620))
            Dim row19 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13624))
            Dim row20 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13628))
            Dim row21 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13632))
            Dim row22 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13636))
            Dim row23 As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13640))
            ' totalRow is fetched by XV.W(13644) in the same way as the other rows. The four
            ' totals below all go into its subitems, and no per-row value is written to it.
            Dim totalRow As ListViewItem = IY.A(FY.A(GIA.A(Me)), XV.W(13644))

            ' Each row gets four values in this order: cost, unit cost, extended cost and
            ' price. The unit, extended and price lines read from the same row's subitem
            ' collection, so these lines have to keep their order.
            Dim cost0 As ListViewItem.ListViewSubItem = LY.A(NY.A(row0), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(EOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(13648))))
            ' The division is done in Double before CDec. If the divisor is zero, the result
            ' is Infinity or NaN, CDec throws an OverflowException, and that exception lands
            ' in the outer Catch.
            Dim unitCost0 As ListViewItem.ListViewSubItem = LY.A(NY.A(row0), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row0), XV.W(13652)))) / XV.V(13656)), XV.W(13664))))
            ' Unlike the unit cost, the extended value goes to UZA.A without CDec or OV.SA.
            Dim extendedCost0 As ListViewItem.ListViewSubItem = LY.A(NY.A(row0), UZA.A(YY.A(EK.A(PK.A(NY.A(row0), XV.W(13668)))) * XV.V(13672)))
            ' Each row's price uses its own member of Global.A.V.L.QS, from TBA.A for row0
            ' through PDA.A for row23. Moving a row means moving its QS member with it.
            Dim price0 As ListViewItem.ListViewSubItem = LY.A(NY.A(row0), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row0), XV.W(13680))), EZA.A(TBA.A(Global.A.V.L.QS)))), XV.W(13684)))))
            ' Every cost line shares the base EZA.A(ASA.A(Global.A.V.L.WS)) and the divisor
            ' argument TY.A(PZA.A(Global.A.V.L.OQ)). Only the KY.A argument changes: HOA.A here
            ' for row1, where row0 uses EOA.A. The chain is XZA.A of base and factor, then TZA.A
            ' with the divisor argument, then GZA.A, then OV.SA with this line's XV.W constant.
            ' UZA.A produces the subitem text.
            Dim cost1 As ListViewItem.ListViewSubItem = LY.A(NY.A(row1), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(HOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(13688))))
            ' For example, if the subitem read at XV.W(13692) gives 120 and XV.V(13696) is 8, the
            ' Double division yields 15, CDec makes it 15D, and OV.SA receives that Decimal along
            ' with XV.W(13704). A quotient such as 120 / 7 keeps full Double precision until CDec.
            Dim unitCost1 As ListViewItem.ListViewSubItem = LY.A(NY.A(row1), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row1), XV.W(13692)))) / XV.V(13696)), XV.W(13704))))
            ' For example, a read value of 15 and a factor of 4 give the Double 60. That value
            ' goes to UZA.A directly, without the CDec and OV.SA steps the unit cost passes
            ' through.
            Dim extendedCost1 As ListViewItem.ListViewSubItem = LY.A(NY.A(row1), UZA.A(YY.A(EK.A(PK.A(NY.A(row1), XV.W(13708)))) * XV.V(13712)))
            ' The price reads a subitem of the same row and combines it through XZA.A with this
            ' row's QS member, GBA.A for row1. It then passes the result through GZA.A and OV.SA
            ' with XV.W(13724) and puts pricePrefix in front of the UZA.A text.
            Dim price1 As ListViewItem.ListViewSubItem = LY.A(NY.A(row1), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row1), XV.W(13720))), EZA.A(GBA.A(Global.A.V.L.QS)))), XV.W(13724)))))
            ' row2 takes its cost factor from TOA.A and its price member from UBA.A. Apart from
            ' those and its own index constants, its four lines repeat the row1 pattern step for
            ' step.
            Dim cost2 As ListViewItem.ListViewSubItem = LY.A(NY.A(row2), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(TOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(13728))))
            Dim unitCost2 As ListViewItem.ListViewSubItem = LY.A(NY.A(row2), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row2), XV.W(13732)))) / XV.V(13736)), XV.W(13744))))
            Dim extendedCost2 As ListViewItem.ListViewSubItem = LY.A(NY.A(row2), UZA.A(YY.A(EK.A(PK.A(NY.A(row2), XV.W(13748)))) * XV.V(13752)))
            Dim price2 As ListViewItem.ListViewSubItem = LY.A(NY.A(row2), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row2), XV.W(13760))), EZA.A(UBA.A(Global.A.V.L.QS)))), XV.W(13764)))))
            ' row3 is the last of the four rows the first pass reads. Its cost factor is GOA.A,
            ' and its price member is RBA.A.
            Dim cost3 As ListViewItem.ListViewSubItem = LY.A(NY.A(row3), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(GOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(13768))))
            Dim unitCost3 As ListViewItem.ListViewSubItem = LY.A(NY.A(row3), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row3), XV.W(13772)))) / XV.V(13776)), XV.W(13784))))
            Dim extendedCost3 As ListViewItem.ListViewSubItem = LY.A(NY.A(row3), UZA.A(YY.A(EK.A(PK.A(NY.A(row3), XV.W(13788)))) * XV.V(13792)))
            Dim price3 As ListViewItem.ListViewSubItem = LY.A(NY.A(row3), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row3), XV.W(13800))), EZA.A(RBA.A(Global.A.V.L.QS)))), XV.W(13804)))))
            ' row4 is the first row the second price pass reads. Its cost factor comes from
            ' UOA.A(Global.A.V.L.OQ), a call on OQ that is separate from the AM.UOA value used to
            ' build the license.
            Dim cost4 As ListViewItem.ListViewSubItem = LY.A(NY.A(row4), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(UOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(13808))))
            Dim unitCost4 As ListViewItem.ListViewSubItem = LY.A(NY.A(row4), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row4), XV.W(13812)))) / XV.V(13816)), XV.W(13824))))
            Dim extendedCost4 As ListViewItem.ListViewSubItem = LY.A(NY.A(row4), UZA.A(YY.A(EK.A(PK.A(NY.A(row4), XV.W(13828)))) * XV.V(13832)))
            ' price4 uses BBA.A(Global.A.V.L.QS). Rows 4 to 23 are the rows whose subitems the
            ' second pass reads when a box name matches, so the subitem order set up here has to
            ' agree with the indexes used there.
            Dim price4 As ListViewItem.ListViewSubItem = LY.A(NY.A(row4), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row4), XV.W(13840))), EZA.A(BBA.A(Global.A.V.L.QS)))), XV.W(13844)))))
            Dim cost5 As ListViewItem.ListViewSubItem = LY.A(NY.A(row5), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(ROA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(13848))))
            Dim unitCost5 As ListViewItem.ListViewSubItem = LY.A(NY.A(row5), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row5), XV.W(13852)))) / XV.V(13856)), XV.W(13864))))
            Dim extendedCost5 As ListViewItem.ListViewSubItem = LY.A(NY.A(row5), UZA.A(YY.A(EK.A(PK.A(NY.A(row5), XV.W(13868)))) * XV.V(13872)))
            Dim price5 As ListViewItem.ListViewSubItem = LY.A(NY.A(row5), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row5), XV.W(13880))), EZA.A(DBA.A(Global.A.V.L.QS)))), XV.W(13884)))))
            Dim cost6 As ListViewItem.ListViewSubItem = LY.A(NY.A(row6), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(BOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(13888))))
            Dim unitCost6 As ListViewItem.ListViewSubItem = LY.A(NY.A(row6), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row6), XV.W(13892)))) / XV.V(13896)), XV.W(13904))))
            Dim extendedCost6 As ListViewItem.ListViewSubItem = LY.A(NY.A(row6), UZA.A(YY.A(EK.A(PK.A(NY.A(row6), XV.W(13908)))) * XV.V(13912)))
            Dim price6 As ListViewItem.ListViewSubItem = LY.A(NY.A(row6), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row6), XV.W(13920))), EZA.A(KBA.A(Global.A.V.L.QS)))), XV.W(13924)))))
            Dim cost7 As ListViewItem.ListViewSubItem = LY.A(NY.A(row7), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(DOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(13928))))
            Dim unitCost7 As ListViewItem.ListViewSubItem = LY.A(NY.A(row7), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row7), XV.W(13932)))) / XV.V(13936)), XV.W(13944))))
            Dim extendedCost7 As ListViewItem.ListViewSubItem = LY.A(NY.A(row7), UZA.A(YY.A(EK.A(PK.A(NY.A(row7), XV.W(13948)))) * XV.V(13952)))
            Dim price7 As ListViewItem.ListViewSubItem = LY.A(NY.A(row7), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row7), XV.W(13960))), EZA.A(YBA.A(Global.A.V.L.QS)))), XV.W(13964)))))
            Dim cost8 As ListViewItem.ListViewSubItem = LY.A(NY.A(row8), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(KOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(13968))))
            Dim unitCost8 As ListViewItem.ListViewSubItem = LY.A(NY.A(row8), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row8), XV.W(13972)))) / XV.V(13976)), XV.W(13984))))
            Dim extendedCost8 As ListViewItem.ListViewSubItem = LY.A(NY.A(row8), UZA.A(YY.A(EK.A(PK.A(NY.A(row8), XV.W(13988)))) * XV.V(13992)))
            Dim price8 As ListViewItem.ListViewSubItem = LY.A(NY.A(row8), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row8), XV.W(14000))), EZA.A(JBA.A(Global.A.V.L.QS)))), XV.W(14004)))))
            Dim cost9 As ListViewItem.ListViewSubItem = LY.A(NY.A(row9), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(YOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14008))))
            Dim unitCost9 As ListViewItem.ListViewSubItem = LY.A(NY.A(row9), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row9), XV.W(14012)))) / XV.V(14016)), XV.W(14024))))
            Dim extendedCost9 As ListViewItem.ListViewSubItem = LY.A(NY.A(row9), UZA.A(YY.A(EK.A(PK.A(NY.A(row9), XV.W(14028)))) * XV.V(14032)))
            Dim price9 As ListViewItem.ListViewSubItem = LY.A(NY.A(row9), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row9), XV.W(14040))), EZA.A(FBA.A(Global.A.V.L.QS)))), XV.W(14044)))))
            Dim cost10 As ListViewItem.ListViewSubItem = LY.A(NY.A(row10), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(JOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14048))))
            Dim unitCost10 As ListViewItem.ListViewSubItem = LY.A(NY.A(row10), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row10), XV.W(14052)))) / XV.V(14056)), XV.W(14064))))
            Dim extendedCost10 As ListViewItem.ListViewSubItem = LY.A(NY.A(row10), UZA.A(YY.A(EK.A(PK.A(NY.A(row10), XV.W(14068)))) * XV.V(14072)))
            Dim price10 As ListViewItem.ListViewSubItem = LY.A(NY.A(row10), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row10), XV.W(14080))), EZA.A(IBA.A(Global.A.V.L.QS)))), XV.W(14084)))))
            Dim cost11 As ListViewItem.ListViewSubItem = LY.A(NY.A(row11), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(FOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14088))))
            Dim unitCost11 As ListViewItem.ListViewSubItem = LY.A(NY.A(row11), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row11), XV.W(14092)))) / XV.V(14096)), XV.W(14104))))
            Dim extendedCost11 As ListViewItem.ListViewSubItem = LY.A(NY.A(row11), UZA.A(YY.A(EK.A(PK.A(NY.A(row11), XV.W(14108)))) * XV.V(14112)))
            Dim price11 As ListViewItem.ListViewSubItem = LY.A(NY.A(row11), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row11), XV.W(14120))), EZA.A(NBA.A(Global.A.V.L.QS)))), XV.W(14124)))))
            Dim cost12 As ListViewItem.ListViewSubItem = LY.A(NY.A(row12), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(IOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14128))))
            Dim unitCost12 As ListViewItem.ListViewSubItem = LY.A(NY.A(row12), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row12), XV.W(14132)))) / XV.V(14136)), XV.W(14144))))
            Dim extendedCost12 As ListViewItem.ListViewSubItem = LY.A(NY.A(row12), UZA.A(YY.A(EK.A(PK.A(NY.A(row12), XV.W(14148)))) * XV.V(14152)))
            Dim price12 As ListViewItem.ListViewSubItem = LY.A(NY.A(row12), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row12), XV.W(14160))), EZA.A(LBA.A(Global.A.V.L.QS)))), XV.W(14164)))))
            Dim cost13 As ListViewItem.ListViewSubItem = LY.A(NY.A(row13), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(NOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14168))))
            Dim unitCost13 As ListViewItem.ListViewSubItem = LY.A(NY.A(row13), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row13), XV.W(14172)))) / XV.V(14176)), XV.W(14184))))
            Dim extendedCost13 As ListViewItem.ListViewSubItem = LY.A(NY.A(row13), UZA.A(YY.A(EK.A(PK.A(NY.A(row13), XV.W(14188)))) * XV.V(14192)))
            Dim price13 As ListViewItem.ListViewSubItem = LY.A(NY.A(row13), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row13), XV.W(14200))), EZA.A(OBA.A(Global.A.V.L.QS)))), XV.W(14204)))))
            Dim cost14 As ListViewItem.ListViewSubItem = LY.A(NY.A(row14), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(LOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14208))))
            Dim unitCost14 As ListViewItem.ListViewSubItem = LY.A(NY.A(row14), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row14), XV.W(14212)))) / XV.V(14216)), XV.W(14224))))
            Dim extendedCost14 As ListViewItem.ListViewSubItem = LY.A(NY.A(row14), UZA.A(YY.A(EK.A(PK.A(NY.A(row14), XV.W(14228)))) * XV.V(14232)))
            Dim price14 As ListViewItem.ListViewSubItem = LY.A(NY.A(row14), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row14), XV.W(14240))), EZA.A(ZBA.A(Global.A.V.L.QS)))), XV.W(14244)))))
            Dim cost15 As ListViewItem.ListViewSubItem = LY.A(NY.A(row15), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(OOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14248))))
            Dim unitCost15 As ListViewItem.ListViewSubItem = LY.A(NY.A(row15), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row15), XV.W(14252)))) / XV.V(14256)), XV.W(14264))))
            Dim extendedCost15 As ListViewItem.ListViewSubItem = LY.A(NY.A(row15), UZA.A(YY.A(EK.A(PK.A(NY.A(row15), XV.W(14268)))) * XV.V(14272)))
            Dim price15 As ListViewItem.ListViewSubItem = LY.A(NY.A(row15), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row15), XV.W(14280))), EZA.A(VBA.A(Global.A.V.L.QS)))), XV.W(14284)))))
            Dim cost16 As ListViewItem.ListViewSubItem = LY.A(NY.A(row16), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(ZOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14288))))
            Dim unitCost16 As ListViewItem.ListViewSubItem = LY.A(NY.A(row16), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row16), XV.W(14292)))) / XV.V(14296)), XV.W(14304))))
            Dim extendedCost16 As ListViewItem.ListViewSubItem = LY.A(NY.A(row16), UZA.A(YY.A(EK.A(PK.A(NY.A(row16), XV.W(14308)))) * XV.V(14312)))
            Dim price16 As ListViewItem.ListViewSubItem = LY.A(NY.A(row16), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row16), XV.W(14320))), EZA.A(MBA.A(Global.A.V.L.QS)))), XV.W(14324)))))
            Dim cost17 As ListViewItem.ListViewSubItem = LY.A(NY.A(row17), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(VOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14328))))
            Dim unitCost17 As ListViewItem.ListViewSubItem = LY.A(NY.A(row17), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row17), XV.W(14332)))) / XV.V(14336)), XV.W(14344))))
            Dim extendedCost17 As ListViewItem.ListViewSubItem = LY.A(NY.A(row17), UZA.A(YY.A(EK.A(PK.A(NY.A(row17), XV.W(14348)))) * XV.V(14352)))
            Dim price17 As ListViewItem.ListViewSubItem = LY.A(NY.A(row17), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row17), XV.W(14360))), EZA.A(QBA.A(Global.A.V.L.QS)))), XV.W(14364)))))
            Dim cost18 As ListViewItem.ListViewSubItem = LY.A(NY.A(row18), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(MOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14368))))
            Dim unitCost18 As ListViewItem.ListViewSubItem = LY.A(NY.A(row18), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row18), XV.W(14372)))) / XV.V(14376)), XV.W(14384))))
            Dim extendedCost18 As ListViewItem.ListViewSubItem = LY.A(NY.A(row18), UZA.A(YY.A(EK.A(PK.A(NY.A(row18), XV.W(14388)))) * XV.V(14392)))
            Dim price18 As ListViewItem.ListViewSubItem = LY.A(NY.A(row18), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row18), XV.W(14400))), EZA.A(SBA.A(Global.A.V.L.QS)))), XV.W(14404)))))
            ' row19 takes its cost factor from QOA.A(Global.A.V.L.OQ), which is separate from the
            ' Global.A.V.L.OQ.QOA flag tested before the Try.
            Dim cost19 As ListViewItem.ListViewSubItem = LY.A(NY.A(row19), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(QOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14408))))
            Dim unitCost19 As ListViewItem.ListViewSubItem = LY.A(NY.A(row19), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row19), XV.W(14412)))) / XV.V(14416)), XV.W(14424))))
            Dim extendedCost19 As ListViewItem.ListViewSubItem = LY.A(NY.A(row19), UZA.A(YY.A(EK.A(PK.A(NY.A(row19), XV.W(14428)))) * XV.V(14432)))
            Dim price19 As ListViewItem.ListViewSubItem = LY.A(NY.A(row19), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row19), XV.W(14440))), EZA.A(WBA.A(Global.A.V.L.QS)))), XV.W(14444)))))
            Dim cost20 As ListViewItem.ListViewSubItem = LY.A(NY.A(row20), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(SOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14448))))
            Dim unitCost20 As ListViewItem.ListViewSubItem = LY.A(NY.A(row20), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row20), XV.W(14452)))) / XV.V(14456)), XV.W(14464))))
            Dim extendedCost20 As ListViewItem.ListViewSubItem = LY.A(NY.A(row20), UZA.A(YY.A(EK.A(PK.A(NY.A(row20), XV.W(14468)))) * XV.V(14472)))
            Dim price20 As ListViewItem.ListViewSubItem = LY.A(NY.A(row20), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row20), XV.W(14480))), EZA.A(ABA.A(Global.A.V.L.QS)))), XV.W(14484)))))
            Dim cost21 As ListViewItem.ListViewSubItem = LY.A(NY.A(row21), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(WOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14488))))
            Dim unitCost21 As ListViewItem.ListViewSubItem = LY.A(NY.A(row21), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row21), XV.W(14492)))) / XV.V(14496)), XV.W(14504))))
            Dim extendedCost21 As ListViewItem.ListViewSubItem = LY.A(NY.A(row21), UZA.A(YY.A(EK.A(PK.A(NY.A(row21), XV.W(14508)))) * XV.V(14512)))
            Dim price21 As ListViewItem.ListViewSubItem = LY.A(NY.A(row21), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row21), XV.W(14520))), EZA.A(CBA.A(Global.A.V.L.QS)))), XV.W(14524)))))
            Dim cost22 As ListViewItem.ListViewSubItem = LY.A(NY.A(row22), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(AOA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14528))))
            Dim unitCost22 As ListViewItem.ListViewSubItem = LY.A(NY.A(row22), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row22), XV.W(14532)))) / XV.V(14536)), XV.W(14544))))
            Dim extendedCost22 As ListViewItem.ListViewSubItem = LY.A(NY.A(row22), UZA.A(YY.A(EK.A(PK.A(NY.A(row22), XV.W(14548)))) * XV.V(14552)))
            Dim price22 As ListViewItem.ListViewSubItem = LY.A(NY.A(row22), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row22), XV.W(14560))), EZA.A(XDA.A(Global.A.V.L.QS)))), XV.W(14564)))))
            ' row23 is the last per-row block. Across rows 0 to 23, the cost factors run EOA, HOA,
            ' TOA, GOA, UOA, ROA, BOA, DOA, KOA, YOA, JOA, FOA, IOA, NOA, LOA, OOA, ZOA, VOA, MOA,
            ' QOA, SOA, WOA, AOA and COA. A new row would need its own four lines here and a term
            ' in each of the four sums.
            Dim cost23 As ListViewItem.ListViewSubItem = LY.A(NY.A(row23), UZA.A(OV.SA(GZA.A(TZA.A(XZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), KY.A(COA.A(Global.A.V.L.OQ))), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(14568))))
            Dim unitCost23 As ListViewItem.ListViewSubItem = LY.A(NY.A(row23), UZA.A(OV.SA(CDec(YY.A(EK.A(PK.A(NY.A(row23), XV.W(14572)))) / XV.V(14576)), XV.W(14584))))
            Dim extendedCost23 As ListViewItem.ListViewSubItem = LY.A(NY.A(row23), UZA.A(YY.A(EK.A(PK.A(NY.A(row23), XV.W(14588)))) * XV.V(14592)))
            ' price23 uses PDA.A. Between TBA.A for row0 and this member, rows 1 to 22 use GBA,
            ' UBA, RBA, BBA, DBA, KBA, YBA, JBA, FBA, IBA, NBA, LBA, OBA, ZBA, VBA, MBA, QBA, SBA,
            ' WBA, ABA, CBA and XDA in that order.
            Dim price23 As ListViewItem.ListViewSubItem = LY.A(NY.A(row23), String.Concat(pricePrefix, UZA.A(OV.SA(GZA.A(XZA.A(EK.A(PK.A(NY.A(row23), XV.W(14600))), EZA.A(PDA.A(Global.A.V.L.QS)))), XV.W(14604)))))

            ' Each of the four totals adds one value from every one of the twenty-four rows,
            ' split over two partial sums and the final expression. A new row has to go into
            ' all three parts of every total, or it silently drops out of that total. The sums
            ' are kept in Double and become Decimal only at CDec.
            Dim firstTotals As ListViewItem.ListViewSubItemCollection = NY.A(totalRow)
            ' This first partial sum covers row0 to row8, nine terms. The next covers row9 to
            ' row16, eight terms, and the final expression adds row17 to row23, seven terms, for 9
            ' + 8 + 7 = 24 rows. All four totals use the same split.
            Dim firstSumA As Double = YY.A(EK.A(PK.A(NY.A(row0), XV.W(14608)))) + YY.A(EK.A(PK.A(NY.A(row1), XV.W(14612)))) + YY.A(EK.A(PK.A(NY.A(row2), XV.W(14616)))) + YY.A(EK.A(PK.A(NY.A(row3), XV.W(14620)))) + YY.A(EK.A(PK.A(NY.A(row4), XV.W(14624)))) + YY.A(EK.A(PK.A(NY.A(row5), XV.W(14628)))) + YY.A(EK.A(PK.A(NY.A(row6), XV.W(14632)))) + YY.A(EK.A(PK.A(NY.A(row7), XV.W(14636)))) + YY.A(EK.A(PK.A(NY.A(row8), XV.W(14640))))
            ' Each term reads the row's subitem at its own XV.W index. The column a total adds up
            ' is therefore decided only by those twenty-four constants, with no shared column
            ' variable tying them together.
            Dim firstSumB As Double = firstSumA + YY.A(EK.A(PK.A(NY.A(row9), XV.W(14644)))) + YY.A(EK.A(PK.A(NY.A(row10), XV.W(14648)))) + YY.A(EK.A(PK.A(NY.A(row11), XV.W(14652)))) + YY.A(EK.A(PK.A(NY.A(row12), XV.W(14656)))) + YY.A(EK.A(PK.A(NY.A(row13), XV.W(14660)))) + YY.A(EK.A(PK.A(NY.A(row14), XV.W(14664)))) + YY.A(EK.A(PK.A(NY.A(row15), XV.W(14668)))) + YY.A(EK.A(PK.A(NY.A(row16), XV.W(14672))))
            ' For example, if every row held 2.5 in the summed column, firstSumA would be 22.5 and
            ' firstSumB 42.5. The final expression would then be 60, which CDec turns into 60D
            ' before OV.SA receives it with XV.W(14704).
            Dim firstTotal As ListViewItem.ListViewSubItem = LY.A(firstTotals, UZA.A(OV.SA(CDec(firstSumB + YY.A(EK.A(PK.A(NY.A(row17), XV.W(14676)))) + YY.A(EK.A(PK.A(NY.A(row18), XV.W(14680)))) + YY.A(EK.A(PK.A(NY.A(row19), XV.W(14684)))) + YY.A(EK.A(PK.A(NY.A(row20), XV.W(14688)))) + YY.A(EK.A(PK.A(NY.A(row21), XV.W(14692)))) + YY.A(EK.A(PK.A(NY.A(row22), XV.W(14696)))) + YY.A(EK.A(PK.A(NY.A(row23), XV.W(14700))))), XV.W(14704))))
            ' secondTotals is NY.A of the same totalRow. Each total goes through its own fresh
            ' NY.A call, and the four LY.A calls on totalRow run in the order first, second,
            ' third, fourth.
            Dim secondTotals As ListViewItem.ListViewSubItemCollection = NY.A(totalRow)
            ' Apart from its index constants, this sum is built exactly like firstSumA, including
            ' the nine-term first part.
            Dim secondSumA As Double = YY.A(EK.A(PK.A(NY.A(row0), XV.W(14708)))) + YY.A(EK.A(PK.A(NY.A(row1), XV.W(14712)))) + YY.A(EK.A(PK.A(NY.A(row2), XV.W(14716)))) + YY.A(EK.A(PK.A(NY.A(row3), XV.W(14720)))) + YY.A(EK.A(PK.A(NY.A(row4), XV.W(14724)))) + YY.A(EK.A(PK.A(NY.A(row5), XV.W(14728)))) + YY.A(EK.A(PK.A(NY.A(row6), XV.W(14732)))) + YY.A(EK.A(PK.A(NY.A(row7), XV.W(14736)))) + YY.A(EK.A(PK.A(NY.A(row8), XV.W(14740))))
            Dim secondSumB As Double = secondSumA + YY.A(EK.A(PK.A(NY.A(row9), XV.W(14744)))) + YY.A(EK.A(PK.A(NY.A(row10), XV.W(14748)))) + YY.A(EK.A(PK.A(NY.A(row11), XV.W(14752)))) + YY.A(EK.A(PK.A(NY.A(row12), XV.W(14756)))) + YY.A(EK.A(PK.A(NY.A(row13), XV.W(14760)))) + YY.A(EK.A(PK.A(NY.A(row14), XV.W(14764)))) + YY.A(EK.A(PK.A(NY.A(row15), XV.W(14768)))) + YY.A(EK.A(PK.A(NY.A(row16), XV.W(14772))))
            Dim secondTotal As ListViewItem.ListViewSubItem = LY.A(secondTotals, UZA.A(OV.SA(CDec(secondSumB + YY.A(EK.A(PK.A(NY.A(row17), XV.W(14776)))) + YY.A(EK.A(PK.A(NY.A(row18), XV.W(14780)))) + YY.A(EK.A(PK.A(NY.A(row19), XV.W(14784)))) + YY.A(EK.A(PK.A(NY.A(row20), XV.W(14788)))) + YY.A(EK.A(PK.A(NY.A(row21), XV.W(14792)))) + YY.A(EK.A(PK.A(NY.A(row22), XV.W(14796)))) + YY.A(EK.A(PK.A(NY.A(row23), XV.W(14800))))), XV.W(14804))))
            ' thirdTotals again targets totalRow. Unlike the fourth total, the first three carry
            ' no prefix.
            Dim thirdTotals As ListViewItem.ListViewSubItemCollection = NY.A(totalRow)
            Dim thirdSumA As Double = YY.A(EK.A(PK.A(NY.A(row0), XV.W(14808)))) + YY.A(EK.A(PK.A(NY.A(row1), XV.W(14812)))) + YY.A(EK.A(PK.A(NY.A(row2), XV.W(14816)))) + YY.A(EK.A(PK.A(NY.A(row3), XV.W(14820)))) + YY.A(EK.A(PK.A(NY.A(row4), XV.W(14824)))) + YY.A(EK.A(PK.A(NY.A(row5), XV.W(14828)))) + YY.A(EK.A(PK.A(NY.A(row6), XV.W(14832)))) + YY.A(EK.A(PK.A(NY.A(row7), XV.W(14836)))) + YY.A(EK.A(PK.A(NY.A(row8), XV.W(14840))))
            Dim thirdSumB As Double = thirdSumA + YY.A(EK.A(PK.A(NY.A(row9), XV.W(14844)))) + YY.A(EK.A(PK.A(NY.A(row10), XV.W(14848)))) + YY.A(EK.A(PK.A(NY.A(row11), XV.W(14852)))) + YY.A(EK.A(PK.A(NY.A(row12), XV.W(14856)))) + YY.A(EK.A(PK.A(NY.A(row13), XV.W(14860)))) + YY.A(EK.A(PK.A(NY.A(row14), XV.W(14864)))) + YY.A(EK.A(PK.A(NY.A(row15), XV.W(14868)))) + YY.A(EK.A(PK.A(NY.A(row16), XV.W(14872))))
            ' A sum too large for the Decimal range makes CDec throw an OverflowException. That
            ' ends the method at the outer Catch before any of the form values below is set.
            Dim thirdTotal As ListViewItem.ListViewSubItem = LY.A(thirdTotals, UZA.A(OV.SA(CDec(thirdSumB + YY.A(EK.A(PK.A(NY.A(row17), XV.W(14876)))) + YY.A(EK.A(PK.A(NY.A(row18), XV.W(14880)))) + YY.A(EK.A(PK.A(NY.A(row19), XV.W(14884)))) + YY.A(EK.A(PK.A(NY.A(row20), XV.W(14888)))) + YY.A(EK.A(PK.A(NY.A(row21), XV.W(14892)))) + YY.A(EK.A(PK.A(NY.A(row22), XV.W(14896)))) + YY.A(EK.A(PK.A(NY.A(row23), XV.W(14900))))), XV.W(14904))))
            Dim fourthTotals As ListViewItem.ListViewSubItemCollection = NY.A(totalRow)
            ' The fourth total is the only one built with the price prefix, matching the
            ' per-line prices.
            Dim fourthPrefix As String = pricePrefix
            ' fourthPrefix is the same string as pricePrefix, so a change to pricePrefix affects
            ' both the per-line prices and this total.
            Dim fourthSumA As Double = YY.A(EK.A(PK.A(NY.A(row0), XV.W(14908)))) + YY.A(EK.A(PK.A(NY.A(row1), XV.W(14912)))) + YY.A(EK.A(PK.A(NY.A(row2), XV.W(14916)))) + YY.A(EK.A(PK.A(NY.A(row3), XV.W(14920)))) + YY.A(EK.A(PK.A(NY.A(row4), XV.W(14924)))) + YY.A(EK.A(PK.A(NY.A(row5), XV.W(14928)))) + YY.A(EK.A(PK.A(NY.A(row6), XV.W(14932)))) + YY.A(EK.A(PK.A(NY.A(row7), XV.W(14936)))) + YY.A(EK.A(PK.A(NY.A(row8), XV.W(14940))))
            Dim fourthSumB As Double = fourthSumA + YY.A(EK.A(PK.A(NY.A(row9), XV.W(14944)))) + YY.A(EK.A(PK.A(NY.A(row10), XV.W(14948)))) + YY.A(EK.A(PK.A(NY.A(row11), XV.W(14952)))) + YY.A(EK.A(PK.A(NY.A(row12), XV.W(14956)))) + YY.A(EK.A(PK.A(NY.A(row13), XV.W(14960)))) + YY.A(EK.A(PK.A(NY.A(row14), XV.W(14964)))) + YY.A(EK.A(PK.A(NY.A(row15), XV.W(14968)))) + YY.A(EK.A(PK.A(NY.A(row16), XV.W(14972))))
            ' String.Concat puts the prefix ahead of UZA.A's text after all arithmetic is done, so
            ' the prefix never reaches CDec or OV.SA and cannot affect the sum.
            Dim fourthTotal As ListViewItem.ListViewSubItem = LY.A(fourthTotals, String.Concat(fourthPrefix, UZA.A(OV.SA(CDec(fourthSumB + YY.A(EK.A(PK.A(NY.A(row17), XV.W(14976)))) + YY.A(EK.A(PK.A(NY.A(row18), XV.W(14980)))) + YY.A(EK.A(PK.A(NY.A(row19), XV.W(14984)))) + YY.A(EK.A(PK.A(NY.A(row20), XV.W(14988)))) + YY.A(EK.A(PK.A(NY.A(row21), XV.W(14992)))) + YY.A(EK.A(PK.A(NY.A(row22), XV.W(14996)))) + YY.A(EK.A(PK.A(NY.A(row23), XV.W(15000))))), XV.W(15004)))))

            ' These form values depend on each other, because later lines read NIA, DIA, WIA
            ' and QIA back through HDA.A after HFA.A has been called on them. NIA must come
            ' before KIA and WIA, DIA before WIA, and WIA and QIA before SIA.
            HFA.A(LIA.A(Me), EDA.A(EK.A(PK.A(NY.A(IY.A(FY.A(GIA.A(Me)), XV.W(15008))), XV.W(15012))), XV.W(15016), XV.W(15020)))
            ' LIA has to be set on the line above because NIA starts from HDA.A(LIA.A(Me)). NIA
            ' then nests three AWA.A calls, bringing in XZA.A of the VIA and ZIA values, then OIA,
            ' then RIA, each read through EZA.A.
            HFA.A(NIA.A(Me), AWA.A(AWA.A(AWA.A(HDA.A(LIA.A(Me)), XZA.A(EZA.A(VIA.A(Me)), EZA.A(ZIA.A(Me)))), EZA.A(OIA.A(Me))), EZA.A(RIA.A(Me))))
            ' DIA starts from the same cost base and divisor as the per-row costs: TZA.A of
            ' XZA.A(IIA, base) and TY.A(PZA.A(Global.A.V.L.OQ)). It then folds in XZA.A of JIA and
            ' FIA, then YIA, then BIA through nested AWA.A calls. It reads no value set by an
            ' earlier HFA.A call here.
            HFA.A(DIA.A(Me), AWA.A(AWA.A(AWA.A(TZA.A(XZA.A(EZA.A(IIA.A(Me)), EZA.A(ASA.A(Global.A.V.L.WS))), TY.A(PZA.A(Global.A.V.L.OQ))), XZA.A(EZA.A(JIA.A(Me)), EZA.A(FIA.A(Me)))), EZA.A(YIA.A(Me))), EZA.A(BIA.A(Me))))
            ' KIA reuses the cost base together with IIA, FIA, ZIA, YIA and BIA. It also reads
            ' HDA.A(NIA.A(Me)), so NIA must already hold its new value when this line runs.
            HFA.A(KIA.A(Me), AWA.A(AWA.A(AWA.A(AWA.A(XZA.A(TZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), TY.A(PZA.A(Global.A.V.L.OQ))), EZA.A(IIA.A(Me))), XZA.A(EZA.A(FIA.A(Me)), EZA.A(ZIA.A(Me)))), EZA.A(YIA.A(Me))), HDA.A(NIA.A(Me))), EZA.A(BIA.A(Me))))
            ' WIA adds the two read-back values with a plain + after JZA.A on each, then passes
            ' that sum and AWA.A(XV.W(15024), EZA.A(AIA.A(Me))) to XZA.A. For example, read-back
            ' values of 100 and 40 give 140 as the first XZA.A argument.
            HFA.A(WIA.A(Me), XZA.A(JZA.A(HDA.A(NIA.A(Me))) + JZA.A(HDA.A(DIA.A(Me))), AWA.A(XV.W(15024), EZA.A(AIA.A(Me)))))
            ' QIA takes the cost base through TZA.A with TY.A(PZA.A(Global.A.V.L.OQ)) and then
            ' GZA.A, the same steps as a per-row cost but without a per-row KY.A factor, and
            ' finishes with OV.SA and XV.W(15028).
            HFA.A(QIA.A(Me), OV.SA(GZA.A(TZA.A(EZA.A(ASA.A(Global.A.V.L.WS)), TY.A(PZA.A(Global.A.V.L.OQ)))), XV.W(15028)))
            ' SIA is built only from two read-back values combined through TZA.A, with no EZA.A
            ' input and no constant of its own.
            HFA.A(SIA.A(Me), TZA.A(HDA.A(WIA.A(Me)), HDA.A(QIA.A(Me))))
            ' Me.WS is this form's own member and is separate from Global.A.V.L.WS, which the cost
            ' lines read. It is set only after every list and form value above has been computed
            ' without an exception.
            Me.WS = (XV.W(15032) <> 0)

            ' Stored prices change only when this test holds. Otherwise the method ends with
            ' the list and the form values updated and nothing saved.
            If QB.A(MFA.A(Me)) Then
                Dim productList As ArrayList = RZA.A()
                Dim rowItem As Object
                Dim itemNumber As Object
                ' currentPrice is shared by both passes, but it is read fresh from the table
                ' before each use, so a value from an earlier row never feeds a later calculation.
                Dim currentPrice As Double
                ' belowCostItems is the one list both passes collect item numbers into, each added
                ' through ZZA.W. The second pass adds to it after DZA.A has run on it.
                Dim belowCostItems As ArrayList = RZA.A()
                Dim pricedList As ArrayList = RZA.A()
                ' The order of boxes in this array sets the order of the second pass, and so
                ' the order in which that pass collects its below-cost items.
                Dim textBoxes As TextBox() = GSJ.C(XV.W(15036))
                ' Each slot index comes from an XV.W constant, so the order in which the second
                ' pass visits boxes follows those index values, not the textual order of these
                ' lines.
                textBoxes(XV.W(15040)) = KK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15044)) = YK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15048)) = JK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15052)) = FK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15056)) = IK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15060)) = NK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15064)) = LK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15068)) = OK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15072)) = ZK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15076)) = VK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15080)) = MK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15084)) = QK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15088)) = SK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15092)) = WK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15096)) = AK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15100)) = CK.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15104)) = XY.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15108)) = PY.A(Global.A.V.L.OQ)
                textBoxes(XV.W(15112)) = EY.A(Global.A.V.L.OQ)
                ' The box array is complete after this line. The first pass does not read it, and
                ' only the second pass walks it.
                textBoxes(XV.W(15116)) = HY.A(Global.A.V.L.OQ)
                Dim rowIndex As Integer
                Dim lastIndex As Integer
                ' boxes, and later boxArray, refer to this same array object, since arrays are
                ' reference types, so all three names see the same entries.
                Dim boxes As TextBox() = textBoxes
                rowIndex = KZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796)))) - XV.W(15120)
                ' lastIndex is the inclusive upper bound of the first pass, taken from KZA.A of
                ' the PV.A(18796) table's rows minus XV.W(15124). It is fixed here and not reread
                ' inside the loop.
                lastIndex = KZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796)))) - XV.W(15124)
                ' The first pass starts at XV.W(15128) and continues while rowIndex is at most
                ' lastIndex.
                rowIndex = XV.W(15128)
                Dim selectedName As Object
                ' modifiedDate is shared by both passes and refreshed from AZA.A() just before
                ' each date write, so a row never receives a date taken for an earlier row.
                Dim modifiedDate As DateTime
                Dim itemListText As String
                ' itemCount and remaining are reset each time a list text is built, so the
                ' countdown always begins at the current size of belowCostItems.
                Dim itemCount As Integer
                Dim remaining As Integer
                Dim listedItem As Object
                ' The condition is tested before each pass, so an empty table processes no
                ' rows. lastIndex also decides on which pass the below-cost message appears.
                Do While rowIndex <= lastIndex
                    ' Each read reaches the table afresh through
                    ' SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))) and then WZA.A with
                    ' rowIndex. The item number comes from column PV.A(18837).
                    itemNumber = VZA.A(WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowIndex), PV.A(18837))
                    ' currentPrice comes from column PV.A(18866), the same column the write below
                    ' puts newPrice into, so each row's new price is derived from the price it
                    ' held before this pass.
                    currentPrice = JZA.A(VZA.A(WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowIndex), PV.A(18866)))
                    Dim cavity As Double = JZA.A(VZA.A(WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowIndex), PV.A(18897)))
                    ' selectedName is the value the four BZA.A tests compare, each with a Boolean
                    ' third argument built from its own XV.W constant.
                    selectedName = itemNumber
                    ' matchedItem is reset to True for every row and is cleared only by the final
                    ' Else, so afterwards it records whether one of the four captions matched.
                    Dim matchedItem As Boolean = True
                    ' The four item numbers matched here are the captions of the first four
                    ' list items, and they use row0 to row3. newPrice is declared for the
                    ' whole method. An AM.SFA value other than 0, 1 or 2 leaves newPrice as it
                    ' was from the previous assignment. An item that matches none of them is
                    ' neither listed nor written.
                    If BZA.A(selectedName, PV.A(16487), XV.W(15132) <> 0) Then
                        ' AM.SFA chooses which constant subitem index and which second OV.SA
                        ' argument are used. The subtraction itself is the same in all three
                        ' cases.
                        Select Case AM.SFA
                            Case 0
                                ' For example, a currentPrice of 20 and 5 read from row0 at
                                ' XV.W(15136) give the Decimal 15D. OV.SA receives it with
                                ' XV.W(15140), and its result becomes newPrice.
                                newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row0), XV.W(15136))))), XV.W(15140))
                                ' noCost is assigned only in the row0 and row3 branches; the
                                ' other two captions never touch it.
                                If YY.A(EK.A(PK.A(NY.A(row0), XV.W(15144)))) = XV.V(15148) Then
                                    ' Only the low eight bits of the constant decide the flag.
                                    noCost = (XV.W(15156) And &HFF) <> 0
                                End If
                            ' Cases 1 and 2 repeat case 0 with their own index and OV.SA
                            ' constants. Which case runs depends only on the value AM.SFA has when
                            ' this Select is reached.
                            Case 1
                                newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row0), XV.W(15160))))), XV.W(15164))
                                If YY.A(EK.A(PK.A(NY.A(row0), XV.W(15168)))) = XV.V(15172) Then
                                    noCost = (XV.W(15180) And &HFF) <> 0
                                End If
                            Case 2
                                newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row0), XV.W(15184))))), XV.W(15188))
                                If YY.A(EK.A(PK.A(NY.A(row0), XV.W(15192)))) = XV.V(15196) Then
                                    noCost = (XV.W(15204) And &HFF) <> 0
                                End If
                            ' An empty Case Else leaves both newPrice and noCost untouched for
                            ' this item.
                            Case Else
                        End Select
                    ElseIf BZA.A(selectedName, PV.A(16504), XV.W(15208) <> 0) Then
                        ' The PV.A(16504) caption uses row1 and never sets noCost. For this item
                        ' the below-cost test sees the False value left by the reset after the
                        ' previous item, or the initial False.
                        Select Case AM.SFA
                            Case 0
                                newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row1), XV.W(15212))))), XV.W(15216))
                            Case 1
                                newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row1), XV.W(15220))))), XV.W(15224))
                            Case 2
                                newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row1), XV.W(15228))))), XV.W(15232))
                            Case Else
                        End Select
                    ElseIf BZA.A(selectedName, PV.A(16509), XV.W(15236) <> 0) Then
                        ' The PV.A(16509) caption works like the row1 branch, reading row2 and
                        ' leaving noCost alone.
                        Select Case AM.SFA
                            Case 0
                                newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row2), XV.W(15240))))), XV.W(15244))
                            Case 1
                                newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row2), XV.W(15248))))), XV.W(15252))
                            Case 2
                                newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row2), XV.W(15256))))), XV.W(15260))
                            Case Else
                        End Select
                    ElseIf BZA.A(selectedName, PV.A(16514), XV.W(15264) <> 0) Then
                        ' The PV.A(16514) caption reads row3 and, like the row0 branch, can set
                        ' noCost when the row3 value at the tested index equals that case's XV.V
                        ' constant.
                        Select Case AM.SFA
                            Case 0
                                newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row3), XV.W(15268))))), XV.W(15272))
                                If YY.A(EK.A(PK.A(NY.A(row3), XV.W(15276)))) = XV.V(15280) Then
                                    noCost = (XV.W(15288) And &HFF) <> 0
                                End If
                            Case 1
                                newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row3), XV.W(15292))))), XV.W(15296))
                                If YY.A(EK.A(PK.A(NY.A(row3), XV.W(15300)))) = XV.V(15304) Then
                                    noCost = (XV.W(15312) And &HFF) <> 0
                                End If
                            Case 2
                                newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row3), XV.W(15316))))), XV.W(15320))
                                If YY.A(EK.A(PK.A(NY.A(row3), XV.W(15324)))) = XV.V(15328) Then
                                    noCost = (XV.W(15336) And &HFF) <> 0
                                End If
                            Case Else
                        End Select
                    Else
                        ' With matchedItem False, the below-cost test and the write are both
                        ' skipped, but newPrice still goes through the floor check below with
                        ' whatever value it already held.
                        matchedItem = False
                    End If
                    ' This test runs on the result before the floor below is applied, so it
                    ' sees the unclamped value. An item goes into belowCostItems only when
                    ' noCost is not set and the same UO.A test that guards the write below
                    ' also holds.
                    If matchedItem AndAlso newPrice <= XV.V(15340) AndAlso Not noCost Then
                        ' GO.A is applied to column PV.A(18922) of the same row. UO.A of that
                        ' result decides both whether the item is listed here and whether its
                        ' price is written below.
                        If UO.A(GO.A(VZA.A(WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowIndex), PV.A(18922)))) Then
                            ' Items are added in the order the rows are visited, so the message
                            ' lists them in table order.
                            IZA.A(belowCostItems, ZZA.W(itemNumber))
                        End If
                    End If
                    ' noCost is reassigned for every item after the test above has read it, so
                    ' a value set for one item never reaches the next item's test.
                    noCost = (XV.W(15348) And &HFF) <> 0
                    ' Any result at or below XV.V(15352) is replaced by XV.V(15360) before it
                    ' is stored.
                    If newPrice <= XV.V(15352) Then
                        ' Every value at or below XV.V(15352) is stored as XV.V(15360), however
                        ' far below the threshold it was.
                        newPrice = XV.V(15360)
                    End If
                    ' The price and the change date are written together, and only when this
                    ' test holds. Rows that fail it keep both of their old values in this
                    ' pass.
                    If matchedItem AndAlso UO.A(GO.A(VZA.A(WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowIndex), PV.A(18922)))) Then
                        ' CZA.A writes newPrice, still a Double, into column PV.A(18866) of the
                        ' row at rowIndex.
                        CZA.A(WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowIndex), PV.A(18866), newPrice)
                        ' priceRow is fetched again from the table with the same rowIndex, so the
                        ' date goes to the row whose price was just written.
                        Dim priceRow As DataRow = WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowIndex)
                        Dim dateColumn As String = PV.A(18945)
                        ' Each row gets its own timestamp, taken at the moment that row is
                        ' written.
                        modifiedDate = AZA.A()
                        ' The date goes through RO.A before CZA.A writes it into column
                        ' PV.A(18945).
                        CZA.A(priceRow, dateColumn, RO.A(modifiedDate))
                    End If
                    ' The item list is built and shown only on the pass where rowIndex equals
                    ' lastIndex. An empty list shows nothing.
                    If rowIndex = lastIndex Then
                        ' This block runs on the final pass, after every row's price and date have
                        ' been written and before the first save. NZA.A gives the count, and
                        ' nothing is built when that count is 0.
                        If NZA.A(belowCostItems) <> 0 Then
                            ' itemListText is reset before each build, so text from any earlier
                            ' build is discarded.
                            itemListText = String.Empty
                            itemCount = NZA.A(belowCostItems)
                            ' For example, take items a, b, c and d, with a count that equals
                            ' neither XV.W(15368) nor XV.W(15372), and with remaining never equal
                            ' to XV.W(15380). Then a starts the text, and b, c and d are each
                            ' joined with PV.A(18977).
                            remaining = itemCount
                            ' The item reached while remaining still equals itemCount starts
                            ' the text. The item where remaining equals XV.W(15380) is joined
                            ' with PV.A(18966), and every other later item with PV.A(18977). A
                            ' list whose count equals XV.W(15368) or XV.W(15372) goes through
                            ' the first two branches instead.
                            For Each listedItem In belowCostItems
                                If itemCount = XV.W(15368) Then
                                    ' With a count equal to XV.W(15368), every item overwrites the
                                    ' text in turn, so only the last item in belowCostItems ends
                                    ' up in the message.
                                    itemListText = JL.A(listedItem)
                                ElseIf itemCount = XV.W(15372) Then
                                    ' While the text is still empty, the item is taken alone,
                                    ' so the text never starts with a joiner.
                                    If DY.A(itemListText, String.Empty, XV.W(15376) <> 0) = 0 Then
                                        itemListText = ZZA.W(listedItem)
                                    Else
                                        ' OX.A joins the text so far, PV.A(18966) and the next
                                        ' item, so in this branch every item after the first is
                                        ' joined the same way.
                                        itemListText = OX.A(itemListText, PV.A(18966), ZZA.W(listedItem))
                                    End If
                                ElseIf remaining = itemCount Then
                                    ' JL.A of the first item replaces the empty text rather than
                                    ' adding to it.
                                    itemListText = JL.A(listedItem)
                                ElseIf remaining = XV.W(15380) Then
                                    If DY.A(itemListText, String.Empty, XV.W(15384) <> 0) = 0 Then
                                        itemListText = JL.A(listedItem)
                                    Else
                                        ' YL.A combines the text and joiner with the item, and
                                        ' JL.A of that result becomes the new text.
                                        itemListText = JL.A(YL.A(String.Concat(itemListText, PV.A(18966)), listedItem))
                                    End If
                                ElseIf remaining <> itemCount Then
                                    ' When this test is reached it always holds, because the case
                                    ' where remaining equals itemCount was taken by an earlier
                                    ' branch. It acts as the fallback join for middle items.
                                    itemListText = JL.A(YL.A(String.Concat(itemListText, PV.A(18977)), listedItem))
                                End If
                                ' remaining counts down once per item, whichever branch ran.
                                remaining = remaining - XV.W(15388)
                            Next
                            ' The list is placed between PV.A(18982) and PV.A(19023) through OX.A.
                            ' After this pass the loop ends, because rowIndex has reached
                            ' lastIndex.
                            MsgBox(OX.A(PV.A(18982), itemListText, PV.A(19023)), CType(XV.W(15392), MsgBoxStyle), Nothing)
                        End If
                    End If
                    ' rowIndex steps by XV.W(15396) after every row, matched or not, and the While
                    ' test then compares it with lastIndex again.
                    rowIndex = rowIndex + XV.W(15396)
                Loop

                'Update the database
                Try
                    ' This save runs after the first pass and before the second, so a failure
                    ' here skips the second pass entirely.
                    XVA.A(Global.A.V.L.OQ).Update(EVA.A(PVA.A(Global.A.V.L.OQ)))
                Catch concurrencyError As System.Data.DBConcurrencyException
                    ' The concurrency handler has to stay ahead of the general Exception
                    ' handler. DBConcurrencyException derives from Exception, so placed after
                    ' it this handler could never run.
                    Utilities.LogError(PV.A(19183), concurrencyError)
                    ' PO.A of the exception is appended to PV.A(19333). Exit Sub then leaves the
                    ' whole method, skipping the second pass and its save.
                    MsgBox(String.Concat(PV.A(19333), PO.A(concurrencyError)), CType(XV.W(15404), MsgBoxStyle), Nothing)
                    Exit Sub
                Catch saveError As System.Exception
                    Utilities.LogError(PV.A(19667), saveError)
                    ' A general save failure is logged with PV.A(19667) and shown as PV.A(19768)
                    ' followed by PO.A of the exception. The second pass does not run.
                    MsgBox(String.Concat(PV.A(19768), PO.A(saveError)), CType(XV.W(15408), MsgBoxStyle), Nothing)
                    ' Both kinds of save failure end the method here.
                    Exit Sub
                End Try

                ' lastRowIndex is computed from the table's row count minus XV.W(15412) after the
                ' first save. The second pass computes its own lastRow for each box instead.
                Dim lastRowIndex As Integer = KZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796)))) - XV.W(15412)
                ' This runs on belowCostItems before the second pass starts adding to it.
                DZA.A(belowCostItems)
                Dim boxArray As TextBox() = boxes
                ' boxIndex starts at XV.W(15416). The outer loop stops once boxIndex reaches
                ' TSJ.C(boxArray), an exclusive bound, unlike the inclusive row bounds.
                Dim boxIndex As Integer = XV.W(15416)
                ' Each box is checked against every product row, so the work grows with the
                ' number of boxes times the number of rows.
                Do While boxIndex < CInt(TSJ.C(boxArray))
                    ' box is the current element of the array that textBoxes filled, so its name
                    ' and its text both come from that Global.A.V.L.OQ control.
                    Dim box As TextBox = boxArray(boxIndex)
                    ' lastRow is read again for every box, from the row count as it stands at
                    ' that moment.
                    Dim lastRow As Integer = KZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796)))) - XV.W(15420)
                    ' rowNumber restarts at XV.W(15424) for every box, so each box scans the whole
                    ' table from the same starting row.
                    Dim rowNumber As Integer = XV.W(15424)
                    Do While rowNumber <= lastRow
                        ' rowItem comes from column PV.A(18837), the same column the first pass
                        ' used for item numbers.
                        rowItem = VZA.A(WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowNumber), PV.A(18837))
                        ' Both sides go through YZA.A before the comparison, so the item
                        ' number and the box text are compared in the same form. A result of 0
                        ' counts as a match.
                        If DY.A(YZA.A(ZZA.W(rowItem)), YZA.A(TY.A(box)), XV.W(15428) <> 0) = 0 Then
                            ' currentPrice is read again from column PV.A(18866). The first pass
                            ' may already have rewritten it, and so may an earlier box in this
                            ' pass, so a row matched by two boxes has the subtraction applied
                            ' twice.
                            currentPrice = JZA.A(VZA.A(WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowNumber), PV.A(18866)))
                            Dim rowCavity As Double = JZA.A(VZA.A(WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowNumber), PV.A(18897)))
                            ' The ElseIf chain compares FZA.A(box), while the match above used
                            ' TY.A(box). A box therefore matches a table row by its text but picks
                            ' its list row by its name.
                            Dim boxName As String = FZA.A(box)
                            ' The branch is chosen by the box's name, not by its text. Each
                            ' name maps to one of row4 to row23, so a new box needs its own
                            ' ElseIf with a matching row.
                            If DY.A(boxName, PV.A(19893), XV.W(15432) <> 0) = 0 Then
                                ' As in the first pass, an AM.SFA value other than 0, 1 or 2,
                                ' or a name that matches no branch, leaves newPrice from the
                                ' previous assignment.
                                Select Case AM.SFA
                                    Case 0
                                        ' For example, a currentPrice of 12 and 3 read from row4
                                        ' at XV.W(15436) give CDec(9), which OV.SA takes with
                                        ' XV.W(15440) to produce newPrice.
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row4), XV.W(15436))))), XV.W(15440))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row4), XV.W(15444))))), XV.W(15448))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row4), XV.W(15452))))), XV.W(15456))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(19912), XV.W(15460) <> 0) = 0 Then
                                ' The name branches differ only in the PV.A name they compare and
                                ' the row they read. PV.A(19912) reads row5, and so on in step up
                                ' to PV.A(20274), which reads row23.
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row5), XV.W(15464))))), XV.W(15468))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row5), XV.W(15472))))), XV.W(15476))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row5), XV.W(15480))))), XV.W(15484))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(19931), XV.W(15488) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row6), XV.W(15492))))), XV.W(15496))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row6), XV.W(15500))))), XV.W(15504))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row6), XV.W(15508))))), XV.W(15512))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(19950), XV.W(15516) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row7), XV.W(15520))))), XV.W(15524))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row7), XV.W(15528))))), XV.W(15532))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row7), XV.W(15536))))), XV.W(15540))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(19969), XV.W(15544) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row8), XV.W(15548))))), XV.W(15552))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row8), XV.W(15556))))), XV.W(15560))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row8), XV.W(15564))))), XV.W(15568))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(19988), XV.W(15572) <> 0) = 0 Then
                                ' The chain stops at the first name that compares equal, so one
                                ' box selects at most one of these twenty rows.
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row9), XV.W(15576))))), XV.W(15580))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row9), XV.W(15584))))), XV.W(15588))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row9), XV.W(15592))))), XV.W(15596))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20007), XV.W(15600) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row10), XV.W(15604))))), XV.W(15608))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row10), XV.W(15612))))), XV.W(15616))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row10), XV.W(15620))))), XV.W(15624))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20026), XV.W(15628) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row11), XV.W(15632))))), XV.W(15636))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row11), XV.W(15640))))), XV.W(15644))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row11), XV.W(15648))))), XV.W(15652))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20045), XV.W(15656) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row12), XV.W(15660))))), XV.W(15664))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row12), XV.W(15668))))), XV.W(15672))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row12), XV.W(15676))))), XV.W(15680))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20064), XV.W(15684) <> 0) = 0 Then
                                ' Cases 0, 1 and 2 in each branch read the same row at different
                                ' XV.W indexes, so AM.SFA chooses which of that row's values is
                                ' subtracted.
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row13), XV.W(15688))))), XV.W(15692))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row13), XV.W(15696))))), XV.W(15700))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row13), XV.W(15704))))), XV.W(15708))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20085), XV.W(15712) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row14), XV.W(15716))))), XV.W(15720))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row14), XV.W(15724))))), XV.W(15728))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row14), XV.W(15732))))), XV.W(15736))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20106), XV.W(15740) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row15), XV.W(15744))))), XV.W(15748))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row15), XV.W(15752))))), XV.W(15756))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row15), XV.W(15760))))), XV.W(15764))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20127), XV.W(15768) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row16), XV.W(15772))))), XV.W(15776))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row16), XV.W(15780))))), XV.W(15784))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row16), XV.W(15788))))), XV.W(15792))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20148), XV.W(15796) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row17), XV.W(15800))))), XV.W(15804))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row17), XV.W(15808))))), XV.W(15812))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row17), XV.W(15816))))), XV.W(15820))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20169), XV.W(15824) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row18), XV.W(15828))))), XV.W(15832))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row18), XV.W(15836))))), XV.W(15840))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row18), XV.W(15844))))), XV.W(15848))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20190), XV.W(15852) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row19), XV.W(15856))))), XV.W(15860))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row19), XV.W(15864))))), XV.W(15868))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row19), XV.W(15872))))), XV.W(15876))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20211), XV.W(15880) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row20), XV.W(15884))))), XV.W(15888))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row20), XV.W(15892))))), XV.W(15896))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row20), XV.W(15900))))), XV.W(15904))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20232), XV.W(15908) <> 0) = 0 Then
                                ' row21 here is the same list item whose cost line used WOA.A and
                                ' whose price used CBA.A, so the displayed values and this
                                ' subtraction come from one list row.
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row21), XV.W(15912))))), XV.W(15916))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row21), XV.W(15920))))), XV.W(15924))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row21), XV.W(15928))))), XV.W(15932))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20253), XV.W(15936) <> 0) = 0 Then
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row22), XV.W(15940))))), XV.W(15944))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row22), XV.W(15948))))), XV.W(15952))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row22), XV.W(15956))))), XV.W(15960))
                                    Case Else
                                End Select
                            ElseIf DY.A(boxName, PV.A(20274), XV.W(15964) <> 0) = 0 Then
                                ' PV.A(20274) is the last name tested. For a box whose name
                                ' matches none of the twenty, the steps below still run for the
                                ' matched table row with the carried newPrice, including the
                                ' below-cost test and the date write.
                                Select Case AM.SFA
                                    Case 0
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row23), XV.W(15968))))), XV.W(15972))
                                    Case 1
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row23), XV.W(15976))))), XV.W(15980))
                                    Case 2
                                        newPrice = OV.SA(CDec(currentPrice - YY.A(EK.A(PK.A(NY.A(row23), XV.W(15984))))), XV.W(15988))
                                    Case Else
                                End Select
                            End If
                            ' Unlike the first pass, this test has no noCost condition and no
                            ' UO.A guard, so every matching row at or below the threshold is
                            ' listed.
                            If newPrice <= XV.V(15992) Then
                                ' rowItem is added through ZZA.W, as in the first pass, to the
                                ' same belowCostItems list.
                                IZA.A(belowCostItems, ZZA.W(rowItem))
                            End If
                            ' This check sits inside the match branch, so the message can appear
                            ' only when the table's last row matches the current box. In the first
                            ' pass the check sat outside any match test.
                            If rowNumber = lastRow Then
                                ' belowCostItems keeps growing from box to box, so the message
                                ' shown here includes items from every box processed so far, not
                                ' just the current one.
                                If NZA.A(belowCostItems) <> 0 Then
                                    Dim belowCostText As String = String.Empty
                                    Dim belowCount As Integer = NZA.A(belowCostItems)
                                    Dim remainingCount As Integer = belowCount
                                    For Each belowItem As Object In belowCostItems
                                        ' This text is built the same way as in the first pass,
                                        ' with its own XV.W constants for the special counts.
                                        If belowCount = XV.W(16000) Then
                                            belowCostText = JL.A(belowItem)
                                        ElseIf belowCount = XV.W(16004) Then
                                            ' Here an empty text is detected with Length = 0
                                            ' instead of the DY.A comparison used in the first
                                            ' pass.
                                            If belowCostText.Length = 0 Then
                                                belowCostText = ZZA.W(belowItem)
                                            Else
                                                belowCostText = OX.A(belowCostText, PV.A(18966), ZZA.W(belowItem))
                                            End If
                                        ElseIf remainingCount = belowCount Then
                                            ' For example, with three items x, y and z, x starts
                                            ' the text. y and z are each joined with PV.A(18966)
                                            ' or PV.A(18977), depending on whether remainingCount
                                            ' equals XV.W(16008) when each is reached.
                                            belowCostText = JL.A(belowItem)
                                        ElseIf remainingCount = XV.W(16008) Then
                                            belowCostText = JL.A(YL.A(String.Concat(belowCostText, PV.A(18966)), belowItem))
                                        ElseIf remainingCount <> belowCount Then
                                            belowCostText = JL.A(YL.A(String.Concat(belowCostText, PV.A(18977)), belowItem))
                                        End If
                                        ' remainingCount drops by XV.W(16012) after each item,
                                        ' whichever branch ran.
                                        remainingCount = remainingCount - XV.W(16012)
                                    Next
                                    ' The message uses the same opening and closing values as the
                                    ' first pass, PV.A(18982) and PV.A(19023).
                                    MsgBox(OX.A(PV.A(18982), belowCostText, PV.A(19023)), CType(XV.W(16016), MsgBoxStyle), Nothing)
                                    ' Returning here leaves both loops and skips the save that
                                    ' follows.
                                    Exit Sub
                                End If
                            End If
                            ' As in the first pass, the floor is applied after the below-cost
                            ' test has seen the unclamped value.
                            If newPrice <= XV.V(16020) Then
                                ' This floor uses XV.V(16020) and XV.V(16028), separate constants
                                ' from the first pass's XV.V(15352) and XV.V(15360).
                                newPrice = XV.V(16028)
                            End If
                            ' Only the price write is guarded here. The change date below is
                            ' written for every matching row, even when this test fails.
                            If UO.A(GO.A(VZA.A(WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowNumber), PV.A(18922)))) Then
                                ' The price goes to column PV.A(18866), the same column
                                ' currentPrice was read from for this row.
                                CZA.A(WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowNumber), PV.A(18866), newPrice)
                            End If
                            ' modifiedRow is the row at rowNumber fetched again, the same row
                            ' matched above.
                            Dim modifiedRow As DataRow = WZA.A(SZA.W(QZA.A(MZA.W(PVA.A(Global.A.V.L.OQ)), PV.A(18796))), rowNumber)
                            Dim modifiedColumn As String = PV.A(18945)
                            ' A fresh AZA.A() value is taken for each matching row, so two rows
                            ' written in one click can carry different dates.
                            modifiedDate = AZA.A()
                            CZA.A(modifiedRow, modifiedColumn, RO.A(modifiedDate))
                        End If
                        ' rowNumber advances by XV.W(16036) for every row, whether it matched or
                        ' not.
                        rowNumber = rowNumber + XV.W(16036)
                    Loop
                    ' After the last row, boxIndex steps by XV.W(16040), and the next box starts a
                    ' fresh scan of the whole table.
                    boxIndex = boxIndex + XV.W(16040)
                Loop

                'Update the database
                Try
                    ' This second save runs only when both loops finish without leaving early.
                    XVA.A(Global.A.V.L.OQ).Update(EVA.A(PVA.A(Global.A.V.L.OQ)))
                Catch concurrencyError As System.Data.DBConcurrencyException
                    ' The concurrency handler stays ahead of the general Exception handler for
                    ' the same reason as in the first save.
                    Utilities.LogError(PV.A(19183), concurrencyError)
                    ' The second save reports failures with the same PV.A log and message values
                    ' as the first save.
                    MsgBox(String.Concat(PV.A(19333), PO.A(concurrencyError)), CType(XV.W(16044), MsgBoxStyle), Nothing)
                    Exit Sub
                Catch saveError As System.Exception
                    Utilities.LogError(PV.A(19667), saveError)
                    ' Either save failure leaves through Exit Sub inside its own handler, so it
                    ' never reaches the outer Catch.
                    MsgBox(String.Concat(PV.A(19768), PO.A(saveError)), CType(XV.W(16048), MsgBoxStyle), Nothing)
                    Exit Sub
                End Try
            End If
        Catch ex As Exception
            ' This catches anything thrown outside the two save blocks, passes it to OV.QA and
            ' shows one message. Nothing is saved on this path.
            Utilities.LogError(PV.A(20295), ex)
            ' The message joins PV.A(20368) with PO.A(ex). The log entry uses PV.A(20295), which
            ' differs from the PV.A values the save handlers use.
            MsgBox(String.Concat(PV.A(20368), PO.A(ex)), CType(XV.W(16052), MsgBoxStyle), Nothing)
        End Try
    End Sub
End Class
