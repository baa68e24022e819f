' Handles clicks, focus and color-editor events on the form. Most handlers keep no state of their
' own and work on controls or on dialogs reached through V.L and helper calls. The popup handlers
' fetch their ContextMenuStrip again for each step and read a fresh Point before each of the two
' placement calls. The dialog handlers catch InvalidOperationException around ShowDialog and
' compare its message with one fixed text to choose what is shown. The fields QOA, PLA, FIA and
' KOA decide which branch runs; KOA is written by the Popup and Closed handlers and read by the
' EditValueChanged handler.
Imports LogicNP.CryptoLicensing

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' GXZ.A(Me) is called three times instead of being kept in one local, and GUZ.A() is read
    ''' again before the second call. If the position changes between the two reads, ILW.S and YLW.S
    ''' receive points taken at different moments.
    ''' </summary>
    Private Sub ShowMenuAtCursor1(sender As Object, e As EventArgs) Handles Button2.Click
        TUZ.A(GXZ.A(Me))
        Dim popup As ContextMenuStrip = GXZ.A(Me)
        Dim cursorPos As Point = GUZ.A()
        ILW.S(popup, QZQ.A(cursorPos))
        Dim popup2 As ContextMenuStrip = GXZ.A(Me)
        cursorPos = GUZ.A()
        YLW.S(popup2, SZQ.A(cursorPos))
    End Sub

    ''' <summary>
    ''' Same sequence as ShowMenuAtCursor1, with UXZ.A supplying the ContextMenuStrip. The five
    ''' popup handlers differ only in that accessor, so a change to one usually belongs in all five.
    ''' </summary>
    Private Sub ShowMenuAtCursor2(sender As Object, e As EventArgs) Handles Button3.Click
        TUZ.A(UXZ.A(Me))
        Dim popup As ContextMenuStrip = UXZ.A(Me)
        Dim cursorPos As Point = GUZ.A()
        ILW.S(popup, QZQ.A(cursorPos))
        Dim popup2 As ContextMenuStrip = UXZ.A(Me)
        cursorPos = GUZ.A()
        YLW.S(popup2, SZQ.A(cursorPos))
    End Sub

    Private Sub ShowMenuAtCursor3(sender As Object, e As EventArgs) Handles Button4.Click
        TUZ.A(RXZ.A(Me))
        Dim popup As ContextMenuStrip = RXZ.A(Me)
        Dim cursorPos As Point = GUZ.A()
        ILW.S(popup, QZQ.A(cursorPos))
        Dim popup2 As ContextMenuStrip = RXZ.A(Me)
        cursorPos = GUZ.A()
        YLW.S(popup2, SZQ.A(cursorPos))
    End Sub

    Private Sub ShowMenuAtCursor4(sender As Object, e As EventArgs) Handles Button5.Click
        TUZ.A(BXZ.A(Me))
        Dim popup As ContextMenuStrip = BXZ.A(Me)
        Dim cursorPos As Point = GUZ.A()
        ILW.S(popup, QZQ.A(cursorPos))
        Dim popup2 As ContextMenuStrip = BXZ.A(Me)
        cursorPos = GUZ.A()
        YLW.S(popup2, SZQ.A(cursorPos))
    End Sub

    Private Sub OpenLinkedItem(sender As Object, e As EventArgs) Handles HelpLbl.Click
        MCQ.A(JJO.A(Me))
    End Sub

    Private Sub ShowHelpDialog(sender As Object, e As EventArgs)
        ' keepForm decides whether the Finally block calls Dispose on V.L.KQ. The Finally block runs
        ' after the Return in Try and after either Catch, so it sees keepForm as left by whichever
        ' path ran. The FormatException branch reassigns keepForm before Finally reads it.
        Dim keepForm As Boolean = XV.W(124016) <> 0
        Try
            ' After a normal return, Finally runs with keepForm still at its starting value, so on
            ' that path only XV.W(124016) decides whether KQ goes to Dispose.
            Dim result As DialogResult = V.L.KQ.ShowDialog(Me)
            Return
        Catch ex As InvalidOperationException
            ' Only an InvalidOperationException whose message equals this fixed text gets this
            ' message box. Any other one shows its own message and ends the handler.
            If EO.A(PO.A(ex), PV.A(211331)) Then
                Dim answer As MsgBoxResult = HO.A(ALN.A(), CType(XV.W(124020), MsgBoxStyle), Nothing)
            Else
                Dim answer As MsgBoxResult = HO.A(PO.A(ex), MsgBoxStyle.Critical, Nothing)
            End If
            Return
        Catch ex As FormatException
            ' An exception of any type not caught here skips both catches, but it still runs
            ' Finally with the starting keepForm before leaving the method.
            keepForm = XV.W(124024) <> 0
            Return
        Finally
            If Not keepForm Then
                V.L.KQ.Dispose()
            End If
            keepForm = XV.W(124028) <> 0
        End Try
    End Sub

    Private Sub ApplyModeText1(sender As Object, e As EventArgs) Handles txtRecName.Enter
        ' The text updates run only when PLA equals the value from XV.W(124032). QYZ.A and PFW.A
        ' both act on what UJV.A(Me) returns, in that order.
        If Me.PLA = XV.W(124032) Then
            QYZ.A(UJV.A(Me), PV.A(216748))
            PFW.A(UJV.A(Me), OCL.A(Me), PV.A(216771))
        End If
    End Sub

    Private Sub ShowMenuAtCursor5(sender As Object, e As EventArgs) Handles Button7.Click
        TUZ.A(DXZ.A(Me))
        Dim popup As ContextMenuStrip = DXZ.A(Me)
        Dim cursorPos As Point = GUZ.A()
        ILW.S(popup, QZQ.A(cursorPos))
        Dim popup2 As ContextMenuStrip = DXZ.A(Me)
        cursorPos = GUZ.A()
        YLW.S(popup2, SZQ.A(cursorPos))
    End Sub

    Private Sub ShowLicensedDialog(sender As Object, e As EventArgs)
        ' Every path inside this If ends in Return, so the message below is shown only when QOA is
        ' false. V.L.LQ goes to Dispose even if showing it throws.
        If Me.QOA Then
            Try
                ' Unlike ShowHelpDialog, ShowDialog gets no owner here, and V.L.LQ goes to Dispose
                ' after every call, whatever the outcome.
                Dim result As DialogResult = V.L.LQ.ShowDialog()
                Return
            Catch ex As InvalidOperationException
                If EO.A(PO.A(ex), PV.A(211331)) Then
                    Dim answer As MsgBoxResult = HO.A(BLN.A(), CType(XV.W(124036), MsgBoxStyle), Nothing)
                Else
                    Dim answer As MsgBoxResult = HO.A(PO.A(ex), MsgBoxStyle.Critical, Nothing)
                End If
                Return
            Finally
                V.L.LQ.Dispose()
            End Try
        End If
        ' Reached only when QOA is false, because every path inside the If above returns.
        Dim message As MsgBoxResult = HO.A(PV.A(216836), CType(XV.W(124040), MsgBoxStyle), Nothing)
    End Sub

    ''' <summary>
    ''' Same pattern as ApplyModeText1, with its own comparison value and texts, and DTO.A(Me) in
    ''' place of OCL.A(Me).
    ''' </summary>
    Private Sub ApplyModeText2(sender As Object, e As EventArgs) Handles Notes.Enter
        If Me.PLA = XV.W(124044) Then
            QYZ.A(UJV.A(Me), PV.A(216943))
            PFW.A(UJV.A(Me), DTO.A(Me), PV.A(216978))
        End If
    End Sub

    Private Sub ShowSettingsDialog(sender As Object, e As EventArgs) Handles AddAdditionalNicotineCalculatorToolStripMenuItem.Click, AddAdditionalNicotineToolStripMenuItem.Click
        ' Both menu items show the same V.L.ZQ dialog. No owner is passed and nothing here calls
        ' Dispose on it.
        Dim result As DialogResult = V.L.ZQ.ShowDialog()
    End Sub

    Private Sub SaveWithLicenseCheck(sender As Object, e As EventArgs) Handles FindFlavorsInRecipesToolStripMenuItem.Click
        If Me.QOA Then
            ' The license is built from a storage mode given by XV.W(124048), a path joined from
            ' UOA and a fixed part, and LMA. The branches below go by status alone: Valid, one
            ' other status number from XV.W(124052), and every other status.
            Dim license As CryptoLicense = KX.A(CType(XV.W(124048), LicenseStorageMode), JL.A(YL.A(UOA, PV.A(11755))), JL.A(Me.LMA))
            Dim licenseValid As Boolean = YX.A(license)
            Dim status As LicenseStatus = JX.A(license)
            If status = LicenseStatus.Valid Then
                ' LLA.A on SS decides between calling OLA.A on it and showing it as a modal dialog
                ' owned by this form. Both paths catch only InvalidOperationException and handle
                ' it the same way.
                If Global.A.LLA.A(V.L.SS) Then
                    Try
                        Global.A.OLA.A(V.L.SS)
                    Catch ex As InvalidOperationException
                        If EO.A(PO.A(ex), PV.A(211331)) Then
                            Dim answer As MsgBoxResult = HO.A(ALN.A(), CType(XV.W(124060), MsgBoxStyle), Nothing)
                        Else
                            Dim answer As MsgBoxResult = HO.A(PO.A(ex), MsgBoxStyle.Critical, Nothing)
                        End If
                    End Try
                Else
                    Try
                        Dim result As DialogResult = V.L.SS.ShowDialog(Me)
                    Catch ex As InvalidOperationException
                        If EO.A(PO.A(ex), PV.A(211331)) Then
                            Dim answer As MsgBoxResult = HO.A(ALN.A(), CType(XV.W(124064), MsgBoxStyle), Nothing)
                        Else
                            Dim answer As MsgBoxResult = HO.A(PO.A(ex), MsgBoxStyle.Critical, Nothing)
                        End If
                    End Try
                End If
            ElseIf CInt(status) = XV.W(124052) Then
                Dim message As MsgBoxResult = HO.A(PV.A(11780), CType(XV.W(124056), MsgBoxStyle), Nothing)
            Else
                Dim message As MsgBoxResult = HO.A(PV.A(11893), CType(XV.W(124068), MsgBoxStyle), Nothing)
            End If
        Else
            ' When QOA is false, no license is read at all; only this message is shown.
            Dim message As MsgBoxResult = HO.A(PV.A(211425), CType(XV.W(124072), MsgBoxStyle), Nothing)
        End If
    End Sub

    Private Sub OpenManual(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem1.Click
        Try
            ' The path is HVM.A(EVM.A()) followed directly by a fixed part, so any separator must
            ' come from one of the two parts. The started Process is kept in a local and is not
            ' waited on.
            Dim manual As Process = QLW.A(String.Concat(HVM.A(EVM.A()), PV.A(138980)))
        Catch ex As Exception
            Utilities.LogError(PV.A(217057), ex)
            ' The exception is passed to Utilities.LogError before the message box, and it is not rethrown.
            Dim message As MsgBoxResult = HO.A(PV.A(139082), CType(XV.W(124076), MsgBoxStyle), Nothing)
        End Try
    End Sub

    Private Sub StartBackgroundCheck(sender As Object, e As EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click, CheckForUpdatesToolStripMenuItem1.Click
        ' Or does not short-circuit, so both operands are always evaluated. Both branches require
        ' IsInternetAvailable() to return True before the thread starts, but only the first tells the user when
        ' it does not.
        If (If(OMA, 1, 0) = XV.W(124080)) Or (XV.W(124084) <> 0) Then
            If Not Helpers.IsInternetAvailable() Then
                Dim message As MsgBoxResult = HO.A(PV.A(157311), CType(XV.W(124088), MsgBoxStyle), Nothing)
                Return
            End If
        ElseIf Not Helpers.IsInternetAvailable() Then
            Return
        End If
        ' The thread is built on TIW and passed to TGA.A. This handler returns right after that
        ' call and does not wait for TIW.
        Global.A.TGA.A(Global.A.EGA.A(New System.Threading.ThreadStart(AddressOf Me.TIW)))
    End Sub

    Private Sub ClearCacheFiles(sender As Object, e As EventArgs) Handles ClearErrorReportsToolStripMenuItem.Click
        Try
            ' The files come from a folder joined from UOA and a fixed name, filtered by a pattern
            ' and a SearchOption from XV.W(124092). Each file is then passed to EWM.A, and a
            ' separate path from UOA follows after the loop.
            Dim files As String() = HVW.A(JL.A(YL.A(UOA, PV.A(40937))), PV.A(42682), CType(XV.W(124092), System.IO.SearchOption))
            Dim index As Integer = XV.W(124096)
            ' The index starts at XV.W(124096), steps by XV.W(124100) and stays below
            ' WQJ.C(files). If EWM.A throws on one file, the remaining files, the call after the
            ' loop and the success message are all skipped.
            Do While index < WQJ.C(files)
                EWM.A(files(index))
                index += XV.W(124100)
            Loop
            EWM.A(JL.A(YL.A(UOA, PV.A(43574))))
            Dim message As MsgBoxResult = HO.A(PV.A(217110), CType(XV.W(124104), MsgBoxStyle), Nothing)
        Catch ex As UnauthorizedAccessException
            Dim message As MsgBoxResult = HO.A(String.Concat(PV.A(217173), PO.A(ex)), CType(XV.W(124108), MsgBoxStyle), Nothing)
        Catch ex As Exception
            Dim message As MsgBoxResult = HO.A(String.Concat(PV.A(217173), PO.A(ex)), CType(XV.W(124108), MsgBoxStyle), Nothing)
        End Try
    End Sub

    Private Sub PrintSelection(sender As Object, e As EventArgs)
        ' SZW.A(JQW.W(Me)) is compared by reference, with Is, against two values. Both If blocks
        ' are checked, so if it matched both, PWM.A would run twice on the focused control.
        If SZW.A(JQW.W(Me)) Is WL.A(FZJ.C()) Then
            PWM.A(CVJ.C(Me.GetFocusedControl()))
        End If
        If SZW.A(JQW.W(Me)) Is WL.A(JZJ.C()) Then
            PWM.A(YZJ.C(Me.GetFocusedControl()))
        End If
    End Sub

    Private Sub PrintCurrent(sender As Object, e As EventArgs)
        PWM.A(MUZ.A(Me))
    End Sub

    Private Sub RunCommand(sender As Object, e As EventArgs)
        OV.BA(PV.A(217224))
    End Sub

    Private Sub ShowSetupDialog(sender As Object, e As EventArgs)
        Dim result As DialogResult = V.L.XQ.ShowDialog()
    End Sub

    Private Sub AdjustSelection(sender As Object, e As EventArgs) Handles ColorEdit1.EditValueChanged
        ' BZA.A receives KOA, which only the Popup and Closed handlers set, plus two flags from
        ' XV.W.
        If Global.A.BZA.A(Me.KOA, XV.W(124112) <> 0, XV.W(124116) <> 0) Then
            ' The value YUZ.A returns for MUZ.A(Me) chooses between XUZ.A and HUZ.A, and both get
            ' the same DFV.A(CCO.A(Me)) value. When it exactly equals the XV.W(124120) value,
            ' HUZ.A is used.
            If YUZ.A(MUZ.A(Me)) > XV.W(124120) Then
                XUZ.A(MUZ.A(Me), DFV.A(CCO.A(Me)))
            Else
                HUZ.A(MUZ.A(Me), DFV.A(CCO.A(Me)))
            End If
        End If
    End Sub

    Private Sub SetPointerInside(sender As Object, e As EventArgs) Handles ColorEdit1.Popup
        Me.KOA = XV.W(124124) <> 0
    End Sub

    Private Sub SetPointerOutside(sender As Object, e As EventArgs) Handles ColorEdit1.Closed
        Me.KOA = XV.W(124128) <> 0
    End Sub

    Private Sub UpdateDisplayText(sender As Object, e As EventArgs) Handles ColorEdit1.ColorChanged
        ' The text passed to MGZ.A is DFV.A(CCO.A(Me)) converted with ToString, read after the
        ' color has changed.
        MGZ.A(CCO.A(Me), DFV.A(CCO.A(Me)).ToString())
    End Sub

    Private Sub ShowPreferences(sender As Object, e As EventArgs)
        ' A new instance is created on each call and passed to Dispose in Finally, even if showing
        ' it throws.
        Dim preferences As WA = New WA()
        Try
            Dim result As DialogResult = preferences.ShowDialog(Me)
        Finally
            preferences.Dispose()
        End Try
    End Sub

    Private Sub ShowLayoutDialog(sender As Object, e As EventArgs) Handles ProgramOptionsToolStripMenuItem.Click
        Dim result As DialogResult = V.L.TQ.ShowDialog()
        ' V.L.TQ goes to Dispose as soon as the dialog returns, before FIA is read.
        V.L.TQ.Dispose()
        ' Both branches set the values applied through UK, BK, RK, DK and BI. Only this branch
        ' also sets a size through GK and calls ApplyDpiScaling.
        If Me.FIA Then
            UK.A(Me, XV.W(124132) <> 0)
            BK.W(Me, CType(XV.W(124136), AutoSizeMode))
            RK.W(Me, CType(XV.W(124140), FormBorderStyle))
            DK.W(Me, XV.W(124144) <> 0)
            ' GK.A gets a Size built from two XV.W values before ApplyDpiScaling runs, so the
            ' scaling call comes after that size is in place.
            GK.A(NJV.A(Me), New Size(XV.W(124148), XV.W(124152)))
            BI.A(NJV.A(Me), XV.W(124156) <> 0)
            Utilities.ApplyDpiScaling(Me)
        Else
            ' The same setters run in a different order than in the other branch, with BI.A before
            ' RK.W and BK.W.
            UK.A(Me, XV.W(124160) <> 0)
            BI.A(NJV.A(Me), XV.W(124164) <> 0)
            RK.W(Me, CType(XV.W(124168), FormBorderStyle))
            BK.W(Me, CType(XV.W(124172), AutoSizeMode))
            DK.W(Me, XV.W(124176) <> 0)
        End If
    End Sub
End Class
