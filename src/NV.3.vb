' Sets up a form, forwards its buttons to the control that ZZF.A returns, and records values in
' the registry keyed by the running executable's name. PM derives that name and, when its check
' passes, writes a fixed list of values through EM. The first of those values comes from XM, which
' parses a version number out of a machine-wide registry value. The load handler prepares the same
' control that the buttons drive and the closing handler disposes.
Imports Microsoft.Win32
Imports System.Security.AccessControl

Partial Public NotInheritable Class NV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The menu items and the resizer are declared WithEvents so that Handles clauses in this class
    ''' can bind to their events.
    ''' </summary>
    Friend WithEvents VGToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents Flavoring14ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem13 As ToolStripMenuItem
    Friend WithEvents PercentToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents PGToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents VGToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents Flavoring15ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem14 As ToolStripMenuItem
    Friend WithEvents PercentToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents PGToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents VGToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents Flavoring16ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem15 As ToolStripMenuItem
    Friend WithEvents PercentToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents PGToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents VGToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents Flavoring17ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem16 As ToolStripMenuItem
    Friend WithEvents PercentToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents PGToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents VGToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents Flavoring18ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem17 As ToolStripMenuItem
    Friend WithEvents PercentToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents PGToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents VGToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents Flavoring19ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem18 As ToolStripMenuItem
    Friend WithEvents PercentToolStripMenuItem9 As ToolStripMenuItem
    Friend WithEvents VGToolStripMenuItem9 As ToolStripMenuItem
    Friend WithEvents Flavoring20ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NameToolStripMenuItem19 As ToolStripMenuItem
    Friend WithEvents PercentToolStripMenuItem10 As ToolStripMenuItem
    Friend WithEvents PGToolStripMenuItem10 As ToolStripMenuItem
    Friend WithEvents VGToolStripMenuItem10 As ToolStripMenuItem
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize

    ''' <summary>
    ''' Writes one value under a subkey formed by appending keyName to a fixed prefix, once per
    ''' hive. The local machine write happens only when both UO.A and FZW.A return True. The current
    ''' user write is attempted either way, and each write has its own Try, so a failure or skip in
    ''' the first does not stop the second. Errors go to a message box through HO.A rather than
    ''' being thrown.
    ''' </summary>
    Private Shared Sub EM(ByVal keyName As String, ByVal valueName As String, ByVal value As UInteger)
        If UO.A(Global.A.OV.B()) Then
            If FZW.A() Then
                Try
                    ' The key sits in a Using block so it is disposed even when the write throws.
                    Using key As RegistryKey = ZUF.A(Registry.LocalMachine, String.Concat(PV.A(306072), keyName), CType(XV.W(182976), RegistryKeyPermissionCheck))
                        VUF.A(key, valueName, value, CType(XV.W(182980), RegistryValueKind))
                    End Using
                Catch ex As Exception
                    Dim msgBoxResult As MsgBoxResult = HO.A(ex, CType(XV.W(182984), MsgBoxStyle), Nothing)
                End Try
            End If
        End If
        Try
            Using key As RegistryKey = ZUF.A(Registry.CurrentUser, String.Concat(PV.A(306212), keyName), CType(XV.W(182988), RegistryKeyPermissionCheck))
                VUF.A(key, valueName, value, CType(XV.W(182992), RegistryValueKind))
            End Using
        Catch ex2 As Exception
            ' Unlike the local machine handler, which passes the exception itself, this message is
            ' a fixed prefix joined to the text PO.A takes from the exception.
            Dim msgBoxResult2 As MsgBoxResult = HO.A(String.Concat(PV.A(306327), PO.A(ex2)), CType(XV.W(182996), MsgBoxStyle), Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Writes go ahead when YIN.A returns False, or when OUF.A comparing the name with a fixed
    ''' string returns nonzero. Otherwise nothing is written. Every subkey gets the same value name,
    ''' exeName.
    ''' </summary>
    Private Sub PM()
        Dim exeName As String = IIN.A(LUF.A(NUF.A(MOW.A())))
        If Not YIN.A() OrElse OUF.A(exeName, PV.A(306503), XV.W(183000) <> 0) <> 0 Then
            ' Only this first value is computed at run time. The rest are fixed numbers, so
            ' changing the list means adding or removing one EM line with its own subkey and
            ' value. An exception thrown by XM is not caught here and leaves PM before any write.
            EM(PV.A(306524), exeName, XM())
            EM(PV.A(306575), exeName, CUInt(XV.W(183004)))
            EM(PV.A(306634), exeName, CUInt(XV.W(183008)))
            EM(PV.A(306715), exeName, CUInt(XV.W(183012)))
            EM(PV.A(306786), exeName, CUInt(XV.W(183016)))
            EM(PV.A(306823), exeName, CUInt(XV.W(183020)))
            EM(PV.A(306866), exeName, CUInt(XV.W(183024)))
            EM(PV.A(306943), exeName, CUInt(XV.W(183028)))
            EM(PV.A(307012), exeName, CUInt(XV.W(183032)))
            EM(PV.A(307071), exeName, CUInt(XV.W(183036)))
            EM(PV.A(307120), exeName, CUInt(XV.W(183040)))
            EM(PV.A(307169), exeName, CUInt(XV.W(183044)))
            EM(PV.A(307236), exeName, CUInt(XV.W(183048)))
            EM(PV.A(307293), exeName, CUInt(XV.W(183052)))
            EM(PV.A(307336), exeName, CUInt(XV.W(183056)))
            EM(PV.A(307395), exeName, CUInt(XV.W(183060)))
            EM(PV.A(307442), exeName, CUInt(XV.W(183064)))
            EM(PV.A(307501), exeName, CUInt(XV.W(183068)))
            EM(PV.A(307556), exeName, CUInt(XV.W(183072)))
            EM(PV.A(307615), exeName, CUInt(XV.W(183076)))
            EM(PV.A(307670), exeName, CUInt(XV.W(183080)))
            EM(PV.A(307719), exeName, CUInt(XV.W(183084)))
            EM(PV.A(307754), exeName, CUInt(XV.W(183088)))
            EM(PV.A(307809), exeName, CUInt(XV.W(183092)))
        End If
    End Sub

    ''' <summary>
    ''' Reads a version string from a machine-wide key, falling back to a second value name when
    ''' BZA.A reports the first read as Nothing. It splits the string, parses one component into
    ''' majorVersion and maps that number to one of four results or a default.
    ''' </summary>
    Private Function XM() As UInteger
        ' majorVersion keeps this starting value unless the parse at the end of the Using block
        ' changes it. The Boolean that the parse returns is not used.
        Dim majorVersion As Integer = XV.W(183096)
        Dim result As UInteger
        Using registryKey As RegistryKey = IUF.A(Registry.LocalMachine, PV.A(250330), CType(XV.W(183100), RegistryKeyPermissionCheck), CType(XV.W(183104), RegistryRights))
            Dim value As Object = WOW.A(registryKey, PV.A(307840))
            If BZA.A(Nothing, value, XV.W(183108) <> 0) Then
                value = WOW.A(registryKey, PV.A(250403))
                If BZA.A(Nothing, value, XV.W(183112) <> 0) Then
                    ' When neither value name gives a result, the error is logged before the
                    ' exception is thrown.
                    Utilities.LogError(PV.A(307861), IQJ.C)
                    Throw EFS.A(PV.A(308005))
                End If
            End If
            Dim text As String = ZZA.W(value)
            ' The separator array comes from DVJ.C, and one slot is set to a single character
            ' before the split.
            Dim separators As Char() = DVJ.C(XV.W(183116))
            separators(XV.W(183120)) = ChrW(XV.W(183124))
            Dim parsed As Boolean = YMQ.A(YYZ.A(text, separators)(XV.W(183128)), majorVersion)
        End Using
        ' The result stays at this default unless majorVersion minus the offset is 0 to 3. For
        ' example, a version equal to the offset plus 2 picks the third case, and anything outside
        ' those four keeps the default.
        result = CUInt(XV.W(183132))
        Select Case majorVersion - XV.W(183136)
            Case 0
                result = CUInt(XV.W(183140))
            Case 1
                result = CUInt(XV.W(183144))
            Case 2
                result = CUInt(XV.W(183148))
            Case 3
                result = CUInt(XV.W(183152))
        End Select
        Return result
    End Function

    ''' <summary>
    ''' An exception from the first call is swallowed so it cannot stop the form closing. Dispose runs
    ''' either way.
    ''' </summary>
    Private Sub CV(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            FUF.A(ZZF.A(Me))
        Catch ex As Exception
        End Try
        ZZF.A(Me).Dispose()
    End Sub

    ''' <summary>
    ''' When a comma is taken as the decimal point, this replaces one specific typed character with
    ''' another.
    ''' </summary>
    Private Sub AV(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        If (V.L.OQ.SZA AndAlso (AscW(BX.A(e)) = XV.W(183156))) Then
            DX.A(e, ChrW(XV.W(183160)))
        End If
    End Sub

    ''' <summary>
    ''' Both branches apply the same five setters with different fixed values, chosen by WMA. Only
    ''' the first branch can apply DPI scaling, and only when FIA is also set.
    ''' </summary>
    Private Sub WV(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If V.L.OQ.WMA Then
            UK.A(Me, XV.W(183164) <> 0)
            BI.A(WZF.A(Me), XV.W(183168) <> 0)
            BK.W(Me, CType(XV.W(183172), AutoSizeMode))
            RK.W(Me, CType(XV.W(183176), FormBorderStyle))
            DK.W(Me, XV.W(183180) <> 0)
            If V.L.OQ.FIA Then
                Utilities.ApplyDpiScaling(Me)
            End If
        Else
            UK.A(Me, XV.W(183184) <> 0)
            BI.A(WZF.A(Me), XV.W(183188) <> 0)
            RK.W(Me, CType(XV.W(183192), FormBorderStyle))
            BK.W(Me, CType(XV.W(183196), AutoSizeMode))
            DK.W(Me, XV.W(183200) <> 0)
        End If
        ' The remaining steps run in either branch. They end with JUF.A getting a fixed string,
        ' the same call SV makes with the typed text, so the control starts from that fixed value.
        HRA.A(Me, OZF.A(Me))
        IX.A(Me, NZF.A(Me))
        YUF.A(ZZF.A(Me), KUF.A(SZF.A(Me)))
        NFF.A(ZZF.A(Me), XV.W(183204) <> 0)
        JUF.A(ZZF.A(Me), PV.A(308201))
    End Sub

    Private Sub SV(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Text equal to a fixed string raises a message box and is not passed on. Any other text
        ' goes to JUF.A.
        If EO.A(DUF.A(MZF.A(Me)), PV.A(308224)) Then
            Dim msgBoxResult As MsgBoxResult = HO.A(PV.A(308237), CType(XV.W(183208), MsgBoxStyle), Nothing)
        Else
            JUF.A(ZZF.A(Me), DUF.A(MZF.A(Me)))
        End If
    End Sub

    Private Sub QV(ByVal sender As Object, ByVal e As KeyEventArgs) Handles urlbox.KeyDown
        ' Navigates on one key through the same address check that SV makes.
        If (QQW.A(e) = CType(XV.W(183212), Keys)) Then
            ' The KeyEventArgs is passed on as the EventArgs parameter, which SV does not read.
            SV(sender, e)
        End If
    End Sub

    Private Sub MV(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        CD.W(Me)
    End Sub

    Private Sub VV(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        ' BUF.A runs only when RUF.A returns True. Its Boolean result is stored in x but not read.
        If RUF.A(ZZF.A(Me)) Then
            Dim x As Boolean = BUF.A(ZZF.A(Me))
        End If
    End Sub

    Private Sub ZV(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        ' Same guard pattern as VV, with GUF.A gating UUF.A.
        If GUF.A(ZZF.A(Me)) Then
            Dim x As Boolean = UUF.A(ZZF.A(Me))
        End If
    End Sub

    Private Sub OV(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        ' The closing handler makes this call inside a Try. Here an exception from it is not
        ' caught.
        FUF.A(ZZF.A(Me))
    End Sub

    Private Sub LV(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        TUF.A(ZZF.A(Me))
    End Sub

    Private Sub bc(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToPGToolStripMenuItem.Click
        ' The three copy handlers differ only in which value read from V.L.OQ they hand to TV.
        TV(DNZ.A(V.L.OQ))
    End Sub

    Private Sub IV(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToVGToolStripMenuItem.Click
        TV(UNZ.A(V.L.OQ))
    End Sub

    Private Sub FV(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToStrengthToolStripMenuItem.Click
        TV(RNZ.A(V.L.OQ))
    End Sub

End Class
