Imports A

''' <summary>
''' The exception window T: the check of the e-mail address. Opening writes the report under the
''' main window's data folder, which can't be had here, so the report and sending it stop there.
''' </summary>
Public Class ExceptionWindowTests

    <Fact>
    Public Sub RefusesAnAddressThatIsNoEmailAddress()
        Try
            Throw New InvalidOperationException("The mixer ran dry.")
        Catch ex As Exception
            T.ExceptionObject = ex
        End Try
        Using f As New T()
            f.chkRestart.Checked = False
            SideWindowTests.OpeningFailure(f)
            CType(f.Controls("EmailAddressTextBox"), TextBox).Text = "mixer at home"
            Dim shown = MessageBoxWatcher.TextShownBy(Sub() f.ValidateChildren(ValidationConstraints.None))
            Assert.Equal("The email address entered is not valid. Choose Retry to correct it or Cancel to clear it.", shown)
        End Using
    End Sub

End Class
