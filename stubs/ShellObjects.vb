' Stand-in for LogicNP ShellObjects, which can't be had here: its system-wide hot key component,
' which here only holds its key, modifiers and Enabled flag (no hot key reaches the system).
' Only the members the program uses are here.
Namespace LogicNP.ShellObjects

    <Flags>
    Public Enum KeyModifiers
        None = 0
        Alt = 1
        Control = 2
        Shift = 4
        Windows = 8
    End Enum

    Public Class SystemHotKey
        Inherits System.ComponentModel.Component

        Public Property HotKey As Keys
        Public Property Modifiers As KeyModifiers
        Public Property Enabled As Boolean
    End Class

End Namespace

Namespace LogicNP.ShellObjects

    ' The hot key's text and the dialog in which the user presses a new key combination.
    Partial Public Class SystemHotKey

        ' The key combination as text, e.g. "Ctrl+Shift+F5"; "None" when no key is set.
        Public ReadOnly Property DisplayText As String
            Get
                Return TextOf(HotKey, Modifiers)
            End Get
        End Property

        Private Shared Function TextOf(key As Keys, mods As KeyModifiers) As String
            If key = Keys.None Then Return "None"
            Dim parts As New List(Of String)
            If (mods And KeyModifiers.Control) <> 0 Then parts.Add("Ctrl")
            If (mods And KeyModifiers.Shift) <> 0 Then parts.Add("Shift")
            If (mods And KeyModifiers.Alt) <> 0 Then parts.Add("Alt")
            If (mods And KeyModifiers.Windows) <> 0 Then parts.Add("Win")
            parts.Add(key.ToString())
            Return String.Join("+", parts)
        End Function

        ' Shows a window that takes the next key combination pressed; OK keeps it.
        Public Function ShowSetupDialog() As DialogResult
            Using box As New Form With {.Text = "Hot Key", .FormBorderStyle = FormBorderStyle.FixedDialog, .MinimizeBox = False, .MaximizeBox = False,
                                        .ShowInTaskbar = False, .StartPosition = FormStartPosition.CenterParent, .ClientSize = New Size(260, 80)}
                Dim key As Keys = HotKey
                Dim mods As KeyModifiers = Modifiers
                Dim shown As New TextBox With {.Name = "HotKey", .ReadOnly = True, .Text = DisplayText, .Bounds = New Rectangle(10, 12, 240, 20)}
                AddHandler shown.KeyDown,
                    Sub(sender As Object, e As KeyEventArgs)
                        e.SuppressKeyPress = True
                        If e.KeyCode = Keys.ControlKey OrElse e.KeyCode = Keys.ShiftKey OrElse e.KeyCode = Keys.Menu Then Return
                        key = e.KeyCode
                        mods = If(e.Control, KeyModifiers.Control, KeyModifiers.None) Or If(e.Shift, KeyModifiers.Shift, KeyModifiers.None) Or If(e.Alt, KeyModifiers.Alt, KeyModifiers.None)
                        shown.Text = TextOf(key, mods)
                    End Sub
                Dim ok As New Button With {.Name = "OK", .Text = "OK", .DialogResult = DialogResult.OK, .Bounds = New Rectangle(94, 46, 75, 23)}
                Dim cancel As New Button With {.Name = "Cancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel, .Bounds = New Rectangle(175, 46, 75, 23)}
                box.Controls.AddRange(New Control() {shown, ok, cancel})
                box.CancelButton = cancel
                Dim result As DialogResult = box.ShowDialog()
                If result = DialogResult.OK Then
                    HotKey = key
                    Modifiers = mods
                End If
                Return result
            End Using
        End Function

    End Class

End Namespace
