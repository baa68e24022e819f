''' <summary>
''' Computes the PG and VG percentages of a blend of two liquids by weighting each liquid's
''' fractions by its volume, and shows the results in AddThis2 (PG) and AddThis1 (VG). Mirrored
''' change handlers keep each liquid's PG and VG spinners summing to 100. When RadioButton2 is
''' checked, both volumes are read from NumericUpDown2 and NumericUpDown1 instead. In demo mode, the
''' KeyPress handler discards Enter.
''' </summary>
Public NotInheritable Class LM

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Spinner values are percentages, so dividing by 100 gives fractions, and the sum
            ' check below compares against 1.
            Dim pg1 As Decimal = l1PG.Value / 100
            Dim vg1 As Decimal = l1VG.Value / 100
            Dim vol1 As Decimal = l1Vol.Value
            If RadioButton2.Checked Then
                vol1 = NumericUpDown2.Value
            End If
            Dim pg2 As Decimal = l2PG.Value / 100
            Dim vg2 As Decimal = l2VG.Value / 100
            Dim vol2 As Decimal = l2Vol.Value
            If RadioButton2.Checked Then
                vol2 = NumericUpDown1.Value
            End If

            ' Guards the division by the total volume below, and resets both outputs to 0 before
            ' leaving.
            If vol1 + vol2 = 0 Then
                MsgBox("The total volume must be greater than zero.", MsgBoxStyle.Exclamation, Application.ProductName)
                AddThis2.Text = CStr(0D)
                AddThis1.Text = CStr(0D)
                Exit Sub
            End If

            If pg1 + vg1 > 1 OrElse pg2 + vg2 > 1 Then
                MsgBox("PG and VG together cannot be more than 100%.", MsgBoxStyle.Exclamation, Application.ProductName)
                AddThis2.Text = CStr(0D)
                AddThis1.Text = CStr(0D)
                Exit Sub
            End If

            ' This is a volume-weighted average: 10 units at 70% PG plus 30 units at 50% PG gives
            ' (7 + 15) / 40 = 0.55, shown as 55%. Math.Round on Decimal rounds midpoints to even.
            Dim pgMix As Decimal = ((pg1 * vol1) + (pg2 * vol2)) / (vol1 + vol2)
            Dim vgMix As Decimal = ((vg1 * vol1) + (vg2 * vol2)) / (vol1 + vol2)
            AddThis2.Text = CStr(Math.Round(pgMix * 100, 2)) & "%"
            AddThis1.Text = CStr(Math.Round(vgMix * 100, 2)) & "%"
        Catch ex As Exception
            Utilities.LogError("LM.vb", ex)
            MsgBox("Error computing the amount of blend necessary. Error: " & ex.ToString(), MsgBoxStyle.Critical, Application.ProductName)
        End Try
    End Sub


    ''' <summary>
    ''' Setting KeyChar to the null character discards Enter (code 13) while the license is a demo.
    ''' </summary>
    Private Sub Controls_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If MyLicensing.Licensing.IsDemo Then
            If Asc(e.KeyChar) = 13 Then
                e.KeyChar = vbNullChar
            End If
        End If
    End Sub

    Private Sub LM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AcceptButton = Button1
        Me.CancelButton = Button2
    End Sub

    Private Sub l1Vol_ValueChanged(sender As Object, e As EventArgs) Handles l1Vol.ValueChanged

    End Sub

    ''' <summary>
    ''' Writing VG raises l1VG_ValueChanged, which writes back the same PG value; because that value
    ''' is unchanged, no further event follows. For example, PG 70 sets VG to 30.
    ''' </summary>
    Private Sub l1PG_ValueChanged(sender As Object, e As EventArgs) Handles l1PG.ValueChanged
        l1VG.Value = 100 - l1PG.Value
    End Sub

    Private Sub l1VG_ValueChanged(sender As Object, e As EventArgs) Handles l1VG.ValueChanged
        l1PG.Value = 100 - l1VG.Value
    End Sub

    Private Sub l2Vol_ValueChanged(sender As Object, e As EventArgs) Handles l2Vol.ValueChanged

    End Sub

    ''' <summary>
    ''' Applies the same two-way mirroring to the second liquid's spinners.
    ''' </summary>
    Private Sub l2PG_ValueChanged(sender As Object, e As EventArgs) Handles l2PG.ValueChanged
        l2VG.Value = 100 - l2PG.Value
    End Sub

    Private Sub l2VG_ValueChanged(sender As Object, e As EventArgs) Handles l2VG.ValueChanged
        l2PG.Value = 100 - l2VG.Value
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Utilities.ShowHelp("User_Guide.chm", Me, "Manufacturing_Pharmaceutical/Blending.htm")
        ' An empty rectangle releases any cursor confinement once the help window has opened.
        Cursor.Clip = New Rectangle(0, 0, 0, 0)
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

    End Sub
End Class
