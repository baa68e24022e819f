' Stand-in for ComponentOwl BetterSplitButton, which can't be had here: a button with a drop-down
' arrow at its right edge. A click on the arrow opens DropDownMenuStrip below the button; a click
' on the rest of the button is an ordinary Click, after which a button with no DropDownMenuStrip
' opens its ContextMenuStrip below itself.
' Only the members the program uses are here.
Namespace ComponentOwl.BetterSplitButton

    Public Class BetterSplitButton
        Inherits Button

        Private Const ArrowWidth As Integer = 16
        Private _onArrow As Boolean

        ''' <summary>The menu that the arrow opens.</summary>
        Public Property DropDownMenuStrip As ContextMenuStrip

        ''' <summary>Whether the button takes the focus when clicked.</summary>
        Public Property AllowFocus As Boolean
            Get
                Return GetStyle(ControlStyles.Selectable)
            End Get
            Set(value As Boolean)
                SetStyle(ControlStyles.Selectable, value)
            End Set
        End Property

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _onArrow = e.X >= Width - ArrowWidth
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If _onArrow AndAlso DropDownMenuStrip IsNot Nothing Then
                _onArrow = False
                DropDownMenuStrip.Show(Me, New Point(0, Height))
                Return
            End If
            MyBase.OnClick(e)
            If DropDownMenuStrip Is Nothing Then ContextMenuStrip?.Show(Me, New Point(0, Height))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim x As Integer = Width - ArrowWidth
            e.Graphics.DrawLine(SystemPens.ControlDark, x, 4, x, Height - 5)
            Dim cx As Integer = x + ArrowWidth \ 2
            Dim cy As Integer = Height \ 2
            e.Graphics.FillPolygon(SystemBrushes.ControlText, {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 2)})
        End Sub
    End Class

End Namespace

Namespace ComponentOwl.BetterSplitButton

    Partial Public Class BetterSplitButton
        ''' <summary>Whether a click checks the button; the stand-in's button has no checked state.</summary>
        Public Property AllowCheckOnClick As Boolean
    End Class

End Namespace
