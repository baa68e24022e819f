''' <summary>
''' Messages that the program's start-up code shows.
''' </summary>
Friend NotInheritable Class Functions

    ''' <summary>
    ''' Shows a message followed by the message of the exception it is about.
    ''' </summary>
    Friend Shared Function MsgBox(ByVal text As String, ByVal ex As Exception) As DialogResult
        Return MessageBox.Show(text & Environment.NewLine & Environment.NewLine & ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Function

End Class
