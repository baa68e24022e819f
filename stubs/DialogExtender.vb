' Stand-in for DialogExtender, which can't be had here: its Vista-style folder browser, which
' hands the work on to the framework's FolderBrowserDialog, its input dialog component and its task
' dialog (a small window with the instruction, choices and buttons).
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

        ' Whether the dialog offers to make a new folder.
        Public Property ShowNewFolderButton As Boolean
            Get
                Return _dialog.ShowNewFolderButton
            End Get
            Set(value As Boolean)
                _dialog.ShowNewFolderButton = value
            End Set
        End Property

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

Namespace DialogExtender

    Public Enum TaskDialogIcon
        None
        Information
        Warning
        [Error]
        Shield
    End Enum

    Public Enum ButtonType
        Custom
        Ok
        Yes
        No
        Cancel
        Retry
        Close
    End Enum

    ' A push button of a task dialog.
    Public Class TaskDialogButton
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property ButtonType As ButtonType
        Public Property Text As String = ""
    End Class

    ' A choice of a task dialog; the one checked when the dialog closes is the answer.
    Public Class TaskDialogRadioButton
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property Text As String = ""
        Public Property Checked As Boolean
    End Class

    ' A dialog with an instruction, a text, choices, more information and buttons, shown as a
    ' small window. ShowDialog gives back the button pressed (a Cancel button when the window is
    ' closed otherwise) and leaves the choice made in the radio buttons' Checked.
    Public Class TaskDialog
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Buttons As New List(Of TaskDialogButton)
        Public ReadOnly Property RadioButtons As New List(Of TaskDialogRadioButton)
        Public Property Text As String = ""
        Public Property InstructionText As String = ""
        Public Property Content As String = ""
        Public Property ExpandedInformation As String = ""
        Public Property Icon As TaskDialogIcon

        Public Function ShowDialog(owner As IWin32Window) As TaskDialogButton
            Using box As New Form With {.Text = Text, .FormBorderStyle = FormBorderStyle.FixedDialog, .MinimizeBox = False, .MaximizeBox = False,
                                        .ShowInTaskbar = False, .StartPosition = FormStartPosition.CenterParent, .AutoSize = True,
                                        .AutoSizeMode = AutoSizeMode.GrowAndShrink}
                Dim panel As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .AutoSize = True, .Padding = New Padding(10), .WrapContents = False}
                panel.Controls.Add(New Label With {.Text = InstructionText, .AutoSize = True, .MaximumSize = New Size(400, 0), .Font = New Font(SystemFonts.DialogFont, FontStyle.Bold)})
                panel.Controls.Add(New Label With {.Text = Content, .AutoSize = True, .MaximumSize = New Size(400, 0)})
                Dim choices As New List(Of RadioButton)
                For Each choice As TaskDialogRadioButton In RadioButtons
                    Dim shown As New RadioButton With {.Text = choice.Text, .Checked = choice.Checked, .AutoSize = True}
                    choices.Add(shown)
                    panel.Controls.Add(shown)
                Next
                If ExpandedInformation <> "" Then panel.Controls.Add(New Label With {.Text = ExpandedInformation, .AutoSize = True, .MaximumSize = New Size(400, 0)})
                Dim row As New FlowLayoutPanel With {.FlowDirection = FlowDirection.LeftToRight, .AutoSize = True}
                Dim pressed As TaskDialogButton = System.Linq.Enumerable.FirstOrDefault(Buttons, Function(b) b.ButtonType = ButtonType.Cancel)
                For Each button As TaskDialogButton In Buttons
                    Dim shown As New Button With {.Text = button.Text}
                    Dim answer As TaskDialogButton = button
                    AddHandler shown.Click,
                        Sub()
                            pressed = answer
                            box.DialogResult = If(answer.ButtonType = ButtonType.Cancel, DialogResult.Cancel, DialogResult.OK)
                        End Sub
                    row.Controls.Add(shown)
                Next
                panel.Controls.Add(row)
                box.Controls.Add(panel)
                box.ShowDialog(owner)
                For i As Integer = 0 To choices.Count - 1
                    RadioButtons(i).Checked = choices(i).Checked
                Next
                Return If(pressed, New TaskDialogButton With {.ButtonType = ButtonType.Cancel})
            End Using
        End Function
    End Class

End Namespace
