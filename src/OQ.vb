Public NotInheritable Class OQ
    ' The program's help file, opened by the (?) link.
    Private Const C_HtmlHead As String = "A.chm"

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call. 

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim noSplit As Boolean = False

        Dim initPg As Decimal = OrgPG.Value / 100
        Dim InitLiq As Decimal = OrgMl.Value
        Dim FinPg As Decimal = TargetPG.Value / 100
        Dim ProdPg As Decimal = 0

        If FinPg <> 0 Then
            ProdPg = ((FinPg * InitLiq) - (initPg * InitLiq)) / (1 - FinPg)
        Else
            noSplit = True
        End If

        Dim allInVg As Boolean = False
        If ProdPg < 0 Then
            allInVg = True

            initPg = OrgVG.Value / 100
            FinPg = TargetVG.Value / 100
            If FinPg <> 0 Then
                ProdPg = ((FinPg * InitLiq) - (initPg * InitLiq)) / (1 - FinPg)
            Else
                noSplit = True
            End If
        End If

        If noSplit = True Then
            MsgBox("Can not have a 0% PG mixture with " _
               & "these instructions!", vbExclamation + vbOKOnly, Application.ProductName)
        Else
            If Not allInVg Then
                AddWhat.Text = "PG"
            Else
                AddWhat.Text = "VG"
            End If
        End If

        Me.AddThis.Text = CStr(Math.Round(ProdPg, 2)) & " ml"
        Me.AddThisG.Text = CStr(Math.Round(ProdPg * NumericUpDown1.Value, 2)) & " g"

    End Sub
    Private Sub Button1_Enter(sender As Object, e As EventArgs) Handles Button1.Enter

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub NumericUpDown4_ValueChanged(sender As Object, e As EventArgs) Handles TargetPG.ValueChanged
        TargetVG.Value = 100 - TargetPG.Value
    End Sub
    Private Sub NumericUpDown3_ValueChanged(sender As Object, e As EventArgs) Handles TargetVG.ValueChanged
        TargetPG.Value = 100 - TargetVG.Value
    End Sub
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles OrgPG.ValueChanged
        OrgVG.Value = 100 - OrgPG.Value
    End Sub
    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles OrgVG.ValueChanged
        OrgPG.Value = 100 - OrgVG.Value
    End Sub
    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles AddThis.Click

    End Sub

    Private Sub ENF_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If My.Settings.enterKeyMoveFocus = True Then
            'if it's the enter key...
            If e.KeyChar = Chr(13) Then
                'change the ENTER key into the TAB key
                e.KeyChar = Chr(9)

            End If
        End If
    End Sub
    Private Sub ENF_Min_Size(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2
        If My.Settings.ResizableForms = True Then
            Me.AutoScaleMode = AutoScaleMode.Font
            C_SetBorderType(Me)

        End If

    End Sub
    Private Sub NumericUpDown2_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrgMl.ValueChanged

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp(C_HtmlHead, Me, "")
        Cursor.Clip = New Rectangle(Cursor.Position.X, Cursor.Position.Y, 10, 15)
    End Sub
End Class
