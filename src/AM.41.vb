' Handles menu clicks, edits and mouse exits on twenty name fields, two timers, a background
' worker and a checkbox for the AM form. CKW and XDW build a license through KX.A and branch on
' the status from JX.A. On an accepted status they either call OLA.A on the window, when LLA.A
' reports true for it, or show it modally, and an InvalidOperationException becomes a message box.
' The timers count ticks in FFA and YFA, and when the count reaches a limit they set a state
' through NCA.W, run HAA.A and reset the counter. DDW and GDW refill data with the same Fill call,
' and HDW and EDW find controls by names built from an index and return formatted text.
Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The license is built from an XV.W flag, UOA joined with a PV.A string, and LMA. The Valid
    ''' case and the XV.W(152604) case then run the same steps to open V.L.[IS]; the second first
    ''' shows a notice and calls WLN.A.
    ''' </summary>
    Private Sub CKW(sender As Object, e As EventArgs) Handles InventoryToolStripMenuItem1.Click
        Dim license = KX.A(XV.W(152600), JL.A(YL.A(UOA, PV.A(11755))), JL.A(Me.LMA))
        Dim licensedValue As Boolean = YX.A(license)

        Select Case JX.A(license)
            Case LogicNP.CryptoLicensing.LicenseStatus.Valid
                ' With ZFA set, the window opens only when the DY.A comparison of the MLA.A value
                ' with the stored setting returns 0. Otherwise a message is shown, Dispose runs and
                ' the sub exits without opening anything.
                If Me.ZFA = True Then
                    Dim namesAreEquivalent As System.Windows.Forms.DialogResult
                    namesAreEquivalent = Global.A.VLA.A(UCO.A(Me))
                    ' The setting comes from BHW.A on the object QHW.A returns for V.bf, with two
                    ' PV.A keys and Nothing as the last argument. It is typed Object, so JL.A
                    ' turns it into a string before OV.J joins it to another PV.A string.
                    Dim settingValue As Object = BHW.A(QHW.A(V.bf), PV.A(53325), PV.A(53422), Nothing)
                    ' DY.A takes the MLA.A value, the joined setting and a Boolean flag. Only a
                    ' result of exactly 0 counts as a match, so any other return, positive or
                    ' negative, goes to the Else branch.
                    If (DY.A(Global.A.MLA.A(UCO.A(Me)), OV.J(JL.A(settingValue), PV.A(42738)), XV.W(152640) <> 0) = 0) Then
                        ' Dispose runs on UCO.A(Me) whichever way the comparison goes, before the
                        ' window opens or the sub exits.
                        Call UCO.A(Me).Dispose()
                        ' When LLA.A is true for V.L.[IS], OLA.A is called on it and no new dialog
                        ' is shown. Otherwise ShowDialog(Me) runs with this form as owner and
                        ' blocks this handler until the dialog closes.
                        If LLA.A(V.L.[IS]) Then
                            Try
                                OLA.A(V.L.[IS])
                            Catch ioExc As System.InvalidOperationException
                                Dim answer As MsgBoxResult
                                ' Only an InvalidOperationException whose message matches the
                                ' fixed text leads to this notice. Any other
                                ' InvalidOperationException is caught and shows its own message,
                                ' and other exception types pass on to the caller.
                                If EO.A(PO.A(ioExc), PV.A(211331)) Then
                                    answer = HO.A(ALN.A(), XV.W(152644), Nothing)
                                Else
                                    ' The exception's own message text is shown with Critical
                                    ' style, so errors with unexpected text still reach the user.
                                    ' Each HO.A call in this sub gets its style from its own XV.W
                                    ' entry.
                                    answer = HO.A(PO.A(ioExc), MsgBoxStyle.Critical, Nothing)
                                End If
                            End Try
                        Else
                            Try
                                ' A modal show with an owner. If that show throws an
                                ' InvalidOperationException, it is handled here, the same way as
                                ' on the OLA.A path above.
                                Dim shownResult As System.Windows.Forms.DialogResult = V.L.[IS].ShowDialog(Me)
                            Catch ioExc As System.InvalidOperationException
                                Dim answer As MsgBoxResult
                                If EO.A(PO.A(ioExc), PV.A(211331)) Then
                                    answer = HO.A(ALN.A(), XV.W(152648), Nothing)
                                Else
                                    answer = HO.A(PO.A(ioExc), MsgBoxStyle.Critical, Nothing)
                                End If
                            End Try
                        End If
                    Else
                        Dim answer As MsgBoxResult
                        ' This is the only path in the Valid case that shows the PV.A(211354)
                        ' text. Here Dispose runs after the message, while in the matching branch
                        ' it runs before the window is opened.
                        answer = HO.A(PV.A(211354), XV.W(152652), Nothing)
                        Call UCO.A(Me).Dispose()
                        Exit Sub
                    End If
                Else
                    ' When ZFA is not set, the VLA.A call, the setting lookup and the DY.A
                    ' comparison are all skipped, and the same open-or-show steps run at once.
                    If LLA.A(V.L.[IS]) Then
                        Try
                            OLA.A(V.L.[IS])
                        Catch ioExc As System.InvalidOperationException
                            Dim answer As MsgBoxResult
                            If EO.A(PO.A(ioExc), PV.A(211331)) Then
                                answer = HO.A(ALN.A(), XV.W(152656), Nothing)
                            Else
                                answer = HO.A(PO.A(ioExc), MsgBoxStyle.Critical, Nothing)
                            End If
                        End Try
                    Else
                        Try
                            Dim shownResult As System.Windows.Forms.DialogResult = V.L.[IS].ShowDialog(Me)
                        Catch ioExc As System.InvalidOperationException
                            Dim answer As MsgBoxResult
                            If EO.A(PO.A(ioExc), PV.A(211331)) Then
                                answer = HO.A(ALN.A(), XV.W(152660), Nothing)
                            Else
                                answer = HO.A(PO.A(ioExc), MsgBoxStyle.Critical, Nothing)
                            End If
                        End Try
                    End If
                End If
            ' This status is matched against an XV.W value, not a named LicenseStatus member. The
            ' notice and the WLN.A call run before the ZFA check, so they happen even when the
            ' later comparison fails.
            Case XV.W(152604)
                Dim noticeResult As MsgBoxResult
                noticeResult = HO.A(PV.A(211137), XV.W(152608), Nothing)
                WLN.A(XV.W(152612) <> 0)
                If Me.ZFA = True Then
                    Dim namesAreEquivalent As System.Windows.Forms.DialogResult
                    namesAreEquivalent = Global.A.VLA.A(UCO.A(Me))
                    Dim settingValue As Object = BHW.A(QHW.A(V.bf), PV.A(53325), PV.A(53422), Nothing)
                    ' Uses the same DY.A match rule as the Valid case: only a 0 result opens the
                    ' window. Its Boolean flag comes from a separate XV.W entry.
                    If (DY.A(Global.A.MLA.A(UCO.A(Me)), OV.J(JL.A(settingValue), PV.A(42738)), XV.W(152616) <> 0) = 0) Then
                        Call UCO.A(Me).Dispose()
                        If LLA.A(V.L.[IS]) Then
                            Try
                                OLA.A(V.L.[IS])
                            Catch ioExc As System.InvalidOperationException
                                Dim answer As MsgBoxResult
                                If EO.A(PO.A(ioExc), PV.A(211331)) Then
                                    answer = HO.A(ALN.A(), XV.W(152620), Nothing)
                                Else
                                    answer = HO.A(PO.A(ioExc), MsgBoxStyle.Critical, Nothing)
                                End If
                            End Try
                        Else
                            Try
                                Dim shownResult As System.Windows.Forms.DialogResult = V.L.[IS].ShowDialog(Me)
                            Catch ioExc As System.InvalidOperationException
                                Dim answer As MsgBoxResult
                                If EO.A(PO.A(ioExc), PV.A(211331)) Then
                                    answer = HO.A(ALN.A(), XV.W(152624), Nothing)
                                Else
                                    answer = HO.A(PO.A(ioExc), MsgBoxStyle.Critical, Nothing)
                                End If
                            End Try
                        End If
                    Else
                        Dim answer As MsgBoxResult
                        ' Shows the same PV.A(211354) text as the Valid case, then disposes
                        ' UCO.A(Me) and leaves without opening V.L.[IS].
                        answer = HO.A(PV.A(211354), XV.W(152628), Nothing)
                        Call UCO.A(Me).Dispose()
                        Exit Sub
                    End If
                Else
                    ' Without ZFA this status, like Valid, goes straight to the open-or-show
                    ' choice on V.L.[IS].
                    If LLA.A(V.L.[IS]) Then
                        Try
                            OLA.A(V.L.[IS])
                        Catch ioExc As System.InvalidOperationException
                            Dim answer As MsgBoxResult
                            If EO.A(PO.A(ioExc), PV.A(211331)) Then
                                answer = HO.A(ALN.A(), XV.W(152632), Nothing)
                            Else
                                answer = HO.A(PO.A(ioExc), MsgBoxStyle.Critical, Nothing)
                            End If
                        End Try
                    Else
                        Try
                            Dim shownResult As System.Windows.Forms.DialogResult = V.L.[IS].ShowDialog(Me)
                        Catch ioExc As System.InvalidOperationException
                            Dim answer As MsgBoxResult
                            If EO.A(PO.A(ioExc), PV.A(211331)) Then
                                answer = HO.A(ALN.A(), XV.W(152636), Nothing)
                            Else
                                answer = HO.A(PO.A(ioExc), MsgBoxStyle.Critical, Nothing)
                            End If
                        End Try
                    End If
                End If
            ' Any other status shows only the PV.A(11893) message. No window is opened and nothing
            ' is disposed.
            Case Else
                Dim answer As MsgBoxResult
                answer = HO.A(PV.A(11893), XV.W(152664), Nothing)
        End Select
    End Sub

    ''' <summary>
    ''' No Handles clause is attached here. When it runs, it shows V.L.[AS] modally without an
    ''' owner, and nothing is done with the returned DialogResult.
    ''' </summary>
    Private Sub AKW(sender As Object, e As EventArgs)
        Dim dr As System.Windows.Forms.DialogResult

        dr = V.L.[AS].ShowDialog()
    End Sub

    ''' <summary>
    ''' Every flavN TextChanged handler follows this shape. It first calls NDN.A on DCO.A(Me), then
    ''' passes one control to AI.A together with another control's text read through TY.A. Each
    ''' field has its own pair, here NHO.A and KK.A, so a new field needs both accessors.
    ''' </summary>
    Private Sub WKW(sender As Object, e As EventArgs) Handles flav1Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(NHO.A(Me), TY.A(KK.A(Me)))
    End Sub

    Private Sub SKW(sender As Object, e As EventArgs) Handles flav2Name.TextChanged
        NDN.A(DCO.A(Me))

        ' flav2 pairs AHO.A with the text from YK.A. The pairs are not in alphabetical or numeric
        ' order, so check each one when changing a field.
        AI.A(AHO.A(Me), TY.A(YK.A(Me)))
    End Sub

    Private Sub QKW(sender As Object, e As EventArgs) Handles flav3Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(PTO.A(Me), TY.A(JK.A(Me)))
    End Sub

    Private Sub MKW(sender As Object, e As EventArgs) Handles flav4Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(VHO.A(Me), TY.A(FK.A(Me)))
    End Sub

    Private Sub VKW(sender As Object, e As EventArgs) Handles flav5Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(KHO.A(Me), TY.A(IK.A(Me)))
    End Sub

    Private Sub ZKW(sender As Object, e As EventArgs) Handles flav6Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(HHO.A(Me), TY.A(NK.A(Me)))
    End Sub

    Private Sub OKW(sender As Object, e As EventArgs) Handles flav7Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(QEO.A(Me), TY.A(LK.A(Me)))
    End Sub

    Private Sub LKW(sender As Object, e As EventArgs) Handles flav8Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(FEO.A(Me), TY.A(OK.A(Me)))
    End Sub

    Private Sub NKW(sender As Object, e As EventArgs) Handles flav9Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(BEO.A(Me), TY.A(ZK.A(Me)))
    End Sub

    Private Sub IKW(sender As Object, e As EventArgs) Handles flav10Name.TextChanged
        NDN.A(DCO.A(Me))

        ' flav10 follows the same pattern, using TEO.A as the target and VK.A as the text source.
        AI.A(TEO.A(Me), TY.A(VK.A(Me)))
    End Sub

    Private Sub FKW(sender As Object, e As EventArgs) Handles flav11Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(APO.A(Me), TY.A(MK.A(Me)))
    End Sub

    Private Sub JKW(sender As Object, e As EventArgs) Handles flav12Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(WPO.A(Me), TY.A(QK.A(Me)))
    End Sub

    Private Sub YKW(sender As Object, e As EventArgs) Handles flav13Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(SPO.A(Me), TY.A(SK.A(Me)))
    End Sub

    Private Sub KKW(sender As Object, e As EventArgs) Handles flav14Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(QPO.A(Me), TY.A(WK.A(Me)))
    End Sub

    Private Sub DKW(sender As Object, e As EventArgs) Handles flav15Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(MPO.A(Me), TY.A(AK.A(Me)))
    End Sub

    Private Sub BKW(sender As Object, e As EventArgs) Handles flav16Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(VPO.A(Me), TY.A(CK.A(Me)))
    End Sub

    Private Sub RKW(sender As Object, e As EventArgs) Handles flav17Name.TextChanged
        NDN.A(DCO.A(Me))

        ' From flav17 on, the text source moves to XY.A, PY.A, EY.A and HY.A, but the call shape
        ' stays the same.
        AI.A(ZPO.A(Me), TY.A(XY.A(Me)))
    End Sub

    Private Sub UKW(sender As Object, e As EventArgs) Handles flav18Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(OPO.A(Me), TY.A(PY.A(Me)))
    End Sub

    Private Sub GKW(sender As Object, e As EventArgs) Handles flav19Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(LPO.A(Me), TY.A(EY.A(Me)))
    End Sub

    Private Sub TKW(sender As Object, e As EventArgs) Handles flav20Name.TextChanged
        NDN.A(DCO.A(Me))

        AI.A(NPO.A(Me), TY.A(HY.A(Me)))
    End Sub

    ''' <summary>
    ''' Every MouseLeave handler for the twenty fields only repeats the NDN.A call, so it also runs
    ''' when the pointer leaves a field the user did not edit.
    ''' </summary>
    Private Sub HKW(sender As Object, e As EventArgs) Handles flav1Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub EKW(sender As Object, e As EventArgs) Handles flav2Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub PKW(sender As Object, e As EventArgs) Handles flav3Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub XKW(sender As Object, e As EventArgs) Handles flav4Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub CDW(sender As Object, e As EventArgs) Handles flav5Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub ADW(sender As Object, e As EventArgs) Handles flav6Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub WDW(sender As Object, e As EventArgs) Handles flav7Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub SDW(sender As Object, e As EventArgs) Handles flav8Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub QDW(sender As Object, e As EventArgs) Handles flav9Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub MDW(sender As Object, e As EventArgs) Handles flav10Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub VDW(sender As Object, e As EventArgs) Handles flav11Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub ZDW(sender As Object, e As EventArgs) Handles flav12Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub ODW(sender As Object, e As EventArgs) Handles flav13Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub LDW(sender As Object, e As EventArgs) Handles flav14Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub NDW(sender As Object, e As EventArgs) Handles flav15Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub IDW(sender As Object, e As EventArgs) Handles flav16Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub FDW(sender As Object, e As EventArgs) Handles flav17Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub JDW(sender As Object, e As EventArgs) Handles flav18Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    Private Sub YDW(sender As Object, e As EventArgs) Handles flav19Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    ''' <summary>
    ''' The last MouseLeave handler. Each one runs the same call as the first half of its matching
    ''' TextChanged handler.
    ''' </summary>
    Private Sub KDW(sender As Object, e As EventArgs) Handles flav20Name.MouseLeave
        NDN.A(DCO.A(Me))
    End Sub

    ''' <summary>
    ''' Runs on the BackgroundWorker thread. It sets ClearBeforeFill from an XV.W flag, then fills
    ''' the table that EVA.A returns for PVA.A(Me). Any exception is caught here and shown with the
    ''' PV.A(15833) text plus UAA.A(ex), so RunWorkerCompleted receives no error from Fill.
    ''' </summary>
    Private Sub DDW(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles NetworkUpdateDataset.DoWork
        Try
            Global.A.XVA.A(Me).ClearBeforeFill = XV.W(152668) <> 0
            Dim i As Integer = Global.A.XVA.A(Me).Fill(Global.A.EVA.A(Global.A.PVA.A(Me)))
        Catch ex As Exception
            Dim answer As MsgBoxResult = HO.A(String.Concat(PV.A(15833), UAA.A(ex)), XV.W(152672), Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' FFA grows by an XV.W step on each tick. When it reaches JFA, NCA.W sets the XAA.A state.
    ''' HAA.A runs and the counter resets only when LLA.A is false for V.L.IQ. Otherwise FFA stays
    ''' at or above JFA, and the check repeats on every later tick.
    ''' </summary>
    Private Sub BDW(sender As Object, e As EventArgs) Handles NetworkUpdateTimer.Tick
        FFA += XV.W(152676)

        If FFA >= JFA Then
            NCA.W(Me, XAA.A())
            Try
                If Not LLA.A(V.L.IQ) Then
                    HAA.A(IDN.A(Me))
                    FFA = XV.W(152680)
                End If
            Catch ex As Exception
                ' On failure the error is logged and the ICA.A state is set, the same state RDW
                ' sets. FFA is not reset, so the next tick tries again.
                Utilities.LogError(PV.A(16025), ex)
                NCA.W(Me, ICA.A())
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs after DDW finishes. Because DDW catches its own errors, this handler sets the ICA.A
    ''' state whether or not Fill succeeded.
    ''' </summary>
    Private Sub RDW(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles NetworkUpdateDataset.RunWorkerCompleted
        NCA.W(Me, ICA.A())
    End Sub

    ''' <summary>
    ''' This check runs each time the Help menu drops down. IJV.A gets a Boolean for ZZO.A and VZO.A
    ''' depending on whether FDN.A equals an XV.W value, so a change in FDN.A shows the next time
    ''' the menu opens.
    ''' </summary>
    Private Sub UDW(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.DropDownOpening
        If FDN.A() = XV.W(152684) Then
            IJV.A(ZZO.A(Me), XV.W(152688) <> 0)
            IJV.A(VZO.A(Me), XV.W(152692) <> 0)
        Else
            IJV.A(ZZO.A(Me), XV.W(152696) <> 0)
            IJV.A(VZO.A(Me), XV.W(152700) <> 0)
        End If
    End Sub

    ''' <summary>
    ''' Runs the same Fill as DDW, but on the UI thread from the menu click, so the form waits until
    ''' Fill returns. Its flag and message style come from separate XV.W entries.
    ''' </summary>
    Private Sub GDW(sender As Object, e As EventArgs) Handles ForceDatabaseReloadFromNetworkToolStripMenuItem.Click
        Try
            Global.A.XVA.A(Me).ClearBeforeFill = XV.W(152704) <> 0
            Dim i As Integer = Global.A.XVA.A(Me).Fill(Global.A.EVA.A(Global.A.PVA.A(Me)))
        Catch ex As Exception
            Dim answer As MsgBoxResult = HO.A(String.Concat(PV.A(15833), UAA.A(ex)), XV.W(152708), Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Works like BDW, but the limit is a fixed XV.W value instead of JFA, and there is no LLA.A
    ''' guard. HAA.A runs with TFN.A(Me) each time the count is reached, and YFA resets only if that
    ''' call does not throw.
    ''' </summary>
    Private Sub TDW(sender As Object, e As EventArgs) Handles CheckSteepStatusTimer.Tick
        YFA += XV.W(152712)

        If YFA >= XV.W(152716) Then
            NCA.W(Me, XAA.A())
            Try
                HAA.A(TFN.A(Me))
                YFA = XV.W(152720)
            Catch ex As Exception
                Utilities.LogError(PV.A(268499), ex)
                NCA.W(Me, ICA.A())
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds a control name from PV.A(268600) and the index. It walks two levels down from
    ''' DN.W(Me) through BY.A and DN.S, and casts the result to a TextBox with CVJ.C.
    ''' </summary>
    Private Function HDW(index As Integer) As Object
        Dim result As String
        Dim arrayName As String = RY.A(PV.A(268600), UY.A(index))

        Dim tbTARE As System.Windows.Forms.TextBox = CVJ.C(BY.A(DN.S(BY.A(DN.S(BY.A(DN.W(Me), PV.A(268623))), PV.A(101035))), arrayName))

        ' FNN.A's value is tested against "" and against Nothing with MRS.A, those results are
        ' combined by HBA.A, and UO.A decides the branch. When true, the box text is followed by
        ' FNN.A's value between two PV.A strings. Otherwise only the text is returned.
        If UO.A(HBA.A(MRS.A(FNN.A(tbTARE), "", XV.W(152724) <> 0), MRS.A(FNN.A(tbTARE), Nothing, XV.W(152728) <> 0))) Then
            result = JL.A(YL.A(YL.A(String.Concat(TY.A(tbTARE), PV.A(155856)), FNN.A(tbTARE)), PV.A(155861)))
        Else
            result = TY.A(tbTARE)
        End If

        Return result
    End Function

    ''' <summary>
    ''' Six controls are found by names built from the same index. Two text boxes come from the
    ''' PV.A(268623) path and four labels from the PV.A(7953) path. Their texts fill one of two
    ''' format strings through JDN.A.
    ''' </summary>
    Private Function EDW(index As Integer, mode As Integer) As Object
        Dim result As String
        Dim arrayName As String = RY.A(PV.A(268646), UY.A(index))
        Dim arrayName2 As String = RY.A(PV.A(268671), UY.A(index))
        Dim leftX As String = RY.A(PV.A(7932), UY.A(index))
        Dim leftY As String = RY.A(PV.A(156059), UY.A(index))
        Dim rightX As String = RY.A(PV.A(156040), UY.A(index))
        Dim rightY As String = RY.A(PV.A(156086), UY.A(index))

        Dim tbDEPT As System.Windows.Forms.TextBox = CVJ.C(BY.A(DN.S(BY.A(DN.S(BY.A(DN.W(Me), PV.A(268623))), PV.A(101035))), arrayName))
        Dim tbNote As System.Windows.Forms.TextBox = CVJ.C(BY.A(DN.S(BY.A(DN.S(BY.A(DN.W(Me), PV.A(268623))), PV.A(101035))), arrayName2))
        Dim lblAudioNote As System.Windows.Forms.Label = PWJ.C(BY.A(DN.S(BY.A(DN.S(BY.A(DN.W(Me), PV.A(7953))), PV.A(7972))), leftX))
        Dim lblAudioNotePlaceholder As System.Windows.Forms.Label = PWJ.C(BY.A(DN.S(BY.A(DN.S(BY.A(DN.W(Me), PV.A(7953))), PV.A(7972))), leftY))
        Dim lblNotePlaceHolder As System.Windows.Forms.Label = PWJ.C(BY.A(DN.S(BY.A(DN.S(BY.A(DN.W(Me), PV.A(7953))), PV.A(7972))), rightX))
        Dim lblNoteLabel As System.Windows.Forms.Label = PWJ.C(BY.A(DN.S(BY.A(DN.S(BY.A(DN.W(Me), PV.A(7953))), PV.A(7972))), rightY))
        ' When mode equals the XV.W value, six argument slots are filled, including
        ' lblNotePlaceHolder. Any other mode fills five, leaves that label out, and uses a
        ' different format string.
        If mode = XV.W(152732) Then
            Dim format As String = PV.A(268696)
            Dim args As Object() = BSJ.C(XV.W(152736))
            ' OX.A wraps each text box's text between two PV.A strings, while each label's text
            ' from KY.A gets its own fixed PV.A suffix.
            args(XV.W(152740)) = OX.A(PV.A(268779), TY.A(tbDEPT), PV.A(138273))
            args(XV.W(152744)) = OX.A(PV.A(268788), TY.A(tbNote), PV.A(138273))
            args(XV.W(152748)) = String.Concat(KY.A(lblAudioNote), PV.A(93497))
            args(XV.W(152752)) = String.Concat(KY.A(lblAudioNotePlaceholder), PV.A(268797))
            args(XV.W(152756)) = String.Concat(KY.A(lblNotePlaceHolder), PV.A(268810))
            args(XV.W(152760)) = String.Concat(KY.A(lblNoteLabel), PV.A(268823))
            result = JDN.A(format, args)
        Else
            Dim format As String = PV.A(268838)
            Dim args As Object() = BSJ.C(XV.W(152764))
            args(XV.W(152768)) = OX.A(PV.A(268779), TY.A(tbDEPT), PV.A(138273))
            args(XV.W(152772)) = OX.A(PV.A(268788), TY.A(tbNote), PV.A(138273))
            args(XV.W(152776)) = String.Concat(KY.A(lblAudioNote), PV.A(93497))
            args(XV.W(152780)) = String.Concat(KY.A(lblAudioNotePlaceholder), PV.A(268797))
            args(XV.W(152784)) = String.Concat(KY.A(lblNoteLabel), PV.A(268823))
            result = JDN.A(format, args)
        End If
        Return result
    End Function

    ''' <summary>
    ''' XNA follows the checkbox state read through QB.A(FWM.A(Me)). Each branch takes its Boolean
    ''' from a separate XV.W entry.
    ''' </summary>
    Private Sub PDW(sender As Object, e As EventArgs) Handles chkAutoInv.CheckedChanged
        If QB.A(FWM.A(Me)) Then
            Me.XNA = XV.W(152788) <> 0
        Else
            Me.XNA = XV.W(152792) <> 0
        End If
    End Sub

    ''' <summary>
    ''' Builds the license like CKW, but the Valid case opens V.L.NS without any ZFA or setting
    ''' check. The XV.W(152800) status only shows the PV.A(11780) text and opens nothing. No Handles
    ''' clause is attached here.
    ''' </summary>
    Private Sub XDW(sender As Object, e As EventArgs)
        Dim license As LogicNP.CryptoLicensing.CryptoLicense
        Dim licensedValue As Boolean

        license = KX.A(XV.W(152796), JL.A(YL.A(UOA, PV.A(11755))), JL.A(Me.LMA))
        licensedValue = YX.A(license)

        Select Case JX.A(license)
            Case LogicNP.CryptoLicensing.LicenseStatus.Valid
                If LLA.A(V.L.NS) Then
                    Try
                        OLA.A(V.L.NS)
                    Catch ioExc As System.InvalidOperationException
                        Dim answer As MsgBoxResult

                        If EO.A(PO.A(ioExc), PV.A(211331)) Then
                            answer = HO.A(ALN.A(), XV.W(152808), Nothing)
                        Else
                            answer = HO.A(PO.A(ioExc), MsgBoxStyle.Critical, Nothing)
                        End If
                    Finally
                        ' The Finally makes Dispose run on V.L.NS whether or not the open succeeds.
                        ' It also runs for exception types the Catch does not handle.
                        V.L.NS.Dispose()
                    End Try
                Else
                    Try
                        ' Shown modally with this form as owner. Dispose runs in Finally right
                        ' after the dialog closes or fails to open.
                        Dim shownResult As System.Windows.Forms.DialogResult = V.L.NS.ShowDialog(Me)
                    Catch ioExc As System.InvalidOperationException
                        Dim answer As MsgBoxResult

                        If EO.A(PO.A(ioExc), PV.A(211331)) Then
                            answer = HO.A(ALN.A(), XV.W(152812), Nothing)
                        Else
                            answer = HO.A(PO.A(ioExc), MsgBoxStyle.Critical, Nothing)
                        End If
                    Finally
                        V.L.NS.Dispose()
                    End Try
                End If
            Case XV.W(152800)
                Dim answer As MsgBoxResult

                answer = HO.A(PV.A(11780), XV.W(152804), Nothing)
            ' As in CKW, any other status shows only the PV.A(11893) message, with its style taken
            ' from a separate XV.W entry.
            Case Else
                Dim answer2 As MsgBoxResult
                answer2 = HO.A(PV.A(11893), XV.W(152816), Nothing)
        End Select
    End Sub
End Class
