' Stand-in for the ShaperRater rating control, which can't be had here: a row of five shapes
' that the user clicks to give a rating.
' Only the members the program uses are here.
Namespace ShaperRater

    Public Class Rater
        Inherits Control

        Public Enum eShape
            Star
            Heart
        End Enum

        Public Property Shape As eShape
        Public Property ShapeColorFill As Color = Color.Gold
        Public Property ShapeColorHover As Color = Color.Orange
        Public Property Value As Integer

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Value = Math.Min(5, e.X * 5 \ Math.Max(1, Width) + 1)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim size As Integer = Math.Min(Height, Width \ 5)
            For i As Integer = 0 To 4
                Dim box As New Rectangle(i * size, 0, size - 2, size - 2)
                If i < Value Then e.Graphics.FillEllipse(New SolidBrush(ShapeColorFill), box)
                e.Graphics.DrawEllipse(Pens.Gray, box)
            Next
        End Sub
    End Class

End Namespace
