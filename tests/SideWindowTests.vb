Imports A

''' <summary>
''' The side windows that read or write the main window's settings.
''' </summary>
Public Class SideWindowTests

    <Fact>
    Public Sub LiquidTabDosageInItsThreeCases()
        Using f As New ZQ()
            f.Show()
            f.ExistingSizeMl.Value = 100
            f.ExistingNicMg.Value = 18
            f.DesiredNicMg.Value = 12
            f.Button1.PerformClick()
            Assert.Equal("Amount of Nic", f.AddWhat.Text)
            Assert.Equal("50ml", f.AddThis.Text)
            f.ExistingNicMg.Value = 6
            f.ExistingBaseMg.Value = 100
            f.NumericUpDown1.Value = 1
            f.Button1.PerformClick()
            Assert.Equal("Amount to Add to Base:", f.AddWhat.Text)
            Assert.Equal("6.82ml", f.AddThis.Text)
            Assert.Equal("6.82mg", f.AddThisG.Text)
            f.ExistingBaseMg.Value = 10
            Assert.Equal("This Product requires a Large Bottle and Small Bottle to achieve this change. Please call out factory",
                         MessageBoxWatcher.TextShownBy(Sub() f.Button1.PerformClick()))
            Assert.Equal("0ml", f.AddThis.Text)
        End Using
    End Sub

End Class
