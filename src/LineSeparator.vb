''' <summary>
''' A thin line that divides the parts of a window: across it or down it as Orientation says, or,
''' left at Auto, across when it is wider than high and else down.
''' </summary>
Public Class LineSeparator
    Inherits Control

    Public Enum LineOrientation
        Auto
        Horizontal
        Vertical
    End Enum

    Public Property Orientation As LineOrientation
    Public Property AutoSizeMode As AutoSizeMode

    Public Property Horizontal As Boolean
        Get
            Return Orientation = LineOrientation.Horizontal OrElse (Orientation = LineOrientation.Auto AndAlso Width >= Height)
        End Get
        Set(value As Boolean)
            Orientation = If(value, LineOrientation.Horizontal, LineOrientation.Vertical)
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        If Horizontal Then
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, Height \ 2, Width, Height \ 2)
        Else
            e.Graphics.DrawLine(SystemPens.ControlDark, Width \ 2, 0, Width \ 2, Height)
        End If
    End Sub

End Class
