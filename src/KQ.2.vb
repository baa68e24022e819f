' A form with twenty rows of flavor inputs, each row having three fields named Pct, Cost and Size.
' On Load, one handler fills twenty controls with values read from Global.A.V.L.OQ, and another
' applies QUV.A(Me) to the form through HRA.A and IX.A. Button1's image is rebuilt and re-aligned
' whenever the button's size changes. Key presses in all sixty fields can swap one character for
' another when OQ.SZA is set. Clicking Button1 ends in CD.W(Me) unless a control check finds a
' match first.
Partial Public NotInheritable Class KQ
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Both checks below are skipped when OQ.SIA is true, so CD.W(Me) is then reached at once.
        If Not Global.A.V.L.OQ.SIA Then
            ' Each of the two blocks runs its control scan only if BZA.A on KQ.WM returns true for
            ' that block's arguments.
            If BZA.A(Global.A.V.L.KQ.WM, XV.W(85892), XV.W(85896) <> 0) Then
                For Each ctl As Control In DN.S(KBV.A(Me))
                    ' "Is" compares references, so only controls whose SZW.A result is the same
                    ' object as WL.A(SZJ.C()) get their value tested.
                    If SZW.A(ctl) Is WL.A(SZJ.C()) Then
                        If TCQ.A(EZA.A(QZJ.C(ctl)), XV.W(85900), XV.W(85904) <> 0) Then
                            ' The first matching control shows the message and leaves the handler,
                            ' so later controls are never examined and CD.W(Me) is not called.
                            HO.A(PV.A(161611), CType(XV.W(85908), MsgBoxStyle), Nothing)
                            Exit Sub
                        End If
                    End If
                Next
            End If
            ' The second block repeats the first scan with different XV.W arguments, and it runs
            ' even when the first block's gate was false.
            If BZA.A(Global.A.V.L.KQ.WM, XV.W(85912), XV.W(85916) <> 0) Then
                For Each ctl As Control In DN.S(KBV.A(Me))
                    If SZW.A(ctl) Is WL.A(SZJ.C()) Then
                        If TCQ.A(EZA.A(QZJ.C(ctl)), XV.W(85920), XV.W(85924) <> 0) Then
                            HO.A(PV.A(161611), CType(XV.W(85928), MsgBoxStyle), Nothing)
                            Exit Sub
                        End If
                    End If
                Next
            End If
        End If
        ' This is reached only when neither scan hit a match.
        CD.W(Me)
    End Sub

    ''' <summary>
    ''' Each line takes one OQ value, passes it through TY.A and then YY.A, divides the result by an
    ''' XV.V value, and hands the quotient to CMA.A with one of the form's controls.
    ''' </summary>
    Private Sub LoadFlavorValues(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CMA.A(URV.A(Me), YY.A(TY.A(LAZ.A(Global.A.V.L.OQ))) / XV.V(85932))
        CMA.A(RRV.A(Me), YY.A(TY.A(OAZ.A(Global.A.V.L.OQ))) / XV.V(85940))
        CMA.A(BRV.A(Me), YY.A(TY.A(ZAZ.A(Global.A.V.L.OQ))) / XV.V(85948))
        CMA.A(DRV.A(Me), YY.A(TY.A(VAZ.A(Global.A.V.L.OQ))) / XV.V(85956))
        CMA.A(KRV.A(Me), YY.A(TY.A(MAZ.A(Global.A.V.L.OQ))) / XV.V(85964))
        CMA.A(YRV.A(Me), YY.A(TY.A(QAZ.A(Global.A.V.L.OQ))) / XV.V(85972))
        CMA.A(JRV.A(Me), YY.A(TY.A(SAZ.A(Global.A.V.L.OQ))) / XV.V(85980))
        CMA.A(FRV.A(Me), YY.A(TY.A(WAZ.A(Global.A.V.L.OQ))) / XV.V(85988))
        CMA.A(IRV.A(Me), YY.A(TY.A(AAZ.A(Global.A.V.L.OQ))) / XV.V(85996))
        CMA.A(NRV.A(Me), YY.A(TY.A(CAZ.A(Global.A.V.L.OQ))) / XV.V(86004))
        CMA.A(CRV.A(Me), YY.A(TY.A(XCZ.A(Global.A.V.L.OQ))) / XV.V(86012))
        CMA.A(ARV.A(Me), YY.A(TY.A(PCZ.A(Global.A.V.L.OQ))) / XV.V(86020))
        CMA.A(WRV.A(Me), YY.A(TY.A(ECZ.A(Global.A.V.L.OQ))) / XV.V(86028))
        CMA.A(SRV.A(Me), YY.A(TY.A(HCZ.A(Global.A.V.L.OQ))) / XV.V(86036))
        CMA.A(QRV.A(Me), YY.A(TY.A(TCZ.A(Global.A.V.L.OQ))) / XV.V(86044))
        CMA.A(MRV.A(Me), YY.A(TY.A(GCZ.A(Global.A.V.L.OQ))) / XV.V(86052))
        CMA.A(VRV.A(Me), YY.A(TY.A(UCZ.A(Global.A.V.L.OQ))) / XV.V(86060))
        CMA.A(ZRV.A(Me), YY.A(TY.A(RCZ.A(Global.A.V.L.OQ))) / XV.V(86068))
        CMA.A(ORV.A(Me), YY.A(TY.A(BCZ.A(Global.A.V.L.OQ))) / XV.V(86076))
        CMA.A(LRV.A(Me), YY.A(TY.A(DCZ.A(Global.A.V.L.OQ))) / XV.V(86084))
    End Sub

    Private Sub SetButtonImage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.SizeChanged
        ' The width and height used for scaling are both read from the sender via XRA.A, so the
        ' image follows the button's current size each time the size changes.
        Dim sourceImage As System.Drawing.Bitmap = CUA.A(MMM.A())
        Dim scaledImage As System.Drawing.Bitmap = PRA.A(sourceImage, OB.A(TZA.A(XRA.A(sender, Nothing, PV.A(29221), BSJ.C(XV.W(86092)), Nothing, Nothing, XSJ.C), XV.W(86096))), OB.A(TZA.A(XRA.A(sender, Nothing, PV.A(29221), BSJ.C(XV.W(86100)), Nothing, Nothing, XSJ.C), XV.W(86104))))
        Dim imageTarget As Object = sender
        Dim imageMember As String = PV.A(29234)
        ' BSJ.C builds the argument array, and then the image is stored at the index from
        ' XV.W(86112) before ERA.A hands the array to the member named by PV.A(29234).
        Dim imageArgs As Object() = BSJ.C(XV.W(86108))
        imageArgs(XV.W(86112)) = scaledImage
        ERA.A(imageTarget, Nothing, imageMember, imageArgs, Nothing, CQJ.C)
        Dim alignTarget As Object = sender
        Dim alignMember As String = PV.A(29245)
        ' The alignment step is the same pattern as the image step: build the array, fill one
        ' slot, and pass it to ERA.A with a member name.
        Dim alignArgs As Object() = BSJ.C(XV.W(86116))
        alignArgs(XV.W(86120)) = CType(XV.W(86124), System.Drawing.ContentAlignment)
        ERA.A(alignTarget, Nothing, alignMember, alignArgs, Nothing, CQJ.C)
    End Sub

    Private Sub NumericEdit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Flav1Pct.KeyPress, Flav1Cost.KeyPress, Flav1Size.KeyPress, Flav2Pct.KeyPress, Flav2Cost.KeyPress, Flav2Size.KeyPress, Flav3Pct.KeyPress, Flav3Cost.KeyPress, Flav3Size.KeyPress, Flav4Pct.KeyPress, Flav4Cost.KeyPress, Flav4Size.KeyPress, Flav5Pct.KeyPress, Flav5Cost.KeyPress, Flav5Size.KeyPress, Flav6Pct.KeyPress, Flav6Cost.KeyPress, Flav6Size.KeyPress, Flav7Pct.KeyPress, Flav7Cost.KeyPress, Flav7Size.KeyPress, Flav8Pct.KeyPress, Flav8Cost.KeyPress, Flav8Size.KeyPress, Flav9Pct.KeyPress, Flav9Cost.KeyPress, Flav9Size.KeyPress, Flav10Pct.KeyPress, Flav10Cost.KeyPress, Flav10Size.KeyPress, Flav11Pct.KeyPress, Flav11Cost.KeyPress, Flav11Size.KeyPress, Flav12Pct.KeyPress, Flav12Cost.KeyPress, Flav12Size.KeyPress, Flav13Pct.KeyPress, Flav13Cost.KeyPress, Flav13Size.KeyPress, Flav14Pct.KeyPress, Flav14Cost.KeyPress, Flav14Size.KeyPress, Flav15Pct.KeyPress, Flav15Cost.KeyPress, Flav15Size.KeyPress, Flav16Pct.KeyPress, Flav16Cost.KeyPress, Flav16Size.KeyPress, Flav17Pct.KeyPress, Flav17Cost.KeyPress, Flav17Size.KeyPress, Flav18Pct.KeyPress, Flav18Cost.KeyPress, Flav18Size.KeyPress, Flav19Pct.KeyPress, Flav19Cost.KeyPress, Flav19Size.KeyPress, Flav20Pct.KeyPress, Flav20Cost.KeyPress, Flav20Size.KeyPress
        If Global.A.V.L.OQ.SZA Then
            ' The key is replaced only when both OQ.SZA is set and the typed character equals this
            ' one, and every other key passes through unchanged.
            If BX.A(e) = ChrW(XV.W(86128)) Then
                DX.A(e, ChrW(XV.W(86132)))
            End If
        End If
    End Sub

    Private Sub ResizeForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        HRA.A(Me, QUV.A(Me))
        IX.A(Me, QUV.A(Me))
    End Sub
End Class
