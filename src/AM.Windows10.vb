' The main window's menu items that open the batch windows, the cost calculator and the web browser.
Partial Public NotInheritable Class AM

    ''' <summary>Opens the e-liquid cost calculator.</summary>
    Private Sub CostOfMixingJuicingCalculatorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CostOfMixingJuicingCalculatorToolStripMenuItem.Click
        My.Forms.BQ.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the web browser, from which page text is copied into the recipe.</summary>
    Private Sub ImportRecipeDataFromWebToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ImportRecipeDataFromWebToolStripMenuItem.Click
        My.Forms.NV.Show()
    End Sub

    ''' <summary>Opens the batch production sheet.</summary>
    Private Sub BatchSizeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BatchSizeToolStripMenuItem.Click
        My.Forms.Y.Show()
    End Sub

    ''' <summary>Opens the batch cost and markup calculator.</summary>
    Private Sub CalculateBatchCostToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CalculateBatchCostToolStripMenuItem.Click
        My.Forms.D.Show()
    End Sub

End Class
