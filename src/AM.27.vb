' Runs when the AM form closes: it pushes pending data through an Update call, offers to save
' unsaved work, and writes dozens of form fields to one of two stores. FLA picks the store. When
' it is False, values go through SHW.A and RHW.A under one key path, and the method returns early.
' When it is True, they are gathered in an IniFile and saved to a file. Both paths share the same
' prompt logic, which can cancel closing through MNW.A and return before anything is stored. A
' separate KeyPress handler can rewrite one key character when SZA is set.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports NetOffice.ExcelApi
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

#Region " Exception Trap "

    ''' <summary>
    ''' The FormClosing handler does its work in order: SAA calls, an optional help call, the data
    ''' update, the conditional HTA calls, a first Persist, and then the store chosen by FLA. Every
    ''' Try block here only logs and shows a message, so one failed step never stops the later steps
    ''' from running.
    ''' </summary>
    Private Sub WSW(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        SAA.A(YCO.A(Me))
        SAA.A(JCO.A(Me))

        ' Computed once and passed to every SHW.A and RHW.A call in the FLA False branch; the
        ' IniFile branch never uses it.
        Dim registryPath As String = PV.A(53325)

        ' Runs at the very start of closing, before any data is saved or prompt is shown, whenever
        ' KMA is True.
        If KMA Then
            Utilities.ShowHelp(LO.A(), Me, PV.A(246590))
        End If

        If Me.WIA Then
            Try
                ' The value returned by Update is kept in a local and never read. Only the
                ' connection taken from the same XVA.A(Me) object is passed on to WQW.A
                ' afterwards, and only if Update did not throw.
                Dim columnPosition As Integer = Global.A.XVA.A(Me).Update(Global.A.EVA.A(Global.A.PVA.A(Me)))
                WQW.A(Global.A.XVA.A(Me).Connection)
            Catch ex As Exception
                ' A failed update is logged and reported, but closing is not cancelled, so the
                ' steps below still run.
                Utilities.LogError(PV.A(246639), ex)
                Dim result As MsgBoxResult = HO.A(String.Concat(PV.A(246734), PO.A(ex)), CType(XV.W(137400), MsgBoxStyle), Nothing)
            End Try
        End If

        ' Only BIA is stored here; SIA also gates the QCQ.A calls near the end of the FLA False
        ' branch.
        If Me.SIA Then
            SHW.A(QHW.A(V.bf), registryPath, PV.A(242682), Me.BIA)
        End If

        ' Read once so the three later version checks, in the body and in both Finally blocks, all
        ' compare the same value.
        Dim osVersion As System.OperatingSystem = DZW.A()

        Try
            ' The second path is checked, and HTA.A called for it, only when the first path
            ' existed; if the first is absent, neither call happens.
            If Global.A.ETA.A(String.Concat(Global.A.UTA.A(PD.A(XD.A(V.bf))), PV.A(246930))) Then
                Global.A.HTA.A(XD.A(V.bf), String.Concat(Global.A.UTA.A(PD.A(XD.A(V.bf))), PV.A(246930)))
                If Global.A.ETA.A(String.Concat(Global.A.UTA.A(PD.A(XD.A(V.bf))), PV.A(246963))) Then
                    Global.A.HTA.A(XD.A(V.bf), String.Concat(Global.A.UTA.A(PD.A(XD.A(V.bf))), PV.A(246963)))
                End If
            End If
        Catch ex As Exception
            Utilities.LogError(PV.A(246998), ex)
        End Try

        Try
            ' Persist runs here for both stores and runs again after the settings are written, so
            ' it executes twice on a normal close.
            XNN.A(Me).Persist()
        Catch ex As Exception
            Utilities.LogError(PV.A(247111), ex)
            Dim result As MsgBoxResult = HO.A(String.Concat(PV.A(247162), PO.A(ex)), CType(XV.W(137404), MsgBoxStyle), Nothing)
        End Try

        ' From here to the Return, the FLA False branch writes values through SHW.A and RHW.A;
        ' with FLA True, control skips to the IniFile code below.
        If Not FLA Then
            Try
                ' The prompt appears only while FNA is True and BMA is False. Several answers set
                ' BMA, and BMA is then written out further down, so the stored value reflects the
                ' user's choice in this dialog.
                If Me.FNA AndAlso Not Me.BMA Then
                    ' When the OS version passes the threshold, WNW is called before the dialog
                    ' opens; SNW is paired with it on the cancel path and in the Finally block.
                    If NSM.A(XJV.A(osVersion)) >= XV.W(137408) Then
                        Dim promptShown As Boolean = WNW(RMQ.S(Me), YFN.A())
                    End If
                    ' JFN.A() chooses between the task dialog through VAO.A(Me) and the plain
                    ' message call in the Else branch; both offer the same three outcomes.
                    If JFN.A() Then
                        FFN.A(VAO.A(Me), LFN.A())
                        Dim saveAnswer As C1.Win.C1Win7Pack.TaskDialogResult = IFN.A(VAO.A(Me))
                        If saveAnswer = XV.W(137412) Then
                            ' MNW.A is given the event args, and the Return right after it skips
                            ' every later write. SNW is still called first so that whatever WNW
                            ' did is handled before control returns.
                            MNW.A(e, XV.W(137416) <> 0)
                            If NFN.A(VAO.A(Me)) Then
                                Me.BMA = XV.W(137420) <> 0
                            End If
                            Dim restoredOnCancel As Boolean = SNW(RMQ.S(Me))
                            Return
                        ElseIf saveAnswer = XV.W(137424) Then
                            If NFN.A(VAO.A(Me)) Then
                                Me.BMA = XV.W(137428) <> 0
                            End If
                            ' MCQ.A(FJO.A(Me)) runs on this answer and closing then continues. Any
                            ' answer that neither cancels nor saves only updates BMA when NFN.A
                            ' allows it.
                            MCQ.A(FJO.A(Me))
                        ElseIf NFN.A(VAO.A(Me)) Then
                            Me.BMA = XV.W(137432) <> 0
                        End If
                    Else
                        ' The message-box form of the same prompt. Its cancel answer returns
                        ' straight after MNW.A, without the NFN.A and SNW calls made on the
                        ' task-dialog cancel path.
                        Dim answer As MsgBoxResult = HO.A(LFN.A(), CType(XV.W(137436), MsgBoxStyle), Nothing)
                        If answer = XV.W(137440) Then
                            MNW.A(e, XV.W(137448) <> 0)
                            Return
                        ElseIf answer = XV.W(137444) Then
                            MCQ.A(FJO.A(Me))
                        End If
                    End If
                End If

                ' PLA, ZOA and BAQ.A(TIO.A(Me)) are each stored as one of the same two fixed
                ' strings (PV.A(145690) when the test holds, PV.A(145699) otherwise), rather than
                ' as their raw values.
                If Me.PLA = XV.W(137452) Then
                    SHW.A(QHW.A(V.bf), registryPath, PV.A(222214), PV.A(145690))
                Else
                    SHW.A(QHW.A(V.bf), registryPath, PV.A(222214), PV.A(145699))
                End If
                If Me.ZOA Then
                    SHW.A(QHW.A(V.bf), registryPath, PV.A(222189), PV.A(145690))
                Else
                    SHW.A(QHW.A(V.bf), registryPath, PV.A(222189), PV.A(145699))
                End If
                If BAQ.A(TIO.A(Me)) Then
                    SHW.A(QHW.A(V.bf), registryPath, PV.A(222239), PV.A(145690))
                Else
                    SHW.A(QHW.A(V.bf), registryPath, PV.A(222239), PV.A(145699))
                End If
                If Me.VLA Then
                    ' LNA is written only while VLA is True; VLA itself is written unconditionally
                    ' further down.
                    SHW.A(QHW.A(V.bf), registryPath, PV.A(222282), Me.LNA)
                End If
                ' Unlike the IniFile branch, this branch stores the BLA and VMA values themselves,
                ' and only when BZA.A accepts them; otherwise their earlier stored values stay
                ' unchanged.
                If Global.A.BZA.A(BLA, XV.W(137456) <> 0, XV.W(137460) <> 0) Then
                    SHW.A(QHW.A(V.bf), registryPath, PV.A(222315), BLA)
                End If
                If Global.A.BZA.A(Me.VMA, XV.W(137464) <> 0, XV.W(137468) <> 0) Then
                    SHW.A(QHW.A(V.bf), registryPath, PV.A(222344), Me.VMA)
                End If
                If Me.WMA Then
                    ' When YJV.S(Me) matches, ZLA and NLA are stored. Otherwise Width and FLW.W
                    ' supply the two values.
                    If YJV.S(Me) = XV.W(137472) Then
                        If UO.A(GO.A(EBA.A(Me.ZLA, Nothing, XV.W(137476) <> 0))) Then
                            SHW.A(QHW.A(V.bf), registryPath, PV.A(247296), Me.ZLA)
                        End If
                        If UO.A(GO.A(EBA.A(Me.NLA, Nothing, XV.W(137480) <> 0))) Then
                            SHW.A(QHW.A(V.bf), registryPath, PV.A(247317), Me.NLA)
                        End If
                    Else
                        SHW.A(QHW.A(V.bf), registryPath, PV.A(247296), Me.Width)
                        SHW.A(QHW.A(V.bf), registryPath, PV.A(247317), FLW.W(Me))
                    End If
                End If
                ' NNA is stored only in this branch; the IniFile branch has no key for it.
                If Global.A.BZA.A(Me.NNA, XV.W(137484) <> 0, XV.W(137488) <> 0) Then
                    SHW.A(QHW.A(V.bf), registryPath, PV.A(238675), PV.A(145690))
                Else
                    SHW.A(QHW.A(V.bf), registryPath, PV.A(238675), PV.A(145699))
                End If
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222369), Me.VOA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222402), Me.HLA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222431), Me.MMA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222704), Me.JOA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222743), Me.FOA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222784), Me.POA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222809), Me.WLA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222836), Me.INA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222859), Me.GMA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222489), Me.BMA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222669), Me.EOA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222886), Me.TLA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222923), Me.VLA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222964), Me.WMA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(222987), Me.ONA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223071), Me.LOA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223096), Me.OOA)
                ' A single converter instance turns both CZA and AZA into text before they are
                ' stored.
                Dim converter As System.Drawing.FontConverter = ONN.A()
                Dim primaryFontText As String = ZNN.A(converter, CZA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223031), primaryFontText)
                Dim secondaryFontText As String = ZNN.A(converter, AZA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223050), secondaryFontText)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223006), CLA)
                Dim selectedValue As Object = SA.A(Me.YLA)
                ' The selected value is written only when LQW.A accepts it against Nothing; the
                ' IniFile branch writes it without this test.
                If LQW.A(selectedValue, Nothing, XV.W(137492) <> 0) Then
                    SHW.A(QHW.A(V.bf), registryPath, PV.A(99718), selectedValue)
                End If
                SHW.A(QHW.A(V.bf), registryPath, PV.A(238654), TOA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223154), Me.SZA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223179), Me.BNA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223196), Me.RNA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223225), Me.TNA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223248), Me.XNA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223269), Me.ENA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223288), Me.QIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223309), Me.MIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223334), Me.ZIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223361), Me.FIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223378), Me.IIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223403), Me.DIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223430), Me.RIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223445), Me.UIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223460), Me.GIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223475), Me.TIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223498), Me.HIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223521), Me.EIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(238808), Me.PIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(238835), Me.CFA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(238870), Me.XIA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(238899), Me.AFA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223571), Me.WFA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(238932), Me.QFA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(238953), Me.MFA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(223610), Me.IFA)
                SHW.A(QHW.A(V.bf), registryPath, PV.A(238990), Me.JFA)

                ' The second Persist has its own Try, so a failure here is reported with a fixed
                ' message and the window-state, screen and backup steps still run.
                Try
                    XNN.A(Me).Persist()
                Catch ex As Exception
                    Utilities.LogError(PV.A(247336), ex)
                    Dim result As MsgBoxResult = HO.A(PV.A(247383), CType(XV.W(137496), MsgBoxStyle), Nothing)
                End Try

                ' This call runs when the version passes the threshold, and the Finally block
                ' below calls SNW again under the same test, so on this path it can run twice.
                If NSM.A(XJV.A(osVersion)) >= XV.W(137500) Then
                    Dim restoredAfterSave As Boolean = SNW(RMQ.S(Me))
                End If

                Dim maximizedFlag As Boolean = XV.W(137504) <> 0
                ' JJV.S changes the window state before DVM.S and KVM.S are read below, so those
                ' two values are taken after the change. maximizedFlag keeps its default unless
                ' YJV.S(Me) matched.
                If YJV.S(Me) = XV.W(137508) Then
                    maximizedFlag = XV.W(137512) <> 0
                    JJV.S(Me, CType(XV.W(137516), FormWindowState))
                End If

                ' Each screen whose AFW.A(RFN.A(...)) value compares equal (DY.A returns 0) to the
                ' one for UFN.A(Me) has its index written. If two screens match, the later index
                ' overwrites the earlier one; if none match, the stored index is left as it was.
                For screenIndex As Integer = XV.W(137524) To CInt(EZJ.C(XIN.A())) - XV.W(137520) Step XV.W(137536)
                    If DY.A(OV.D(AFW.A(RFN.A(XIN.A()(screenIndex)))), OV.D(AFW.A(RFN.A(UFN.A(Me)))), XV.W(137528) <> 0) = 0 Then
                        RHW.A(QHW.A(V.bf), registryPath, PV.A(239025), screenIndex, CType(XV.W(137532), Microsoft.Win32.RegistryValueKind))
                    End If
                Next

                ' These three writes use RHW.A with an explicit RegistryValueKind, unlike the
                ' SHW.A calls above, which pass no kind.
                RHW.A(QHW.A(V.bf), registryPath, PV.A(239044), DVM.S(Me), CType(XV.W(137540), Microsoft.Win32.RegistryValueKind))
                RHW.A(QHW.A(V.bf), registryPath, PV.A(239059), KVM.S(Me), CType(XV.W(137544), Microsoft.Win32.RegistryValueKind))
                RHW.A(QHW.A(V.bf), registryPath, PV.A(243864), maximizedFlag, CType(XV.W(137548), Microsoft.Win32.RegistryValueKind))

                ' Backups run only when CFA is True. AFA picks the mode: the first case copies to
                ' XIA plus a fixed suffix; the second builds a name from XIA and a time stamp. Any
                ' other AFA value does nothing.
                If Me.CFA Then
                    Select Case Me.AFA
                        Case XV.W(137552)
                            Try
                                QCQ.A(JL.A(YL.A(UOA, PV.A(26586))), String.Concat(Me.XIA, PV.A(247494)), XV.W(137560) <> 0)
                            Catch ex As Exception
                                Dim result As MsgBoxResult = HO.A(String.Concat(PV.A(247545), PO.A(ex)), CType(XV.W(137564), MsgBoxStyle), Nothing)
                            End Try
                        Case XV.W(137556)
                            Try
                                ' The date and the time parts come from two separate DateTime.Now reads
                                ' and are joined with the separator into the stamp used in the
                                ' file name.
                                Dim currentDate As Date = DateTime.Now
                                Dim dayText As String = GZW.A(currentDate, PV.A(247701))
                                Dim separator As String = PV.A(247718)
                                currentDate = DateTime.Now
                                Dim stamp As String = OX.A(dayText, separator, GZW.A(currentDate, PV.A(247721)))
                                ' The file name is made by KO.A from XIA, a fixed piece, the stamp
                                ' and a fixed ending. Because the stamp comes from the clock, each
                                ' close normally yields a new name rather than replacing the last
                                ' one.
                                BFN.A(JL.A(YL.A(UOA, PV.A(26586))), KO.A(Me.XIA, PV.A(247734), stamp, PV.A(88392)))
                            Catch ex As Exception
                                Dim result As MsgBoxResult = HO.A(String.Concat(PV.A(247545), PO.A(ex)), CType(XV.W(137568), MsgBoxStyle), Nothing)
                            End Try
                    End Select
                End If

                ' Needs both SIA and QFA, and then MFA must differ from PV.A(18246). One Try wraps
                ' all three QCQ.A calls, so if the first throws, the other two are skipped.
                If Me.SIA AndAlso Me.QFA Then
                    Try
                        If Me.MFA <> PV.A(18246) Then
                            QCQ.A(JL.A(YL.A(UOA, PV.A(35659))), String.Concat(Me.MFA, PV.A(247777)), XV.W(137572) <> 0)
                            QCQ.A(JL.A(YL.A(UOA, PV.A(12769))), String.Concat(Me.MFA, PV.A(247828)), XV.W(137576) <> 0)
                            QCQ.A(JL.A(YL.A(UOA, PV.A(11056))), String.Concat(Me.MFA, PV.A(247879)), XV.W(137580) <> 0)
                        End If
                    Catch ex As Exception
                        Dim result As MsgBoxResult = HO.A(String.Concat(PV.A(247940), PO.A(ex)), CType(XV.W(137584), MsgBoxStyle), Nothing)
                    End Try
                End If

                ' The same check runs again in the Finally block, so on a normal exit [TO].A() can
                ' be reached twice.
                If Not ZFN.A(e) Then
                    [TO].A()
                End If

            Catch ex As System.Security.SecurityException
                Utilities.LogError(PV.A(248108), ex)
                Dim result As MsgBoxResult = HO.A(DFN.A(), CType(XV.W(137588), MsgBoxStyle), Nothing)
            Catch ex As Exception
                Utilities.LogError(PV.A(248108), ex)
                Dim result As MsgBoxResult = HO.A(String.Concat(KFN.A(), PO.A(ex)), CType(XV.W(137592), MsgBoxStyle), Nothing)
            Finally
                ' Runs on every exit from this Try, including after a caught exception, so SNW is
                ' called even when saving fails partway.
                If NSM.A(XJV.A(osVersion)) >= XV.W(137596) Then
                    Dim restoredOnExit As Boolean = SNW(RMQ.S(Me))
                End If
                If Not ZFN.A(e) Then
                    [TO].A()
                End If
            End Try
            ' Ends the FLA False path so that the IniFile code below never runs in the same close.
            Return
        End If

        Try
            ' A new, empty IniFile is filled key by key under the single section PV.A(222157) and
            ' saved once at the end. Keys not set here, such as QNA when YIN.A() is True, are left
            ' as the object gives them.
            Dim settingsFile As New IniFile()
            ' When RMA is True, MCQ.A and [TO].A() run before the unsaved-work prompt, and the
            ' prompt and all writes below still follow.
            If Me.RMA Then
                MCQ.A(FJO.A(Me))
                [TO].A()
            End If

            ' Same prompt logic as the FLA False branch, with its own constants. A cancel still
            ' returns before the file is saved, so no IniFile values are written.
            If Me.FNA AndAlso Not Me.BMA Then
                If NSM.A(XJV.A(osVersion)) >= XV.W(137600) Then
                    Dim promptShown As Boolean = WNW(RMQ.S(Me), YFN.A())
                End If
                If JFN.A() Then
                    FFN.A(VAO.A(Me), LFN.A())
                    Dim saveAnswer As C1.Win.C1Win7Pack.TaskDialogResult = IFN.A(VAO.A(Me))
                    If saveAnswer = XV.W(137604) Then
                        MNW.A(e, XV.W(137608) <> 0)
                        If NFN.A(VAO.A(Me)) Then
                            Me.BMA = XV.W(137612) <> 0
                        End If
                        Dim restoredOnCancel As Boolean = SNW(RMQ.S(Me))
                        Return
                    ElseIf saveAnswer = XV.W(137616) Then
                        If NFN.A(VAO.A(Me)) Then
                            Me.BMA = XV.W(137620) <> 0
                        End If
                        MCQ.A(FJO.A(Me))
                    ElseIf NFN.A(VAO.A(Me)) Then
                        Me.BMA = XV.W(137624) <> 0
                    End If
                Else
                    Dim answer As MsgBoxResult = HO.A(LFN.A(), CType(XV.W(137628), MsgBoxStyle), Nothing)
                    If answer = XV.W(137632) Then
                        MNW.A(e, XV.W(137640) <> 0)
                        Return
                    ElseIf answer = XV.W(137636) Then
                        MCQ.A(FJO.A(Me))
                    End If
                End If
            End If

            ' QNA is stored only when YIN.A() is False. Otherwise the key keeps whatever IniFile gives
            ' it by default.
            If Not YIN.A() Then
                settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222174)).Value = CRA.A(Me.QNA)
            End If
            If Me.ZOA Then
                settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222189)).Value = PV.A(145690)
            Else
                settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222189)).Value = PV.A(145699)
            End If
            If Me.PLA = XV.W(137644) Then
                settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222214)).Value = PV.A(145690)
            Else
                settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222214)).Value = PV.A(145699)
            End If
            If BAQ.A(TIO.A(Me)) Then
                settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222239)).Value = PV.A(145690)
            Else
                settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222239)).Value = PV.A(145699)
            End If
            If Me.VLA Then
                ' When VLA is True, this key is set here and then set again to the same LNA by the
                ' unconditional write further down.
                settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222282)).Value = Me.LNA
            End If
            ' Here BLA and VMA are stored as the two flag strings. On the registry path, the
            ' value is stored instead.
            If Global.A.BZA.A(BLA, XV.W(137648) <> 0, XV.W(137652) <> 0) Then
                settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222315)).Value = PV.A(145690)
            Else
                settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222315)).Value = PV.A(145699)
            End If
            If Global.A.BZA.A(Me.VMA, XV.W(137656) <> 0, XV.W(137660) <> 0) Then
                settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222344)).Value = PV.A(145690)
            Else
                settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222344)).Value = PV.A(145699)
            End If
            ' Most fields pass through IZW.A, some through CRA.A, and LNA and TOA go in as they
            ' are. Which converter a field uses must match how the file is read back.
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222369)).Value = IZW.A(Me.VOA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222402)).Value = IZW.A(Me.HLA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222431)).Value = IZW.A(Me.MMA)
            ' DNA, UMA, HVA, TMA, RMA and KMA are written only in this branch, while CFA, XIA,
            ' AFA, QFA, MFA and JFA are written only in the FLA False branch.
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222464)).Value = IZW.A(Me.DNA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222489)).Value = IZW.A(Me.BMA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222512)).Value = IZW.A(Me.UMA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222547)).Value = IZW.A(Me.HVA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222574)).Value = IZW.A(Me.TMA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222611)).Value = IZW.A(Me.RMA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222650)).Value = IZW.A(KMA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222669)).Value = IZW.A(Me.EOA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222704)).Value = IZW.A(Me.JOA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222743)).Value = IZW.A(Me.FOA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222784)).Value = IZW.A(Me.POA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222809)).Value = IZW.A(Me.WLA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222836)).Value = IZW.A(Me.INA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222859)).Value = IZW.A(Me.GMA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222886)).Value = IZW.A(Me.TLA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222282)).Value = Me.LNA
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222923)).Value = IZW.A(Me.VLA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222964)).Value = IZW.A(Me.WMA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(222987)).Value = IZW.A(Me.ONA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223071)).Value = IZW.A(Me.LOA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223096)).Value = CRA.A(Me.OOA)
            Dim selectedValue As Object = SA.A(Me.YLA)
            ' The selected value is always written here through JL.A, with no LQW.A test as in the
            ' other branch.
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223127)).Value = JL.A(selectedValue)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(238654)).Value = TOA
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223154)).Value = IZW.A(Me.SZA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223179)).Value = IZW.A(Me.BNA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223196)).Value = CRA.A(Me.RNA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223225)).Value = IZW.A(Me.TNA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223248)).Value = IZW.A(Me.XNA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223269)).Value = IZW.A(Me.ENA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223288)).Value = IZW.A(Me.QIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223309)).Value = IZW.A(Me.MIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223334)).Value = IZW.A(Me.ZIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223361)).Value = IZW.A(Me.FIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223378)).Value = IZW.A(Me.IIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223403)).Value = IZW.A(Me.DIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223430)).Value = CRA.A(Me.RIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223445)).Value = CRA.A(Me.UIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223460)).Value = CRA.A(Me.GIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223475)).Value = CRA.A(Me.TIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223498)).Value = CRA.A(Me.HIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223521)).Value = CRA.A(Me.EIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(238808)).Value = IZW.A(Me.PIA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223571)).Value = CRA.A(Me.WFA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223610)).Value = CRA.A(Me.IFA)
            Dim converter As System.Drawing.FontConverter = ONN.A()
            Dim primaryFontText As String = ZNN.A(converter, CZA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223006)).Value = IZW.A(CLA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223031)).Value = primaryFontText
            Dim secondaryFontText As String = ZNN.A(converter, AZA)
            settingsFile.GetSection(PV.A(222157)).GetKey(PV.A(223050)).Value = secondaryFontText
            ' The file name is built from TD.A(HD.A(V.Z)) plus a fixed suffix. An exception while
            ' saving skips Persist and goes to the outer Catch.
            settingsFile.Save(String.Concat(TD.A(HD.A(V.Z)), PV.A(223645)))

            ' This Persist has no Try of its own, so a failure here is reported by the outer
            ' Catch, and the SNW and ZFN steps then run only in the Finally block.
            XNN.A(Me).Persist()

            If NSM.A(XJV.A(osVersion)) >= XV.W(137664) Then
                Dim restoredAfterSave As Boolean = SNW(RMQ.S(Me))
            End If
            If Not ZFN.A(e) Then
                [TO].A()
            End If

        Catch ex As Exception
            ' Every failure in this branch, from the prompt through the save, is logged under one
            ' key and shown with OFN.A() followed by the exception text; closing is not cancelled.
            Utilities.LogError(PV.A(248213), ex)
            Dim result As MsgBoxResult = HO.A(String.Concat(OFN.A(), PO.A(ex)), CType(XV.W(137668), MsgBoxStyle), Nothing)
        Finally
            ' Mirrors the Finally block of the FLA False branch: the version test with SNW, then
            ' [TO].A() unless ZFN.A(e) is True.
            If NSM.A(XJV.A(osVersion)) >= XV.W(137672) Then
                Dim restoredOnExit As Boolean = SNW(RMQ.S(Me))
            End If
            If Not ZFN.A(e) Then
                [TO].A()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Acts only while SZA is True. Only the single character code compared below is replaced
    ''' through DX.A; every other key press passes through unchanged.
    ''' </summary>
    Private Sub SSW(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        ' disallows it to beep the ugly Windows Bing system dialog if user types [enter]in  a keypress text fiel
        If Me.SZA Then
            If AscW(BX.A(e)) = XV.W(137676) Then DX.A(e, ChrW(XV.W(137680)))
        End If

    End Sub

#End Region


End Class
