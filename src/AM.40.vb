' Runs license checks behind this form's recipe menu items and fills in a helper that scans a
' fixed set of text boxes. VerifyLicense and OpenRecipe_Click each build a CryptoLicense in the
' same way, from UOA and this form's LMA. OpenRecipe_Click then chooses between the FQ window, the
' YQ window or a message from FLA, a preliminary comparison and the license status. Windows opened
' through FQ and ZM are disposed in Finally blocks, so disposal follows every path.
Imports LogicNP.CryptoLicensing

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    Private Sub VerifyLicense(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The license comes from a constant, a value derived from UOA and this form's LMA, in the
        ' same way as the one in OpenRecipe_Click.
        Dim lgc As CryptoLicense = Global.A.KX.A(Global.A.XV.W(152044), Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(11755))), Global.A.JL.A(Me.LMA))

        Try
            ' The empty Catch swallows any failure so that the next steps still run, and the
            ' Boolean result is never read.
            Dim abcde5 As Boolean = ModLic.SetDeactivated(lgc, Global.A.CRA.A(Global.A.XV.W(152048)))
        Catch ex As Exception
        End Try

        Try
            ' As above, an exception here is discarded so that CMQ.A is still reached.
            Dim abcd2 As Boolean = WDN.A(lgc)
        Catch ex As Exception
        End Try

        ' This call sits outside any Try, so an exception here leaves the handler unhandled.
        CMQ.A(lgc)
    End Sub

    Public Sub LJW()
        ' The array from GSJ.C has twenty of its slots overwritten below, each with a control
        ' obtained for this form, and the loop then scans that array.
        Dim txts1() As TextBox = GSJ.C(Global.A.XV.W(152052))
        txts1(Global.A.XV.W(152056)) = Global.A.KK.A(Me)
        txts1(Global.A.XV.W(152060)) = Global.A.YK.A(Me)
        txts1(Global.A.XV.W(152064)) = Global.A.JK.A(Me)
        txts1(Global.A.XV.W(152068)) = Global.A.FK.A(Me)
        txts1(Global.A.XV.W(152072)) = Global.A.IK.A(Me)
        txts1(Global.A.XV.W(152076)) = Global.A.NK.A(Me)
        txts1(Global.A.XV.W(152080)) = Global.A.LK.A(Me)
        txts1(Global.A.XV.W(152084)) = Global.A.OK.A(Me)
        txts1(Global.A.XV.W(152088)) = Global.A.ZK.A(Me)
        txts1(Global.A.XV.W(152092)) = Global.A.VK.A(Me)
        txts1(Global.A.XV.W(152096)) = Global.A.MK.A(Me)
        txts1(Global.A.XV.W(152100)) = Global.A.QK.A(Me)
        txts1(Global.A.XV.W(152104)) = Global.A.SK.A(Me)
        txts1(Global.A.XV.W(152108)) = Global.A.WK.A(Me)
        txts1(Global.A.XV.W(152112)) = Global.A.AK.A(Me)
        txts1(Global.A.XV.W(152116)) = Global.A.CK.A(Me)
        txts1(Global.A.XV.W(152120)) = Global.A.XY.A(Me)
        txts1(Global.A.XV.W(152124)) = Global.A.PY.A(Me)
        txts1(Global.A.XV.W(152128)) = Global.A.EY.A(Me)
        txts1(Global.A.XV.W(152132)) = Global.A.HY.A(Me)

        Try
            For Each exj As TextBox In txts1
                ' The counter's bounds and step are computed values, and the upper limit is
                ' rebuilt from this form's data on entry for each text box.
                For dumb2 As Integer = Global.A.XV.W(152144) To Global.A.KZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), Global.A.PV.A(18796)))) - Global.A.XV.W(152140) Step Global.A.XV.W(152152)
                    ' When the value taken from the text box matches the item picked by the
                    ' counter, VRS.A gets that box and a value built from the same item, so one
                    ' box can be changed several times.
                    If Global.A.BZA.A(Global.A.YZA.A(Global.A.TY.A(exj)), Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), Global.A.PV.A(18796))), dumb2), Global.A.PV.A(18837)), Global.A.XV.W(152148) <> 0) Then
                        VRS.A(exj, Global.A.VZA.A(Global.A.WZA.A(Global.A.SZA.W(Global.A.QZA.A(Global.A.MZA.W(Global.A.PVA.A(Me)), Global.A.PV.A(18796))), dumb2), Global.A.PV.A(65611)))
                    End If
                Next
            Next
        Catch ex As Exception
            ' An exception here stops the scan of the remaining boxes, is logged and is not
            ' rethrown, so LJW still returns normally.
            Utilities.LogError(Global.A.PV.A(265978), ex)
        End Try
    End Sub

    Private Sub OpenRecipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenRecipeToolStripMenuItem.Click, OpenRecipeToolStripMenuItem1.Click
        Dim lgc As CryptoLicense = Global.A.KX.A(Global.A.XV.W(152160), Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(11755))), Global.A.JL.A(Me.LMA))

        ' When FLA is True the handler only shows a message and returns before any license test.
        If FLA = True Then
            Dim ee As MsgBoxResult = Global.A.HO.A(Global.A.PV.A(266126), Global.A.XV.W(152164), Nothing)
            Exit Sub
        End If

        ' A comparison result of 0 opens the FQ window with no license checks and ends the
        ' handler.
        If Global.A.DY.A(Global.A.AFW.A(Global.A.OV.L()), Global.A.PV.A(237454), Global.A.XV.W(152168) <> 0) = 0 Then

            Try
                Dim dlg As DialogResult = Global.A.V.L.FQ.ShowDialog(Me)
            Finally
                Global.A.V.L.FQ.Dispose()
            End Try

            Exit Sub
        End If

        Try

            ' If this test is False, control skips to the YQ window at the end of the outer
            ' branch.
            If Global.A.YX.A(lgc) Then

                If MMQ.A(lgc) Then

                    If Global.A.JX.A(lgc) = Global.A.XV.W(152172) Then
                        Dim ee As DialogResult = Global.A.AAA.A(Global.A.OX.A(Global.A.PV.A(265020), String.Empty, Global.A.PV.A(265133)), Application.ProductName, Global.A.XV.W(152176), Global.A.XV.W(152180))

                    ElseIf Global.A.JX.A(lgc) = Global.A.XV.W(152184) Or Global.A.JX.A(lgc) = Global.A.XV.W(152188) Or Global.A.JX.A(lgc) = Global.A.XV.W(152192) Then
                        Dim ee As DialogResult = Global.A.AAA.A(Global.A.OX.A(Global.A.PV.A(265020), String.Empty, Global.A.PV.A(265133)), Application.ProductName, Global.A.XV.W(152196), Global.A.XV.W(152200))

                    ElseIf Global.A.JX.A(lgc) = Global.A.XV.W(152204) Then
                        Dim ee As MsgBoxResult = Global.A.HO.A(Global.A.PV.A(91095), Global.A.XV.W(152208), Nothing)

                    ElseIf Global.A.JX.A(lgc) = Global.A.XV.W(152212) Or Global.A.JX.A(lgc) = Global.A.XV.W(152216) Or Global.A.JX.A(lgc) = Global.A.XV.W(152220) Then
                        Dim ee As DialogResult = Global.A.AAA.A(Global.A.OX.A(Global.A.PV.A(265351), String.Empty, Global.A.PV.A(265575)), Application.ProductName, Global.A.XV.W(152224), Global.A.XV.W(152228))

                    ElseIf Global.A.JX.A(lgc) = Global.A.XV.W(152232) Then
                        Dim ee As MsgBoxResult = Global.A.HO.A(Global.A.PV.A(91317), Global.A.XV.W(152236), Nothing)

                    ElseIf Global.A.JX.A(lgc) = LicenseStatus.Valid Then

                        ' Dispose runs in Finally, so it follows the FQ window on every path, as in
                        ' the branches above.
                        Try
                            Dim dlg As DialogResult = Global.A.V.L.FQ.ShowDialog(Me)
                        Finally
                            Global.A.V.L.FQ.Dispose()
                        End Try

                    Else
                        ' Any status matched by none of the branches above ends here, and YQ is
                        ' not disposed by this handler.
                        Dim dlg As DialogResult = Global.A.V.L.YQ.ShowDialog()
                    End If

                ElseIf Global.A.JX.A(lgc) = LicenseStatus.Valid Then

                    ' Reached only when MMQ.A is False and the status is Valid; QWM.A then picks
                    ' FQ or YQ, and with a non-Valid status nothing is shown at all.
                    If QWM.A(lgc, Global.A.XV.W(152240), Global.A.XV.W(152244) <> 0) Then
                        Try
                            Dim dlg As DialogResult = Global.A.V.L.FQ.ShowDialog(Me)
                        Finally
                            Global.A.V.L.FQ.Dispose()
                        End Try
                    Else
                        Dim gh3 As DialogResult = Global.A.V.L.YQ.ShowDialog()
                    End If
                End If

            Else

                Dim dlg As DialogResult = Global.A.V.L.YQ.ShowDialog()

            End If

        Catch ex As Exception
            ' Any exception from the checks or the windows is logged and then shown to the user as
            ' a message built from the exception.
            Utilities.LogError(Global.A.PV.A(266320), ex)
            Dim ee As MsgBoxResult = Global.A.HO.A(String.Concat(Global.A.PV.A(265822), Global.A.PO.A(ex)), Global.A.XV.W(152248), Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Dispose runs even if showing the ZM window throws.
    ''' </summary>
    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem1.Click
        Try
            Dim dlg As DialogResult = Global.A.V.L.ZM.ShowDialog(Me)

        Finally
            Global.A.V.L.ZM.Dispose()
        End Try

    End Sub

End Class
