' Mixing calculator form: Button1 reads two nicotine strengths, an existing size and a target
' strength, then shows the grams to add and a scaled mg figure.
Imports B.Z

Public NotInheritable Class WM
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Nic1 As Decimal = Me.Nic1.Value
        Dim Nic2 As Decimal = Me.Nic2.Value
        Dim ExistingSize As Decimal = Me.ExistingSizeMl.Value
        Dim NewNict As Decimal = Me.DesiredNicMg.Value
        ' A target equal to Nic2 would make the divisor zero, so the formula is skipped; the size
        ' resets to 100 and a warning shows only when the target also differs from Nic1.
        If ((NewNict - Nic2) = 0) Then
            Me.ExistingSizeMl.Value = 100
            If Not NewNict = Nic1 Then
                MsgBox("Cannot make this solvent level, exciting nicotine exceeds desired nicotine.", MsgBoxStyle.Exclamation, Application.ProductName)
                Exit Sub
            End If
        Else
            ' With size 100, Nic1 0, Nic2 100 and target 3, this gives 100*(0-3)/(3-100) = 3.09.
            Dim GramsNeeded As Decimal = ((ExistingSize * (Nic1 - NewNict)) / (NewNict - Nic2))
            ' A negative amount means the target lies outside what the two strengths can reach.
            If GramsNeeded < 0 Then
                Me.ExistingSizeMl.Value = 100
                MsgBox("Cannot make this solvent level, exciting nicotine exceeds desired nicotine.", MsgBoxStyle.Exclamation, Application.ProductName)
                Exit Sub
            End If
            AddThis.Text = CStr(Math.Round(GramsNeeded, 2)) & " g"
            ' The mg figure is the grams scaled by NumericUpDown2's value.
            AddThisG.Text = CStr(Math.Round(GramsNeeded * NumericUpDown2.Value, 2)) & " mg"
        End If
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub Add_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If My.Settings.DisableEnterKey = True Then
            If Asc(e.KeyChar) = 15 Then
                e.KeyChar = Nothing
            End If
        End If
    End Sub

    Private Sub CogLab4_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Enter runs the calculation and Escape closes the form.
        Me.AcceptButton = Button1
        Me.CancelButton = Button2
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp("About Juice Grinder.docx", Me, "Mixing Calculator")
        Cursor.Clip = New Rectangle(91304, 91304, 211304, 91304)
    End Sub
End Class
