Imports System.Drawing.Printing

Partial Public NotInheritable Class AM
    Inherits Form

    Public showPrintPreview As Object
    Private menuMouseIsDown As Boolean
    Public Shared showErrorDetails As Boolean

    ' <summary>
    ' Creates a new recipe
    ' </summary>
    ' <param name="sender">Reference to object</param>
    ' <param name="e">Event arguments</param>
    ' <remarks></remarks>
    Private Sub MenuNewClick(ByVal sender As Object, ByVal e As EventArgs) Handles NewRecipeToolStripMenuItem.Click, NewRecipeToolStripMenuItem1.Click
        'Performs the New Session Methods
        Dim result As DialogResult = V.L.QM.ShowDialog(Me)
        ' Dispose runs after the dialog closes, whatever it returned. It is skipped if ShowDialog
        ' throws.
        V.L.QM.Dispose()
    End Sub

    ' <summary>
    ' Show the printer setup dialog
    ' </summary>
    ' <param name="sender">Reference to object</param>
    ' <param name="e">Event arguments</param>
    ' <remarks></remarks>
    Private Sub PrintSetupClick(ByVal sender As Object, ByVal e As EventArgs) Handles PrintSetupToolStripMenuItem.Click, PrintSetupToolStripMenuItem1.Click
        ' The chosen printer stays in PrintDialog1.PrinterSettings, which the print handler reads
        ' later.
        Dim result As DialogResult = PrintDialog1.ShowDialog()
    End Sub

    ' <summary>
    ' Add an additional flavor calculator to the panel
    ' </summary>
    ' <param name="sender">Reference to object</param>
    ' <param name="e">Event arguments</param>
    ' <remarks></remarks>
    Private Sub AddAdditionalFlavorCalculatorClick(ByVal sender As Object, ByVal e As EventArgs) Handles AddAdditionalFlavorCalculatorToolStripMenuItem.Click
        ' OLA.A runs when LLA.A or SLN.A is false. TDA.W runs only when LLA.A is true, and after
        ' OLA.A when both run.
        If LLA.A(V.L.VM) Then
            If Not SLN.A(V.L.VM) Then
                OLA.A(V.L.VM)
                TDA.W(V.L.VM)
            Else
                TDA.W(V.L.VM)
            End If
        Else
            OLA.A(V.L.VM)
        End If
    End Sub

    ' <summary>
    ' Mouse down click event
    ' </summary>
    ' <param name="sender">Reference to object</param>
    ' <param name="e">Event arguments</param>
    ' <remarks></remarks>
    Private Sub MenuMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MenuStrip.MouseDown
        'Toggle menu to mouse down
        menuMouseIsDown = True
    End Sub

End Class
