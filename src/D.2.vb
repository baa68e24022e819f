Partial Public NotInheritable Class D
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer


    ''' <summary>
    ''' Turns Enter into Tab when the user setting DisableEnterKey is on. With the setting off,
    ''' every key press passes through unchanged.
    ''' </summary>
    Private Sub Op_Order_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        ' The setting is read on every key press, so changing it takes effect at once, without
        ' reopening the window.
        If My.Settings.DisableEnterKey Then
            ' Keys.Return has the value 13, the same code as the carriage-return character, so
            ' comparing the character code with the Keys value matches Enter.
            If AscW(e.KeyChar) = Keys.Return Then
                ' Only the character is replaced and the event is not marked handled, so the
                ' control receives a Tab character in place of the Enter.
                e.KeyChar = CChar(vbTab)
            End If
        End If
    End Sub


End Class
