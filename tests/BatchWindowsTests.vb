Imports A

''' <summary>
''' The batch windows. Most of their jobs read the encoded tables or the main window; the batch
''' production sheet's Close button does not.
''' </summary>
Public Class BatchWindowsTests

    <Fact>
    Public Sub CloseHidesTheBatchProductionSheet()
        Using f As New Y()
            f.Show()
            f.Visible = True
            f.Button7.PerformClick()
            Assert.False(f.Visible)
        End Using
    End Sub

End Class
