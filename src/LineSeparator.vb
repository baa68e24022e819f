''' <summary>
''' A thin line that divides the parts of a window: across it when it is wider than high, else
''' down it.
''' </summary>
Public Class LineSeparator
    Inherits Control

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        If Width >= Height Then
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, Height \ 2, Width, Height \ 2)
        Else
            e.Graphics.DrawLine(SystemPens.ControlDark, Width \ 2, 0, Width \ 2, Height)
        End If
    End Sub

End Class
