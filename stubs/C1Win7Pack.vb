' Stand-in for ComponentOne C1Win7Pack, which can't be had here: its task dialog component.
' Only the members the program uses are here.
Namespace C1.Win.C1Win7Pack

    Public Class C1TaskDialog
        Inherits System.ComponentModel.Component
    End Class

End Namespace

Namespace C1.Win.C1Win7Pack

    ''' <summary>The button a task dialog was closed with.</summary>
    Public Enum TaskDialogResult
        None = 0
        Ok = 1
        Cancel = 2
        Abort = 3
        Retry = 4
        Ignore = 5
        Yes = 6
        No = 7
    End Enum

    ' The task dialog is shown as a message box with Yes, No and Cancel and without its
    ' verification check box, which is therefore never checked.
    Partial Public Class C1TaskDialog

        ''' <summary>Whether the system has task dialogs: Windows Vista or later.</summary>
        Public Shared ReadOnly Property IsPlatformSupported As Boolean
            Get
                Return Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso Environment.OSVersion.Version.Major >= 6
            End Get
        End Property

        ''' <summary>The text of the dialog.</summary>
        Public Property Content As String = ""

        ''' <summary>Whether the verification ("don't ask again") box was checked.</summary>
        Public ReadOnly Property IsVerificationChecked As Boolean

        ''' <summary>Shows the dialog and gives back the button it was closed with.</summary>
        Public Function Show() As TaskDialogResult
            Select Case MessageBox.Show(Content, Application.ProductName, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case DialogResult.Yes
                    Return TaskDialogResult.Yes
                Case DialogResult.No
                    Return TaskDialogResult.No
                Case Else
                    Return TaskDialogResult.Cancel
            End Select
        End Function

    End Class

End Namespace
