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
                ' The event is marked handled so the control receives no character, and focus
                ' moves to the next control in tab order.
                e.Handled = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If
    End Sub


End Class
