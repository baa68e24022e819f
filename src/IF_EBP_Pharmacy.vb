' Asks the user whether to turn on the EBP pharmacy setting. The first button stores a flag from
' the table and saves it. The second button stores another flag and ends the program. Hovering
' over either button swaps in a scaled hover image. Property names, sizes and flags come from
' StringTable and ConstantTable by offset, so changing those tables changes how this form behaves.
Partial Public Class IF_EBP_Pharmacy
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The stored flag is true when the four bytes at this offset are nonzero.
        My.Settings.EbpPharmacyEnabled = ConstantTable.GetInt32(18760) <> 0
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Save is not called here, and End stops the whole program, not just this form.
        My.Settings.EbpPharmacyEnabled = ConstantTable.GetInt32(18764) <> 0
        End
    End Sub

    Private Sub IF_EBP_Pharmacy_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Enter triggers Button1 and Esc triggers Button2, including their settings changes.
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2
    End Sub

    Private Sub IF_EBP_Pharmacy_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.MouseEnter
        Dim source As Bitmap = New Bitmap(My.Resources.PharmacyButton1Hover)
        ' Width and height both start from the same property of sender, read by name through
        ' CallByName, and each subtracts its own constant.
        Dim scaled As Bitmap = New Bitmap(source, CInt(CallByName(sender, StringTable.GetString(29221), CallType.Get) - ConstantTable.GetInt32(18772)), CInt(CallByName(sender, StringTable.GetString(29221), CallType.Get) - ConstantTable.GetInt32(18780)))
        CallByName(sender, StringTable.GetString(29234), CallType.Set, scaled)
        CallByName(sender, StringTable.GetString(29245), CallType.Let, CType(ConstantTable.GetInt32(18800), ContentAlignment))
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.MouseEnter
        Dim source As Bitmap = New Bitmap(My.Resources.PharmacyButton2Hover)
        Dim scaled As Bitmap = New Bitmap(source, CInt(CallByName(sender, StringTable.GetString(29221), CallType.Get) - ConstantTable.GetInt32(18808)), CInt(CallByName(sender, StringTable.GetString(29221), CallType.Get) - ConstantTable.GetInt32(18816)))
        CallByName(sender, StringTable.GetString(29234), CallType.Set, scaled)
        CallByName(sender, StringTable.GetString(29245), CallType.Let, CType(ConstantTable.GetInt32(18836), ContentAlignment))
    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            With cp
                ' Extra window style bits from the table are ORed in when the window handle is
                ' created, so the base styles are kept.
                .ExStyle = .ExStyle Or ConstantTable.GetInt32(18840)
            End With
            Return cp
        End Get
    End Property
End Class
