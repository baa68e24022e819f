' Stand-in for ComponentOwl BetterSplitButton, which can't be had here: a button that opens its
' drop-down menu (its ContextMenuStrip) below itself when clicked. Only the members the program
' uses are here.
Namespace ComponentOwl.BetterSplitButton

    Public Class BetterSplitButton
        Inherits Button

        ''' <summary>Whether the button takes the focus when clicked.</summary>
        Public Property AllowFocus As Boolean
            Get
                Return GetStyle(ControlStyles.Selectable)
            End Get
            Set(value As Boolean)
                SetStyle(ControlStyles.Selectable, value)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            ContextMenuStrip?.Show(Me, New Point(0, Height))
        End Sub
    End Class

End Namespace
