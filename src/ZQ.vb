''' <summary>
''' A Windows Forms dialog that works out how many millilitres to add to an existing liquid to move
''' its strength from ExistingNicMg to DesiredNicMg. Button1 reads the four numeric inputs, sorts
''' the request into one of several cases, and writes the amount into the AddWhat and AddThis
''' labels. On load, Enter and Escape are mapped to Button1 and Button2, and a setting can make the
''' KeyPress handler suppress Enter.
''' </summary>
Public NotInheritable Class ZQ
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()


    End Sub

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click

        Dim CurrentMg, ExistingNicMg, ExistingSizeMl, ExistingBaseMg, DesiredNicMg As Decimal
        Dim SmallBottle, LargeBottle, A2bp As Boolean
        Dim RequestError As MsgBoxResult
        ExistingNicMg = Me.ExistingNicMg.Value
        ExistingBaseMg = Me.ExistingBaseMg.Value
        ExistingSizeMl = Me.ExistingSizeMl.Value
        DesiredNicMg = Me.DesiredNicMg.Value

        CurrentMg = 0
        SmallBottle = False
        LargeBottle = False
        A2bp = False


        ' The branches are tested in order and the first match wins. Equal strengths need nothing
        ' added.
        If (ExistingNicMg = DesiredNicMg) Then
            A2bp = True

        ElseIf (DesiredNicMg > ExistingNicMg) And (ExistingBaseMg <= DesiredNicMg) Then
            ' Raising strength when the base is not stronger than the target cannot be done by
            ' adding base, so these cases only show a message.
            SmallBottle = True

        ElseIf (DesiredNicMg = 18) And (ExistingNicMg < 18) Then
            SmallBottle = True

        ElseIf (DesiredNicMg > ExistingNicMg) And (ExistingBaseMg <= ExistingNicMg) Then
            SmallBottle = True

        ElseIf (DesiredNicMg = ExistingBaseMg) And (DesiredNicMg > ExistingNicMg) Then
            SmallBottle = True

        ElseIf (DesiredNicMg < ExistingNicMg) Then
            LargeBottle = True

        End If

        ' Both formulas are reached only when exactly one of two cases holds: LargeBottle (target
        ' below existing), or the default case (base > desired > existing).
        If SmallBottle = False Then
            If A2bp = False Then

                If LargeBottle = True Then
                    If DesiredNicMg = 0 Then
                        RequestError = MsgBox("A desired strength of 0 cannot be reached by adding nic.", MsgBoxStyle.OkOnly, Nothing)
                        AddThis.Text = CDec(0) & "ml"
                        Exit Sub
                    End If
                    ' This is V*(E-D)/D. For example, E=12, V=100 and D=6 give (1200-600)/6 = 100
                    ' ml. The zero check above prevents dividing by D=0.
                    CurrentMg = ((ExistingNicMg * ExistingSizeMl) - (ExistingSizeMl * DesiredNicMg)) / DesiredNicMg
                Else
                    ' For example, E=3, V=100, D=6 and B=12 give (300-600)/(6-12) = 50 ml, and 150
                    ' ml at (300+600)/150 = 6.
                    CurrentMg = ((ExistingNicMg * ExistingSizeMl) - (ExistingSizeMl * DesiredNicMg)) / (DesiredNicMg - ExistingBaseMg)

                End If

            End If

        End If

        If A2bp = True Then

            AddWhat.Text = "Amount to Add to Base:"
            AddThis.Text = CDec(0) & "ml"
            Exit Sub
        End If

        If SmallBottle = True Then

            RequestError = MsgBox("This Product requires a Large Bottle and Small Bottle to achieve this change. Please call out factory", MsgBoxStyle.OkOnly, Nothing)
            AddThis.Text = CDec(0) & "ml"
            Exit Sub
        End If

        If LargeBottle = True Then
            AddWhat.Text = "Amount of Nic"
            ' The amount is truncated to two decimals, not rounded.
            AddThis.Text = Int(CurrentMg * 100) / 100 & "ml"
            Exit Sub

        End If


        AddWhat.Text = "Amount to Add to Base:"
        AddThis.Text = Math.Round(CurrentMg, 2) & "ml"
        ' Scales the rounded millilitre result by NumericUpDown1 for the mg label.
        AddThisG.Text = Math.Round(CurrentMg * NumericUpDown1.Value, 2) & "mg"

    End Sub

    Private Sub Liquid_Tab_Dose_Calculator_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If My.Settings.DisableEnterKey = True Then

            ' Character 13 is the carriage return produced by Enter.
            If e.KeyChar = Chr(13) Then
                e.KeyChar = ""
            End If

        End If
    End Sub

    Private Sub Liquid_Tab_Dose_Calculator_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Me.AcceptButton = Button1
        Me.CancelButton = Button2


    End Sub

    Private Sub Button2_Click(sender As Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles ExistingNicMg.ValueChanged
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp("Tutorial", Me, "Liquid Tab Dose Calculator")
        Cursor.Clip = New Rectangle(0, 0, 0, 0)

    End Sub
End Class
