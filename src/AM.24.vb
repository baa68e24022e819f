Imports Gurock.SmartInspect

Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only OK clears the recipe; Cancel or closing the dialog leaves all data untouched.
    ''' </summary>
    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click
        Dim result As System.Windows.Forms.DialogResult = MessageBox.Show("Clear all data and start a new recipe?", "Clear confirmation", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
        If result <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        ClearRecipe(0)
    End Sub

    ''' <summary>
    ''' Empties the recipe on the window so that a new one can be typed: its name, its notes and
    ''' the twenty flavour rows (name, percentage, PG and VG percentages, check box). The base and
    ''' target fields in the defaults box keep their values. The one caller passes 0, and no other
    ''' value is passed anywhere, so the mode is not read.
    ''' </summary>
    Private Sub ClearRecipe(ByVal mode As Integer)
        txtRecName.Clear()
        Notes.Clear()
        For row As Integer = 1 To 20
            For Each field As String In New String() {"Name", "Pct", "PGPct", "VGPct"}
                For Each box As Control In Controls.Find("flav" & row & field, True)
                    box.Text = String.Empty
                Next
            Next
            For Each check As CheckBox In Controls.Find("flav" & row & "Check", True).OfType(Of CheckBox)()
                check.Checked = False
            Next
        Next
    End Sub

    Private Sub HelpToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem3.Click
        Try
            ' The bare file name resolves against the current working directory and opens in the
            ' PDF viewer Windows associates with the file, so a missing file or no associated
            ' viewer throws here.
            Dim helpProcess As Process = Process.Start("Juice_Grinder_-_Users_guide.pdf")
        Catch ex As Exception
            ' The full exception goes to the log because the user sees only a generic notice.
            SiAuto.Main.LogException("Error opening the users guide.", ex)
            Dim answer As MsgBoxResult = MsgBox("Error opening the PDF.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, Application.ProductName)
        End Try
    End Sub

End Class
