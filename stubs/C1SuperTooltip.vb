' Stand-in for ComponentOne C1SuperTooltip, which can't be had here: its tooltip and error
' provider components, and its label, a plain label here.
' Only the members the program uses are here.
Namespace C1.Win.C1SuperTooltip

    Public Class C1SuperTooltip
        Inherits System.ComponentModel.Component

        ' The tip is shown by a plain Windows Forms tooltip (plain text, no HTML).
        Private ReadOnly tip As New ToolTip()

        ''' <summary>Shows the text as a tip on the control.</summary>
        Public Sub Show(ByVal text As String, ByVal control As Control)
            tip.Show(text, control)
        End Sub
    End Class

    Public Class C1SuperErrorProvider
        Inherits System.ComponentModel.Component

        ' The error icons are those of a plain Windows Forms error provider (plain text, no HTML).
        Private ReadOnly provider As New ErrorProvider()

        ''' <summary>Puts the error icon with the text beside the control; an empty text removes it.</summary>
        Public Sub SetError(ByVal control As Control, ByVal value As String)
            provider.SetError(control, value)
        End Sub

        ''' <summary>Where the control's error icon goes.</summary>
        Public Sub SetIconAlignment(ByVal control As Control, ByVal value As ErrorIconAlignment)
            provider.SetIconAlignment(control, value)
        End Sub

        ''' <summary>Removes every error icon.</summary>
        Public Sub Clear()
            provider.Clear()
        End Sub
    End Class

    Public Class C1SuperLabel
        Inherits Label
    End Class

End Namespace
