' Stand-in for DialogExtender, which can't be had here: its Vista-style folder browser, which
' hands the work on to the framework's FolderBrowserDialog, and its input dialog component.
' Only the members the program uses are here.
Namespace DialogExtender

    Partial Public Class VistaFolderBrowserDialog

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
    Partial Public Class InputDialog
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property Input As String = ""
    End Class

End Namespace

Namespace DialogExtender

    ' The folder browser's caption, starting folder and owner-less ShowDialog, as the settings
    ' windows use them.
    Partial Public Class VistaFolderBrowserDialog

        ' The text shown above the folder tree.
        Public Property Description As String
            Get
                Return _dialog.Description
            End Get
            Set(value As String)
                _dialog.Description = value
            End Set
        End Property

        ' The folder the tree starts at.
        Public Property RootFolder As Environment.SpecialFolder
            Get
                Return _dialog.RootFolder
            End Get
            Set(value As Environment.SpecialFolder)
                _dialog.RootFolder = value
            End Set
        End Property

        Public Function ShowDialog() As DialogResult
            Return _dialog.ShowDialog()
        End Function

    End Class

    ' Asking for the line of text: a small window with a text box, OK and Cancel; OK keeps the
    ' text typed in Input.
    Partial Public Class InputDialog

        Public Function ShowDialog() As DialogResult
            Using box As New Form With {.FormBorderStyle = FormBorderStyle.FixedDialog, .MinimizeBox = False, .MaximizeBox = False,
                                        .ShowInTaskbar = False, .StartPosition = FormStartPosition.CenterParent, .ClientSize = New Size(320, 80)}
                Dim text As New TextBox With {.Name = "Input", .Text = Input, .Bounds = New Rectangle(10, 12, 300, 20)}
                Dim ok As New Button With {.Name = "OK", .Text = "OK", .DialogResult = DialogResult.OK, .Bounds = New Rectangle(154, 46, 75, 23)}
                Dim cancel As New Button With {.Name = "Cancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel, .Bounds = New Rectangle(235, 46, 75, 23)}
                box.Controls.AddRange(New Control() {text, ok, cancel})
                box.AcceptButton = ok
                box.CancelButton = cancel
                Dim result As DialogResult = box.ShowDialog()
                If result = DialogResult.OK Then Input = text.Text
                Return result
            End Using
        End Function

    End Class

End Namespace
