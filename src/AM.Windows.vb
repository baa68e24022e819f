' The main window's menu items that open the side windows.
Partial Public NotInheritable Class AM

    ''' <summary>Opens the Dilution window: the PG or VG to add to reach a ratio.</summary>
    Private Sub AddAdditionalPGVGCalculatorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddAdditionalPGVGCalculatorToolStripMenuItem.Click
        My.Forms.OQ.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the E-liquid Calculator: how long the nicotine on hand lasts.</summary>
    Private Sub VapingConsumptionCalculatorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VapingConsumptionCalculatorToolStripMenuItem.Click
        My.Forms.Main.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the dosing calculator: two nicotine stocks to a strength and volume.</summary>
    Private Sub CombineNicotineToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CombineNicotineToolStripMenuItem.Click
        My.Forms.Dosing_Calculator.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the Flavor Calculations: a mix of three bases.</summary>
    Private Sub DetermineNicotineAndPGVGLevelsAfterMixingSeveralLiquidsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DetermineNicotineAndPGVGLevelsAfterMixingSeveralLiquidsToolStripMenuItem.Click
        My.Forms.MV.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the blending window: PG and VG of two blended bases.</summary>
    Private Sub FindPGVGLevelAfterMixing2LiquidsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FindPGVGLevelAfterMixing2LiquidsToolStripMenuItem.Click
        My.Forms.LM.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the cost calculations.</summary>
    Private Sub VapingCostByMLToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VapingCostByMLToolStripMenuItem.Click
        My.Forms.HS.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the Round 5 Time Calculator: how long the stock lasts and what a period needs.</summary>
    Private Sub NicotineConsumptionAndNeedsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NicotineConsumptionAndNeedsToolStripMenuItem.Click
        My.Forms.IW.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the quantities in stock.</summary>
    Private Sub IngredientsTrackingSheetToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles IngredientsTrackingSheetToolStripMenuItem.Click
        My.Forms.[IS].ShowDialog(Me)
    End Sub

    ''' <summary>Opens the Quick Add Calculator.</summary>
    Private Sub QuickCalcToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles QuickCalcToolStripMenuItem.Click
        My.Forms.QA.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the volts, amps, watts and ohms calculator.</summary>
    Private Sub OhmsLawCalculatorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OhmsLawCalculatorToolStripMenuItem.Click
        My.Forms.SV.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the Mixing Calculator: how much of a second strength to add.</summary>
    Private Sub FindAmountOfLiquid2ToAddTo1ToFToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FindAmountOfLiquid2ToAddTo1ToFToolStripMenuItem.Click
        My.Forms.WM.ShowDialog(Me)
    End Sub

    ''' <summary>Opens Create a Grinder: concentrate or diluent to reach a percentage.</summary>
    Private Sub FlavorPercentageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FlavorPercentageToolStripMenuItem.Click
        My.Forms.ModelSizing.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the licence window.</summary>
    Private Sub AddonRegistrationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddonRegistrationToolStripMenuItem.Click
        My.Forms.FS.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the Active Grinders List.</summary>
    Private Sub SteepingEJuicesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SteepingEJuicesToolStripMenuItem.Click
        My.Forms.KM.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the list of flavour amounts.</summary>
    Private Sub SimpleResultListToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleResultListToolStripMenuItem.Click
        My.Forms.ShowFlavors.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the Batches window.</summary>
    Private Sub BatchLogbookToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BatchLogbookToolStripMenuItem.Click
        My.Forms.WarningScreenWithTextEntry.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the Shopping List.</summary>
    Private Sub ShoppingListToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ShoppingListToolStripMenuItem.Click
        My.Forms.Dialog_InventoryItemPicker.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the label writer.</summary>
    Private Sub PrintDymoBottleLabelToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintDymoBottleLabelToolStripMenuItem.Click
        My.Forms.FW.ShowDialog(Me)
    End Sub

    ''' <summary>Opens the sales records.</summary>
    Private Sub SalesLogbookToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SalesLogbookToolStripMenuItem.Click
        My.Forms.AA.ShowDialog(Me)
    End Sub

End Class
