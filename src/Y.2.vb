Imports LogicNP.CryptoLicensing

Partial Public NotInheritable Class Y
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This field is shared across all instances of Y, and PrintPreview checks it before building a
    ''' preview.
    ''' </summary>
    Public Shared UA As Object

    ''' <summary>
    ''' Handles the form's own KeyPress event and acts only by passing e on to DX.A. It returns
    ''' nothing and changes nothing else on the form, so the whole effect of a matched key rests on
    ''' what DX.A does with e.
    ''' </summary>
    Private Sub Y_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress

        ' OQ.SZA is read again on each key press, so changing it on the object reached through
        ' Global.A.V.L takes effect at the next key without rewiring the handler.
        If Global.A.V.L.OQ.SZA Then
            ' Only one key code is matched, and only while OQ.SZA is set. Every other key press is
            ' left untouched.
            If AscW(BX.A(e)) = XV.W(7492) Then
                ' ChrW turns the integer from XV.W(7496) into a Char. It accepts values from
                ' -32768 to 65535 and throws ArgumentException outside that range, so the value
                ' must stay within it.
                DX.A(e, ChrW(XV.W(7496)))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Load work runs in a fixed order: QLA.W(Me), then the licence is read and judged, then OV.UA
    ''' works on OQ, then a control flag is chosen from OQ, then the form layout is set by OQ.WMA,
    ''' and CLA.A runs last. The licence branch has no early return, so every later step runs after
    ''' it unless CD.W(Me) throws.
    ''' </summary>
    Private Sub Y_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' QLA.W(Me) runs before the licence check. Dismiss and OpenSearch make the same call.
        QLA.W(Me)

        ' KX.A builds the licence from a storage mode and two strings. The mode is an integer cast
        ' with CType to LicenseStorageMode, and an enum cast does no range check, so a value that
        ' is not a defined member is passed on unchanged. The last string comes from OQ.LMA
        ' through JL.A, so the licence input depends on what OQ holds at load time.
        Dim license As CryptoLicense = KX.A(CType(XV.W(7500), LicenseStorageMode), JL.A(YL.A(AM.UOA, PV.A(11755))), JL.A(Global.A.V.L.OQ.LMA))
        Dim isLicenseValid As Boolean = YX.A(license)
        ' The branch below is decided by status from JX.A alone.
        Dim status As LicenseStatus = JX.A(license)
        ' Any status other than LicenseStatus.Valid reaches CD.W(Me). The comparison inside only
        ' chooses between two branches that make the same call.
        If status <> LicenseStatus.Valid Then
            If CInt(status) = XV.W(7504) Then
                CD.W(Me)
            Else
                CD.W(Me)
            End If
        End If

        ' Runs after the licence branch whatever status it found, as long as CD.W(Me) returns
        ' normally. It comes before OQ is read for the layout choices below.
        OV.UA(Global.A.V.L.OQ)

        ' Both branches call CX.A on the same control and differ only in the flag they pass. Only
        ' the second branch also calls ALA.A.
        If WLA.A(SLA.A(Global.A.V.L.OQ)) Then
            ' XV.W(...) <> 0 turns an integer into a Boolean: 0 gives False and any other value,
            ' such as 1 or -1, gives True. The same pattern is used for flag arguments throughout
            ' this class.
            CX.A(MQA.A(Me), XV.W(7508) <> 0)
        Else
            CX.A(MQA.A(Me), XV.W(7512) <> 0)
            ' ALA.A receives the same control and the text from PV.A(20493). Nothing on the True
            ' path makes this call.
            ALA.A(MQA.A(Me), PV.A(20493))
        End If
        ' OQ.WMA picks one of two sets of form settings. Both sets call UK.A, BK.W, RK.W, DK.W and
        ' BI.A. Only the WMA set also calls GK.A with a fixed size and may change the auto-scale
        ' mode.
        If Global.A.V.L.OQ.WMA Then
            UK.A(Me, XV.W(7516) <> 0)
            ' CType from an integer to AutoSizeMode, and on the next line to FormBorderStyle, does
            ' no range check. The values from XV.W therefore need to be defined members of those
            ' enums for the form to get a meaningful setting.
            BK.W(Me, CType(XV.W(7520), AutoSizeMode))
            RK.W(Me, CType(XV.W(7524), FormBorderStyle))
            DK.W(Me, XV.W(7528) <> 0)
            ' New Size builds a fresh width and height pair from two XV.W values, so the size
            ' passed is fixed at those numbers rather than taken from the form's current size.
            GK.A(HWA.A(Me), New Size(XV.W(7532), XV.W(7536)))
            BI.A(HWA.A(Me), XV.W(7540) <> 0)
            ' The FIA setting is read only when WMA is set. On the other path the auto-scale mode
            ' is left as it is.
            If Global.A.V.L.OQ.FIA Then
                XN.A(Me, CType(XV.W(7544), AutoScaleMode))
                ' The auto-scale mode is set on the line above before
                ' Utilities.ApplyDpiScaling(Me) runs, so that call is made with the form already
                ' in the new mode.
                Utilities.ApplyDpiScaling(Me)
            End If
        Else
            ' This path calls the same setters as the WMA path but in a different order. It makes
            ' no GK.A call, so no explicit size is applied here.
            UK.A(Me, XV.W(7548) <> 0)
            BI.A(HWA.A(Me), XV.W(7552) <> 0)
            RK.W(Me, CType(XV.W(7556), FormBorderStyle))
            BK.W(Me, CType(XV.W(7560), AutoSizeMode))
            DK.W(Me, XV.W(7564) <> 0)
        End If
        ' This runs after all the layout calls above, on both paths.
        CLA.A(QSA.A(Me))
    End Sub

    ''' <summary>
    ''' Adjusts a price in two steps. The dialog from SQA.A(Me) must return one result, and then a
    ''' message box showing the product of two values must return another. Any other result from
    ''' either leaves CMA.A uncalled.
    ''' </summary>
    Private Sub PriceAdjust_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The DialogResult is compared as an integer with XV.W(7568), so the match depends on the
        ' enum's numeric value; for example DialogResult.OK is 1 and DialogResult.Yes is 6.
        Dim adjustChoice As DialogResult = VLA.A(SQA.A(Me))
        If CInt(adjustChoice) = XV.W(7568) Then
            ' total is the Double product of the two values YY.A makes from the dialog's MLA.A
            ' text and from OQ's KY.A text; for example 4 and 2.5 give 10. Both texts are read
            ' again below for the message, so the message shows them as read, while the stored
            ' value is this product.
            Dim total As Double = YY.A(MLA.A(SQA.A(Me))) * YY.A(KY.A(HZA.A(Global.A.V.L.OQ)))
            ' HWJ.C gives the array that the indexed writes fill. Each index from XV.W must be
            ' below its length, or the write throws IndexOutOfRangeException, which this method
            ' does not catch.
            Dim messageParts As String() = HWJ.C(XV.W(7572))
            ' The parts are filled by fixed index and then joined by JD.A. The message order
            ' therefore follows these indices, not the order of the lines.
            messageParts(XV.W(7576)) = MLA.A(SQA.A(Me))
            messageParts(XV.W(7580)) = PV.A(20574)
            messageParts(XV.W(7584)) = KY.A(HZA.A(Global.A.V.L.OQ))
            messageParts(XV.W(7588)) = PV.A(20611)
            ' UZA.A turns total into text only for the message. CMA.A below receives the Double
            ' itself, so formatting here does not change what is stored.
            messageParts(XV.W(7592)) = UZA.A(total)
            messageParts(XV.W(7596)) = PV.A(20626)
            ' The caption PV.A(20695) is the same one the export's USJ.C failure path uses. The
            ' result is cast to an integer for the check below.
            Dim confirmation As DialogResult = AAA.A(JD.A(messageParts), PV.A(20695), CType(XV.W(7600), MessageBoxButtons), CType(XV.W(7604), MessageBoxIcon))
            ' The price changes only after two confirmations: the dialog from SQA.A(Me) and this
            ' message box.
            If CInt(confirmation) = XV.W(7608) Then
                ' The same total shown in the message is passed to CMA.A, so the value applied
                ' matches what was just confirmed.
                CMA.A(ASA.A(Me), total)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Makes only the QLA.W(Me) call that Load and OpenSearch also make, and does nothing else to
    ''' the form.
    ''' </summary>
    Private Sub Dismiss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        QLA.W(Me)
    End Sub

    Private Sub RestoreDefault_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintWindowToolStripMenuItem.Click
        ' II.A receives the value derived from OQ before VD.A runs on the same control.
        II.A(AQA.A(Me), ZD.A(OD.A(Global.A.V.L.OQ)))
        ' AQA.A(Me) is called again here rather than kept from the line above, so VD.A acts on
        ' whatever control AQA.A returns at this point.
        VD.A(AQA.A(Me))
    End Sub

    Private Sub OpenSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' QLA.W(Me) is called on both paths before the search window is handled. The early return
        ' keeps ZLA.A from running when LLA.A already holds.
        If LLA.A(Global.A.V.L.SS) Then
            QLA.W(Me)
            ' OLA.A is handed the SS form object reached through Global.A.V.L, not a new instance,
            ' so the same object is reused across clicks.
            OLA.A(Global.A.V.L.SS)
            Return
        End If
        QLA.W(Me)
        ' ShowDialog blocks here until the SS form closes. Its owner is OQ rather than this form,
        ' and the DialogResult it returns is discarded.
        Global.A.V.L.SS.ShowDialog(Global.A.V.L.OQ)
    End Sub

    Private Sub OpenFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' ShowDialog opens the HS form reached through Global.A.V.L modally, with this form as
        ' owner, and blocks until it closes. Its DialogResult is ignored, and nothing here resets
        ' HS first.
        Global.A.V.L.HS.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Builds and shows a preview of the list from UQA.A(Me). A failure anywhere inside the Try, in
    ''' the constructor or in PrintPreview, is logged and reported instead of leaving the handler.
    ''' </summary>
    Private Sub PrintPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintProductionSlipToolStripMenuItem.Click
        ' The preview is built only when UO.A(UA) holds; otherwise a message is shown instead.
        If UO.A(UA) Then
            Try
                ' The fourth argument is a Boolean computed now: it is True only when the number
                ' from QD.A(MD.A(...)) is strictly greater than XV.W(7624), so an equal number
                ' gives False. The last argument is OQ's SD.A value turned into text by TY.A.
                Dim preview As New ListViewPrinter(UQA.A(Me), New System.Drawing.Point(XV.W(7612), XV.W(7616)), XV.W(7620) <> 0, (QD.A(MD.A(UQA.A(Me))) > XV.W(7624)), TY.A(SD.A(Global.A.V.L.OQ)))
                preview.PrintPreview()
            Catch ex As Exception
                ' The error is logged first and then shown. The shown text is PV.A(20803) followed
                ' by PO.A(ex), while the log receives the exception object itself.
                Utilities.LogError(PV.A(20722), ex)
                HO.A(String.Concat(PV.A(20803), PO.A(ex)), CType(XV.W(7632), MsgBoxStyle), Nothing)
            End Try
        Else
            ' Because UA is Shared, it holds one value for every instance of Y, so setting it
            ' anywhere changes this outcome for all of them.
            HO.A(PV.A(20939), CType(XV.W(7636), MsgBoxStyle), Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Asks through the dialog from KLA.A(Me) where to save. It then gets an Excel Application
    ''' object through NetOffice and fills one worksheet with a title, fixed labels, twenty OQ
    ''' values and five sub-items from each of 25 list rows. Finally it formats the sheet and saves
    ''' the workbook to the chosen path. The first message and the dialog set-up run before any
    ''' result is checked.
    ''' </summary>
    Private Sub ExportExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportToExcelSpreadsheetToolStripMenuItem.Click
        HO.A(PV.A(21077), CType(XV.W(7640), MsgBoxStyle), Nothing)
        ' GD.A and UD.A set up KLA.A(Me) before RD.A shows it. The first setting is built from
        ' Global.A.V.Z, and the second is a fixed string.
        GD.A(KLA.A(Me), TD.A(HD.A(Global.A.V.Z)))
        UD.A(KLA.A(Me), PV.A(21154))
        Dim saveChoice As DialogResult = RD.A(KLA.A(Me))
        ' Two checks on the same result apply. It must differ from XV.W(7644) to reach the inner
        ' check and the closing NCA.W call, and it must equal XV.W(7648) for the export to run.
        If CInt(saveChoice) <> XV.W(7644) Then
            If CInt(saveChoice) = XV.W(7648) Then
                ' Both are declared outside the Try and start as Nothing, so the outer catch can
                ' tell how far creation got and release only what exists.
                Dim xlApp As NetOffice.ExcelApi.Application = Nothing
                Dim xlWorkBook As NetOffice.ExcelApi.Workbook = Nothing
                Try
                    ' This call is paired with NCA.W(Me, ICA.A()), which every exit path below
                    ' makes, including the outer catch and the line after the save-choice check.
                    ' Any new early return has to make the same call.
                    NCA.W(Me, HCA.A())

                    xlApp = LNA.A()
                    ' ONA.A receives the new application with a flag from XV.W(7652), before any
                    ' workbook exists.
                    ONA.A(xlApp, XV.W(7652) <> 0)

                    xlWorkBook = VNA.A(ZNA.A(xlApp))

                    ' The worksheet is fetched by index from the workbook's sheet collection and
                    ' converted by DSJ.C. Later cell writes go to this object, while the ANA.A
                    ' call below uses a second reference fetched by index as Object.
                    Dim xlWorkSheet As NetOffice.ExcelApi.Worksheet = DSJ.C(WNA.A(SNA.A(xlWorkBook), XV.W(7656)))

                    ' Any exception raised while going through the sheets is discarded, and the
                    ' export goes on with the sheets as they are.
                    Try
                        ' The loop runs only when the sheet count exceeds XV.W(7660); otherwise no
                        ' sheet gets the QNA.A call.
                        If MNA.A(SNA.A(xlWorkBook)) > XV.W(7660) Then
                            ' The start value is the sheet count read once when the loop begins,
                            ' because a For loop evaluates its bounds and step only at entry.
                            For sheetIndex As Integer = MNA.A(SNA.A(xlWorkBook)) To XV.W(7676) Step XV.W(7672)
                                ' Each pass fetches the sheet by index again rather than keeping
                                ' an earlier reference. With a negative step the loop counts down
                                ' from the count to the end value; with a positive step and a
                                ' start above the end, the body does not run.
                                QNA.A(WNA.A(SNA.A(xlWorkBook), sheetIndex), Nothing, PV.A(21231), BSJ.C(XV.W(7664)), Nothing, Nothing, Nothing, XV.W(7668) <> 0)
                            Next
                        End If
                    Catch ex As Exception
                    End Try

                    ' All 25 rows are read before any cell value is written. A failure while
                    ' reading a row goes to the outer catch, so no item cells get filled.
                    Dim item1 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7680))
                    Dim item2 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7684))
                    Dim item3 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7688))
                    Dim item4 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7692))
                    Dim item5 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7696))
                    Dim item6 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7700))
                    Dim item7 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7704))
                    Dim item8 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7708))
                    Dim item9 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7712))
                    Dim item10 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7716))
                    Dim item11 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7720))
                    Dim item12 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7724))
                    Dim item13 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7728))
                    Dim item14 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7732))
                    Dim item15 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7736))
                    Dim item16 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7740))
                    Dim item17 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7744))
                    Dim item18 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7748))
                    Dim item19 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7752))
                    Dim item20 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7756))
                    Dim item21 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7760))
                    Dim item22 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7764))
                    Dim item23 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7768))
                    Dim item24 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7772))
                    Dim item25 As ListViewItem = IY.A(FY.A(UQA.A(Me)), XV.W(7776))

                    ' firstSheet is typed Object so that ANA.A can call member PV.A(21244) on it
                    ' by name with sheetArguments. An error from that call goes to the outer
                    ' catch.
                    Dim firstSheet As Object = WNA.A(SNA.A(xlWorkBook), XV.W(7780))
                    Dim sheetMember As String = PV.A(21244)
                    Dim sheetArguments As Object() = BSJ.C(XV.W(7784))
                    ' This slot gets the same text that the cell write after this call uses:
                    ' PV.A(21253) followed by OQ's SD.A value. A change to one should be made to
                    ' both.
                    sheetArguments(XV.W(7788)) = String.Concat(PV.A(21253), TY.A(SD.A(Global.A.V.L.OQ)))
                    ANA.A(firstSheet, Nothing, sheetMember, sheetArguments, Nothing, Nothing, XV.W(7792) <> 0, XV.W(7796) <> 0)

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21266)), String.Concat(PV.A(21253), TY.A(SD.A(Global.A.V.L.OQ))))
                    ' CNA.A, XLA.A and ELA.A each act on the object PLA.A returns for the
                    ' PV.A(21266) range. That range gets the title text and is passed to DLA.A
                    ' again after all rows are written.
                    CNA.A(PLA.A(BLA.A(xlWorkSheet, PV.A(21266))), PV.A(21271))
                    XLA.A(PLA.A(BLA.A(xlWorkSheet, PV.A(21266))), XV.W(7800))
                    ELA.A(PLA.A(BLA.A(xlWorkSheet, PV.A(21266))), (XV.W(7804) <> 0))

                    ' The ten cells from here take fixed strings. The twenty after them take OQ
                    ' values through TY.A, so each of those reads OQ's state at export time.
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21282)), PV.A(17342))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21287)), PV.A(17363))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21292)), PV.A(17380))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21297)), PV.A(17395))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21302)), PV.A(17414))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21307)), PV.A(17431))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21312)), PV.A(16487))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21317)), PV.A(16504))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21322)), PV.A(16509))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21327)), PV.A(16514))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21332)), TY.A(KK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21337)), TY.A(YK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21342)), TY.A(JK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21349)), TY.A(FK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21356)), TY.A(IK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21363)), TY.A(NK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21370)), TY.A(LK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21377)), TY.A(OK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21384)), TY.A(ZK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21391)), TY.A(VK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21398)), TY.A(MK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21405)), TY.A(QK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21412)), TY.A(SK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21419)), TY.A(WK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21426)), TY.A(AK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21433)), TY.A(CK.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21440)), TY.A(XY.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21447)), TY.A(PY.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21454)), TY.A(EY.A(Global.A.V.L.OQ)))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21461)), TY.A(HY.A(Global.A.V.L.OQ)))

                    ' One more fixed label follows, then ELA.A on its PLA.A object with a flag,
                    ' the same pair of calls used on the title range.
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21468)), PV.A(18783))
                    ELA.A(PLA.A(BLA.A(xlWorkSheet, PV.A(21468))), (XV.W(7808) <> 0))

                    ' Each list item fills five cells from five of its sub-items. item1 to item25
                    ' all follow this pattern, so adding a column means adding a line to every
                    ' block.
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21475)), EK.A(PK.A(NY.A(item1), XV.W(7812))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21480)), EK.A(PK.A(NY.A(item1), XV.W(7816))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21485)), EK.A(PK.A(NY.A(item1), XV.W(7820))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21490)), EK.A(PK.A(NY.A(item1), XV.W(7824))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21495)), EK.A(PK.A(NY.A(item1), XV.W(7828))))

                    ' Each block reads one row's sub-items through NY.A and PK.A, with EK.A giving
                    ' the text for the cell. The cell names differ per block, so rows are placed
                    ' by these names, not by their position in the list.
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21500)), EK.A(PK.A(NY.A(item2), XV.W(7832))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21505)), EK.A(PK.A(NY.A(item2), XV.W(7836))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21510)), EK.A(PK.A(NY.A(item2), XV.W(7840))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21515)), EK.A(PK.A(NY.A(item2), XV.W(7844))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21520)), EK.A(PK.A(NY.A(item2), XV.W(7848))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21525)), EK.A(PK.A(NY.A(item3), XV.W(7852))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21530)), EK.A(PK.A(NY.A(item3), XV.W(7856))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21535)), EK.A(PK.A(NY.A(item3), XV.W(7860))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21540)), EK.A(PK.A(NY.A(item3), XV.W(7864))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21545)), EK.A(PK.A(NY.A(item3), XV.W(7868))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21550)), EK.A(PK.A(NY.A(item4), XV.W(7872))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21555)), EK.A(PK.A(NY.A(item4), XV.W(7876))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21560)), EK.A(PK.A(NY.A(item4), XV.W(7880))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21565)), EK.A(PK.A(NY.A(item4), XV.W(7884))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21570)), EK.A(PK.A(NY.A(item4), XV.W(7888))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21575)), EK.A(PK.A(NY.A(item5), XV.W(7892))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21580)), EK.A(PK.A(NY.A(item5), XV.W(7896))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21585)), EK.A(PK.A(NY.A(item5), XV.W(7900))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21590)), EK.A(PK.A(NY.A(item5), XV.W(7904))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21595)), EK.A(PK.A(NY.A(item5), XV.W(7908))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21600)), EK.A(PK.A(NY.A(item6), XV.W(7912))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21605)), EK.A(PK.A(NY.A(item6), XV.W(7916))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21610)), EK.A(PK.A(NY.A(item6), XV.W(7920))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21615)), EK.A(PK.A(NY.A(item6), XV.W(7924))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21620)), EK.A(PK.A(NY.A(item6), XV.W(7928))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21625)), EK.A(PK.A(NY.A(item7), XV.W(7932))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21632)), EK.A(PK.A(NY.A(item7), XV.W(7936))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21639)), EK.A(PK.A(NY.A(item7), XV.W(7940))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21646)), EK.A(PK.A(NY.A(item7), XV.W(7944))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21653)), EK.A(PK.A(NY.A(item7), XV.W(7948))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21660)), EK.A(PK.A(NY.A(item8), XV.W(7952))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21667)), EK.A(PK.A(NY.A(item8), XV.W(7956))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21674)), EK.A(PK.A(NY.A(item8), XV.W(7960))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21681)), EK.A(PK.A(NY.A(item8), XV.W(7964))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21688)), EK.A(PK.A(NY.A(item8), XV.W(7968))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21695)), EK.A(PK.A(NY.A(item9), XV.W(7972))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21702)), EK.A(PK.A(NY.A(item9), XV.W(7976))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21709)), EK.A(PK.A(NY.A(item9), XV.W(7980))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21716)), EK.A(PK.A(NY.A(item9), XV.W(7984))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21723)), EK.A(PK.A(NY.A(item9), XV.W(7988))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21730)), EK.A(PK.A(NY.A(item10), XV.W(7992))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21737)), EK.A(PK.A(NY.A(item10), XV.W(7996))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21744)), EK.A(PK.A(NY.A(item10), XV.W(8000))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21751)), EK.A(PK.A(NY.A(item10), XV.W(8004))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21758)), EK.A(PK.A(NY.A(item10), XV.W(8008))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21765)), EK.A(PK.A(NY.A(item11), XV.W(8012))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21772)), EK.A(PK.A(NY.A(item11), XV.W(8016))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21779)), EK.A(PK.A(NY.A(item11), XV.W(8020))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21786)), EK.A(PK.A(NY.A(item11), XV.W(8024))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21793)), EK.A(PK.A(NY.A(item11), XV.W(8028))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21800)), EK.A(PK.A(NY.A(item12), XV.W(8032))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21807)), EK.A(PK.A(NY.A(item12), XV.W(8036))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21814)), EK.A(PK.A(NY.A(item12), XV.W(8040))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21821)), EK.A(PK.A(NY.A(item12), XV.W(8044))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21828)), EK.A(PK.A(NY.A(item12), XV.W(8048))))

                    ' An exception from any write in these blocks leaves the cells already filled
                    ' but jumps to the outer catch, which does not call YLA.A, so nothing from a
                    ' failed export is saved by this method.
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21835)), EK.A(PK.A(NY.A(item13), XV.W(8052))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21842)), EK.A(PK.A(NY.A(item13), XV.W(8056))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21849)), EK.A(PK.A(NY.A(item13), XV.W(8060))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21856)), EK.A(PK.A(NY.A(item13), XV.W(8064))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21863)), EK.A(PK.A(NY.A(item13), XV.W(8068))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21870)), EK.A(PK.A(NY.A(item14), XV.W(8072))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21877)), EK.A(PK.A(NY.A(item14), XV.W(8076))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21884)), EK.A(PK.A(NY.A(item14), XV.W(8080))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21891)), EK.A(PK.A(NY.A(item14), XV.W(8084))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21898)), EK.A(PK.A(NY.A(item14), XV.W(8088))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21905)), EK.A(PK.A(NY.A(item15), XV.W(8092))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21912)), EK.A(PK.A(NY.A(item15), XV.W(8096))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21919)), EK.A(PK.A(NY.A(item15), XV.W(8100))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21926)), EK.A(PK.A(NY.A(item15), XV.W(8104))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21933)), EK.A(PK.A(NY.A(item15), XV.W(8108))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21940)), EK.A(PK.A(NY.A(item16), XV.W(8112))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21947)), EK.A(PK.A(NY.A(item16), XV.W(8116))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21954)), EK.A(PK.A(NY.A(item16), XV.W(8120))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21961)), EK.A(PK.A(NY.A(item16), XV.W(8124))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21968)), EK.A(PK.A(NY.A(item16), XV.W(8128))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(21975)), EK.A(PK.A(NY.A(item17), XV.W(8132))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21982)), EK.A(PK.A(NY.A(item17), XV.W(8136))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21989)), EK.A(PK.A(NY.A(item17), XV.W(8140))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(21996)), EK.A(PK.A(NY.A(item17), XV.W(8144))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22003)), EK.A(PK.A(NY.A(item17), XV.W(8148))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(22010)), EK.A(PK.A(NY.A(item18), XV.W(8152))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22017)), EK.A(PK.A(NY.A(item18), XV.W(8156))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22024)), EK.A(PK.A(NY.A(item18), XV.W(8160))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22031)), EK.A(PK.A(NY.A(item18), XV.W(8164))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22038)), EK.A(PK.A(NY.A(item18), XV.W(8168))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(22045)), EK.A(PK.A(NY.A(item19), XV.W(8172))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22052)), EK.A(PK.A(NY.A(item19), XV.W(8176))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22059)), EK.A(PK.A(NY.A(item19), XV.W(8180))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22066)), EK.A(PK.A(NY.A(item19), XV.W(8184))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22073)), EK.A(PK.A(NY.A(item19), XV.W(8188))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(22080)), EK.A(PK.A(NY.A(item20), XV.W(8192))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22087)), EK.A(PK.A(NY.A(item20), XV.W(8196))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22094)), EK.A(PK.A(NY.A(item20), XV.W(8200))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22101)), EK.A(PK.A(NY.A(item20), XV.W(8204))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22108)), EK.A(PK.A(NY.A(item20), XV.W(8208))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(22115)), EK.A(PK.A(NY.A(item21), XV.W(8212))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22122)), EK.A(PK.A(NY.A(item21), XV.W(8216))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22129)), EK.A(PK.A(NY.A(item21), XV.W(8220))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22136)), EK.A(PK.A(NY.A(item21), XV.W(8224))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22143)), EK.A(PK.A(NY.A(item21), XV.W(8228))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(22150)), EK.A(PK.A(NY.A(item22), XV.W(8232))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22157)), EK.A(PK.A(NY.A(item22), XV.W(8236))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22164)), EK.A(PK.A(NY.A(item22), XV.W(8240))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22171)), EK.A(PK.A(NY.A(item22), XV.W(8244))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22178)), EK.A(PK.A(NY.A(item22), XV.W(8248))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(22185)), EK.A(PK.A(NY.A(item23), XV.W(8252))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22192)), EK.A(PK.A(NY.A(item23), XV.W(8256))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22199)), EK.A(PK.A(NY.A(item23), XV.W(8260))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22206)), EK.A(PK.A(NY.A(item23), XV.W(8264))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22213)), EK.A(PK.A(NY.A(item23), XV.W(8268))))

                    HLA.A(BLA.A(xlWorkSheet, PV.A(22220)), EK.A(PK.A(NY.A(item24), XV.W(8272))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22227)), EK.A(PK.A(NY.A(item24), XV.W(8276))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22234)), EK.A(PK.A(NY.A(item24), XV.W(8280))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22241)), EK.A(PK.A(NY.A(item24), XV.W(8284))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22248)), EK.A(PK.A(NY.A(item24), XV.W(8288))))

                    ' item25 is the last row written. Rows beyond the 25 fixed indices read above
                    ' are not exported.
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22255)), EK.A(PK.A(NY.A(item25), XV.W(8292))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22262)), EK.A(PK.A(NY.A(item25), XV.W(8296))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22269)), EK.A(PK.A(NY.A(item25), XV.W(8300))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22276)), EK.A(PK.A(NY.A(item25), XV.W(8304))))
                    HLA.A(BLA.A(xlWorkSheet, PV.A(22283)), EK.A(PK.A(NY.A(item25), XV.W(8308))))

                    ' After all cells are written, DLA.A and RLA.A are applied to the sheet parts
                    ' from TLA.A, GLA.A and ULA.A and then to the title range again, so these
                    ' calls run on the final cell contents.
                    DLA.A(TLA.A(xlWorkSheet))
                    RLA.A(GLA.A(xlWorkSheet))
                    RLA.A(ULA.A(xlWorkSheet))
                    DLA.A(BLA.A(xlWorkSheet, PV.A(21266)))

                    Try
                        ' The workbook is saved to the path DD.A reads from the same dialog
                        ' KLA.A(Me) that was answered before the export began.
                        YLA.A(xlWorkBook, DD.A(KLA.A(Me)))
                    Catch ex As Exception
                        ' Save failures are checked in a fixed order. An RSJ.C result counts only
                        ' when OV.R also holds; otherwise the handler falls through to the USJ.C
                        ' check and then to the general message.
                        If RSJ.C(ex) IsNot Nothing Then
                            If OV.R(ex) Then
                                Utilities.LogError(PV.A(22290), ex)
                                HO.A(JLA.A(), CType(XV.W(8312), MsgBoxStyle), Nothing)
                                ' Each failure path calls ILA.A on the workbook before NLA.A on
                                ' the application, the same order as the normal path. Keep that
                                ' order when adding a path.
                                ILA.A(xlWorkBook)
                                NLA.A(xlApp)
                                NCA.W(Me, ICA.A())
                                Return
                            End If
                        End If
                        ' USJ.C is tried after the RSJ.C check falls through, so an exception that
                        ' matches RSJ.C but fails OV.R can still be handled here.
                        If USJ.C(ex) IsNot Nothing Then
                            Utilities.LogError(PV.A(22393), ex)
                            AAA.A(FLA.A(), PV.A(20695), CType(XV.W(8316), MessageBoxButtons), CType(XV.W(8320), MessageBoxIcon))
                            ILA.A(xlWorkBook)
                            NLA.A(xlApp)
                            NCA.W(Me, ICA.A())
                            Return
                        End If
                        ' Any save exception not handled by the two checks above reaches this
                        ' general path, which shows PO.A(ex) after a fixed prefix.
                        Utilities.LogError(PV.A(22480), ex)
                        HO.A(String.Concat(PV.A(22551), PO.A(ex)), CType(XV.W(8324), MsgBoxStyle), Nothing)
                        ILA.A(xlWorkBook)
                        NLA.A(xlApp)
                        NCA.W(Me, ICA.A())
                        Return
                    End Try

                    ' The success path releases the workbook and then the application, in the same
                    ' order as the failure paths.
                    ILA.A(xlWorkBook)
                    NLA.A(xlApp)
                    NCA.W(Me, ICA.A())

                Catch ex As Exception
                    ' Reached for failures before the save, such as creating the application,
                    ' reading rows or writing cells. The null checks matter because the exception
                    ' may come before xlApp or xlWorkBook is assigned.
                    HO.A(String.Concat(PV.A(22658), PO.A(ex)), CType(XV.W(8328), MsgBoxStyle), Nothing)
                    If xlWorkBook IsNot Nothing Then ILA.A(xlWorkBook)
                    If xlApp IsNot Nothing Then NLA.A(xlApp)
                    NCA.W(Me, ICA.A())
                End Try
            End If
            ' Runs whenever the dialog result passed the first check, including when the export
            ' did not run. The Return statements in the save handler leave before it.
            NCA.W(Me, ICA.A())
        End If
    End Sub

    Private Sub BuyNow_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Opens help with two PV.A strings and this form as the parent before the cursor change
        ' below.
        Utilities.ShowHelp(PV.A(22771), Me, PV.A(22778))
        ' Cursor.Clip takes a rectangle in screen coordinates and confines the mouse pointer to it
        ' across the whole screen, not only this form, until it is set again.
        Cursor.Clip = New Rectangle(XV.W(8332), XV.W(8336), XV.W(8340), XV.W(8344))
    End Sub
End Class
