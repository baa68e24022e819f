' Prepares the main form when it loads: it applies initial window options, decides whether
' configuration comes from the registry or from an IniFile, evaluates a CryptoLicense into the
' three flags AIA, WIA and SIA, and reads the stored settings into fields of the class before
' applying them to controls. The license flags steer later steps, such as how startup entries are
' handled, whether the counter step runs, whether the feature buttons are enabled and which data
' source is filled. Both settings branches fill the same fields, and everything after them reads
' those fields, so the settings must be read before the control setup that follows. A label file
' is then read value by value into more fields, followed by the MRUCollection, layout by measured
' resolution, date-file checks, button texts, printer enumeration and hotkey registration. Many
' failures show a message and continue with whatever state was already set, while some handlers
' follow their message with a call to TO.A.
Imports LogicNP.CryptoLicensing
Imports Microsoft.Win32

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the form's Load event, so all of this runs once before the form is first shown; most
    ''' results are left in fields of the class rather than returned.
    ''' </summary>
    Private Sub AM_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Starts as Nothing and is assigned only inside the Try of the management step near the
        ' end; if that assignment throws, the later XRA.A calls receive this Nothing.
        Dim managementObject As Object = Nothing
        ' Key name shared by every registry read in the non-INI branch and by the later reads of
        ' BIA and of the window-state flag, so changing it moves all of them together.
        Dim settingsKeyName As String = Global.A.PV.A(53325)
        Global.A.SWA.A(Me, Global.A.XV.W(131944) <> 0)
        Global.A.GK.A(NJV.A(Me), New Size(Global.A.XV.W(131948), Global.A.XV.W(131952)))
        Global.A.FX.A(Global.A.XV.W(131956) <> 0)
        DLN.A(JXZ.A(Me))
        ' FLA, which later selects the INI branch over the registry branch, is set only when
        ' YIN.A() is false and LX.A returns true for the concatenated path; that path is the same
        ' one later loaded as the IniFile. UOA then holds the base string that later file names
        ' are combined with.
        If Not YIN.A() Then
            If Global.A.LX.A(Global.A.XD.A(Global.A.V.bf), String.Concat(Global.A.TD.A(Global.A.HD.A(Global.A.V.Z)), Global.A.PV.A(237249))) Then
                FLA = Global.A.XV.W(131960) <> 0
                UOA = Global.A.TD.A(Global.A.HD.A(Global.A.V.Z))
            End If
        End If
        ' When FLA stays false, UOA is rebuilt from a special-folder path plus a fixed suffix, so
        ' every file later combined with UOA lies under that folder instead of the INI base.
        If Not FLA Then
            UOA = String.Concat(XXM.A(CType(Global.A.XV.W(131964), Environment.SpecialFolder)), Global.A.PV.A(237286))
            ' The value is written only when the read with a Nothing default gives Nothing back,
            ' so an existing entry is never overwritten here; the written value is the same
            ' TD.A(HD.A(...)) base that the INI path is built from.
            If BHW.A(QHW.A(Global.A.V.bf), Global.A.PV.A(237315), Global.A.PV.A(237412), Nothing) Is Nothing Then
                RHW.A(QHW.A(Global.A.V.bf), Global.A.PV.A(237315), Global.A.PV.A(237412), Global.A.TD.A(Global.A.HD.A(Global.A.V.Z)), CType(Global.A.XV.W(131968), RegistryValueKind))
            End If
        End If

        ' The license is built from a storage mode, a path under UOA and LMA. LMA is read here
        ' before the management step near the end of this method assigns it, so this call sees
        ' whatever LMA held when loading began.
        Dim license As CryptoLicense = Global.A.KX.A(CType(Global.A.XV.W(131972), LicenseStorageMode), Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(11755))), Global.A.JL.A(LMA))
        ' When YX.A rejects the license, the three flags come straight from constants and every
        ' status and feature check is skipped; CMQ.A still runs on the license afterwards.
        If Not Global.A.YX.A(license) Then
            AIA = Global.A.XV.W(131976) <> 0
            WIA = Global.A.XV.W(131980) <> 0
            SIA = Global.A.XV.W(131984) <> 0
        Else
            ' Marks that the special status case below has fully set the flags and two control
            ' states, so the general status evaluation is skipped for that case.
            Dim licenseHandled As Boolean = False
            ' The special case needs both DY.A results to be nonzero and the status to equal a
            ' constant. When the second DY.A result is zero, the flags are set directly but
            ' licenseHandled stays false, so the general evaluation below still runs and may
            ' overwrite them.
            If Global.A.DY.A(Global.A.UZW.A(), Global.A.PV.A(237443), Global.A.XV.W(131988) <> 0) <> 0 Then
                If Global.A.DY.A(Global.A.AFW.A(Global.A.OV.L()), Global.A.PV.A(237454), Global.A.XV.W(131992) <> 0) <> 0 Then
                    ' JX.A(license) yields the license status, as its typed assignment to a
                    ' LicenseStatus further down shows; it is cast to Integer here so it can be
                    ' compared with a constant.
                    If CInt(Global.A.JX.A(license)) = Global.A.XV.W(131996) Then
                        ' Shows a message box captioned with Application.ProductName, then fixes
                        ' the three flags and the VNO and QNO states, and sets licenseHandled so
                        ' nothing later in the license section changes them.
                        Global.A.AAA.A(Global.A.OX.A(Global.A.PV.A(237469), String.Empty, Global.A.PV.A(237697)), Application.ProductName, CType(Global.A.XV.W(132000), MessageBoxButtons), CType(Global.A.XV.W(132004), MessageBoxIcon))
                        AIA = Global.A.XV.W(132008) <> 0
                        WIA = Global.A.XV.W(132012) <> 0
                        SIA = Global.A.XV.W(132016) <> 0
                        Global.A.CX.A(VNO.A(Me), Global.A.XV.W(132020) <> 0)
                        Global.A.CX.A(QNO.A(Me), Global.A.XV.W(132024) <> 0)
                        licenseHandled = True
                    End If
                Else
                    AIA = Global.A.XV.W(132028) <> 0
                    WIA = Global.A.XV.W(132032) <> 0
                    SIA = Global.A.XV.W(132036) <> 0
                End If
            End If
            If Not licenseHandled Then
                ' A status equal to this constant shows a message and calls TO.A; if TO.A returns,
                ' the checks that follow still run.
                If CInt(Global.A.JX.A(license)) = Global.A.XV.W(132040) Then
                    Global.A.HO.A(Global.A.PV.A(237843), CType(Global.A.XV.W(132044), MsgBoxStyle), Nothing)
                    Global.A.[TO].A()
                End If
                ' For licenses where MMQ.A is true, flags are assigned only when MFN.A is false
                ' and the status test passes; otherwise the three flags keep the values they
                ' already had.
                If MMQ.A(license) Then
                    If Not MFN.A(license) Then
                        ' If(cond, 1, 0) = constant turns the test into 0 or 1 and compares that
                        ' with the constant, so the first term means "status equals the first
                        ' constant" when the second constant is 1, and "differs" when it is 0. Or
                        ' does not short-circuit, so JX.A(license) is called three times and every
                        ' term is evaluated.
                        If If(CInt(Global.A.JX.A(license)) = Global.A.XV.W(132048), 1, 0) = Global.A.XV.W(132052) Or CInt(Global.A.JX.A(license)) = Global.A.XV.W(132056) Or CInt(Global.A.JX.A(license)) = Global.A.XV.W(132060) Then
                            AIA = Global.A.XV.W(132064) <> 0
                            WIA = Global.A.XV.W(132068) <> 0
                            SIA = Global.A.XV.W(132072) <> 0
                        End If
                    End If
                Else
                    ' The status is read once for the invalid-status checks, but the override at
                    ' the end of this part calls JX.A again.
                    Dim status As LicenseStatus = Global.A.JX.A(license)
                    ' Invalid statuses split in two: a status unequal to the constant is decided
                    ' by the same DY.A test used above alone, while a status equal to it is
                    ' decided by three feature checks.
                    If status <> LicenseStatus.Valid Then
                        If CInt(status) <> Global.A.XV.W(132076) Then
                            If Global.A.DY.A(Global.A.AFW.A(Global.A.OV.L()), Global.A.PV.A(237454), Global.A.XV.W(132196) <> 0) = 0 Then
                                AIA = Global.A.XV.W(132200) <> 0
                                WIA = Global.A.XV.W(132204) <> 0
                                SIA = Global.A.XV.W(132208) <> 0
                            Else
                                AIA = Global.A.XV.W(132212) <> 0
                                WIA = Global.A.XV.W(132216) <> 0
                                SIA = Global.A.XV.W(132220) <> 0
                            End If
                        Else
                            ' The three feature checks run in order and each matching one assigns
                            ' flags, so when several match, the last one wins for any flag it
                            ' sets; the third sets all three and so replaces what the first two
                            ' set.
                            If QWM.A(license, CType(Global.A.XV.W(132080), LicenseFeatures), Global.A.XV.W(132084) <> 0) Then
                                AIA = Global.A.XV.W(132088) <> 0
                            End If
                            If QWM.A(license, CType(Global.A.XV.W(132092), LicenseFeatures), Global.A.XV.W(132096) <> 0) Then
                                WIA = Global.A.XV.W(132100) <> 0
                            End If
                            If QWM.A(license, CType(Global.A.XV.W(132104), LicenseFeatures), Global.A.XV.W(132108) <> 0) Then
                                AIA = Global.A.XV.W(132112) <> 0
                                WIA = Global.A.XV.W(132116) <> 0
                                SIA = Global.A.XV.W(132120) <> 0
                            End If
                        End If
                    ElseIf QFN.A(license) Then
                        If QWM.A(license, CType(Global.A.XV.W(132124), LicenseFeatures), Global.A.XV.W(132128) <> 0) Then
                            AIA = Global.A.XV.W(132132) <> 0
                            WIA = Global.A.XV.W(132136) <> 0
                            SIA = Global.A.XV.W(132140) <> 0
                        End If
                        If QWM.A(license, CType(Global.A.XV.W(132144), LicenseFeatures), Global.A.XV.W(132148) <> 0) Then
                            AIA = Global.A.XV.W(132152) <> 0
                            WIA = Global.A.XV.W(132156) <> 0
                            SIA = Global.A.XV.W(132160) <> 0
                        End If
                        If QWM.A(license, CType(Global.A.XV.W(132164), LicenseFeatures), Global.A.XV.W(132168) <> 0) Then
                            AIA = Global.A.XV.W(132172) <> 0
                            WIA = Global.A.XV.W(132176) <> 0
                            SIA = Global.A.XV.W(132180) <> 0
                        End If
                    Else
                        ' A valid license that fails QFN.A gets fixed flag values with no feature
                        ' check.
                        AIA = Global.A.XV.W(132184) <> 0
                        WIA = Global.A.XV.W(132188) <> 0
                        SIA = Global.A.XV.W(132192) <> 0
                    End If
                    ' Runs after all the status branches for licenses failing MMQ.A, so a status
                    ' equal to either constant overrides all three flags and the VNO state
                    ' regardless of the feature results. Both sides of Or are evaluated.
                    If CInt(Global.A.JX.A(license)) = Global.A.XV.W(132224) Or CInt(Global.A.JX.A(license)) = Global.A.XV.W(132228) Then
                        AIA = Global.A.XV.W(132232) <> 0
                        WIA = Global.A.XV.W(132236) <> 0
                        SIA = Global.A.XV.W(132240) <> 0
                        Global.A.CX.A(VNO.A(Me), Global.A.XV.W(132244) <> 0)
                    End If
                End If
            End If
        End If
        ' Called on every path through the license checks, including when YX.A rejected the
        ' license.
        CMQ.A(license)

        ' Each element of SFN.A(...) is checked separately. An element for which DY.A returns 0
        ' takes only the first branch; for any other element the three WFW.A tests are independent
        ' Ifs, so one element can trigger more than one action.
        For Each fieldName As String In SFN.A(Global.A.V.Z)
            If Global.A.DY.A(fieldName, Global.A.PV.A(238023), Global.A.XV.W(132248) <> 0) = 0 Then
                AFN.A(Global.A.PV.A(238036))
                ' JMA set here later stops both settings branches from overwriting KMA, so the
                ' value chosen for this element survives the settings read.
                KMA = Global.A.XV.W(132252) <> 0
                JMA = Global.A.XV.W(132256) <> 0
                IJV.A(YVO.A(Me), Global.A.XV.W(132260) <> 0)
            Else
                If Global.A.WFW.A(fieldName, Global.A.PV.A(149764), CType(Global.A.XV.W(132264), CompareMethod)) Then
                    Global.A.AAA.A(CFN.A(), Global.A.PV.A(20695), CType(Global.A.XV.W(132268), MessageBoxButtons), CType(Global.A.XV.W(132272), MessageBoxIcon))
                End If
                If Global.A.WFW.A(fieldName, Global.A.PV.A(238075), CType(Global.A.XV.W(132276), CompareMethod)) Then
                    ' When SIA or WIA is set, the element sets KIA and is passed to JSA.A with
                    ' GIM.A(Me); with neither set, only a message is shown and KIA stays
                    ' unchanged.
                    If Not SIA Then
                        If Not WIA Then
                            Global.A.HO.A(Global.A.PV.A(238094), CType(Global.A.XV.W(132280), MsgBoxStyle), Nothing)
                        Else
                            KIA = Global.A.XV.W(132284) <> 0
                            Global.A.JSA.A(GIM.A(Me), fieldName)
                        End If
                    Else
                        KIA = Global.A.XV.W(132288) <> 0
                        Global.A.JSA.A(GIM.A(Me), fieldName)
                    End If
                End If
                If Global.A.WFW.A(fieldName, Global.A.PV.A(32504), CType(Global.A.XV.W(132292), CompareMethod)) Then
                    ' QLA and KIA both lead to the same MCQ.A(BIM.A(Me)) call once the settings
                    ' have been applied.
                    QLA = Global.A.XV.W(132296) <> 0
                    Global.A.JSA.A(GIM.A(Me), fieldName)
                End If
            End If
        Next
        ' Tested before any settings are read, so only a KMA set by the loop above, or held from
        ' earlier, triggers OV.MW(); a KMA later taken from stored settings does not reach this
        ' call.
        If KMA Then
            Global.A.OV.MW()
        End If

        ' The two branches below fill the same fields, one from the registry under settingsKeyName
        ' and one from the IniFile; a field added to one needs the matching read in the other,
        ' because everything after them uses the fields directly.
        If Not FLA Then
            Try
                ' A false ZOA opens a modal dialog after QLA.W(Me); loading resumes only once that
                ' dialog is closed.
                ZOA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222189), Nothing))
                If Not ZOA Then
                    Global.A.QLA.W(Me)
                    Global.A.V.L.BS.ShowDialog()
                End If
                ' The counter step runs only when LX.A returns false for this second path, the
                ' same path later given to SIN.A in the management step, and AIA is false. The
                ' stored count goes into IOA, and QNA holds it plus the constant at the next step;
                ' OV.I decides from QNA whether the WQ dialog is shown and disposed, and QNA is
                ' written back. For a stored count n and an increment k, n + k is both the value
                ' tested and the value saved.
                If Not Global.A.LX.A(Global.A.XD.A(Global.A.V.bf), String.Concat(Global.A.TD.A(Global.A.HD.A(Global.A.V.Z)), Global.A.PV.A(238356))) AndAlso Not AIA Then
                    Dim counterKeyName As String = Global.A.PV.A(238383)
                    IOA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), counterKeyName, Global.A.PV.A(238502), Nothing))
                    QNA = IOA
                    QNA += Global.A.XV.W(132300)
                    If Global.A.OV.I(QNA, Global.A.XV.W(132304)) Then
                        Global.A.V.L.WQ.ShowDialog()
                        Global.A.V.L.WQ.Dispose()
                    End If
                    ' PVA is set only when the count read back was 0 before the increment; it
                    ' later opens the NM dialog once the form setup is done.
                    If IOA = 0 Then
                        PVA = Global.A.XV.W(132308) <> 0
                    End If
                    SHW.A(QHW.A(Global.A.V.bf), counterKeyName, Global.A.PV.A(238502), QNA)
                    If DMA Then
                        JJV.S(Me, CType(Global.A.XV.W(132312), FormWindowState))
                    End If
                End If
                ' Boolean settings go through UO.A, integers through OB.A and strings through
                ' JL.A. Each of these reads passes Nothing as the default, so a missing value
                ' becomes whatever those conversions make of Nothing.
                MNA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222214), Nothing))
                VOA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222369), Nothing))
                DNA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238517), Nothing))
                BMA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222489), Nothing))
                UMA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222512), Nothing))
                HVA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238568), Nothing))
                TMA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238621), Nothing))
                ELA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222239), Nothing))
                HLA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222402), Nothing))
                RMA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222611), Nothing))
                MMA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222431), Nothing))
                EOA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222669), Nothing))
                JOA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222704), Nothing))
                FOA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222743), Nothing))
                POA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222784), Nothing))
                WLA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222809), Nothing))
                INA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222836), Nothing))
                GMA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222859), Nothing))
                TLA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222886), Nothing))
                VLA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222923), Nothing))
                ' LNA is the stored label-file path used later in place of the default name when
                ' VLA is set.
                LNA = Global.A.JL.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222282), Nothing))
                WMA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222964), Nothing))
                ONA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222987), Nothing))
                ' BLA, VMA and NNA keep the raw stored object; BLA and NNA are converted with UO.A
                ' only where they are used later in this method.
                BLA = BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222315), Nothing)
                LOA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223071), Nothing))
                OOA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223096), Nothing))
                TOA = Global.A.JL.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238654), Nothing))
                SZA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223154), Nothing))
                ' A false stored value is replaced by the constant, so the stored setting decides
                ' SZA only when it reads true.
                If Not SZA Then
                    SZA = Global.A.XV.W(132316) <> 0
                End If
                ' The stored font text is converted only when the LQW.A test against Nothing
                ' passes; otherwise CZA keeps its previous value.
                Dim fontConverter As FontConverter = ONN.A()
                Dim storedFont As Object = BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223031), Nothing)
                If Global.A.LQW.A(storedFont, Nothing, Global.A.XV.W(132320) <> 0) Then
                    CZA = HZJ.C(JIN.A(fontConverter, Global.A.JL.A(storedFont)))
                End If
                CLA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223006), Nothing))
                VMA = BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222344), Nothing)
                NNA = BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238675), Nothing)
                ' YLA is likewise set only when the stored value passes the LQW.A test against
                ' Nothing.
                Dim loadCopyPath As Object = BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(99718), Nothing)
                If Global.A.LQW.A(loadCopyPath, Nothing, Global.A.XV.W(132324) <> 0) Then
                    YLA = Global.A.SA.C(FIN.A(loadCopyPath))
                End If
                BNA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223179), Nothing))
                RNA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223196), Nothing))
                TNA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223225), Nothing))
                XNA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223248), Nothing))
                ENA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223269), Nothing))
                QIA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223288), Nothing))
                MIA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223309), Nothing))
                ZIA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223334), Nothing))
                IIA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223378), Nothing))
                FIA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223361), Nothing))
                DIA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223403), Nothing))
                ' These reads pass an explicit fallback as the last argument where the others
                ' pass Nothing. A missing value therefore yields that constant.
                RIA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238694), Global.A.XV.W(132328)))
                UIA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238709), Global.A.XV.W(132332)))
                GIA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238724), Global.A.XV.W(132336)))
                TIA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238739), Global.A.XV.W(132340)))
                HIA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238762), Global.A.XV.W(132344)))
                EIA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238785), Global.A.XV.W(132348)))
                ' PIA later decides whether the three hotkeys are registered or the controls are
                ' switched instead.
                PIA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238808), Global.A.XV.W(132352) <> 0))
                CFA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238835), Global.A.XV.W(132356) <> 0))
                XIA = Global.A.JL.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238870), ""))
                AFA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238899), Global.A.XV.W(132360)))
                WFA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223571), Global.A.XV.W(132364)))
                QFA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238932), Global.A.XV.W(132368) <> 0))
                MFA = Global.A.JL.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238953), Global.A.PV.A(18246)))
                VFA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(53431), Global.A.XV.W(132372) <> 0))
                ZFA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(53450), Global.A.XV.W(132376) <> 0))
                OFA = Global.A.JL.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(53422), Nothing))
                ' LFA, less a constant, later selects the data source when SIA is set.
                LFA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(53469), Global.A.XV.W(132380)))
                NFA = Global.A.JL.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(53505), ""))
                ' IFA falls back to a value computed at load time from OV.LW(GGA.A()) rather than
                ' to a constant; the INI branch applies the same default afterwards when its
                ' stored value hits either sentinel.
                IFA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(223610), Global.A.OV.LW(Global.A.GGA.A())))
                JFA = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(238990), Global.A.XV.W(132384)))
                If Not JMA Then
                    KMA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(222650), Nothing))
                End If

                'Retrieve last window location used from Registry
                Dim savedScreenIndex As Integer = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(239025), Nothing))
                ' targetScreen starts at a fixed index of XIN.A(). The saved index is tried only
                ' when the screen count is not greater than savedScreenIndex plus the constant;
                ' otherwise a second fixed index is used. An out-of-range saved index throws; when
                ' SOJ.C recognizes the exception, a fallback index is used and ALA is set, while
                ' any other exception leaves the first default in place.
                Dim targetScreen As Screen = XIN.A()(Global.A.XV.W(132388))
                If CInt(EZJ.C(XIN.A())) > savedScreenIndex + Global.A.XV.W(132392) Then
                    targetScreen = XIN.A()(Global.A.XV.W(132396))
                Else
                    Try
                        targetScreen = XIN.A()(savedScreenIndex)
                    Catch ex As Exception
                        If SOJ.C(ex) IsNot Nothing Then
                            targetScreen = XIN.A()(Global.A.XV.W(132400))
                            ALA = Global.A.XV.W(132404) <> 0
                        End If
                    End Try
                End If
                Dim savedX As Integer = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(239044), Nothing))
                Dim savedY As Integer = Global.A.OB.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(239059), Nothing))
                ' Either coordinate equal to its sentinel constant means no saved position, so the
                ' form gets a start position from a constant and HMV.A(Me) instead of the saved
                ' point.
                If savedX = Global.A.XV.W(132408) Or savedY = Global.A.XV.W(132412) Then
                    Global.A.[ON].W(Me, CType(Global.A.XV.W(132416), FormStartPosition))
                    HMV.A(Me)
                ElseIf Global.A.BZA.A(ALA, Global.A.XV.W(132420) <> 0, Global.A.XV.W(132424) <> 0) Then
                    Global.A.[ON].W(Me, CType(Global.A.XV.W(132428), FormStartPosition))
                    HMV.A(Me)
                Else
                    Dim desiredLocation As New Point(savedX, savedY)
                    Dim workingArea As Rectangle = UIN.A(targetScreen)
                    ' The saved point is used only when PIN.A accepts it against the working area
                    ' of the chosen screen; otherwise the fallback placement applies. Its
                    ' coordinates are first made into offsets from EIN.A and TIN.A of the working
                    ' area, then recombined with RIN.A of that area by DIN.A and handed to KIN.W.
                    ' For example, with EIN.A giving 1920 and a saved X of 2000, the X offset is
                    ' 80.
                    If PIN.A(workingArea, desiredLocation) Then
                        workingArea = UIN.A(targetScreen)
                        HIN.A(desiredLocation, savedX - EIN.A(workingArea))
                        workingArea = UIN.A(targetScreen)
                        GIN.A(desiredLocation, savedY - TIN.A(workingArea))
                        Global.A.[ON].W(Me, CType(Global.A.XV.W(132432), FormStartPosition))
                        workingArea = UIN.A(targetScreen)
                        KIN.W(Me, DIN.A(RIN.A(workingArea), BIN.A(desiredLocation)))
                    Else
                        Global.A.[ON].W(Me, CType(Global.A.XV.W(132436), FormStartPosition))
                        HMV.A(Me)
                    End If
                End If

                If Global.A.LX.A(Global.A.XD.A(Global.A.V.bf), Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(158902)))) Then
                    Global.A.HTA.A(Global.A.XD.A(Global.A.V.bf), Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(158902))))
                End If
                If Global.A.LX.A(Global.A.XD.A(Global.A.V.bf), Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(158933)))) Then
                    Global.A.HTA.A(Global.A.XD.A(Global.A.V.bf), Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(158933))))
                End If

            Catch ex As System.Security.SecurityException
                Utilities.LogError(Global.A.PV.A(239074), ex)
                Global.A.AAA.A(Global.A.OX.A(Global.A.PV.A(239242), String.Empty, Global.A.PV.A(239436)), Application.ProductName, CType(Global.A.XV.W(132440), MessageBoxButtons), CType(Global.A.XV.W(132444), MessageBoxIcon))
            Catch ex As Exception
                Utilities.LogError(Global.A.PV.A(239529), ex)
                Global.A.HO.A(String.Concat(Global.A.PV.A(239656), Global.A.PO.A(ex)), CType(Global.A.XV.W(132448), MsgBoxStyle), Nothing)
                Global.A.[TO].A()
            End Try

        Else
            IJV.A(EFO.A(Me), Global.A.XV.W(132452) <> 0)
            IJV.A(UIO.A(Me), Global.A.XV.W(132456) <> 0)
            IJV.A(YIO.A(Me), Global.A.XV.W(132460) <> 0)
            Try
                Dim licenseIni As New IniFile()
                ' Every later value comes from the same section through GetSection, GetKey and
                ' GetValue. If any link in such a chain gives Nothing, the next call throws
                ' NullReferenceException, which ends this branch in the matching handler with the
                ' remaining fields unread.
                licenseIni.Load(String.Concat(Global.A.TD.A(Global.A.HD.A(Global.A.V.Z)), Global.A.PV.A(237249)), Global.A.XV.W(132464) <> 0)
                ZOA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222189)).GetValue())
                If Not ZOA Then
                    Global.A.QLA.W(Me)
                    Global.A.V.L.BS.ShowDialog()
                End If
                ' This gate uses YIN.A() rather than a path check, and QNA is not written back by
                ' this method. PVA is tested outside the gate, so when the gate is skipped IOA
                ' keeps its earlier value for that test.
                If Not YIN.A() AndAlso Not AIA Then
                    IOA = Global.A.CLW.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222174)).GetValue())
                    QNA = IOA
                    QNA += Global.A.XV.W(132468)
                    If Global.A.OV.I(QNA, Global.A.XV.W(132472)) Then
                        Global.A.V.L.WQ.ShowDialog()
                        Global.A.V.L.WQ.Dispose()
                    End If
                    If DMA Then
                        JJV.S(Me, CType(Global.A.XV.W(132476), FormWindowState))
                    End If
                End If
                If IOA = 0 Then
                    PVA = Global.A.XV.W(132480) <> 0
                End If
                ' Booleans go through ABQ.A and integers through CLW.A here; LNA, BLA, VMA and TOA
                ' keep the raw GetValue result.
                MNA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222214)).GetValue())
                VOA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222369)).GetValue())
                DNA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222464)).GetValue())
                BMA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222489)).GetValue())
                UMA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222512)).GetValue())
                HVA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222547)).GetValue())
                TMA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222574)).GetValue())
                ELA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222239)).GetValue())
                HLA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222402)).GetValue())
                RMA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222611)).GetValue())
                MMA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222431)).GetValue())
                EOA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222669)).GetValue())
                JOA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222704)).GetValue())
                FOA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222743)).GetValue())
                POA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222784)).GetValue())
                WLA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222809)).GetValue())
                INA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222836)).GetValue())
                GMA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222859)).GetValue())
                TLA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222886)).GetValue())
                VLA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222923)).GetValue())
                LNA = licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222282)).GetValue()
                WMA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222964)).GetValue())
                ONA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222987)).GetValue())
                Dim fontConverter As FontConverter = ONN.A()
                ' Both fonts are converted without the Nothing test the registry branch makes, and
                ' AZA is read only in this branch.
                CZA = HZJ.C(JIN.A(fontConverter, licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223031)).GetValue()))
                AZA = HZJ.C(JIN.A(fontConverter, licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223050)).GetValue()))
                CLA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223006)).GetValue())
                BLA = licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222315)).GetValue()
                VMA = licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222344)).GetValue()
                LOA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223071)).GetValue())
                OOA = Global.A.CLW.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223096)).GetValue())
                Dim loadCopyPath As Object = licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223127)).GetValue()
                ' YLA is set only when the MRS.A tests against Nothing and against String.Empty,
                ' combined by HBA.A, pass.
                If Global.A.UO.A(Global.A.HBA.A(MRS.A(loadCopyPath, Nothing, Global.A.XV.W(132484) <> 0), MRS.A(loadCopyPath, String.Empty, Global.A.XV.W(132488) <> 0))) Then
                    YLA = Global.A.SA.C(FIN.A(loadCopyPath))
                End If
                TOA = licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(238654)).GetValue()
                SZA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223154)).GetValue())
                If Not SZA Then
                    SZA = Global.A.XV.W(132492) <> 0
                End If
                BNA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223179)).GetValue())
                RNA = Global.A.CLW.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223196)).GetValue())
                TNA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223225)).GetValue())
                XNA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223248)).GetValue())
                ENA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223269)).GetValue())
                QIA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223288)).GetValue())
                MIA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223309)).GetValue())
                ZIA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223334)).GetValue())
                ' A failure of this first read is ignored, but the same key is read again
                ' unguarded after FIA, so a failure there still reaches the handlers below, and
                ' the second read's value is the one kept.
                Try
                    IIA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223378)).GetValue())
                Catch ex As Exception
                End Try
                FIA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223361)).GetValue())
                IIA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223378)).GetValue())
                DIA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223403)).GetValue())
                ' These key and modifier values feed the hotkey registration near the end; unlike
                ' the registry branch, they have no fallback constant.
                RIA = Global.A.CLW.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223430)).GetValue())
                UIA = Global.A.CLW.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223445)).GetValue())
                GIA = Global.A.CLW.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223460)).GetValue())
                TIA = Global.A.CLW.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223475)).GetValue())
                HIA = Global.A.CLW.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223498)).GetValue())
                EIA = Global.A.CLW.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223521)).GetValue())
                PIA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(238808)).GetValue())
                WFA = Global.A.CLW.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223571)).GetValue())
                IFA = Global.A.CLW.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(223610)).GetValue())
                ' When IFA equals YY.A of an empty string or the constant, it is replaced by the
                ' same computed default the registry branch uses.
                If IFA = Global.A.YY.A("") Or IFA = Global.A.XV.W(132496) Then
                    IFA = Global.A.OV.LW(Global.A.GGA.A())
                End If
                'Registry option has priority, so don't set anything if Registry key exists
                If Not JMA Then
                    KMA = ABQ.A(licenseIni.GetSection(Global.A.PV.A(222157)).GetKey(Global.A.PV.A(222650)).GetValue())
                End If

            Catch ex As System.NullReferenceException
                Utilities.LogError(Global.A.PV.A(239777), ex)
                Global.A.HO.A(String.Concat(Global.A.PV.A(239951), Global.A.PO.A(ex)), CType(Global.A.XV.W(132500), MsgBoxStyle), Nothing)
                Global.A.[TO].A()
            Catch ex As System.IO.FileNotFoundException
                Utilities.LogError(Global.A.PV.A(240255), ex)
                Global.A.HO.A(Global.A.PV.A(240401), CType(Global.A.XV.W(132504), MsgBoxStyle), Nothing)
                Global.A.[TO].A()
            Catch ex As Exception
                Utilities.LogError(Global.A.PV.A(240627), ex)
                Global.A.HO.A(String.Concat(Global.A.PV.A(240767), Global.A.PO.A(ex)), CType(Global.A.XV.W(132508), MsgBoxStyle), Nothing)
                Global.A.[TO].A()
            End Try

        End If

        ' From here, the fields filled by either branch are applied to controls, so this part
        ' behaves the same for both sources.
        If ELA Then
            RXS.A(TIO.A(Me), Global.A.XV.W(132512) <> 0)
        Else
            RXS.A(TIO.A(Me), Global.A.XV.W(132516) <> 0)
        End If

        ' PLA gets one of two constants and UJV.A(Me) a matching flag, chosen by MNA through the
        ' same 0-or-1 comparison pattern used in the license checks.
        If If(MNA, 1, 0) = Global.A.XV.W(132520) Then
            PLA = Global.A.XV.W(132524)
            Global.A.HFW.A(UJV.A(Me), Global.A.XV.W(132528) <> 0)
        Else
            PLA = Global.A.XV.W(132532)
            Global.A.HFW.A(UJV.A(Me), Global.A.XV.W(132536) <> 0)
        End If

        If If(MMA, 1, 0) = Global.A.XV.W(132540) Then
            Global.A.UDA.A(KJV.A(Me), Global.A.XV.W(132544) <> 0)
            Global.A.XP.A(KJV.A(Me), Global.A.XV.W(132548) <> 0)
        Else
            Global.A.UDA.A(KJV.A(Me), Global.A.XV.W(132552) <> 0)
            Global.A.XP.A(KJV.A(Me), Global.A.XV.W(132556) <> 0)
        End If

        If If(JOA, 1, 0) = Global.A.XV.W(132560) Then
            RXS.A(TFO.A(Me), Global.A.XV.W(132564) <> 0)
        Else
            RXS.A(TFO.A(Me), Global.A.XV.W(132568) <> 0)
        End If

        If If(FOA, 1, 0) = Global.A.XV.W(132572) Then
            RXS.A(EIO.A(Me), Global.A.XV.W(132576) <> 0)
        Else
            RXS.A(EIO.A(Me), Global.A.XV.W(132580) <> 0)
        End If

        Dim labelFile As System.IO.StreamReader = Nothing
        Try
            Dim labelFilePath As String
            ' VLA picks the label file: the stored path LNA, or a fixed name under UOA.
            If If(VLA, 1, 0) = Global.A.XV.W(132584) Then
                labelFilePath = LNA
            Else
                labelFilePath = Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(240917)))
            End If
            ' Each EXM.A call on the reader supplies the next value, so the first is the version
            ' string and every following assignment depends on its place in the file; reordering
            ' these statements changes which field gets which value.
            labelFile = PXM.A(Global.A.XD.A(Global.A.V.bf), labelFilePath)
            Dim labelFileVersion As String = EXM.A(labelFile)

            ' When any of these three DY.A results equals its constant, a message is shown and the
            ' Try is left at once; the Finally still closes the reader, and the fields keep their
            ' earlier values.
            If Global.A.DY.A(labelFileVersion, Global.A.PV.A(240946), Global.A.XV.W(132588) <> 0) = Global.A.XV.W(132592) Or Global.A.DY.A(labelFileVersion, Global.A.PV.A(240967), Global.A.XV.W(132596) <> 0) = Global.A.XV.W(132600) Or Global.A.DY.A(labelFileVersion, Global.A.PV.A(240986), Global.A.XV.W(132604) <> 0) = Global.A.XV.W(132608) Then
                Global.A.HO.A(Global.A.PV.A(241007), CType(Global.A.XV.W(132612), MsgBoxStyle), Nothing)
                Exit Try
            End If
            ' A zero DY.A result for this string only shows a message; reading continues.
            If Global.A.DY.A(labelFileVersion, Global.A.PV.A(241197), Global.A.XV.W(132616) <> 0) = 0 Then
                Global.A.HO.A(Global.A.PV.A(241218), CType(Global.A.XV.W(132620), MsgBoxStyle), Nothing)
            End If
            ' When DY.A is nonzero for all three strings, the version is rejected with a message
            ' and a log entry, so only versions matching one of them reach the reads below.
            If Global.A.DY.A(labelFileVersion, Global.A.PV.A(240986), Global.A.XV.W(132624) <> 0) <> 0 AndAlso Global.A.DY.A(labelFileVersion, Global.A.PV.A(241197), Global.A.XV.W(132628) <> 0) <> 0 AndAlso Global.A.DY.A(labelFileVersion, Global.A.PV.A(241526), Global.A.XV.W(132632) <> 0) <> 0 Then
                Global.A.HO.A(Global.A.PV.A(241547), CType(Global.A.XV.W(132636), MsgBoxStyle), Nothing)
                Helpers.LogInfo(Global.A.PV.A(241687))
                Exit Try
            End If

            ' The order after the version is eight control values through YMW.A, fourteen fields
            ' through YY.A, an optional ten, fifteen through CLW.A, an optional ten, ten more
            ' control values, an optional ten, then MZA.
            Global.A.YMW.A(RNZ.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(DNZ.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(UNZ.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(ADQ.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(Global.A.PZA.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(BNZ.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(SDQ.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(WDQ.A(Me), EXM.A(labelFile))
            COA = Global.A.YY.A(EXM.A(labelFile))
            AOA = Global.A.YY.A(EXM.A(labelFile))
            SOA = Global.A.YY.A(EXM.A(labelFile))
            WOA = Global.A.YY.A(EXM.A(labelFile))
            VZA = Global.A.YY.A(EXM.A(labelFile))
            BZA = Global.A.YY.A(EXM.A(labelFile))
            UZA = Global.A.YY.A(EXM.A(labelFile))
            GZA = Global.A.YY.A(EXM.A(labelFile))
            TZA = Global.A.YY.A(EXM.A(labelFile))
            HZA = Global.A.YY.A(EXM.A(labelFile))
            EZA = Global.A.YY.A(EXM.A(labelFile))
            PZA = Global.A.YY.A(EXM.A(labelFile))
            XZA = Global.A.YY.A(EXM.A(labelFile))
            ZZA = Global.A.YY.A(EXM.A(labelFile))
            ' The extra block of ten values is read only when DY.A returns 0 for this string; for
            ' other versions these fields are not read and keep what they held, and the next value
            ' read belongs to the following group.
            If Global.A.DY.A(labelFileVersion, Global.A.PV.A(241526), Global.A.XV.W(132640) <> 0) = 0 Then
                OZA = Global.A.YY.A(EXM.A(labelFile))
                LZA = Global.A.YY.A(EXM.A(labelFile))
                NZA = Global.A.YY.A(EXM.A(labelFile))
                IZA = Global.A.YY.A(EXM.A(labelFile))
                FZA = Global.A.YY.A(EXM.A(labelFile))
                JZA = Global.A.YY.A(EXM.A(labelFile))
                YZA = Global.A.YY.A(EXM.A(labelFile))
                KZA = Global.A.YY.A(EXM.A(labelFile))
                DZA = Global.A.YY.A(EXM.A(labelFile))
                RZA = Global.A.YY.A(EXM.A(labelFile))
            End If
            QZA = Global.A.CLW.A(EXM.A(labelFile))
            BVA = Global.A.CLW.A(EXM.A(labelFile))
            RVA = Global.A.CLW.A(EXM.A(labelFile))
            GVA = Global.A.CLW.A(EXM.A(labelFile))
            UVA = Global.A.CLW.A(EXM.A(labelFile))
            EMA = Global.A.CLW.A(EXM.A(labelFile))
            OVA = Global.A.CLW.A(EXM.A(labelFile))
            NVA = Global.A.CLW.A(EXM.A(labelFile))
            IVA = Global.A.CLW.A(EXM.A(labelFile))
            FVA = Global.A.CLW.A(EXM.A(labelFile))
            JVA = Global.A.CLW.A(EXM.A(labelFile))
            YVA = Global.A.CLW.A(EXM.A(labelFile))
            KVA = Global.A.CLW.A(EXM.A(labelFile))
            DVA = Global.A.CLW.A(EXM.A(labelFile))
            PMA = Global.A.CLW.A(EXM.A(labelFile))
            If Global.A.DY.A(labelFileVersion, Global.A.PV.A(241526), Global.A.XV.W(132644) <> 0) = 0 Then
                XMA = Global.A.CLW.A(EXM.A(labelFile))
                CVA = Global.A.CLW.A(EXM.A(labelFile))
                AVA = Global.A.CLW.A(EXM.A(labelFile))
                WVA = Global.A.CLW.A(EXM.A(labelFile))
                SVA = Global.A.CLW.A(EXM.A(labelFile))
                QVA = Global.A.CLW.A(EXM.A(labelFile))
                MVA = Global.A.CLW.A(EXM.A(labelFile))
                VVA = Global.A.CLW.A(EXM.A(labelFile))
                ZVA = Global.A.CLW.A(EXM.A(labelFile))
                LVA = Global.A.CLW.A(EXM.A(labelFile))
            End If
            Global.A.YMW.A(Global.A.KK.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(Global.A.YK.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(Global.A.JK.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(Global.A.FK.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(Global.A.IK.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(Global.A.NK.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(Global.A.LK.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(Global.A.OK.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(Global.A.ZK.A(Me), EXM.A(labelFile))
            Global.A.YMW.A(Global.A.VK.A(Me), EXM.A(labelFile))
            If Global.A.DY.A(labelFileVersion, Global.A.PV.A(241526), Global.A.XV.W(132648) <> 0) = 0 Then
                Global.A.YMW.A(Global.A.MK.A(Me), EXM.A(labelFile))
                Global.A.YMW.A(Global.A.QK.A(Me), EXM.A(labelFile))
                Global.A.YMW.A(Global.A.SK.A(Me), EXM.A(labelFile))
                Global.A.YMW.A(Global.A.WK.A(Me), EXM.A(labelFile))
                Global.A.YMW.A(Global.A.AK.A(Me), EXM.A(labelFile))
                Global.A.YMW.A(Global.A.CK.A(Me), EXM.A(labelFile))
                Global.A.YMW.A(Global.A.XY.A(Me), EXM.A(labelFile))
                Global.A.YMW.A(Global.A.PY.A(Me), EXM.A(labelFile))
                Global.A.YMW.A(Global.A.EY.A(Me), EXM.A(labelFile))
                Global.A.YMW.A(Global.A.HY.A(Me), EXM.A(labelFile))
            End If
            ' MZA takes the last value; ZOW.A is then called on the reader, and TSA.A writes a
            ' text made of a prefix and IIN.A of the label path.
            MZA = Global.A.CLW.A(EXM.A(labelFile))
            Global.A.ZOW.A(labelFile)
            Global.A.TSA.A(HXZ.A(Me), String.Concat(Global.A.PV.A(241792), IIN.A(labelFilePath)))

        Catch ex As Exception
            ' The message depends on VLA and on whether DWJ.C recognizes the exception, giving
            ' four variants; all of them then set the same VIN.A() text and call OV.E().
            Utilities.LogError(Global.A.PV.A(241811), ex)
            If If(VLA, 1, 0) = Global.A.XV.W(132652) Then
                If DWJ.C(ex) IsNot Nothing Then
                    Global.A.HO.A(NIN.A(), CType(Global.A.XV.W(132656), MsgBoxStyle), Nothing)
                    Global.A.TSA.A(HXZ.A(Me), VIN.A())
                    Global.A.OV.E()
                Else
                    Global.A.HO.A(LIN.A(), CType(Global.A.XV.W(132660), MsgBoxStyle), Nothing)
                    Global.A.TSA.A(HXZ.A(Me), VIN.A())
                    Global.A.OV.E()
                End If
            ElseIf DWJ.C(ex) IsNot Nothing Then
                Global.A.HO.A(OIN.A(), CType(Global.A.XV.W(132664), MsgBoxStyle), Nothing)
                Global.A.TSA.A(HXZ.A(Me), VIN.A())
                Global.A.OV.E()
            Else
                Global.A.HO.A(ZIN.A(), CType(Global.A.XV.W(132668), MsgBoxStyle), Nothing)
                Global.A.TSA.A(HXZ.A(Me), VIN.A())
                Global.A.OV.E()
            End If
        Finally
            ' labelFile starts as Nothing, so a failure while opening leaves nothing to close.
            If labelFile IsNot Nothing Then
                labelFile.Close()
            End If
        End Try

        ' GFO is switched here from OV.EA and OV.XA, but the DNA test right after runs later and
        ' can override that state.
        If Global.A.BZA.A(Global.A.OV.EA(), Global.A.XV.W(132672) <> 0, Global.A.XV.W(132676) <> 0) Then
            If Global.A.CWA.A(Global.A.OV.XA(), Global.A.XV.W(132680), Global.A.XV.W(132684) <> 0) Then
                Global.A.CX.A(GFO.A(Me), Global.A.XV.W(132688) <> 0)
            End If
        Else
            Global.A.CX.A(GFO.A(Me), Global.A.XV.W(132692) <> 0)
            Global.A.ALA.A(GFO.A(Me), MIN.A())
        End If

        If If(DNA, 1, 0) = Global.A.XV.W(132696) Then
            Global.A.CX.A(GFO.A(Me), Global.A.XV.W(132700) <> 0)
        End If

        ' The four controls share one state; when the OV.PA test fails they are switched and given
        ' QIN.A() text, and the HVA test after this block can still override their state.
        If Global.A.BZA.A(Global.A.OV.PA(), Global.A.XV.W(132704) <> 0, Global.A.XV.W(132708) <> 0) Then
            If Global.A.CWA.A(Global.A.OV.CW(), Global.A.XV.W(132712), Global.A.XV.W(132716) <> 0) Then
                Global.A.CX.A(Global.A.SLA.A(Me), Global.A.XV.W(132720) <> 0)
                Global.A.CX.A(SFO.A(Me), Global.A.XV.W(132724) <> 0)
                Global.A.CX.A(WFO.A(Me), Global.A.XV.W(132728) <> 0)
                Global.A.CX.A(AFO.A(Me), Global.A.XV.W(132732) <> 0)
            End If
        Else
            Global.A.CX.A(Global.A.SLA.A(Me), Global.A.XV.W(132736) <> 0)
            Global.A.ALA.A(Global.A.SLA.A(Me), QIN.A())
            Global.A.CX.A(SFO.A(Me), Global.A.XV.W(132740) <> 0)
            Global.A.ALA.A(SFO.A(Me), QIN.A())
            Global.A.CX.A(WFO.A(Me), Global.A.XV.W(132744) <> 0)
            Global.A.ALA.A(WFO.A(Me), QIN.A())
            Global.A.CX.A(AFO.A(Me), Global.A.XV.W(132748) <> 0)
            Global.A.ALA.A(AFO.A(Me), QIN.A())
        End If

        If If(HVA, 1, 0) = Global.A.XV.W(132752) Then
            Global.A.CX.A(Global.A.SLA.A(Me), Global.A.XV.W(132756) <> 0)
            Global.A.CX.A(SFO.A(Me), Global.A.XV.W(132760) <> 0)
            Global.A.CX.A(WFO.A(Me), Global.A.XV.W(132764) <> 0)
            Global.A.CX.A(AFO.A(Me), Global.A.XV.W(132768) <> 0)
        End If

        If If(LOA, 1, 0) = Global.A.XV.W(132772) Then
            Global.A.UDA.A(HXO.A(Me), Global.A.XV.W(132776) <> 0)
        Else
            Global.A.UDA.A(HXO.A(Me), Global.A.XV.W(132780) <> 0)
        End If

        If QIA Then
            Global.A.GI.A(BJV.A(Me), Global.A.PV.A(155794))
        End If

        ' The management step runs only when this DY.A result, the same test used in the license
        ' checks, is nonzero and FLA is false; each failing check switches VOO.A(Me) with a
        ' constant, some after a message.
        If Global.A.DY.A(Global.A.AFW.A(Global.A.OV.L()), Global.A.PV.A(237454), Global.A.XV.W(132784) <> 0) <> 0 Then
            If Not FLA Then
                If Global.A.LX.A(Global.A.XD.A(Global.A.V.bf), String.Concat(Global.A.TD.A(Global.A.HD.A(Global.A.V.Z)), Global.A.PV.A(241924))) Then
                    If Global.A.LX.A(Global.A.XD.A(Global.A.V.bf), String.Concat(Global.A.TD.A(Global.A.HD.A(Global.A.V.Z)), Global.A.PV.A(241951))) Then
                        Try
                            ' A failure here only shows a message; managementObject then stays
                            ' Nothing for the XRA.A calls that follow.
                            managementObject = AIN.A(WIN.A(SIN.A(String.Concat(Global.A.TD.A(Global.A.HD.A(Global.A.V.Z)), Global.A.PV.A(238356))), Global.A.PV.A(242008)))
                        Catch ex As Exception
                            Global.A.HO.A(String.Concat(Global.A.PV.A(242037), Global.A.UAA.A(ex)), CType(Global.A.XV.W(132788), MsgBoxStyle), Nothing)
                        End Try
                        If Global.A.BZA.A(Global.A.XRA.A(managementObject, Nothing, Global.A.PV.A(242142), BSJ.C(Global.A.XV.W(132792)), Nothing, Nothing, XSJ.C), Global.A.XV.W(132796) <> 0, Global.A.XV.W(132800) <> 0) Then
                            Global.A.HO.A(Global.A.PV.A(242157), CType(Global.A.XV.W(132804), MsgBoxStyle), Nothing)
                            IJV.A(VOO.A(Me), Global.A.XV.W(132808) <> 0)
                        Else
                            ' LMA is computed here, after the license near the start of this
                            ' method was already built from it, so the new value serves later code
                            ' rather than the current license.
                            LMA = Global.A.OV.J(Global.A.JL.A(Global.A.XRA.A(managementObject, Nothing, Global.A.PV.A(242409), BSJ.C(Global.A.XV.W(132812)), Nothing, Nothing, XSJ.C)), Global.A.PV.A(42738))
                            ' An LMA that passes BZA.A against Nothing shows a message. Only
                            ' otherwise, and only with SIA set, are the three controls switched,
                            ' PQW run when NNA reads true, and BIA read from the registry.
                            If Global.A.BZA.A(LMA, Nothing, Global.A.XV.W(132816) <> 0) Then
                                Global.A.HO.A(Global.A.PV.A(242426), CType(Global.A.XV.W(132820), MsgBoxStyle), Nothing)
                                IJV.A(VOO.A(Me), Global.A.XV.W(132824) <> 0)
                            ElseIf SIA Then
                                IJV.A(VOO.A(Me), Global.A.XV.W(132828) <> 0)
                                IJV.A(QLO.A(Me), Global.A.XV.W(132832) <> 0)
                                IJV.A(MLO.A(Me), Global.A.XV.W(132836) <> 0)
                                If Global.A.UO.A(NNA) Then
                                    PQW()
                                End If
                                BIA = Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(242682), Nothing))
                            End If
                        End If
                    Else
                        Global.A.HO.A(Global.A.PV.A(242719), CType(Global.A.XV.W(132840), MsgBoxStyle), Nothing)
                        IJV.A(VOO.A(Me), Global.A.XV.W(132844) <> 0)
                    End If
                Else
                    IJV.A(VOO.A(Me), Global.A.XV.W(132848) <> 0)
                End If
            End If
        Else
            IJV.A(VOO.A(Me), Global.A.XV.W(132852) <> 0)
        End If

        ' The MRUCollection is created with JIO.A(Me) and this form; its file path is built from
        ' the INI base when FLA is set, otherwise under UOA.
        CIN.A(Me, New MRUCollection(JIO.A(Me), Me))
        If FLA Then
            XNN.A(Me).FilePath = String.Concat(Global.A.TD.A(Global.A.HD.A(Global.A.V.Z)), Global.A.PV.A(243005))
        Else
            XNN.A(Me).FilePath = Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(243005)))
        End If
        XNN.A(Me).MaxMenuItems = Global.A.XV.W(132856)
        ' MaxPathWidth is accessed through the type name, so it is shared by every list rather than by
        ' this instance alone.
        Global.A.MRUCollection.MaxPathWidth = Global.A.XV.W(132860)
        XNN.A(Me).ShowClearItem(Global.A.PV.A(243030)) = Global.A.XV.W(132864) <> 0
        If INA Then
            XNN.A(Me).FilterMissing = Global.A.XV.W(132868) <> 0
        Else
            XNN.A(Me).FilterMissing = Global.A.XV.W(132872) <> 0
        End If
        XNN.A(Me).UseRelativePaths = Global.A.XV.W(132876) <> 0
        ' Load failures are logged and shown but do not stop the form; USJ.C and MQJ.C share one
        ' message, QOJ.C and DWJ.C another, and any other exception shows its PO.A text.
        Try
            XNN.A(Me).Load()
        Catch ex As Exception
            Utilities.LogError(Global.A.PV.A(243067), ex)
            If USJ.C(ex) IsNot Nothing Then
                Global.A.HO.A(Global.A.PV.A(243144), CType(Global.A.XV.W(132880), MsgBoxStyle), Nothing)
            ElseIf MQJ.C(ex) IsNot Nothing Then
                Global.A.HO.A(Global.A.PV.A(243144), CType(Global.A.XV.W(132884), MsgBoxStyle), Nothing)
            ElseIf QOJ.C(ex) IsNot Nothing Then
                Global.A.HO.A(Global.A.PV.A(243452), CType(Global.A.XV.W(132888), MsgBoxStyle), Nothing)
            ElseIf DWJ.C(ex) IsNot Nothing Then
                Global.A.HO.A(Global.A.PV.A(243452), CType(Global.A.XV.W(132892), MsgBoxStyle), Nothing)
            Else
                Global.A.HO.A(String.Concat(Global.A.PV.A(243644), Global.A.PO.A(ex)), CType(Global.A.XV.W(132896), MsgBoxStyle), Nothing)
            End If
        End Try

        PNN.A(Global.A.PV.A(237443))
        ENN.A(Global.A.PV.A(243782))
        HNN.A(Global.A.PV.A(243813))

        ' When IIA is false, the Graphics from PMQ.S is measured with CYV.A and disposed by Using;
        ' a result above the constant sets WMA and HNA to constants, overriding the stored WMA
        ' before the layout choice.
        If Not IIA Then
            Using formGraphics As Graphics = PMQ.S(Me)
                If CYV.A(formGraphics) > Global.A.XV.M(132900) Then
                    WMA = Global.A.XV.W(132904) <> 0
                    HNA = Global.A.XV.W(132908) <> 0
                End If
            End Using
            If If(WMA, 1, 0) = Global.A.XV.W(132912) Then
                Global.A.BK.W(Me, CType(Global.A.XV.W(132916), AutoSizeMode))
                Global.A.UK.A(Me, Global.A.XV.W(132920) <> 0)
                IJV.A(FJV.A(Me), Global.A.XV.W(132924) <> 0)
                Global.A.BI.A(NJV.A(Me), Global.A.XV.W(132928) <> 0)
                ' ApplyDpiScaling runs only in this layout and only when FIA is set; with IIA true
                ' the other layout is used without measuring.
                If FIA Then
                    Utilities.ApplyDpiScaling(Me)
                End If
            Else
                Global.A.UK.A(Me, Global.A.XV.W(132932) <> 0)
                Global.A.BK.W(Me, CType(Global.A.XV.W(132936), AutoSizeMode))
                IJV.A(YLO.A(Me), Global.A.XV.W(132940) <> 0)
                IJV.A(FJV.A(Me), Global.A.XV.W(132944) <> 0)
                Global.A.BI.A(NJV.A(Me), Global.A.XV.W(132948) <> 0)
            End If
        Else
            Global.A.BI.A(NJV.A(Me), Global.A.XV.W(132952) <> 0)
            Global.A.UK.A(Me, Global.A.XV.W(132956) <> 0)
            Global.A.BK.W(Me, CType(Global.A.XV.W(132960), AutoSizeMode))
            IJV.A(YLO.A(Me), Global.A.XV.W(132964) <> 0)
            IJV.A(FJV.A(Me), Global.A.XV.W(132968) <> 0)
        End If

        If ONA Then
            OJV.A(QJV.A(Me), CType(Global.A.XV.W(132972), ShaperRater.Rater.eShape))
            ZJV.A(QJV.A(Me), LJV.A())
            MJV.A(QJV.A(Me), LJV.A())
        Else
            OJV.A(QJV.A(Me), CType(Global.A.XV.W(132976), ShaperRater.Rater.eShape))
            ZJV.A(QJV.A(Me), VJV.A())
            MJV.A(QJV.A(Me), VJV.A())
        End If

        ' OOA picks one of four items for MCQ.A; any other value, such as 4 or -1, gets the same
        ' item as 0.
        Select Case OOA
            Case 0
                MCQ.A(YTO.A(Me))
            Case 1
                MCQ.A(FTO.A(Me))
            Case 2
                MCQ.A(ITO.A(Me))
            Case 3
                MCQ.A(NTO.A(Me))
            Case Else
                MCQ.A(YTO.A(Me))
        End Select

        ' QLA and KIA are tested separately, so when both are set MCQ.A receives BIM.A(Me) twice.
        If If(QLA, 1, 0) = Global.A.XV.W(132980) Then
            MCQ.A(BIM.A(Me))
        End If
        If If(KIA, 1, 0) = Global.A.XV.W(132984) Then
            MCQ.A(BIM.A(Me))
        End If

        If Global.A.UO.A(BLA) Then
            RXS.A(OGO.A(Me), Global.A.XV.W(132988) <> 0)
        End If
        If TNA Then
            ApplyAlternateColors()
        End If
        ' This flag is read from the registry even when FLA selected the INI branch, and when set
        ' it changes SWA and the window state after all the placement above.
        If Global.A.UO.A(BHW.A(QHW.A(Global.A.V.bf), settingsKeyName, Global.A.PV.A(243864), Nothing)) Then
            Global.A.SWA.A(Me, Global.A.XV.W(132992) <> 0)
            JJV.S(Me, CType(Global.A.XV.W(132996), FormWindowState))
        End If
        FNA = Global.A.XV.W(133000) <> 0
        ' PVA is set only when the stored count read as 0; FNA is assigned just before this test.
        If Global.A.UO.A(PVA) Then
            Global.A.V.L.NM.ShowDialog(Me)
        End If

        Dim checkDate As Date
        ' Both date-file checks swallow every exception, so a missing or unreadable file simply
        ' skips its check.
        Try
            Dim firstDateFile As String = Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(40829)))
            checkDate = LNN.A(Global.A.ANW.A(Global.A.XD.A(Global.A.V.bf), firstDateFile))
            Dim firstFileDate As Date = TNN.A(checkDate)
            ' The file date from LNN.A and TNN.A is compared with a date parsed by NZM.A from a
            ' fixed string. Only when GKS.A finds them different is the current date from AZA.A
            ' compared with the file date shifted by GNN.A, and HTA.A is applied to the file when
            ' that result reaches the constant.
            If GKS.A(firstFileDate, NZM.A(Global.A.PV.A(243881))) <> 0 Then
                checkDate = Global.A.AZA.A()
                If GKS.A(HKS.A(Global.A.RO.A(checkDate)), GNN.A(firstFileDate, Global.A.XV.V(133004))) >= Global.A.XV.W(133012) Then
                    Try
                        Global.A.HTA.A(Global.A.XD.A(Global.A.V.bf), firstDateFile)
                    Catch ex As Exception
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try

        Try
            Dim secondDateFile As String = Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(43574)))
            Dim secondFileInfo As System.IO.FileInfo = Global.A.ANW.A(Global.A.XD.A(Global.A.V.bf), secondDateFile)
            checkDate = LNN.A(secondFileInfo)
            Dim secondFileDate As Date = TNN.A(checkDate)
            Dim secondFileLength As Long = Global.A.CNW.W(secondFileInfo)
            If GKS.A(secondFileDate, NZM.A(Global.A.PV.A(243881))) <> 0 Then
                checkDate = Global.A.AZA.A()
                ' HTA.A is applied when either the date comparison is below its constant, tested
                ' through the 0-or-1 pattern, or the length from CNW.W is below another constant;
                ' Or evaluates both sides.
                If If(GKS.A(HKS.A(Global.A.RO.A(checkDate)), GNN.A(secondFileDate, Global.A.XV.V(133016))) < Global.A.XV.W(133024), 1, 0) = Global.A.XV.W(133028) Or If(secondFileLength < Global.A.XV.W(133032), 1, 0) = Global.A.XV.W(133036) Then
                    Try
                        Global.A.HTA.A(Global.A.XD.A(Global.A.V.bf), secondDateFile)
                    Catch ex As Exception
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try

        ' The array is sized by MOJ.C from a constant and filled at constant indices; RRO.A(Me) is
        ' stored at two indices, so it receives PFW.A twice. The loop walks from a start constant
        ' by a step constant while the index is below VOJ.C of the array.
        Dim toolButtons As Button() = MOJ.C(Global.A.XV.W(133040))
        toolButtons(Global.A.XV.W(133044)) = JRO.A(Me)
        toolButtons(Global.A.XV.W(133048)) = YRO.A(Me)
        toolButtons(Global.A.XV.W(133052)) = KRO.A(Me)
        toolButtons(Global.A.XV.W(133056)) = DRO.A(Me)
        toolButtons(Global.A.XV.W(133060)) = BRO.A(Me)
        toolButtons(Global.A.XV.W(133064)) = RRO.A(Me)
        toolButtons(Global.A.XV.W(133068)) = RRO.A(Me)
        toolButtons(Global.A.XV.W(133072)) = URO.A(Me)
        toolButtons(Global.A.XV.W(133076)) = GRO.A(Me)
        toolButtons(Global.A.XV.W(133080)) = TRO.A(Me)
        toolButtons(Global.A.XV.W(133084)) = LUO.A(Me)
        toolButtons(Global.A.XV.W(133088)) = HRO.A(Me)
        toolButtons(Global.A.XV.W(133092)) = DUO.A(Me)
        toolButtons(Global.A.XV.W(133096)) = EUO.A(Me)
        toolButtons(Global.A.XV.W(133100)) = QGO.A(Me)
        toolButtons(Global.A.XV.W(133104)) = ERO.A(Me)
        toolButtons(Global.A.XV.W(133108)) = PRO.A(Me)
        toolButtons(Global.A.XV.W(133112)) = XRO.A(Me)
        toolButtons(Global.A.XV.W(133116)) = CUO.A(Me)
        toolButtons(Global.A.XV.W(133120)) = AUO.A(Me)
        toolButtons(Global.A.XV.W(133124)) = WUO.A(Me)
        Dim buttonIndex As Integer = Global.A.XV.W(133128)
        Do While buttonIndex < CInt(VOJ.C(toolButtons))
            Dim toolButton As Button = toolButtons(buttonIndex)
            Global.A.PFW.A(UJV.A(Me), toolButton, Global.A.PV.A(243902))
            buttonIndex += Global.A.XV.W(133132)
        Loop

        ' With WIA set, the same buttons get XP.A with a constant and a different PFW.A text and a
        ' data source may be filled; without it, only FWM.A(Me) is switched and nothing is filled.
        If WIA Then
            Dim featureButtons As Button() = MOJ.C(Global.A.XV.W(133136))
            featureButtons(Global.A.XV.W(133140)) = JRO.A(Me)
            featureButtons(Global.A.XV.W(133144)) = YRO.A(Me)
            featureButtons(Global.A.XV.W(133148)) = KRO.A(Me)
            featureButtons(Global.A.XV.W(133152)) = DRO.A(Me)
            featureButtons(Global.A.XV.W(133156)) = BRO.A(Me)
            featureButtons(Global.A.XV.W(133160)) = RRO.A(Me)
            featureButtons(Global.A.XV.W(133164)) = RRO.A(Me)
            featureButtons(Global.A.XV.W(133168)) = URO.A(Me)
            featureButtons(Global.A.XV.W(133172)) = GRO.A(Me)
            featureButtons(Global.A.XV.W(133176)) = TRO.A(Me)
            featureButtons(Global.A.XV.W(133180)) = LUO.A(Me)
            featureButtons(Global.A.XV.W(133184)) = HRO.A(Me)
            featureButtons(Global.A.XV.W(133188)) = DUO.A(Me)
            featureButtons(Global.A.XV.W(133192)) = EUO.A(Me)
            featureButtons(Global.A.XV.W(133196)) = QGO.A(Me)
            featureButtons(Global.A.XV.W(133200)) = ERO.A(Me)
            featureButtons(Global.A.XV.W(133204)) = PRO.A(Me)
            featureButtons(Global.A.XV.W(133208)) = XRO.A(Me)
            featureButtons(Global.A.XV.W(133212)) = CUO.A(Me)
            featureButtons(Global.A.XV.W(133216)) = AUO.A(Me)
            featureButtons(Global.A.XV.W(133220)) = WUO.A(Me)
            Dim featureIndex As Integer = Global.A.XV.W(133224)
            Do While featureIndex < CInt(VOJ.C(featureButtons))
                Dim featureButton As Button = featureButtons(featureIndex)
                Global.A.XP.A(featureButton, Global.A.XV.W(133228) <> 0)
                Global.A.PFW.A(UJV.A(Me), featureButton, Global.A.PV.A(244021))
                featureIndex += Global.A.XV.W(133232)
            Loop
            If XNA Then
                Global.A.UDA.A(FWM.A(Me), Global.A.XV.W(133236) <> 0)
            Else
                Global.A.UDA.A(FWM.A(Me), Global.A.XV.W(133240) <> 0)
            End If
            Global.A.XP.A(FWM.A(Me), Global.A.XV.W(133244) <> 0)
            If SIA Then
                ' LFA minus the constant selects the source: 0 uses the file under UOA, while 1
                ' and 2 use NFA with different suffixes in the connection text. Any other result
                ' matches no Case, so nothing is filled and FWM keeps the state set just above.
                Select Case LFA - Global.A.XV.W(133248)
                    Case 0
                        ' The connection is set only when LX.A returns true for the file;
                        ' otherwise an info log and a message are written and FWM.A(Me) is
                        ' switched. A failing Fill is logged and shown without stopping the load.
                        If Global.A.LX.A(Global.A.XD.A(Global.A.V.bf), Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(26586)))) Then
                            Try
                                Global.A.ZX.A(Global.A.XVA.A(Me).Connection, Global.A.JL.A(Global.A.YL.A(Global.A.YL.A(Global.A.PV.A(6750), UOA), Global.A.PV.A(73936))))
                                Global.A.XVA.A(Me).Fill(Global.A.EVA.A(Global.A.PVA.A(Me)))
                            Catch ex As Exception
                                Utilities.LogError(Global.A.PV.A(244058), ex)
                                Global.A.HO.A(String.Concat(Global.A.PV.A(244165), Global.A.PO.A(ex)), CType(Global.A.XV.W(133252), MsgBoxStyle), Nothing)
                            End Try
                        Else
                            Helpers.LogInfo(Global.A.PV.A(79062))
                            Global.A.HO.A(Global.A.PV.A(76712), CType(Global.A.XV.W(133256), MsgBoxStyle), Nothing)
                            Global.A.XP.A(FWM.A(Me), Global.A.XV.W(133260) <> 0)
                        End If
                    Case 1
                        If Global.A.LX.A(Global.A.XD.A(Global.A.V.bf), String.Concat(NFA, Global.A.PV.A(26586))) Then
                            Try
                                Global.A.ZX.A(Global.A.XVA.A(Me).Connection, Global.A.OX.A(Global.A.PV.A(6750), NFA, Global.A.PV.A(73936)))
                                Global.A.XVA.A(Me).Fill(Global.A.EVA.A(Global.A.PVA.A(Me)))
                            Catch ex As Exception
                                Utilities.LogError(Global.A.PV.A(78955), ex)
                                Global.A.HO.A(String.Concat(Global.A.PV.A(78696), Global.A.PO.A(ex)), CType(Global.A.XV.W(133264), MsgBoxStyle), Nothing)
                            End Try
                        Else
                            Helpers.LogInfo(Global.A.PV.A(79062))
                            Global.A.HO.A(Global.A.PV.A(76712), CType(Global.A.XV.W(133268), MsgBoxStyle), Nothing)
                            Global.A.XP.A(FWM.A(Me), Global.A.XV.W(133272) <> 0)
                        End If
                    Case 2
                        If Global.A.LX.A(Global.A.XD.A(Global.A.V.bf), String.Concat(NFA, Global.A.PV.A(26586))) Then
                            Try
                                Global.A.ZX.A(Global.A.XVA.A(Me).Connection, Global.A.OX.A(Global.A.PV.A(6750), NFA, Global.A.PV.A(76944)))
                                Global.A.XVA.A(Me).Fill(Global.A.EVA.A(Global.A.PVA.A(Me)))
                            Catch ex As Exception
                                Utilities.LogError(Global.A.PV.A(78955), ex)
                                Global.A.HO.A(String.Concat(Global.A.PV.A(78696), Global.A.PO.A(ex)), CType(Global.A.XV.W(133276), MsgBoxStyle), Nothing)
                            End Try
                        Else
                            Helpers.LogInfo(Global.A.PV.A(79062))
                            Global.A.HO.A(Global.A.PV.A(76712), CType(Global.A.XV.W(133280), MsgBoxStyle), Nothing)
                            Global.A.XP.A(FWM.A(Me), Global.A.XV.W(133284) <> 0)
                        End If
                End Select
            Else
                ' Without SIA, the file under UOA is always the source, as in the first case
                ' above.
                If Global.A.LX.A(Global.A.XD.A(Global.A.V.bf), Global.A.JL.A(Global.A.YL.A(UOA, Global.A.PV.A(26586)))) Then
                    Try
                        Global.A.ZX.A(Global.A.XVA.A(Me).Connection, Global.A.JL.A(Global.A.YL.A(Global.A.YL.A(Global.A.PV.A(6750), UOA), Global.A.PV.A(73936))))
                        Global.A.XVA.A(Me).Fill(Global.A.EVA.A(Global.A.PVA.A(Me)))
                    Catch ex As Exception
                        Utilities.LogError(Global.A.PV.A(78955), ex)
                        Global.A.HO.A(String.Concat(Global.A.PV.A(78696), Global.A.PO.A(ex)), CType(Global.A.XV.W(133288), MsgBoxStyle), Nothing)
                    End Try
                Else
                    Helpers.LogInfo(Global.A.PV.A(79062))
                    Global.A.HO.A(Global.A.PV.A(76712), CType(Global.A.XV.W(133292), MsgBoxStyle), Nothing)
                    Global.A.XP.A(FWM.A(Me), Global.A.XV.W(133296) <> 0)
                End If
            End If
        Else
            Global.A.XP.A(FWM.A(Me), Global.A.XV.W(133300) <> 0)
        End If

        ' When POA passes, an empty TOA gets a timestamp from DateTime.Now formatted with a fixed
        ' pattern, and HAA.A runs on YNN.A(Me). Otherwise TOA is parsed by RNN.A, and only when
        ' the difference from RWM.A() passes the KNN.A test against the span from DNN.A is the
        ' stamp renewed in the same way.
        If If(POA, 1, 0) = Global.A.XV.W(133304) Or If(POA, 1, 0) = Global.A.XV.W(133308) Then
            Dim currentDate As Date = RWM.A()
            If Global.A.DY.A(TOA, Nothing, Global.A.XV.W(133312) <> 0) = 0 Then
                OMA = Global.A.XV.W(133316) <> 0
                Dim stampDate As Date = DateTime.Now
                TOA = Global.A.GZW.A(stampDate, Global.A.PV.A(9967))
                Global.A.HAA.A(YNN.A(Me))
            Else
                Dim lastDate As Date = RNN.A(TOA, UNN.A(Global.A.PV.A(1), Global.A.XV.W(133320) <> 0))
                If KNN.A(BNN.A(currentDate, lastDate), DNN.A(Global.A.XV.V(133324))) Then
                    OMA = Global.A.XV.W(133332) <> 0
                    Dim newStampDate As Date = DateTime.Now
                    TOA = Global.A.GZW.A(newStampDate, Global.A.PV.A(9967))
                    Global.A.HAA.A(YNN.A(Me))
                End If
            End If
        End If

        Try
            ' Each printer from DKQ.A() overwrites LIA, so LIA ends as the last one, and NIA grows
            ' by the constant per printer. NIA is not reset here, so it adds to whatever it held
            ' before.
            For Each printer As DYMO.Label.Framework.IPrinter In DKQ.A()
                LIA = printer
                NIA += Global.A.XV.W(133336)
            Next
        Catch ex As System.Runtime.InteropServices.COMException
            ' A COMException switches RFO only when EO.A accepts its text; other exceptions always
            ' switch it. The NIA test below also runs after either handler, so a count at or below
            ' the constant switches RFO too.
            If Global.A.EO.A(Global.A.PO.A(ex), Global.A.PV.A(244309)) Then
                Global.A.CX.A(RFO.A(Me), Global.A.XV.W(133340) <> 0)
                Global.A.ALA.A(RFO.A(Me), Global.A.PV.A(244338))
            End If
        Catch ex As Exception
            Utilities.LogError(Global.A.PV.A(244415), ex)
            Global.A.CX.A(RFO.A(Me), Global.A.XV.W(133344) <> 0)
            Global.A.ALA.A(RFO.A(Me), Global.A.PV.A(244338))
        End Try
        If NIA <= Global.A.XV.W(133348) Then
            Global.A.CX.A(RFO.A(Me), Global.A.XV.W(133352) <> 0)
            Global.A.ALA.A(RFO.A(Me), Global.A.PV.A(244338))
        End If

        Try
            ' Unless PIA is set, three hotkeys are registered from the pairs read with the
            ' settings: RIA with TIA, UIA with HIA, and GIA with EIA, each as a Keys value and a
            ' KeyModifiers value. A failure in any is logged and shown, and the remaining
            ' registrations in the block are skipped.
            If Not PIA Then
                JNN.A(GFV.A(Me), CType(RIA, Keys), CType(TIA, LogicNP.ShellObjects.KeyModifiers))
                JNN.A(UFV.A(Me), CType(UIA, Keys), CType(HIA, LogicNP.ShellObjects.KeyModifiers))
                JNN.A(RFV.A(Me), CType(GIA, Keys), CType(EIA, LogicNP.ShellObjects.KeyModifiers))
            Else
                HJV.A(GFV.A(Me), Global.A.XV.W(133356) <> 0)
                HJV.A(UFV.A(Me), Global.A.XV.W(133360) <> 0)
                HJV.A(RFV.A(Me), Global.A.XV.W(133364) <> 0)
            End If
        Catch ex As Exception
            Utilities.LogError(Global.A.PV.A(244524), ex)
            Global.A.HO.A(String.Concat(Global.A.PV.A(244611), Global.A.PO.A(ex)), CType(Global.A.XV.W(133368), MsgBoxStyle), Nothing)
        End Try

        Global.A.MX.A(YCO.A(Me))
        Global.A.MX.A(JCO.A(Me))
        Global.A.HRA.A(Me, ZCO.A(Me))
        Global.A.IX.A(Me, OCO.A(Me))
    End Sub

End Class
