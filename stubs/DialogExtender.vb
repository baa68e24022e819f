' Stand-in for DialogExtender, which can't be had here: its Vista-style folder browser, which
' hands the work on to the framework's FolderBrowserDialog, and its input dialog component.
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

    End Class

    ' A component that asks the user for a line of text; Input holds the text.
    Public Class InputDialog
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property Input As String = ""
    End Class

End Namespace
