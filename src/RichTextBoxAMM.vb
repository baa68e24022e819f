Imports System.Windows.Forms
Public NotInheritable Class RichTextBoxAMM
    Inherits RichTextBox

    ''' <summary>
    ''' HideCaret is called again on every mouse and key event so the caret stays hidden while the
    ''' user interacts.
    ''' </summary>
    Private Declare Function HideCaret Lib "user32.dll" (ByVal hwnd As IntPtr) As Boolean

    Private Const WM_PASTE As Integer = &H302

    Protected Overrides Sub OnMouseUp(ByVal mevent As System.Windows.Forms.MouseEventArgs)

        HideCaret(Me.Handle)

        'Callback to the MouseUp() event of the base class
        MyBase.OnMouseUp(mevent)

    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)

        HideCaret(Me.Handle)

        'Callback to the MouseMove() event of the base class
        MyBase.OnMouseMove(e)

    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)

        HideCaret(Me.Handle)

        'Callback to the MouseDown() event of the base class
        MyBase.OnMouseDown(e)

    End Sub

    ''' <summary>
    ''' Collapses every selection as soon as it is made, so text can never stay selected.
    ''' </summary>
    Protected Overrides Sub OnSelectionChanged(ByVal e As EventArgs)

        'Insures cursor not blink while selecting text
        MyBase.SelectionLength = 0

        'Callback to the SelectionChanged() event of the base class
        MyBase.OnSelectionChanged(e)

    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)

        HideCaret(Me.Handle)

        'Callback to the KeyPress() event of the base class
        MyBase.OnKeyPress(e)

    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        ' Paste messages are dropped before the base control sees them, so nothing is inserted.
        ' All other messages pass through.
        If m.Msg <> WM_PASTE Then

            'Callback to the WndProc() function of the base class
            MyBase.WndProc(m)

        End If

    End Sub

    'Allows programmer to hide cursor
    Public Overrides Property Cursor As Cursor
        Get
            ' The setter ignores value, and both accessors use the current global cursor.
            Return System.Windows.Forms.Cursor.Current
        End Get
        Set(value As Cursor)
            MyBase.Cursor = System.Windows.Forms.Cursor.Current
        End Set
    End Property
    'Clears Selected Text
    Public Overrides Property SelectedText As String
        Get
            ' Reading never exposes text. Setting ignores value and deletes the current selection.
            Return Nothing
        End Get
        Set(value As String)
            MyBase.SelectedText = String.Empty
        End Set
    End Property

End Class
