Imports A

''' <summary>
''' The licence window FS: the licence stand-in refuses every licence, and the licence key is the
''' main window's, which reads the encoded tables.
''' </summary>
Public Class LicenceTests

    <Fact>
    Public Sub LicenceWindowShowsTheMachineCodeAndRefuses()
        Dim f As New FS()
        Dim shown = MessageBoxWatcher.TextShownBy(Sub() f.Show())
        Assert.StartsWith("The license information could not be read: ", shown)
        Assert.NotEqual("Unavailable", f.txtMachineID.Text)
        Assert.Equal(16, f.txtMachineID.Text.Length)
        f.Dispose()
    End Sub

End Class
