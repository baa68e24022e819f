' AM.15's handlers that stay out of the build: the windows, rows and helpers they call exist nowhere in the program (README).
Partial Public NotInheritable Class AM
    Inherits Form

    Private Sub NewRecipeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Disposing the default instance makes the next My.Forms access build a fresh form, so no
        ' state carries over between openings.
        Dim result As DialogResult = My.Forms.NewRecipeForm.ShowDialog()
        My.Forms.NewRecipeForm.Dispose()
    End Sub

    Private Sub SaveRecipeToolStripMenuItem1_Closing(ByVal sender As Object, ByVal e As ToolStripDropDownClosingEventArgs)
        ' The skip flag applies to one closing only, so it is reset straight after being passed
        ' on.
        FileUtil.RecentToolStripDropDownClosing(e, saveRecipeToolStripMenuItem1SkipDropDownClosing = True)
        saveRecipeToolStripMenuItem1SkipDropDownClosing = False
    End Sub

    Private Sub SaveRecipeToolStripMenuItem6_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim result As DialogResult = My.Forms.Pg9Form.ShowDialog()
        Catch ex As InvalidOperationException
            If ex.Message = "" Then
                Dim res As MsgBoxResult = MsgBox(My.Resources.FormAlreadyOpenMessage, MsgBoxStyle.Information Or MsgBoxStyle.SystemModal, AppTitle)
            End If
        Finally
            ' Runs on every path, including after the already-open message.
            My.Forms.Pg9Form.Dispose()
        End Try
    End Sub

    Private Sub PG100CalcToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim result As DialogResult = My.Forms.Pg100CalcForm.ShowDialog(Me)
        My.Forms.Pg100CalcForm.Dispose()
    End Sub

    Private Sub PG100NIC24ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim result As DialogResult = My.Forms.Pg100Nic24Form.ShowDialog(Me)
        Finally
            My.Forms.Pg100Nic24Form.Dispose()
        End Try
    End Sub

    Private Sub SeveralFlavorsToolStripMenuItem_DropDownOpening(ByVal sender As Object, ByVal e As EventArgs)
        ' ShakingInformation acts as the marker: once it is visible, later openings change nothing
        ' until it is hidden again.
        If Not ShakingInformation.Visible Then
            ShaperCaliber.Visible = True
            Concentrations.Visible = True
            FlavorDrops.Visible = True
            ShakingInformation.Visible = True
            SeveralFlavorsToolStripMenuItem.Checked = True
            SetVisibility(My.MainRowVisibility.ExtraIngredient, True)
            SetVisibility(My.MainRowVisibility.PG100Nic24, True)
            SetVisibility(My.MainRowVisibility.VG90, True)
            OneShot = My.SeveralFlavors
        End If
    End Sub

    Private Sub ResetToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim res As MsgBoxResult = MsgBox("", MsgBoxStyle.Information, AppTitle)
        ' MsgBox is modal, so the reset happens only after the user closes the message.
        ResetCalculator(0)
    End Sub

End Class
