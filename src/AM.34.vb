' Menu-item handlers on the AM form, plus one folder-copy helper. ExportSummary_Click builds one
' report string from values read off the form: heading lines, formatted amounts, a total of twenty
' values, a percentage, a 23-row table with four formatted columns per row, and an optional block
' of text from the MUZ control. It then passes the finished string to YCQ.A. SetBoldFont_Click
' gives that same MUZ control a new font. CopyFolderContents copies a folder's files and non-empty
' subfolders while holding a lock on the ULA field, then reports how many it copied. Both the
' report and the copy log their errors through Utilities.LogError and do not rethrow.
Imports System.IO

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The whole body is inside one Try, so a failure at any step ends the build and nothing
    ''' reaches YCQ.A. The report is a string that is reassigned on every append, so the order of
    ''' the statements is the order of the text in the output.
    ''' </summary>
    Private Sub ExportSummary_Click(sender As Object, e As EventArgs) Handles RedditToolStripMenuItem.Click
        Try
            ' Starts the report from scratch. Every later statement appends to this value, so a
            ' line added above this one would be discarded here.
            Dim report As String = Global.A.OX.A(Global.A.PV.A(256788), Global.A.TY.A(Global.A.SD.A(Me)), Global.A.KO.A(Global.A.PV.A(256793), String.Empty, Global.A.PV.A(8358), String.Empty))
            ' Two fixed heading lines from PV.A follow, appended unchanged.
            report = String.Concat(report, String.Concat(Global.A.PV.A(256802), String.Empty))
            report = String.Concat(report, String.Concat(Global.A.PV.A(256815), String.Empty))
            ' Each amount is read as text through TY.A, turned into a Decimal by RIZ.A, and
            ' formatted back to text by UWS.A. The first three amounts and the total pass the same
            ' format argument, so they print alike.
            Dim amount As Decimal = RIZ.A(Global.A.TY.A(RNZ.A(Me)))
            Dim amountText As String = UWS.A(amount, Global.A.PV.A(209233))
            ' Six assignments fill this array. They alternate literal pieces with the text of the
            ' DNZ and UNZ controls and end with String.Empty. JD.A joins the array, and the result
            ' becomes the tail of the first amount's line.
            Dim parts As String() = HWJ.C(Global.A.XV.W(145452))
            parts(Global.A.XV.W(145456)) = Global.A.PV.A(209244)
            parts(Global.A.XV.W(145460)) = Global.A.TY.A(DNZ.A(Me))
            parts(Global.A.XV.W(145464)) = Global.A.PV.A(209255)
            parts(Global.A.XV.W(145468)) = Global.A.TY.A(UNZ.A(Me))
            parts(Global.A.XV.W(145472)) = Global.A.PV.A(209264)
            parts(Global.A.XV.W(145476)) = String.Empty
            report = Global.A.KO.A(report, Global.A.PV.A(256840), amountText, Global.A.JD.A(parts))
            ' The second and third amounts follow the same read, convert and format path. Both end
            ' with the same closing literal that the total uses.
            Dim secondAmount As Decimal = RIZ.A(Global.A.TY.A(SDQ.A(Me)))
            report = Global.A.KO.A(report, Global.A.PV.A(256877), UWS.A(secondAmount, Global.A.PV.A(209233)), String.Concat(Global.A.PV.A(209294), String.Empty))
            Dim thirdAmount As Decimal = RIZ.A(Global.A.TY.A(WDQ.A(Me)))
            report = Global.A.KO.A(report, Global.A.PV.A(256896), UWS.A(thirdAmount, Global.A.PV.A(209233)), String.Concat(Global.A.PV.A(209294), String.Empty))
            ' Eleven form values, each converted by EBM.A, are combined through ten nested CSS.A
            ' calls from the innermost pair outward: LAZ with OAZ first, then ZAZ, and so on out
            ' to XCZ. Adding a value means wrapping one more CSS.A around the whole expression.
            Dim subtotal As Decimal = CSS.A(CSS.A(CSS.A(CSS.A(CSS.A(CSS.A(CSS.A(CSS.A(CSS.A(CSS.A(EBM.A(Global.A.TY.A(LAZ.A(Me))), EBM.A(Global.A.TY.A(OAZ.A(Me)))), EBM.A(Global.A.TY.A(ZAZ.A(Me)))), EBM.A(Global.A.TY.A(VAZ.A(Me)))), EBM.A(Global.A.TY.A(MAZ.A(Me)))), EBM.A(Global.A.TY.A(QAZ.A(Me)))), EBM.A(Global.A.TY.A(SAZ.A(Me)))), EBM.A(Global.A.TY.A(WAZ.A(Me)))), EBM.A(Global.A.TY.A(AAZ.A(Me)))), EBM.A(Global.A.TY.A(CAZ.A(Me)))), EBM.A(Global.A.TY.A(XCZ.A(Me))))
            ' Continues from subtotal with nine more values, PCZ through DCZ, so total draws on
            ' twenty values in all. Subtotal is never written to the report itself, only through
            ' total.
            Dim total As Decimal = CSS.A(CSS.A(CSS.A(CSS.A(CSS.A(CSS.A(CSS.A(CSS.A(CSS.A(subtotal, EBM.A(Global.A.TY.A(PCZ.A(Me)))), EBM.A(Global.A.TY.A(ECZ.A(Me)))), EBM.A(Global.A.TY.A(HCZ.A(Me)))), EBM.A(Global.A.TY.A(TCZ.A(Me)))), EBM.A(Global.A.TY.A(GCZ.A(Me)))), EBM.A(Global.A.TY.A(UCZ.A(Me)))), EBM.A(Global.A.TY.A(RCZ.A(Me)))), EBM.A(Global.A.TY.A(BCZ.A(Me)))), EBM.A(Global.A.TY.A(DCZ.A(Me))))
            report = Global.A.KO.A(report, Global.A.PV.A(256915), UWS.A(total, Global.A.PV.A(209233)), String.Concat(Global.A.PV.A(209294), String.Empty))
            ' The percentage uses a different format argument and closing literal from the
            ' amounts. The second and third table columns below use that same pair.
            Dim percentage As Decimal = RIZ.A(Global.A.TY.A(Global.A.PZA.A(Me)))
            report = Global.A.KO.A(report, Global.A.PV.A(256942), UWS.A(percentage, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            ' The piece built around PV.A(8358) also appears in the heading call and again after
            ' the table and at the end, so those sections are split by the same text.
            report = String.Concat(report, Global.A.OX.A(String.Empty, Global.A.PV.A(8358), String.Empty))
            ' Two more fixed lines open the table section.
            report = String.Concat(report, String.Concat(Global.A.PV.A(256973), String.Empty))
            report = String.Concat(report, String.Concat(Global.A.PV.A(257064), String.Empty))

            ' Each block of five appends writes one table row: label, first, second, third and
            ' fourth column. The piece appended after the label is the same one that ends the row,
            ' so every row has the same shape. The four Decimal variables are reused from row to
            ' row and hold only the current row's values.
            report = Global.A.OX.A(report, Global.A.PV.A(16487), Global.A.PV.A(257117))
            ' Table cells are read through KY.A, not TY.A as the amounts above are, and then
            ' converted by RIZ.A. The first column is formatted like the amounts, the second and
            ' third like the percentage, and the fourth with a third format argument.
            Dim firstColumn As Decimal = RIZ.A(Global.A.KY.A(IEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            Dim secondColumn As Decimal = RIZ.A(Global.A.KY.A(Global.A.EOA.A(Me)))
            ' Only the second column's trailer goes through String.Concat. It is the same closing
            ' literal the percentage line uses.
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            ' fourthColumn is declared before thirdColumn but first assigned after it. Declaration
            ' order has no effect on the output.
            Dim fourthColumn As Decimal
            Dim thirdColumn As Decimal = RIZ.A(Global.A.KY.A(LEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(JEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            ' The first three rows take their labels from fixed PV.A text. Every later row reads
            ' its label from a Global.A member through TY.A.
            report = Global.A.OX.A(report, Global.A.PV.A(16504), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(SEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.HOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(AEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(MEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.PV.A(16509), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(THO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.TOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(UHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(EHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            ' From this row on, each row follows one pattern: the label comes from a Global.A
            ' member, the first, third and fourth cells from members of this class, and the second
            ' cell from a Global.A member. Adding a row means copying all five appends and keeping
            ' the separators unchanged.
            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.KK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(MHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.UOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(SHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(ZHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.YK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(ETO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.ROA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(HTO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(XTO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.JK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(WHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.BOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(QHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(CHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.FK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(IHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.DOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(JHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(LHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.IK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(RHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.KOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(GHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(BHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            ' Rows differ only in their sources. If a call is swapped, a value silently lands in a
            ' different row or column, and no error results.
            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.NK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(CEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.YOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(WEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(PHO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.LK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(OEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.JOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(NEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(VEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.OK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(KEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.FOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(DEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(YEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.ZK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(UEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.IOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(GEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(REO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.VK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(EEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.NOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(PEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(HEO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            ' Every label and cell is read at the moment of the click, so the report shows the
            ' form's values at that instant.
            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.MK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(FPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.LOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(JPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(IPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.QK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(KPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.OOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(DPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(YPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.SK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(RPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.ZOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(UPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(BPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.WK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(TPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.VOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(HPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(GPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.AK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(PPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.MOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(XPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(EPO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            ' With five appends per row and 23 rows, the table alone adds 115 pieces to the
            ' growing string, and each append creates a new string.
            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.CK.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(AXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.QOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(WXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(CXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.XY.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(QXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.SOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(MXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(SXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.PY.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(ZXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.WOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(OXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(VXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.EY.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(NXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.AOA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(IXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(LXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            ' This is the last of the 23 rows. The separator appended next closes the table.
            report = Global.A.OX.A(report, Global.A.TY.A(Global.A.HY.A(Me)), Global.A.PV.A(257117))
            firstColumn = RIZ.A(Global.A.KY.A(KXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(firstColumn, Global.A.PV.A(209233)), Global.A.PV.A(257120))
            secondColumn = RIZ.A(Global.A.KY.A(Global.A.COA.A(Me)))
            report = Global.A.OX.A(report, UWS.A(secondColumn, Global.A.PV.A(209378)), String.Concat(Global.A.PV.A(209395), String.Empty))
            thirdColumn = RIZ.A(Global.A.KY.A(BXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(thirdColumn, Global.A.PV.A(209378)), Global.A.PV.A(257125))
            fourthColumn = RIZ.A(Global.A.KY.A(JXO.A(Me)))
            report = Global.A.OX.A(report, UWS.A(fourthColumn, Global.A.PV.A(209526)), Global.A.PV.A(257117))

            report = String.Concat(report, Global.A.OX.A(String.Empty, Global.A.PV.A(8358), String.Empty))
            ' The MUZ block is optional. OUZ.A(MUZ.A(Me)) is passed to DY.A together with
            ' String.Empty, and the block plus a trailing separator are appended only when that
            ' result is nonzero.
            If Global.A.DY.A(OUZ.A(MUZ.A(Me)), String.Empty, Global.A.XV.W(145480) <> 0) <> 0 Then
                report = Global.A.OX.A(report, OUZ.A(MUZ.A(Me)), Global.A.OX.A(String.Empty, Global.A.PV.A(8358), String.Empty))
            End If
            ' A final separator closes the report whether or not the optional block was added.
            report = String.Concat(report, Global.A.OX.A(String.Empty, Global.A.PV.A(8358), String.Empty))
            ' The report and DCQ.A(Global.A.V.bf) are handed to YCQ.A. This is the method's only
            ' output, and it is reached only when every step above succeeded.
            YCQ.A(DCQ.A(Global.A.V.bf), report)
        Catch ex As Exception
            ' The failure is logged first under a fixed PV.A label. The PO.A value of the
            ' exception is then passed to HO.A after a fixed prefix, and the exception is not
            ' rethrown.
            Utilities.LogError(Global.A.PV.A(257132), ex)
            Dim myResult As MsgBoxResult = Global.A.HO.A(String.Concat(Global.A.PV.A(212985), Global.A.PO.A(ex)), CType(Global.A.XV.W(145484), MsgBoxStyle), Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' One body serves two menu items. The Is test compares references, so it passes only when both
    ''' calls return the very same object, not merely an equal one.
    ''' </summary>
    Private Sub UndoText_Click(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem.Click, UndoToolStripMenuItem1.Click
        If Global.A.SZW.A(Global.A.JQW.W(Me)) Is Global.A.WL.A(JZJ.C()) Then
            ' The active control is converted only after that test passes. AKN.A then gates CKN.A,
            ' so CKN.A runs only for a text box that passes that check.
            Dim textBox As RichTextBox = YZJ.C(Me.ActiveControl)
            If AKN.A(textBox) Then
                CKN.A(textBox)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a font from a fixed PV.A text, a size from XV.M and a style cast to FontStyle. It
    ''' hands that font and the MUZ control to LUZ.A, the same control whose text the report reads.
    ''' </summary>
    Private Sub SetBoldFont_Click(sender As Object, e As EventArgs) Handles ResetToDefaultsToolStripMenuItem.Click
        LUZ.A(MUZ.A(Me), IDS.A(Global.A.PV.A(7425), Global.A.XV.M(145488), CType(Global.A.XV.W(145492), FontStyle)))
    End Sub

    ''' <summary>
    ''' Two calls on the form in a fixed order: JJZ.S with one XV.W value, then RLW.W with another.
    ''' Each call receives Me.
    ''' </summary>
    Private Sub ResetLayout_Click(sender As Object, e As EventArgs) Handles ResetWindowSizeToolStripMenuItem.Click
        JJZ.S(Me, Global.A.XV.W(145496))
        Global.A.RLW.W(Me, Global.A.XV.W(145500))
    End Sub

    ' Joined to no item: Tools > Options opens a submenu, and its leaf Program Options already
    ' shows this window through ShowLayoutDialog (AM.13).
    Private Sub ShowOptions_Click(sender As Object, e As EventArgs)
        ' ShowDialog with Me as owner keeps this form blocked until the dialog from
        ' Global.A.V.L.US is closed.
        Dim myResult As DialogResult = Global.A.V.L.US.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Copies sourceFolder's files and non-empty subfolders into a folder under targetFolder,
    ''' counts each copy, and reports both counts afterwards. Example: with 3 files and subfolders A
    ''' (with files) and B (empty), the file counter is raised three times and the folder counter
    ''' once, because B is skipped.
    ''' </summary>
    Private Sub CopyFolderContents(sourceFolder As String, targetFolder As String)
        ' Or evaluates both sides, so DY.A runs on both paths even when the first check already
        ' matches. If either check matches, a message goes to HO.A and the method returns before
        ' taking the lock, with nothing copied.
        If Global.A.DY.A(targetFolder, String.Empty, Global.A.XV.W(145504) <> 0) = Global.A.XV.W(145508) Or Global.A.DY.A(sourceFolder, String.Empty, Global.A.XV.W(145512) <> 0) = Global.A.XV.W(145516) Then
            Dim myResult As MsgBoxResult = Global.A.HO.A(Global.A.PV.A(257223), CType(Global.A.XV.W(145520), MsgBoxStyle), Nothing)
            Exit Sub
        End If

        ' Both counters start from XV.W values and are read only after the lock is released, when
        ' the final message is built.
        Dim filesCopied As Integer = Global.A.XV.W(145524)
        Dim foldersCopied As Integer = Global.A.XV.W(145528)
        ' SyncLock on the ULA field lets only one thread at a time run the copy body among callers
        ' that lock the same object.
        SyncLock Me.ULA
            Try
                ' The new folder's name is derived from sourceFolder through YIM.A, GHW.A and
                ' QKN.A. It is then joined to QKN.A(targetFolder) with plain String.Concat, which
                ' adds no separator of its own.
                Dim folderName As String = YIM.A(sourceFolder, GHW.A(QKN.A(sourceFolder)))
                Dim destinationPath As String = String.Concat(QKN.A(targetFolder), folderName)
                ' The destination is created only when PTA.A reports it absent. An existing folder
                ' is used as it is.
                If Not Global.A.PTA.A(destinationPath) Then
                    Dim createdFolder As DirectoryInfo = SKN.A(destinationPath)
                End If

                ' Files are listed with a fixed pattern and SearchOption. Each target path is
                ' destinationPath joined with IIN.A of the source file, and QCQ.A receives a fixed
                ' Boolean flag.
                Dim files As String() = Global.A.HVW.A(sourceFolder, Global.A.PV.A(32504), CType(Global.A.XV.W(145536), SearchOption))
                For Each sourceFile As String In files
                    Dim targetFile As String = MFZ.A(destinationPath, IIN.A(sourceFile))
                    QCQ.A(sourceFile, targetFile, Global.A.XV.W(145544) <> 0)
                    ' filesCopied rises only after QCQ.A returns. If an exception stops the loop,
                    ' the count holds only the files already copied, and the Catch exits before
                    ' showing it.
                    filesCopied = filesCopied + Global.A.XV.W(145548)
                Next

                ' Subfolders come from OHA.A. A subfolder whose HVW.A listing gives a WQJ.C result
                ' of zero is skipped and not counted, so it is never recreated at the target.
                Dim folders As String() = Global.A.OHA.A(sourceFolder)
                For Each subFolder As String In folders
                    If WQJ.C(Global.A.HVW.A(subFolder, Global.A.PV.A(32504), CType(Global.A.XV.W(145560), SearchOption))) = 0 Then
                        Continue For
                    End If
                    Dim targetSubFolder As String = MFZ.A(destinationPath, IIN.A(subFolder))
                    ' Each remaining subfolder is copied as a whole by WKN.A, with a fixed Boolean
                    ' flag. foldersCopied counts these calls, not any folders nested inside them.
                    WKN.A(subFolder, targetSubFolder, Global.A.XV.W(145564) <> 0)
                    foldersCopied = foldersCopied + Global.A.XV.W(145568)
                Next

            Catch ex As Exception
                ' On failure the error is logged, PO.A(ex) goes to HO.A, and Exit Sub leaves the
                ' method. SyncLock still releases ULA on this exit, and the summary below is
                ' skipped.
                Utilities.LogError(Global.A.PV.A(257361), ex)
                Dim myResult As MsgBoxResult = Global.A.HO.A(String.Concat(Global.A.PV.A(257450), Global.A.PO.A(ex)), CType(Global.A.XV.W(145576), MsgBoxStyle), Nothing)
                Exit Sub
            End Try
        End SyncLock

        ' The summary is built outside the lock. Three fixed pieces surround the two counts, each
        ' count is turned to text by CRA.A, and JD.A joins the parts before they are passed to
        ' HO.A.
        Dim messageParts As String() = HWJ.C(Global.A.XV.W(145580))
        messageParts(Global.A.XV.W(145584)) = Global.A.PV.A(257594)
        messageParts(Global.A.XV.W(145588)) = Global.A.CRA.A(filesCopied)
        messageParts(Global.A.XV.W(145592)) = Global.A.PV.A(257629)
        messageParts(Global.A.XV.W(145596)) = Global.A.CRA.A(foldersCopied)
        messageParts(Global.A.XV.W(145600)) = Global.A.PV.A(257644)
        Dim myResult2 As MsgBoxResult = Global.A.HO.A(Global.A.JD.A(messageParts), CType(Global.A.XV.W(145604), MsgBoxStyle), Nothing)
    End Sub

End Class
