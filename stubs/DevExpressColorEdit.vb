' Stand-in for DevExpress XtraEditors ColorEdit, which can't be had here: a box that shows a colour
' and lets the user pick another one from the colour dialog when clicked.
' Only the members the main window AM uses are here.
Namespace DevExpress.XtraEditors

    Public Class ColorEdit
        Inherits Control

        Private _color As System.Drawing.Color = System.Drawing.Color.Empty

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>The colour shown and picked.</summary>
        Public Property Color As System.Drawing.Color
            Get
                Return _color
            End Get
            Set(value As System.Drawing.Color)
                _color = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Using dialog As New ColorDialog()
                dialog.Color = _color
                If dialog.ShowDialog(FindForm()) = DialogResult.OK Then Color = dialog.Color
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim box As New Rectangle(2, 2, Width - 5, Height - 5)
            If Not _color.IsEmpty Then
                Using brush As New SolidBrush(_color)
                    e.Graphics.FillRectangle(brush, box)
                End Using
            End If
            e.Graphics.DrawRectangle(SystemPens.ControlDark, box)
        End Sub
    End Class

End Namespace
