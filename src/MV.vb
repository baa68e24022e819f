' A form for mixing up to three bases, A, B and C, each given as mg concentration, mL volume and
' PG percent. The calculate button divides by total volume to get the volume-weighted mean
' concentration and PG percent of the mix, and takes VG as the rest of 100. Handlers on the PG
' inputs keep each base's VG label at the complement. Load switches between a fixed auto-sized
' layout and a resizable, DPI-scaled one, and the clear button zeroes every input and result.
Partial Public NotInheritable Class MV

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim mgA As Decimal = CDec(baseAmg.Text)
        Dim mgB As Decimal = CDec(baseBmg.Text)
        Dim mgC As Decimal = CDec(baseCmg.Text)
        Dim mlA As Decimal = CDec(baseAmL.Text)
        Dim mlB As Decimal = CDec(baseBmL.Text)
        Dim mlC As Decimal = CDec(baseCmL.Text)
        Dim pgA As Decimal = CDec(baseAPG.Text)
        Dim pgB As Decimal = CDec(baseBPG.Text)
        Dim pgC As Decimal = CDec(baseCPG.Text)
        Dim x, Y, Z As Decimal

        Try
            ' Decimal division throws when all three mL are zero, so that case goes to the
            ' DivideByZeroException handler before any result label changes. Example: 6 mg in 10
            ' mL plus 12 mg in 10 mL gives 180 / 20 = 9.
            x = ((mgA * mlA + (mgB * mlB) + (mgC * mlC)) / (mlA + mlB + mlC))
            ' Y is the total volume times 100, so resultml shows the plain total mL.
            Y = ((mlA + mlB + mlC) * 100)
            resultmg.Text = CStr(x)
            resultml.Text = CStr(Y / 100)
            ' Only a total of 0.01 mL or less returns here, after the mg and mL results are set
            ' but before the PG and VG labels change. Example: 0.005 mL gives Y = 0.5, and Y - 1 =
            ' -0.5.
            If (Y - 1 <= 0) Then
                Return
            End If
            ' Both Z and Y carry the factor 100, which cancels. Example: 70 PG at 10 mL and 50 PG
            ' at 10 mL give Z = 120000 and Y = 2000, so 60.
            Z = ((pgA * mlA) + (pgB * mlB) + (pgC * mlC)) * 100
            resultPG.Text = CStr(Z / Y)
            ' Reads back the PG text just written, so PG 60 gives VG 40.
            resultvg.Text = CStr(100 - CDbl(resultPG.Text))

        Catch ex As DivideByZeroException
            ' cannot divide by zero
            Dim result1 As MsgBoxResult = MsgBox("Please Enter Valid Numeric Values", MsgBoxStyle.OkOnly)
        Catch ex As Exception
            Dim result2 As MsgBoxResult = MsgBox("Problem Encountered. Get Ralvolix To Fix Code", MsgBoxStyle.OkOnly)
        End Try

    End Sub

    Private Sub resultvg_Click(sender As Object, e As EventArgs) Handles resultvg.Click

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Closes this form, then writes to the default MV instance: result mg to base B mg, PG to
        ' base C mL, and VG to base C PG.
        Button1.PerformClick()
        My.Forms.MV.baseBmg.Text = Trim(resultmg.Text)
        My.Forms.MV.baseCmL.Text = resultPG.Text
        My.Forms.MV.baseCPG.Text = resultvg.Text
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        baseAmg.Text = CStr(0)
        baseBmg.Text = CStr(0)
        baseCmg.Text = CStr(0)
        baseAmL.Text = CStr(0)
        baseBmL.Text = CStr(0)
        baseCmL.Text = CStr(0)
        baseAPG.Text = CStr(0)
        baseBPG.Text = CStr(0)
        baseCPG.Text = CStr(0)
        resultmg.Text = CStr(0)
        resultml.Text = CStr(0)
        resultPG.Text = CStr(0)
        resultvg.Text = CStr(0)
    End Sub

    Private Sub MV_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' While the flag on AM is set, a comma typed in key presses this form handles becomes a
        ' decimal point.
        If My.Forms.AM.SZA Then
            If e.KeyChar = ","c Then
                e.KeyChar = "."c
            End If
        End If
    End Sub

    Private Sub MV_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Enter runs the calculation and Escape closes the form.
        Me.AcceptButton = Button2
        Me.CancelButton = Button1
        If My.Settings.ResizableForms Then
            Me.AutoSize = False
            Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
            Me.MaximizeBox = True
            Resizer1.MinimumSize = New Size(1407, 572)
            Resizer1.Enabled = True
            Utilities.ApplyDpiScaling(Me)
            Return
        End If
        Me.AutoSize = True
        Resizer1.Enabled = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MaximizeBox = False
    End Sub

    Private Sub baseAPG_ValueChanged(sender As Object, e As EventArgs) Handles baseAPG.ValueChanged
        ' Keeps VG at 100 minus PG, so PG 70 shows VG 30.
        baseAVG.Text = CStr(100 - baseAPG.Value)
    End Sub

    Private Sub baseBPG_ValueChanged(sender As Object, e As EventArgs) Handles baseBPG.ValueChanged
        baseBVG.Text = CStr(100 - baseBPG.Value)
    End Sub

    Private Sub baseCPG_ValueChanged(sender As Object, e As EventArgs) Handles baseCPG.ValueChanged
        baseCVG.Text = CStr(100 - baseCPG.Value)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Utilities.ShowHelp("A.chm", Me, "H33")
        ' Assigning an empty rectangle lifts any confinement of the cursor.
        Cursor.Clip = New Rectangle(0, 0, 0, 0)
    End Sub

    Private Sub baseAmg_ValueChanged(sender As Object, e As EventArgs) Handles baseAmg.ValueChanged

    End Sub
End Class
