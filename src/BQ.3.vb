' A sealed Windows Forms form whose load routine styles its controls and shows or hides them, and
' whose closing routine hands the form to CD.W. A single Utility instance does all the styling.
' Show/hide values come mostly from switches under XV.BQ, and a few from Hcn.DWQ(7027). Gradient
' colours all come from the same Hcn.DWQ(7003) value. Some controls are passed more than once with
' different switches, so the order of the calls decides which switch is applied last.
Partial Public NotInheritable Class BQ
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public PQ As Object

    ''' <summary>
    ''' Creates one Utility and reuses it for every call. Every control is reached as a member of H
    ''' rather than of Me. Each ApplyComponentVisible call pairs one control with the value that
    ''' decides its visibility, and each ApplyComponentGradientColors call pairs one control with a
    ''' colour source.
    ''' </summary>
    Private Sub BQ_Load(sender As Object, e As EventArgs)
        Dim util = New Utility()
        util.ApplyComponentColor(H.GroupBox4)
        ' Label43 and the four check boxes each have their own XV.BQ switch, so any of them can be
        ' hidden independently of the rest.
        util.ApplyComponentVisible(H.Label43, XV.BQ.ShowProductionSummary)
        util.ApplyComponentVisible(H.ChkExtracted, XV.BQ.ShowExtractedDetails)
        util.ApplyComponentVisible(H.ChkDisposals, XV.BQ.ShowDisposalDetails)
        util.ApplyComponentVisible(H.ChkShrink, XV.BQ.ShowShrinkDetails)
        util.ApplyComponentVisible(H.ChkInventory, XV.BQ.ShowInventory)

        ' Hcn.DWQ(7003) is evaluated again on every call rather than read once into a local.
        ' Pointing the gradient at a different source therefore means editing every one of these
        ' lines, including the paired calls further down.
        util.ApplyComponentGradientColors(H.LblProductionQty, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.TxtProductionQty, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.TxtProductionPounds, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblTareChecked, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.TxtTareChecked, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblGrassStickersApplied, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.TxtGrassStickersApplied, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblPounds, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.TxtPounds, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblBoxes, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.TxtBoxes, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblExtractionQty, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.TxtPalletPounds, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblSpilloverGain, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblRejects, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblGrassCleaningsQty, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblRiffleBox, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblDickeyPickersQty, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblConveyorScalperQty, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblTouchUp, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblNonUniformQty, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblNonSellableBinLeaf, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblLooseOnFloorQty, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblGrinderOrientedSort, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblOfficeOther, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblMoistureLoss, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblUnknownLoss, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.TxtLblShrink, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblShrinkPercentage, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.LblPresingPoundsLost, Hcn.DWQ(7003))

        ' The two check boxes get the same gradient source as the labels and text boxes above.
        util.ApplyComponentGradientColors(H.ChkCurrentMonth, Hcn.DWQ(7003))
        util.ApplyComponentGradientColors(H.ChkCurrentMonthDetails, Hcn.DWQ(7003))

        ' These four LblTmp labels take their visibility from Hcn.DWQ(7027) instead of an XV.BQ
        ' switch, so they follow a different setting than the rest of the form.
        util.ApplyComponentVisible(H.LblTmpTareChecked, Hcn.DWQ(7027))
        util.ApplyComponentVisible(H.LblTmpGrassStickersApplied, Hcn.DWQ(7027))
        util.ApplyComponentVisible(H.LblTmpPounds, Hcn.DWQ(7027))
        util.ApplyComponentVisible(H.LblTmpBoxes, Hcn.DWQ(7027))

        ' Label and text box pairs share one switch, so each pair appears or disappears together.
        util.ApplyComponentVisible(H.LblMoisture, XV.BQ.ShowMoisture)
        util.ApplyComponentVisible(H.TxtMoisture, XV.BQ.ShowMoisture)
        util.ApplyComponentVisible(H.LblGrassRemnantsRemoved, XV.BQ.ShowGrassCleaningsAndSmallLeafCleanings)
        util.ApplyComponentVisible(H.TxtGrassRemnantsRemoved, XV.BQ.ShowGrassCleaningsAndSmallLeafCleanings)
        util.ApplyComponentVisible(H.LblSmallLeafQty, XV.BQ.ShowSmallLeaf)
        util.ApplyComponentVisible(H.TxtSmallLeafQty, XV.BQ.ShowSmallLeaf)
        util.ApplyComponentVisible(H.LblPresshouseQty, XV.BQ.ShowPresshouse)
        util.ApplyComponentVisible(H.TxtPresshouseQty, XV.BQ.ShowPresshouse)
        ' LblRedryingPoundsLost, LblRedryingPoundsLostPercent and TxtRedryingPoundsLost are passed
        ' again near the end with XV.BQ.ShowTip. Those later calls run after these, so ShowTip is
        ' the last value applied to them.
        util.ApplyComponentVisible(H.LblRedryingPoundsLost, XV.BQ.ShowPresshouse)
        util.ApplyComponentVisible(H.LblRefined, XV.BQ.ShowRefined)
        util.ApplyComponentVisible(H.LblFat, XV.BQ.ShowFat)
        util.ApplyComponentVisible(H.LblLamination, XV.BQ.ShowLamination)
        util.ApplyComponentVisible(H.LblBadStock, XV.BQ.ShowBadStock)
        util.ApplyComponentVisible(H.LblPiles, XV.BQ.ShowPiles)
        util.ApplyComponentVisible(H.LblFloorSweep, XV.BQ.ShowFloorSweep)
        util.ApplyComponentVisible(H.LblOvermillMisroute, XV.BQ.ShowOvermill)
        util.ApplyComponentVisible(H.LblDumpBack, XV.BQ.ShowDumpBack)
        util.ApplyComponentVisible(H.LblDestemmerPounds, XV.BQ.ShowTipBack)
        util.ApplyComponentVisible(H.LblTailbandsQty, XV.BQ.ShowTailbandsPunch)
        util.ApplyComponentVisible(H.LblTailbandsRepack, XV.BQ.ShowTailbandsRepack)
        ' The three Hcn labels have no switches of their own. They follow ShowTailbandsPunch
        ' together with LblTailbandsQty.
        util.ApplyComponentVisible(H.LblHcnGrinderSlabs, XV.BQ.ShowTailbandsPunch)
        util.ApplyComponentVisible(H.LblHcnForklift, XV.BQ.ShowTailbandsPunch)
        util.ApplyComponentVisible(H.LblHcnEmployees, XV.BQ.ShowTailbandsPunch)
        util.ApplyComponentVisible(H.LblTare, XV.BQ.ShowTare)
        util.ApplyComponentVisible(H.LblTailBandsTrimmed, XV.BQ.ShowTailbandsRepack)
        util.ApplyComponentVisible(H.LblTailBandsBoxesTrimmed, XV.BQ.ShowTailbandsRepack)
        util.ApplyComponentVisible(H.LblDeStemmerBulkInventory, XV.BQ.ShowTipBack)
        util.ApplyComponentVisible(H.TxtDeStemmerBulkInventory, XV.BQ.ShowTipBack)
        util.ApplyComponentVisible(H.LblRedryingPoundsLostPercent, XV.BQ.ShowPresshouse)
        util.ApplyComponentVisible(H.LblPresingPoundsLostPercent, XV.BQ.ShowPresshouse)
        util.ApplyComponentVisible(H.TxtShrinkPercentage, XV.BQ.ShowPresshouse)
        util.ApplyComponentVisible(H.TxtPresingPoundsLost, XV.BQ.ShowPresshouse)
        util.ApplyComponentVisible(H.TxtRedryingPoundsLost, XV.BQ.ShowPresshouse)
        ' From here each control is given its visibility first and then its gradient, always with
        ' the same Hcn.DWQ(7003) source used above.
        util.ApplyComponentVisible(H.LblExcessLeaf, XV.BQ.ShowExcessLeaf)
        util.ApplyComponentGradientColors(H.LblExcessLeaf, Hcn.DWQ(7003))

        util.ApplyComponentVisible(H.LblTrimmingsDestemmed, XV.BQ.ShowTrimmingsDestemmed)
        util.ApplyComponentGradientColors(H.LblTrimmingsDestemmed, Hcn.DWQ(7003))

        util.ApplyComponentVisible(H.LblScraps, XV.BQ.ShowScraps)
        util.ApplyComponentGradientColors(H.LblScraps, Hcn.DWQ(7003))

        util.ApplyComponentVisible(H.LblBarrelPickups, XV.BQ.ShowBarrelPickups)
        util.ApplyComponentGradientColors(H.LblBarrelPickups, Hcn.DWQ(7003))

        util.ApplyComponentVisible(H.LblStemsPounds, XV.BQ.ShowStemsPounds)
        util.ApplyComponentGradientColors(H.LblStemsPounds, Hcn.DWQ(7003))

        ' RadSpecialty is hidden with a literal False, so no setting can show it from this method.
        util.ApplyComponentVisible(H.RadSpecialty, False)
        ' These three calls revisit controls already set with ShowPresshouse. Running last, they
        ' leave ShowTip as the final value passed for each. Moving them above the ShowPresshouse
        ' calls would reverse which switch is applied last.
        util.ApplyComponentVisible(H.TxtRedryingPoundsLost, XV.BQ.ShowTip)
        util.ApplyComponentVisible(H.LblRedryingPoundsLost, XV.BQ.ShowTip)
        util.ApplyComponentVisible(H.LblRedryingPoundsLostPercent, XV.BQ.ShowTip)
        ' LblTailBandsBoxesTrimmed was already passed with the same ShowTailbandsRepack switch, so
        ' its repeated call passes an identical value.
        util.ApplyComponentVisible(H.LblTailbandsPackaged, XV.BQ.ShowTailbandsRepack)
        util.ApplyComponentVisible(H.LblRepackagingRejects, XV.BQ.ShowTailbandsRepack)
        util.ApplyComponentVisible(H.LblTailBandsBoxesTrimmed, XV.BQ.ShowTailbandsRepack)

    End Sub

    ''' <summary>
    ''' The only closing step is passing this form instance to CD.W. Nothing is cancelled or checked
    ''' here.
    ''' </summary>
    Private Sub BQ_FormClosing(sender As Object, e As EventArgs)
        Call CD.W(Me)
    End Sub

End Class
