' AM.31's handlers that stay out of the build: Splitpercentage, RecLoad and the window AdditionalFlavoring
' exist nowhere in the program (README).
Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    Private Sub DX100mlToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label2.Text = Splitpercentage(75)
        Label1.Text = Splitpercentage(15)
    End Sub

    Private Sub PG75VG100mlToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label2.Text = Splitpercentage(75)
        Label1.Text = Splitpercentage(25)
    End Sub

    Private Sub PG85VG100mlToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label2.Text = Splitpercentage(85)
        Label1.Text = Splitpercentage(15)
    End Sub

    Private Sub MgToolStripMenuItem46_Click(sender As System.Object, e As System.EventArgs)
        RecLoad("NIC1865MG")
    End Sub

    Private Sub AddAdditionalFlavorCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim result As System.Windows.Forms.DialogResult = AdditionalFlavoring.ShowDialog()
        ' ShowDialog does not dispose the form when it closes. Disposing it here gives the next
        ' menu click a new default instance.
        AdditionalFlavoring.Dispose()
    End Sub

End Class
