' Stand-in for Softgroup NetResize, which can't be had here: a component that, while Enabled,
' rescales the controls of its ParentControl in proportion as that control is resized.
' Only the members the program sets are here.
Imports System.ComponentModel

Namespace Softgroup.NetResize

    Public Class NetResize
        Inherits Component
        Implements ISupportInitialize

        Private _parent As Control
        Private _baseSize As Size
        Private ReadOnly _bounds As New Dictionary(Of Control, Rectangle)

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Enabled As Boolean
        Public Property FixedAspectRatio As Boolean

        Public Property ParentControl As Control
            Get
                Return _parent
            End Get
            Set(value As Control)
                If _parent IsNot Nothing Then RemoveHandler _parent.Resize, AddressOf ParentResized
                _parent = value
                If _parent IsNot Nothing Then AddHandler _parent.Resize, AddressOf ParentResized
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' The first resize after the layout is made takes the sizes that all later ones scale from.
        Private Sub ParentResized(sender As Object, e As EventArgs)
            If Not Enabled OrElse _parent.ClientSize.Width = 0 OrElse _parent.ClientSize.Height = 0 Then Return
            If _baseSize.IsEmpty Then
                _baseSize = _parent.ClientSize
                Remember(_parent)
                Return
            End If
            Dim sx As Double = _parent.ClientSize.Width / _baseSize.Width
            Dim sy As Double = _parent.ClientSize.Height / _baseSize.Height
            If FixedAspectRatio Then
                sx = Math.Min(sx, sy)
                sy = sx
            End If
            For Each pair In _bounds
                Dim r As Rectangle = pair.Value
                pair.Key.SetBounds(CInt(r.X * sx), CInt(r.Y * sy), CInt(r.Width * sx), CInt(r.Height * sy))
            Next
        End Sub

        Private Sub Remember(owner As Control)
            For Each child As Control In owner.Controls
                _bounds(child) = child.Bounds
                Remember(child)
            Next
        End Sub

    End Class

End Namespace
