' Stand-in for DialogExtender, which can't be had here: its Vista-style folder browser, which
' hands the work on to the framework's FolderBrowserDialog.
' Only the members the program uses are here.
Namespace DialogExtender

    Public Class VistaFolderBrowserDialog

        Private ReadOnly _dialog As New FolderBrowserDialog()

        ' The folder the dialog opens in, and the one the user picked once it is closed with OK.
        Public Property SelectedPath As String
            Get
                Return _dialog.SelectedPath
            End Get
            Set(value As String)
                _dialog.SelectedPath = value
            End Set
        End Property

        Public Function ShowDialog(owner As IWin32Window) As DialogResult
            Return _dialog.ShowDialog(owner)
        End Function

        ' The text shown above the folders.
        Public Property Description As String
            Get
                Return _dialog.Description
            End Get
            Set(value As String)
                _dialog.Description = value
            End Set
        End Property

        Public Function ShowDialog() As DialogResult
            Return _dialog.ShowDialog()
        End Function

    End Class

End Namespace
