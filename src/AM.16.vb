Imports System.IO
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports DevExpress.XtraReports.UI
Imports LogicNP.CryptoLicensing
Imports VistaDB
Imports VistaDB.DDA
Imports VistaDB.Diagnostic
Imports NetOffice.ExcelApi.Enums
Imports NetOffice.ExcelApi.Tools
Imports NetOffice.ExcelApi
Imports NetOffice.WordApi
Imports System.Environment
Imports System.Diagnostics
Partial Public NotInheritable Class AM
	Inherits Form

	''' <summary>
	''' Exports the current record to one Excel workbook. C picks the layout: 13 SUMMARY, 14 FULL,
	''' 15 DELIVERY, 16 DETAIL. It also picks which save call runs further down, so the two Select
	''' Case blocks on C must be kept in step.
	''' </summary>
	Sub QDA(C As Integer)
		' dlgResult is set once from RD.A and then only compared. The match against XV.W(127352)
		' below works only if that number equals one of the DialogResult values.
		Dim dlgResult As DialogResult
		' Each case passes the same RLN.A(Me) expression and a fixed string to UD.A. The same
		' expression goes to GD.A and RD.A just after this block, and DD.A later reads the save
		' and open path from it, so this setup is all done before any Excel work starts.
		Select Case C
			Case 13
				' Any C outside 13 to 16 skips this step but still goes on to the dialog and the
				' export.
				UD.A(RLN.A(Me), "SUMMARY")
			Case 14
				UD.A(RLN.A(Me), "FULL")
			Case 15
				UD.A(RLN.A(Me), "DELIVERY")
			Case 16
				UD.A(RLN.A(Me), "DETAIL")
		End Select
		' GD.A receives the value that HD.A and then TD.A build from V.Z. It runs after UD.A and
		' before RD.A, so whatever both calls set on RLN.A(Me) is in place when RD.A produces its
		' result.
		GD.A(RLN.A(Me), TD.A(HD.A(V.Z)))
		' No Excel object exists yet at this point. A result that matches neither case below
		' therefore ends the Sub with nothing to release.
		dlgResult = RD.A(RLN.A(Me))
		' Cancel does nothing. Only a result equal to XV.W(127352) runs the export, and any other
		' result falls through without a message.
		Select Case dlgResult
			Case DialogResult.Cancel
			Case XV.W(127352)
			' Every step from starting Excel to opening the saved file sits inside this Try, and
			' its Catch takes any Exception. No failure from these steps reaches the caller of
			' QDA.
			Try

				' Create Excel WorkBook...
				NCA.W(Me, HCA.A())
				' The application, workbook and first sheet are all kept in locals so the Finally
				' block further down can hand each one to its release call.
				Dim object_Application As NetOffice.ExcelApi.Application
				' Global.A.LNA.A supplies the application object. ONA.A and VNN.A then each pass
				' False to it before any workbook is created, so both settings are already in
				' force while the sheet is filled.
				object_Application = Global.A.LNA.A()
				Global.A.ONA.A(object_Application, False)
				VNN.A(object_Application, False)
				Dim object_Workbook As Workbook
				' ZNA.A reads the workbook collection from the application, and VNA.A produces the
				' new workbook from it. The cell writes fill this workbook and the save step
				' writes it out.
				object_Workbook = Global.A.VNA.A(Global.A.ZNA.A(object_Application))
				Dim object_WorkSheet1 As Worksheet
				' Excel sheet collections are 1-based, so index 1 is the first sheet of the new
				' workbook. All cell writes below go to this sheet.
				object_WorkSheet1 = DSJ.C(Global.A.WNA.A(Global.A.SNA.A(object_Workbook), 1))

				' The deletion has its own Try with an empty Catch. An error while counting or
				' deleting sheets is dropped and the export goes on. Cell writes only target
				' object_WorkSheet1, so any sheet that was not deleted stays in the saved file.
				Try
					' The loop only runs when the new workbook starts with more than one sheet.
					If (Global.A.MNA.A(Global.A.SNA.A(object_Workbook))) > 1 Then
						' This counts down so every index is still valid when it is reached. With
						' 3 sheets it deletes sheet 3, then sheet 2, and leaves sheet 1. Counting
						' up from 2 would shift sheet 3 down to index 2, and index 3 would then be
						' missing. Sheet 1 must survive because object_WorkSheet1 refers to it.
						For v = Global.A.MNA.A(Global.A.SNA.A(object_Workbook)) To 2 Step -1
							' This is a late-bound call by member name. Its return value is not
							' used.
							Dim objColDelete As Object = Global.A.QNA.A(Global.A.WNA.A(Global.A.SNA.A(object_Workbook), v), Nothing, "Delete", BSJ.C(XV.W(127372)), Nothing, Nothing, Nothing, XV.W(127376) <> 0)
						Next
					End If
				Catch ex As Exception
				End Try
				' driverSheet is looked up by the index XV.W(127388) in the same sheet collection
				' used above. It is held as Object because the call made on it below is made by
				' member name.
				Dim driverSheet As Object = Global.A.WNA.A(Global.A.SNA.A(object_Workbook), XV.W(127388))
				' PV.A(21244) supplies the member name that ANA.A invokes on driverSheet.
				Dim driverMemberName As String = PV.A(21244)
				' BSJ.C builds the argument array, with its size taken from XV.W(127392). Only the
				' slot at XV.W(127396) is filled below, so every other slot keeps whatever BSJ.C
				' put there.
				Dim driverArguments As Object() = BSJ.C(XV.W(127392))
				' The slot gets SD.A(Me) passed through TY.A. The same expression is written into
				' the PV.A(21266) cell a few steps later.
				driverArguments(XV.W(127396)) = TY.A(SD.A(Me))
				' ANA.A makes the late-bound call with that name and argument array. Its two
				' trailing Booleans are XV.W(127400) and XV.W(127404) each compared with zero, and
				' its return value is not kept.
				Global.A.ANA.A(driverSheet, Nothing, driverMemberName, driverArguments, Nothing, Nothing, XV.W(127400) <> 0, XV.W(127404) <> 0)


				' The description starts empty. A value from ULN.A(QJV.A(Me)) outside 0 to 5
				' matches no case, and the amount heading then reads just "Amount - ".
				Dim strAmountdescription As String = ""

				' The integer from ULN.A(QJV.A(Me)) picks the word for the amount heading. For
				' example 5 gives "Rent", so the heading written below becomes "Amount - Rent".
				Select Case ULN.A(QJV.A(Me))
				Case 0
					strAmountdescription = "Delivery"
				Case 1
					strAmountdescription = "Private"
				Case 2
					strAmountdescription = "Breakages / Credits"
				Case 3
					strAmountdescription = "Extras"
				Case 4
					strAmountdescription = "Other"
				Case 5
					strAmountdescription = "Rent"
				End Select
				' The PV.A(21266) cell is filled with the record value first. BLA.A then fetches
				' the same cell three more times so that PLA.A can pass its object to CNA.A, XLA.A
				' and ELA.A in turn. The PV.A(221858) cell at the bottom gets a similar XLA.A and
				' ELA.A pair.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21266)), TY.A(SD.A(Me)))
				Global.A.CNA.A(Global.A.PLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21266))), "No.")
				Global.A.XLA.A(Global.A.PLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21266))), 10)
				Global.A.ELA.A(Global.A.PLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21266))), True)
				' "Sale Date" and the amount heading get only a label write here. No value cell is
				' written next to either of them in this block.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21282)), "Sale Date")
				Global.A.ELA.A(Global.A.PLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21282))), True)
				' String.Concat joins the fixed prefix to strAmountdescription, so the heading
				' follows the amount type chosen above. With type 2 it reads "Amount - Breakages /
				' Credits".
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219273)), String.Concat("Amount - ", strAmountdescription))
				' Location, Location2 and Location3 each take a label write and then a value
				' write. The values come from RNZ.A, DNZ.A and UNZ.A, each passed through TY.A.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21312)), "Location")
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21475)), TY.A(RNZ.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21317)), "Location2")
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21500)), TY.A(DNZ.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21322)), "Location3")
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21525)), TY.A(UNZ.A(Me)))
				' This label gets the same ELA.A call with True as the "No." and "Sale Date"
				' cells. No value is written beside it in this block.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21332)), "Credit to Acc")
				Global.A.ELA.A(Global.A.PLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21332))), True)
				' The ADQ.A value is written under the key PV.A(21600). Like the other values in
				' this block, it passes through TY.A before it is written.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21337)), "Created By")
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21600)), TY.A(ADQ.A(Me)))
				' This value is reached through Global.A.PZA.A. The other getters in this block
				' are called directly on Me.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21342)), "Pick Up Cost")
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21625)), TY.A(Global.A.PZA.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21349)), "NL Cost")
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21660)), TY.A(BNZ.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21349)), "UC Cost")
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21660)), TY.A(SDQ.A(Me)))
				' "Litres" and its WDQ.A value are among the last single labelled fields. After
				' "Unique Code" the rows become repeating groups.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21356)), "Litres")
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21695)), TY.A(WDQ.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21363)), "Unique Code")
				' BVA is written as it stands, not through the TY.A call that the other values
				' here go through.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21730)), BVA)
				' The 20 groups that follow share one layout of seven writes: a lead value, then
				' the three fixed labels PV.A(55411), PV.A(219638) and PV.A(219647), each followed
				' by a TY.A value. The lead values KK.A through HY.A come back in the same order
				' to open the material groups in both forms further down, so a group added or
				' moved here has to be matched there.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21370)), TY.A(KK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21765)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21772)), TY.A(XKO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21779)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21786)), TY.A(EKO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21793)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219674)), TY.A(LAZ.A(Me)))
				' For the first 15 groups the keys follow one rule, with n counted from 0. The
				' lead key is 21370 + 7n, the five middle keys start at 21765 + 35n and rise by 7,
				' and the last key is 219674 + 7n. This second group, n = 1, gives 21377, then
				' 21800 to 21828, then 219681.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21377)), TY.A(YK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21800)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21807)), TY.A(RKO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21814)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21821)), TY.A(BKO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21856)), TY.A(BKO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21828)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219681)), TY.A(OAZ.A(Me)))
				' For n = 2 the rule gives lead key 21384, middle keys 21835 to 21863 and last key
				' 219688. These are the keys this group passes to PV.A.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21384)), TY.A(JK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21835)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21842)), TY.A(LKO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21849)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21856)), TY.A(ZKO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21863)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219688)), TY.A(ZAZ.A(Me)))
				' For n = 3 the keys are 21391, then 21870 to 21898, then 219695, as the rule
				' predicts.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21391)), TY.A(FK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21870)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21877)), TY.A(XYO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21884)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21891)), TY.A(EYO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21898)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219695)), TY.A(VAZ.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21398)), TY.A(IK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21905)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21912)), TY.A(DYO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21919)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21926)), TY.A(RYO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21933)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219702)), TY.A(MAZ.A(Me)))
				' For n = 5 the keys are 21405, then 21940 to 21968, then 219709.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21405)), TY.A(NK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21940)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21947)), TY.A(CKO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21954)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21961)), TY.A(WKO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21968)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219709)), TY.A(QAZ.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21412)), TY.A(LK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21975)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21982)), TY.A(NKO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21989)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21996)), TY.A(FKO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22003)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219716)), TY.A(SAZ.A(Me)))
				' For n = 7 the keys are 21419, then 22010 to 22038, then 219723.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21419)), TY.A(OK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22010)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22017)), TY.A(ADO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22024)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22031)), TY.A(WDO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22038)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219723)), TY.A(WAZ.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21426)), TY.A(ZK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22045)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22052)), TY.A(LDO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22059)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22066)), TY.A(IDO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22073)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219730)), TY.A(AAZ.A(Me)))
				' For n = 9 the keys are 21433, then 22080 to 22108, then 219737.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21433)), TY.A(VK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22080)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22087)), TY.A(MUO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22094)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22101)), TY.A(SUO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22108)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219737)), TY.A(CAZ.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21440)), TY.A(MK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22115)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22122)), TY.A(XDO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22129)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22136)), TY.A(EDO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22143)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219744)), TY.A(XCZ.A(Me)))
				' For n = 11 the keys are 21447, then 22150 to 22178, then 219751.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21447)), TY.A(QK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22150)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22157)), TY.A(FUO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22164)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22171)), TY.A(NUO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22206)), TY.A(NUO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22178)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219751)), TY.A(PCZ.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21454)), TY.A(SK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22185)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22192)), TY.A(UUO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22199)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22206)), TY.A(BUO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22213)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219758)), TY.A(ECZ.A(Me)))
				' For n = 13 the keys are 21461, then 22220 to 22248, then 219765.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21461)), TY.A(WK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22220)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22227)), TY.A(CGO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22234)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22241)), TY.A(PUO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22248)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219765)), TY.A(HCZ.A(Me)))
				' This is the last group the rule covers, with n = 14: 21468, then 22255 to 22283,
				' then 219772. A group inserted after this one has to use the consecutive scheme
				' that the next group starts.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21468)), TY.A(AK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22255)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22262)), TY.A(MBO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22269)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22276)), TY.A(SBO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(22283)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219772)), TY.A(TCZ.A(Me)))
				' From this group on, the cell keys move to the 219779 and higher range. The write
				' pattern stays the same.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219779)), TY.A(CK.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219786)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219793)), TY.A(IBO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219800)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219807)), TY.A(LBO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219814)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219821)), TY.A(GCZ.A(Me)))
				' From the CK.A group on, each group's seven keys rise in steps of 7, and each
				' group starts 49 above the one before. CK.A starts at 219779, and this XY.A group
				' starts at 219828.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219828)), TY.A(XY.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219835)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219842)), TY.A(BBO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219849)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219856)), TY.A(KBO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219863)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219870)), TY.A(UCZ.A(Me)))
				' The PY.A group covers keys 219877 to 219919 under the same step of 7.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219877)), TY.A(PY.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219884)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219891)), TY.A(EBO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219898)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219905)), TY.A(TBO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219912)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219919)), TY.A(RCZ.A(Me)))
				' The EY.A group covers keys 219926 to 219968.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219926)), TY.A(EY.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219933)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219940)), TY.A(SRO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219947)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219954)), TY.A(ARO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219961)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219968)), TY.A(BCZ.A(Me)))
				' The HY.A group is the last header group and covers 219975 to 220017. The next
				' key used, 220024, continues the same step of 7.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219975)), TY.A(HY.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219982)), PV.A(55411))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219989)), TY.A(LRO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(219996)), PV.A(219638))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220003)), TY.A(ZRO.A(Me)))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220010)), PV.A(219647))
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220017)), TY.A(DCZ.A(Me)))
				' This cell gets the PV.A(55610) text. Its ELA.A flag is XV.W(127424) compared
				' with zero, not the literal True used for the cells near the top.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220024)), PV.A(55610))
				Global.A.ELA.A(Global.A.PLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220024))), XV.W(127424) <> 0)
				' FOA chooses between the extended form in the If branch and the short form in the
				' Else branch. Both write into the key range from 220029 upward, and only one of
				' them runs in a given export.
				If FOA Then
					' Inside this branch FOA is already True, so If(FOA, 1, 0) is 1. The extended
					' block therefore runs only when XV.W(127428) returns 1. Otherwise neither
					' block fills this part of the sheet.
					If If(FOA, 1, 0) = XV.W(127428) Then
						' This is the extended form. It writes 16 label/value pairs before the
						' material groups start.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220029)), PV.A(220034))
						' From here on, values go through KY.A instead of the TY.A used in the
						' header. The lead values of the material groups, such as KK.A below,
						' still go through TY.A.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220057)), KY.A(Global.A.EOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220062)), PV.A(220067))
						' The LEO.A pair with label PV.A(220067) is one of four leading pairs that
						' the short form leaves out. The other three are the AEO.A, UHO.A and
						' FHO.A pairs.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220096)), KY.A(LEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220101)), PV.A(220106))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220135)), KY.A(JEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220140)), PV.A(220145))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220184)), KY.A(IEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220189)), PV.A(220194))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220205)), KY.A(HOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220210)), PV.A(220215))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220232)), KY.A(AEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220237)), PV.A(220244))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220261)), KY.A(MEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220268)), PV.A(220275))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220302)), KY.A(SEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220309)), PV.A(220316))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220327)), KY.A(Global.A.TOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220334)), PV.A(220341))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220358)), KY.A(UHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220365)), PV.A(220372))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220389)), KY.A(EHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220396)), PV.A(220403))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220430)), KY.A(THO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220437)), PV.A(220444))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220481)), KY.A(Global.A.GOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220488)), PV.A(220495))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220538)), KY.A(FHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220545)), PV.A(220552))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220595)), KY.A(DHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220602)), PV.A(220609))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220662)), KY.A(YHO.A(Me)))
						' This first extended material group starts with the same TY.A(KK.A(Me))
						' value as the first header group. Four label/value pairs follow, with the
						' labels PV.A(164500), PV.A(220697), PV.A(220716) and PV.A(220743) in that
						' order, for nine writes in all.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220669)), TY.A(KK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220676)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220683)), KY.A(Global.A.UOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220690)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220702)), KY.A(SHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220709)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220729)), KY.A(ZHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220736)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220766)), KY.A(MHO.A(Me)))
						' The second group is led by YK.A, as in the header. Its four KY.A values
						' are ROA, HTO, XTO and ETO, and the short form drops HTO.A, the value
						' that follows the PV.A(220697) label.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220773)), TY.A(YK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220780)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220787)), KY.A(Global.A.ROA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220794)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220801)), KY.A(HTO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220808)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220815)), KY.A(XTO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220822)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220829)), KY.A(ETO.A(Me)))
						' The third group is led by JK.A with BOA, QHO, CHO and WHO. The short
						' form keeps BOA, CHO and WHO and drops QHO.A.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220836)), TY.A(JK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220843)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220850)), KY.A(Global.A.BOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220857)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220864)), KY.A(QHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220871)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220878)), KY.A(CHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220885)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220892)), KY.A(WHO.A(Me)))
						' The fourth group is led by FK.A with DOA, JHO, LHO and IHO. Under the
						' same drop rule the short form leaves out JHO.A.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220899)), TY.A(FK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220906)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220913)), KY.A(Global.A.DOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220920)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220927)), KY.A(JHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220934)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220941)), KY.A(LHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220948)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220955)), KY.A(IHO.A(Me)))
						' The fifth group is led by IK.A with KOA, GHO, BHO and RHO. GHO.A is the
						' value the short form drops.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220962)), TY.A(IK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220969)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220976)), KY.A(Global.A.KOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220983)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220990)), KY.A(GHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220997)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221004)), KY.A(BHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221011)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221018)), KY.A(RHO.A(Me)))
						' The sixth group is led by NK.A with YOA, WEO, PHO and CEO. The short
						' form keeps YOA, PHO and CEO.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221025)), TY.A(NK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221032)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221039)), KY.A(Global.A.YOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221046)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221053)), KY.A(WEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221060)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221067)), KY.A(PHO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221074)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221018)), KY.A(CEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221081)), TY.A(LK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221088)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221095)), KY.A(Global.A.JOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221102)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221109)), KY.A(NEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221116)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221123)), KY.A(VEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221130)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221137)), KY.A(OEO.A(Me)))
						' The OK.A group takes Global.A.FOA.A(Me) as its first KY.A value. This is
						' a call on Global.A and is separate from the FOA value tested above to
						' choose the form.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221144)), TY.A(OK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221151)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221158)), KY.A(Global.A.FOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221165)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221172)), KY.A(DEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221179)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221186)), KY.A(YEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221193)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221200)), KY.A(KEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221207)), TY.A(ZK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221214)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221221)), KY.A(Global.A.IOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221228)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221235)), KY.A(GEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221242)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221249)), KY.A(REO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221256)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221263)), KY.A(UEO.A(Me)))
						' The VK.A group's values are NOA, PEO, HEO and EEO. The short form drops
						' PEO.A.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221270)), TY.A(VK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221277)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221284)), KY.A(Global.A.NOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221291)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221298)), KY.A(PEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221305)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221312)), KY.A(HEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221319)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221326)), KY.A(EEO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221081)), TY.A(MK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221088)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221095)), KY.A(Global.A.LOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221102)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221109)), KY.A(JPO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221116)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221123)), KY.A(IPO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221130)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221137)), KY.A(FPO.A(Me)))
						' The QK.A group's values are OOA, DPO, YPO and KPO. The short form drops
						' DPO.A.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221144)), TY.A(QK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221151)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221158)), KY.A(Global.A.OOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221165)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221172)), KY.A(DPO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221179)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221186)), KY.A(YPO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221193)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221200)), KY.A(KPO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221207)), TY.A(SK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221214)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221221)), KY.A(Global.A.ZOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221228)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221235)), KY.A(UPO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221242)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221249)), KY.A(BPO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221256)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221263)), KY.A(RPO.A(Me)))
						' The WK.A group's values are VOA, HPO, GPO and TPO. The short form drops
						' HPO.A.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221270)), TY.A(WK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221277)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221284)), KY.A(Global.A.VOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221291)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221298)), KY.A(HPO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221305)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221312)), KY.A(GPO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221319)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221326)), KY.A(TPO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221333)), TY.A(AK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221340)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221347)), KY.A(Global.A.MOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221354)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221361)), KY.A(XPO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221368)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221375)), KY.A(EPO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221382)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221389)), KY.A(PPO.A(Me)))
						' The CK.A group's values are QOA, WXO, CXO and AXO. The short form drops
						' WXO.A.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221396)), TY.A(CK.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221403)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221410)), KY.A(Global.A.QOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221417)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221424)), KY.A(WXO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221431)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221438)), KY.A(CXO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221445)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221389)), KY.A(AXO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221452)), TY.A(XY.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221459)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221466)), KY.A(Global.A.SOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221473)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221480)), KY.A(MXO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221487)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221494)), KY.A(SXO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221501)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221508)), KY.A(QXO.A(Me)))
						' The PY.A group's values are WOA, OXO, VXO and ZXO. The short form drops
						' OXO.A.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221515)), TY.A(PY.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221522)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221529)), KY.A(Global.A.WOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221536)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221543)), KY.A(OXO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221550)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221557)), KY.A(VXO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221564)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221571)), KY.A(ZXO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221578)), TY.A(EY.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221585)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221592)), KY.A(Global.A.AOA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221599)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221606)), KY.A(IXO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221613)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221620)), KY.A(LXO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221627)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221634)), KY.A(NXO.A(Me)))
						' The HY.A group is the last extended group, with COA, BXO, JXO and KXO.
						' The short form keeps COA, JXO and KXO.
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221641)), TY.A(HY.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221648)), PV.A(164500))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221655)), KY.A(Global.A.COA.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221662)), PV.A(220697))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221669)), KY.A(BXO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221676)), PV.A(220716))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221683)), KY.A(JXO.A(Me)))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221690)), PV.A(220743))
						Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221697)), KY.A(KXO.A(Me)))
					End If
				Else
					' The short form packs its 12 leading pairs into the first 24 cell keys that
					' the extended form uses, so every label after the first shifts to an earlier
					' cell. For example, the JEO.A label PV.A(220106) lands in the cell keyed
					' PV.A(220062), which the extended form gives to the LEO.A label.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220029)), PV.A(220034))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220057)), KY.A(Global.A.EOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220062)), PV.A(220106))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220096)), KY.A(JEO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220101)), PV.A(220145))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220135)), KY.A(IEO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220140)), PV.A(220194))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220184)), KY.A(HOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220189)), PV.A(220244))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220205)), KY.A(MEO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220210)), PV.A(220275))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220232)), KY.A(SEO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220237)), PV.A(220316))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220261)), KY.A(Global.A.TOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220268)), PV.A(220372))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220302)), KY.A(EHO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220309)), PV.A(220403))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220327)), KY.A(THO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220334)), PV.A(220444))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220358)), KY.A(Global.A.GOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220365)), PV.A(220552))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220389)), KY.A(DHO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220396)), PV.A(220609))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220430)), KY.A(YHO.A(Me)))
					' In the short form each material group has three label/value pairs, leaving
					' out PV.A(220697) and its value. That is 20 × 7 = 140 writes, and the cell
					' keys shift against the extended form to match.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220437)), TY.A(KK.A(Me)))
					' The first short group's lead value and first label take keys 220437 and
					' 220481. The extended form uses these keys for its GOA.A label and value, and
					' the short form has already written that pair to earlier keys.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220481)), PV.A(164500))
					' In this form the first two groups use their own cell keys, 221704 to 221837.
					' They do not reuse the keys the extended form used for these groups.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221704)), KY.A(Global.A.UOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221711)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221718)), KY.A(ZHO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221725)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221732)), KY.A(MHO.A(Me)))
					' The second short group uses keys 220488 and 220538 for its lead value and
					' first label. The extended form gives those keys to the FHO.A pair, which
					' this form omits.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220488)), TY.A(YK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220538)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221739)), KY.A(Global.A.ROA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221746)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221753)), KY.A(XTO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221760)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221767)), KY.A(ETO.A(Me)))
					' The third group uses 220545 and 220595, the keys the extended form gives to
					' the DHO.A pair. Here that pair was already written to earlier keys above.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220545)), TY.A(JK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220595)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221774)), KY.A(Global.A.BOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221781)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221788)), KY.A(CHO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221795)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221802)), KY.A(WHO.A(Me)))
					' The fourth group uses 220602 and 220662, the extended keys for the YHO.A
					' pair. From here its values are DOA, LHO and IHO, with JHO.A left out.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220602)), TY.A(FK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220662)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221809)), KY.A(Global.A.DOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221816)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221823)), KY.A(LHO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221830)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221837)), KY.A(IHO.A(Me)))
					' From this group on, the short form reuses cell keys that the extended form
					' used for earlier groups. That is why the two branches cannot share one table
					' of addresses.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220669)), TY.A(IK.A(Me)))
					' This IK.A group's seven writes use 220669, 220676, 220683, 220690, 220702,
					' 220709 and 220729. These are the first seven keys of the extended form's
					' first material group. That group's last two keys, 220736 and 220766, get
					' nothing from this group.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220676)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220683)), KY.A(Global.A.KOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220690)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220702)), KY.A(BHO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220709)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220729)), KY.A(RHO.A(Me)))
					' The NK.A group takes the seven keys the extended form opens its YK.A group
					' with, starting at 220773. So each short group from here sits four groups
					' earlier in the extended layout.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220773)), TY.A(NK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220780)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220787)), KY.A(Global.A.YOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220794)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220801)), KY.A(PHO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220808)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220815)), KY.A(CEO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220836)), TY.A(LK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220843)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220850)), KY.A(Global.A.JOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220857)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220864)), KY.A(VEO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220871)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220878)), KY.A(OEO.A(Me)))
					' For example, the OK.A short group starts at 220899, the key of the extended
					' FK.A group, which is four places earlier. Its values are FOA, YEO and KEO.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220899)), TY.A(OK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220906)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220913)), KY.A(Global.A.FOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220920)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220927)), KY.A(YEO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220934)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220941)), KY.A(KEO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220962)), TY.A(ZK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220969)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220976)), KY.A(Global.A.IOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220983)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220990)), KY.A(REO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(220997)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221004)), KY.A(UEO.A(Me)))
					' The VK.A short group starts at 221025, the extended NK.A group's key. It
					' writes NOA, HEO and EEO.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221025)), TY.A(VK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221032)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221039)), KY.A(Global.A.NOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221046)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221053)), KY.A(HEO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221060)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221067)), KY.A(EEO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221081)), TY.A(MK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221088)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221095)), KY.A(Global.A.LOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221102)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221109)), KY.A(IPO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221116)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221123)), KY.A(FPO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221144)), TY.A(QK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221151)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221158)), KY.A(Global.A.OOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221165)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221172)), KY.A(YPO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221179)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221186)), KY.A(KPO.A(Me)))
					' The SK.A short group starts at 221207 and keeps ZOA, BPO and RPO, dropping
					' UPO.A.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221207)), TY.A(SK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221214)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221221)), KY.A(Global.A.ZOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221228)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221235)), KY.A(BPO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221242)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221249)), KY.A(RPO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221270)), TY.A(WK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221277)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221284)), KY.A(Global.A.VOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221291)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221298)), KY.A(GPO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221305)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221312)), KY.A(TPO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221333)), TY.A(AK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221340)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221347)), KY.A(Global.A.MOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221354)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221361)), KY.A(EPO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221368)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221375)), KY.A(PPO.A(Me)))
					' The CK.A short group starts at 221396 and writes QOA, CXO and AXO.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221396)), TY.A(CK.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221403)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221410)), KY.A(Global.A.QOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221417)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221424)), KY.A(CXO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221431)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221438)), KY.A(AXO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221452)), TY.A(XY.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221459)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221466)), KY.A(Global.A.SOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221473)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221480)), KY.A(SXO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221487)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221494)), KY.A(QXO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221515)), TY.A(PY.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221522)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221529)), KY.A(Global.A.WOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221536)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221543)), KY.A(VXO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221550)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221557)), KY.A(ZXO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221578)), TY.A(EY.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221585)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221592)), KY.A(Global.A.AOA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221599)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221606)), KY.A(LXO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221613)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221620)), KY.A(NXO.A(Me)))
					' The HY.A group ends the short form at 221683. The closing block below uses
					' keys from 221844 upward, above both forms' ranges.
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221641)), TY.A(HY.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221648)), PV.A(164500))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221655)), KY.A(Global.A.COA.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221662)), PV.A(220716))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221669)), KY.A(JXO.A(Me)))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221676)), PV.A(220743))
					Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221683)), KY.A(KXO.A(Me)))
				End If
				' This closing block runs after either form, and also when neither form ran.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221844)), PV.A(34102))
				' The PV.A(221844) cell is fetched again so its PLA.A object can go to ELA.A. The
				' flag is XV.W(127432) compared with zero.
				Global.A.ELA.A(Global.A.PLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221844))), XV.W(127432) <> 0)
				' MUZ.A(Me) is passed through OUZ.A instead of the TY.A or KY.A calls used above.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221851)), OUZ.A(MUZ.A(Me)))
				' The last text cell PV.A(221858) gets PV.A(221865). Then its PLA.A object goes to
				' XLA.A with XV.W(127436) and to ELA.A with a flag, the same two calls the
				' PV.A(21266) cell got with 10 and True near the top.
				Global.A.HLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221858)), PV.A(221865))
				Global.A.XLA.A(Global.A.PLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221858))), XV.W(127436))
				Global.A.ELA.A(Global.A.PLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(221858))), XV.W(127440) <> 0)
				' These four calls run after every cell write and before the save. Whatever they
				' do to the whole sheet, its columns, its rows or the first cell is therefore part
				' of the saved file.
				Dim cellsResult As Object = Global.A.DLA.A(Global.A.TLA.A(object_WorkSheet1))
				Dim columnsResult As Object = Global.A.RLA.A(Global.A.GLA.A(object_WorkSheet1))
				Dim rowsResult As Object = Global.A.RLA.A(Global.A.ULA.A(object_WorkSheet1))
				Dim firstCellResult As Object = Global.A.DLA.A(Global.A.BLA.A(object_WorkSheet1, PV.A(21266)))
				Try
					Select Case C
						' The save call is picked from four consecutive values starting at
						' XV.W(127444). The first value saves without a format argument. A C
						' outside the four saves nothing, yet the Finally block and the open step
						' below still run.
						Case XV.W(127444)
							' YLA.A gets the workbook and the path from DD.A(RLN.A(Me)). The same
							' expression later locates the file to open.
							Global.A.YLA.A(object_Workbook, DD.A(RLN.A(Me)))
						Case XV.W(127444) + 1
							' CType on an Integer to an enum does not check that the value is a
							' defined XlFileFormat member. Whatever XV.W returns is passed on as
							' the format.
							MNN.A(object_Workbook, DD.A(RLN.A(Me)), CType(XV.W(127448), XlFileFormat))
						' This is the same MNN.A call as the case above. Only the XV.W key that
						' supplies the format differs, so the three MNN.A branches differ only in
						' the file format they pass.
						Case XV.W(127444) + 2
							MNN.A(object_Workbook, DD.A(RLN.A(Me)), CType(XV.W(127452), XlFileFormat))
						Case XV.W(127444) + 3
							MNN.A(object_Workbook, DD.A(RLN.A(Me)), CType(XV.W(127456), XlFileFormat))
					End Select
				Catch ex As Exception
					' A COMException is handled here only when OV.R(ex) returns True. Otherwise it
					' falls through the access check, which a COMException cannot match, and ends
					' in the general REP058 path.
					If TypeOf ex Is System.Runtime.InteropServices.COMException Then
						If OV.R(ex) Then
							' REP056, REP057 and REP058 each mark one branch, so a log entry shows
							' which path was taken.
							Utilities.LogError("REP056 - Create MFD000 Excel", ex)
							' HO.A shows the text from Global.A.JLA.A with a critical icon. Its
							' result is stored but plays no further part.
							Dim comErrorResult As MsgBoxResult = HO.A(Global.A.JLA.A(), vbCritical, Nothing)

							' This is paired with the NCA.W(Me, HCA.A()) call made before the
							' workbook was created. Each exit path reaches an ICA.A call.
							NCA.W(Me, ICA.A())
							' Exit Sub still runs the Finally block, so the workbook and
							' application are released before the method returns.
							Exit Sub
						End If
					End If
					' An access failure while saving is shown as a warning, not as a critical
					' error.
					If TypeOf ex Is System.UnauthorizedAccessException Then
						Utilities.LogError("REP057 - Create MFD000 Excel", ex)
						' AAA.A shows a box titled "Warning" with only an OK button and an
						' exclamation icon.
						Dim accessResult As DialogResult = AAA.A(Global.A.FLA.A(), "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

						NCA.W(Me, ICA.A())
						Exit Sub
					End If
					' This general branch has no Exit Sub. After the Finally block the method
					' continues to the TIO.A check and may still open the file named by
					' DD.A(RLN.A(Me)).
					Utilities.LogError("REP058 - MFD000 Excel", ex)
					' PO.A(ex) supplies the error text that is joined to the fixed message.
					Dim unhandledResult As MsgBoxResult = HO.A(String.Concat("Unhandled exception creating Excel document, error: ", PO.A(ex)), vbCritical, Nothing)
					NCA.W(Me, ICA.A())

				Finally
					' The Finally block runs on every path out of the save Try, including both
					' Exit Sub branches.
					NCA.W(Me, ICA.A())

					' The workbook is handled before the application it belongs to.
					Global.A.ILA.A(object_Workbook)
					Global.A.NLA.A(object_Application)

					' The release calls go from the sheet to the workbook to the application, so
					' each object is handled before the one that owns it.
					QNN.A(object_WorkSheet1)
					QNN.A(object_Workbook)
					SNN.A(object_Application)

				End Try

				' This runs again after the Finally block, so the NCA.W state is the same whether
				' or not an exception was caught.
				NCA.W(Me, ICA.A())
				' The saved file is only opened when this check on TIO.A(Me) is True. Otherwise
				' the user is told the file location was wrong.
				If BAQ.A(TIO.A(Me)) = True Then
					' QLW.A receives the same path used for saving and returns a Process, which is
					' kept only in this local.
					Dim myProc As Process = QLW.A(DD.A(RLN.A(Me)))
				Else
					Dim fileLocationResult As MsgBoxResult = HO.A("File Loaction chosen incorrect", vbCritical, Nothing)
				End If

			Catch ex As Exception
				' This catches anything the inner handlers did not, including failures before the
				' save step, and shows the exception text to the user.
				Dim errorResult As MsgBoxResult = HO.A(String.Concat("Error printing the report, error: ", PO.A(ex)), vbCritical, Nothing)
				' When a failure happens before the save Try is entered, that Try's Finally block
				' never runs. On that path this is the only ICA.A call after the HCA.A call made
				' before Excel was started.
				NCA.W(Me, ICA.A())

			End Try

		End Select

	End Sub
End Class
