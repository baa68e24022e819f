Imports A

''' <summary>
''' The Dilution window OQ, the program's start window: how much PG or VG turns a mix into the
''' target ratio.
''' </summary>
Public Class DilutionTests

    Private Shared Function Dilute(orgPg As Decimal, ml As Decimal, targetPg As Decimal, gramsPerMl As Decimal) As OQ
        Dim f As New OQ()
        f.Show()
        f.OrgPG.Value = orgPg
        f.OrgMl.Value = ml
        f.TargetPG.Value = targetPg
        f.NumericUpDown1.Value = gramsPerMl
        f.Button1.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub TargetAboveOriginalAddsPg()
        Using f = Dilute(50, 10, 70, 1.04D)
            Assert.Equal("PG", f.AddWhat.Text)
            Assert.Equal("6.67 ml", f.AddThis.Text)
            Assert.Equal("6.93 g", f.AddThisG.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TargetBelowOriginalAddsVg()
        Using f = Dilute(40, 20, 20, 1.26D)
            Assert.Equal(80D, f.TargetVG.Value)
            Assert.Equal("VG", f.AddWhat.Text)
            Assert.Equal("20 ml", f.AddThis.Text)
            Assert.Equal("25.20 g", f.AddThisG.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ZeroPercentTargetIsRefused()
        Dim f As OQ = Nothing
        Dim shown = MessageBoxWatcher.TextShownBy(Sub() f = Dilute(50, 10, 0, 1))
        Assert.Equal("Can not have a 0% PG mixture with these instructions!", shown)
        f.Dispose()
    End Sub

End Class
