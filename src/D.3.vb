' A partial form whose load handler restores window layout and split-toggle state from saved user
' settings, branching on flags held in Forms0.OQ. Two button handlers either close and release the
' Forms0.WS document or hand it to GoodsInfoView.Print.
Imports System.Data.SqlClient
Imports Softgroup.NetResize
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Imaging
Imports MailBee.Mime
Imports VistaDB
Imports VistaDB.DDA
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class D
    Inherits System.Windows.Forms.Form

    Private C As System.ComponentModel.IContainer

    Private Sub Goods_Reception_Register_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        MenuFunctions.Maximized(Me)
        GoodsInfoView.GetFormState(Forms0.OQ)
        ' When WMA is set, the saved size and top-level state are restored too, and AutoScaleMode
        ' and LoadSettings apply only if FIA is also set. Otherwise neither size nor AutoScaleMode
        ' is touched.
        If Forms0.OQ.WMA Then
            Me.TopLevel = IIf(My.Settings.GoodsReception_TopLevel = True, True, False)
            Me.SplitButton.Size = My.Settings.GoodsReception_Size
            Me.SplitButton.Checked = My.Settings.GoodsReception_Split1
            Me.AutoSizeMode = My.Settings.GoodsReception_style1
            Me.FormBorderStyle = My.Settings.GoodsReception_style2
            Me.Enabled = My.Settings.GoodsReception_style3
            If Forms0.OQ.FIA = True Then
                Me.AutoScaleMode = My.Settings.GoodsReception_style4
                MenuFunctions.LoadSettings(Me)
            End If

        Else
            Me.TopLevel = My.Settings.GoodsReceptionState
            Me.SplitButton.Checked = My.Settings.GoodsReception_Split1
            Me.FormBorderStyle = My.Settings.GoodsReception_style2
            Me.AutoSizeMode = My.Settings.GoodsReception_style1
            Me.Enabled = My.Settings.GoodsReception_style3
        End If

        ' Cases 1 and 2 compare the login password against a decrypted stored value, from
        ' SalesTable.ZOA or Forms0.OQ.NFA. If UOA returns false, the saved setting is used, and if
        ' it returns true, OQ.BIA is used. Case 3 always uses the setting. Any other LFA value
        ' leaves the toggle unchanged.
        Select Case Forms0.OQ.LFA
            Case 1
                If Not MenuFunctions.UOA(Sessions.LoginPassword, MenuFunctions.Decrypt2(SalesTable.ZOA, "<decryption-key>")) Then

                    Me.SplitToggle.Checked = IIf(My.Settings.GoodsReceptionSplit = True, True, False)
                Else
                    Me.SplitToggle.Checked = Forms0.OQ.BIA

                End If


            Case 2
                If Not MenuFunctions.UOA(Sessions.LoginPassword, MenuFunctions.Decrypt2(Forms0.OQ.NFA, "<decryption-key>")) Then
                    Me.SplitToggle.Checked = IIf(My.Settings.GoodsReceptionSplit = True, True, False)
                Else
                    Me.SplitToggle.Checked = Forms0.OQ.BIA
                End If
            Case 3
                Me.SplitToggle.Checked = IIf(My.Settings.GoodsReceptionSplit = True, True, False)
        End Select

    End Sub

    Private Sub Close_Save_Btn(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim button As DialogResult = GoodsInfoView.Print(Forms0.QS, Me)
    End Sub

    Private Sub Close_Btn(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Variables are cleared on both paths. If Closing returns true, the document is closed
        ' before it is released.
        If MenuFunctions.Closing(Forms0.WS) Then
            SalesOrderEntry.ClsAllVars(Me)
            Docklets_Global.CloseDocument(Forms0.WS)
            MenuFunctions.ReleaseDocument(Forms0.WS)
        Else
            SalesOrderEntry.ClsAllVars(Me)
            Dim button As DialogResult = GoodsInfoView.Print(Forms0.WS, Forms0.OQ)
        End If
    End Sub


End Class
