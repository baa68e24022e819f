''' <summary>
''' Computes how much of two bottles of different strength to mix to reach a desired volume and
''' concentration. Button1 reads the four inputs, solves the mixing equation, validates the result
''' and writes the two amounts plus scaled copies to labels. Load maps Enter and Escape to Button1
''' and Button2, and KeyPress can cancel Enter typed into the form.
''' </summary>
Public NotInheritable Class Dosing_Calculator
    Private Sub Dosing_Calculator_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If My.Settings.DisableEnterKey = True Then
            If e.KeyChar = Chr(Keys.Return) Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Dim l2 As Decimal
        Dim l1 As Decimal
        Dim n1 As Decimal
        Dim des As Decimal

        l2 = l1Mg.Value
        l1 = l2Mg.Value
        n1 = desiredMl.Value
        des = DesiredNic.Value
        ' Zeroed first so every early exit leaves the scaled labels at zero.
        AddThisG.Text = 0D
        AddThis2G.Text = 0D


        If (l1 - l2) = 0 Then
            Dim bb As MsgBoxResult = MsgBox("Division by Zero", 0, Application.ProductName)
            AddThis1.Text = 0D
            AddThis2.Text = 0D
            Exit Sub
        End If

        ' Solves n1*des = n2*l2 + (n1-n2)*l1 for n2; with l2=0, l1=18, n1=30 and des=6, n2 is
        ' (540-180)/18 = 20 and the other bottle gets 10.
        Dim n2 As Decimal = (((l1 * n1) - (des * n1)) / (l1 - l2))

        ' Goes negative when des lies outside the two strengths, e.g. des=20 with strengths 0 and
        ' 18.
        If n2 < 0 Then
            Dim bb As MsgBoxResult = MsgBox("Result Less than 0ml or 0mg/ml from Bottle 2.", 0, Application.ProductName)
            AddThis1.Text = 0D
            AddThis2.Text = 0D
            Exit Sub
        End If

        Dim BrightGreen As Decimal = n1 - n2
        ' Goes negative when n2 exceeds n1, e.g. strengths 3 and 18 with des=0 give n2=36 for 30.
        If BrightGreen < 0 Then
            Dim bb As MsgBoxResult = MsgBox("Desired Concentration Higher than Bottle 1s Concentration.", 0, Application.ProductName)
            ' Shows n2 unrounded, unlike the normal path.
            AddThis1.Text = n2
            AddThis2.Text = 0D
            Exit Sub
        End If

        AddThis1.Text = (n2).ToDecString(2)
        AddThis2.Text = (BrightGreen).ToDecString(2)

        ' The scaled labels are set only on this path, so early exits leave them at zero.
        AddThisG.Text = (n2 * NumericUpDown1.Value).ToDecString(2)
        AddThis2G.Text = (BrightGreen * NumericUpDown2.Value).ToDecString(2)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dispose()
    End Sub

    Private Sub Dosing_Calculator_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.AcceptButton = Button1
        Me.CancelButton = Button2
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp("http://www.vapemods.example/vb", Me, "")
        ' An empty rectangle lifts any cursor confinement.
        System.Windows.Forms.Cursor.Clip = New Rectangle(0, 0, 0, 0)
    End Sub
End Class
