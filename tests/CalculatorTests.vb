Imports A

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The calculator windows that stand on their own: each job through the window as the program
''' builds it, and one mistake its code checks for.
''' </summary>
Public Class CalculatorTests

    Private Shared Function Shown(Of T As {Form, New})() As T
        Dim f As New T()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub NicotineOnHandLastsHoursDaysWeeksMonths()
        Using f = Shown(Of Main)()
            f.numOnHand.Value = 1464
            f.numUsed.Value = 1
            f.btnCalculate.PerformClick()
            Assert.Equal("1464 hours", f.lblHours.Text)
            Assert.Equal("61 days", f.lblDays.Text)
            Assert.Equal("8.71 weeks", f.lblWeeks.Text)
            Assert.Equal("2 months", f.lblMonths.Text)
            f.numUsed.Value = 0
            Assert.Equal("Input data incorrect. Please check your numerical inputs and try again.",
                         MessageBoxWatcher.TextShownBy(Sub() f.btnCalculate.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub DosingSplitsTheVolumeBetweenTwoStocks()
        Using f = Shown(Of Dosing_Calculator)()
            f.l1Mg.Value = 12
            f.l2Mg.Value = 100
            f.desiredMl.Value = 10
            f.DesiredNic.Value = 18
            f.NumericUpDown1.Value = 1
            f.NumericUpDown2.Value = 1
            f.Button1.PerformClick()
            Assert.Equal("9.32", f.AddThis1.Text)
            Assert.Equal("0.68", f.AddThis2.Text)
            Assert.Equal("9.32", f.AddThisG.Text)
            f.l2Mg.Value = 12
            Assert.Equal("Division by Zero", MessageBoxWatcher.TextShownBy(Sub() f.Button1.PerformClick()))
            Assert.Equal("0", f.AddThis1.Text)
            Assert.Equal("0", f.AddThisG.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DosingRefusesATargetNoStockReaches()
        Using f = Shown(Of Dosing_Calculator)()
            f.l1Mg.Value = 12
            f.l2Mg.Value = 50
            f.desiredMl.Value = 10
            f.DesiredNic.Value = 60
            Assert.Equal("Result Less than 0ml or 0mg/ml from Bottle 2.", MessageBoxWatcher.TextShownBy(Sub() f.Button1.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub ThreeBasesMixAndTransfer()
        Using f = Shown(Of MV)()
            f.baseAmg.Value = 6
            f.baseAmL.Value = 10
            f.baseAPG.Value = 70
            f.baseBmg.Value = 12
            f.baseBmL.Value = 10
            f.baseBPG.Value = 50
            f.Button2.PerformClick()
            Assert.Equal("9", f.resultmg.Text)
            Assert.Equal("20", f.resultml.Text)
            Assert.Equal("60", f.resultPG.Text)
            Assert.Equal("40", f.resultvg.Text)
            Assert.Equal("30", f.baseAVG.Text)
            f.Button3.PerformClick()
            Dim taker = Global.A.My.MyProject.Forms.MV
            Assert.Equal("9", taker.baseBmg.Text)
            Assert.Equal("60", taker.baseCmL.Text)
            Assert.Equal("40", taker.baseCPG.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ThreeBasesWithNoVolumeAreRefused()
        Using f = Shown(Of MV)()
            f.Button4.PerformClick()
            Assert.Equal("0", f.resultmg.Text)
            Assert.Equal("Please Enter Valid Numeric Values", MessageBoxWatcher.TextShownBy(Sub() f.Button2.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub CostOfVapingOverTimeAndBottles()
        Using f = Shown(Of HS)()
            f.cCost.Value = 10
            f.cBotSize.Value = 30
            f.cUsedDay.Value = 3
            f.Button1.PerformClick()
            Assert.Equal("10", f.cWeekRet.Text)
            Assert.Equal("30", f.cMonthRet.Text)
            Assert.Equal("370", f.cYearRet.Text)
            Assert.Equal(365D, Math.Round(CDec(f.rYear.Value), 2))
            ' No pack cost: nothing is saved.
            f.rcPackCost.Value = 0
            f.Button1.PerformClick()
            Assert.Equal(0D, CDec(f.rcSavings.Value))
            f.cBotSize.Value = 0
            Assert.StartsWith("error:::", MessageBoxWatcher.TextShownBy(Sub() f.Button1.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub LitresInStockBecomeMillilitres()
        Common.Globals.Options.Flavor1Name = "Mango"
        Using f = Shown(Of [IS])()
            Assert.Equal("Mango", f.Label8.Text)
            Dim symbol = Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol
            f.cNicL.Value = 0.25D
            Assert.Equal(symbol & "250.00", f.cNicMl.Text)
            f.cFlav20L.Value = 2
            Assert.Equal(symbol & "2000", f.cFlav20Ml.Text)
            f.Button2.PerformClick()
            Assert.Equal(symbol & "NA", f.cNicMl.Text)
            Assert.Equal(0D, f.cNicL.Value)
        End Using
    End Sub

    <Fact>
    Public Sub TwoBasesBlendToTheirVolumeWeightedPgAndVg()
        Using f = Shown(Of LM)()
            f.l1PG.Value = 70
            f.l1Vol.Value = 10
            f.l2PG.Value = 50
            f.l2Vol.Value = 30
            f.Button1.PerformClick()
            Assert.Equal(30D, f.l1VG.Value)
            Assert.Equal("55.00%", f.AddThis2.Text)
            Assert.Equal("45.00%", f.AddThis1.Text)
            f.l1VG.Value = 60
            f.l1PG.Value = 50
            f.l1Vol.Value = 0
            f.l2Vol.Value = 0
            Assert.Equal("The total volume must be greater than zero.", MessageBoxWatcher.TextShownBy(Sub() f.Button1.PerformClick()))
            Assert.Equal("0", f.AddThis1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub QuickAddTotalsAndBothDirections()
        Using f = Shown(Of QA)()
            Assert.False(f.btnCalculate.Enabled)
            f.txtIngName.Text = "Base"
            f.numNicLevel.Value = 6
            f.numPGPct.Value = 70
            f.numVGPct.Value = 30
            f.numVolML.Value = 10
            f.btnAdd.PerformClick()
            f.numNicLevel.Value = 0
            f.numPGPct.Value = 30
            f.numVGPct.Value = 70
            f.btnAdd.PerformClick()
            Assert.Equal("3.000", f.txtNicLevel.Text)
            Assert.Equal("50.0", f.txtPGLevel.Text)
            Assert.Equal("20.000", f.txtVolMl.Text)
            f.numDesiredNicMg.Value = 2
            f.btnCalculate.PerformClick()
            Assert.Equal("10.000", f.txtAddPGorVG.Text)
            f.numDesiredNicMg.Value = 6
            f.numChgNicBaseMl.Value = 24
            f.btnCalculate.PerformClick()
            Assert.Equal("3.333", f.txtAddNicBaseMl.Text)
            f.numChgNicBaseMl.Value = 5
            Assert.Equal("You entered the ending nic level higher than the nic base added, thus the results are not possible.",
                         MessageBoxWatcher.TextShownBy(Sub() f.btnCalculate.PerformClick()))
            f.dtaGrid.Rows(0).Selected = True
            f.btnRemove.PerformClick()
            Assert.Equal("0.000", f.txtNicLevel.Text)
            Assert.Equal("10.000", f.txtVolMl.Text)
        End Using
    End Sub

    <Fact>
    Public Sub QuickAddKeepsPgAndVgWithinAHundred()
        Using f = Shown(Of QA)()
            f.numPGPct.Value = 80
            f.numVGPct.Value = 60
            Assert.Equal(40D, f.numPGPct.Value)
        End Using
    End Sub

    <Fact>
    Public Sub OhmsLawFillsTheMissingValuesAndKeepsAHistory()
        Using f = Shown(Of SV)()
            f.Volts.Text = "12"
            f.Ohms.Text = "2"
            f.Button1.PerformClick()
            Assert.Equal("72", f.Watts.Text)
            Assert.Equal("6", f.Amps.Text)
            Assert.Equal("W72V12O2A6", f.History.Items(0))
            f.Button2.PerformClick()
            Assert.Equal("0", f.Volts.Text)
            f.ClearAllToolStripMenuItem.PerformClick()
            Assert.Empty(f.History.Items)
        End Using
    End Sub

    <Fact>
    Public Sub MixingTwoStrengthsGivesTheAmountToAdd()
        Using f = Shown(Of WM)()
            f.Button1.PerformClick()
            Assert.Equal("3.75 g", f.AddThis.Text)
            Assert.Equal("375.00 mg", f.AddThisG.Text)
            f.DesiredNicMg.Value = 5
            Assert.Equal("Cannot make this solvent level, exciting nicotine exceeds desired nicotine.",
                         MessageBoxWatcher.TextShownBy(Sub() f.Button1.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub GrinderSizingAddsConcentrateOrDiluent()
        Using f = Shown(Of ModelSizing)()
            f.Button1.PerformClick()
            Assert.Equal("733.33", f.AddThis.Text)
            f.CurrentPct.Value = 10
            f.Button1.PerformClick()
            Assert.Equal("mL", f.AddWhat.Text)
            Assert.Equal("2.27", f.AddThis.Text)
            f.DesiredPct.Value = 100
            MessageBoxWatcher.TextShownBy(Sub() f.Button1.PerformClick())
            Assert.Equal(0D, f.DesiredPct.Value)
        End Using
    End Sub

    <Fact>
    Public Sub StockLastsAndNeedsForAPeriod()
        Common.Globals.ShowInventory = True
        Using f = Shown(Of IW)()
            f.numVapingRate.Value = 3
            f.numOnHand.Value = 1
            f.numJuiceNicLevel.Value = 1
            f.cboInvType.SelectedIndex = 1
            f.numNiconHand.Value = 2
            f.numToLast.Value = 1
            f.cboToLast.SelectedIndex = 3
            f.btnCalculate.PerformClick()
            Assert.Equal("95.24 Days", f.labelDays.Text)
            Assert.Equal("0.26 Years", f.labelYears.Text)
            Assert.Equal("7,665.00 ml", f.lblMLNeeded.Text)
            Assert.Equal("7.67 L", f.lblLNeeded.Text)
            Assert.StartsWith("An error occured trying to insert from your inventory",
                              MessageBoxWatcher.TextShownBy(Sub() f.btnInsertFromInventory.PerformClick()))
        End Using
    End Sub

End Class
