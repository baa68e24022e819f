' Stand-in for Softgroup NetResize, which can't be had here: a component that, while Enabled,
' rescales the controls of its ParentControl (and, where asked, their fonts) in proportion as that
' control is resized, and keeps a form at its MinimumSize. The windows of the program set the
' same settings under several names; each name here sets the one setting it stands for.
' Only the members the program uses are here.
Imports System.ComponentModel

Namespace Softgroup.NetResize

    Public Class NetResize
        Inherits Component
        Implements ISupportInitialize

        Private _parent As Control
        Private _minimum As Size
        Private _baseSize As Size
        Private ReadOnly _bounds As New Dictionary(Of Control, Rectangle)
        Private ReadOnly _fonts As New Dictionary(Of Control, Font)

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Enabled As Boolean
        Public Property FixedAspectRatio As Boolean
        Public Property FontResize As Boolean
        Public Property AdjustMinimumSize As Boolean
        Public Property AutoCenterForm As Boolean
        Public Property AutoRelocate As Boolean
        Public Property CommonKeys As Boolean
        Public Property KeepContainerPosition As Boolean
        Public Property LockForm As Boolean
        Public Property SnapOnMaximize As Boolean
        Public Property SnapOnRestore As Boolean
        Public Property DataGridViewAutoSizeRowsMode As DataGridViewAutoSizeRowsMode
        Public Property HandleControl As Control
        Public Property DockableParentControls As Control()

        Public Property ParentControl As Control
            Get
                Return _parent
            End Get
            Set(value As Control)
                If _parent IsNot Nothing Then RemoveHandler _parent.Resize, AddressOf ParentResized
                _parent = value
                If _parent IsNot Nothing Then AddHandler _parent.Resize, AddressOf ParentResized
                ApplyMinimum()
            End Set
        End Property

        Public Property MinimumSize As Size
            Get
                Return _minimum
            End Get
            Set(value As Size)
                _minimum = value
                ApplyMinimum()
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return ParentControl
            End Get
            Set(value As Control)
                ParentControl = value
            End Set
        End Property

        Public Property ContainingControl As Control
            Get
                Return ParentControl
            End Get
            Set(value As Control)
                ParentControl = value
            End Set
        End Property

        Public Property TopParent As Control
            Get
                Return ParentControl
            End Get
            Set(value As Control)
                ParentControl = value
            End Set
        End Property

        Public Property ParentForm As Control
            Get
                Return ParentControl
            End Get
            Set(value As Control)
                ParentControl = value
            End Set
        End Property

        Public Property Owner As Control
            Get
                Return ParentControl
            End Get
            Set(value As Control)
                ParentControl = value
            End Set
        End Property

        Public Property Form As Control
            Get
                Return ParentControl
            End Get
            Set(value As Control)
                ParentControl = value
            End Set
        End Property

        Public Property KeepAspectRatio As Boolean
            Get
                Return FixedAspectRatio
            End Get
            Set(value As Boolean)
                FixedAspectRatio = value
            End Set
        End Property

        Public Property LockAspectRatio As Boolean
            Get
                Return FixedAspectRatio
            End Get
            Set(value As Boolean)
                FixedAspectRatio = value
            End Set
        End Property

        Public Property IncludeFonts As Boolean
            Get
                Return FontResize
            End Get
            Set(value As Boolean)
                FontResize = value
            End Set
        End Property

        Public Property ResizeFonts As Boolean
            Get
                Return FontResize
            End Get
            Set(value As Boolean)
                FontResize = value
            End Set
        End Property

        Public Property AutoResizeFont As Boolean
            Get
                Return FontResize
            End Get
            Set(value As Boolean)
                FontResize = value
            End Set
        End Property

        Public Property ShouldResize As Boolean
            Get
                Return Enabled
            End Get
            Set(value As Boolean)
                Enabled = value
            End Set
        End Property

        Public Property MinimumWindowSize As Size
            Get
                Return MinimumSize
            End Get
            Set(value As Size)
                MinimumSize = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Sub ApplyMinimum()
            Dim f = TryCast(_parent, Form)
            If f IsNot Nothing AndAlso Not _minimum.IsEmpty Then f.MinimumSize = _minimum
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
                If FontResize Then
                    Dim f As Font = _fonts(pair.Key)
                    pair.Key.Font = New Font(f.FontFamily, CSng(Math.Max(1, f.Size * Math.Min(sx, sy))), f.Style, f.Unit)
                End If
            Next
        End Sub

        Private Sub Remember(owner As Control)
            For Each child As Control In owner.Controls
                _bounds(child) = child.Bounds
                _fonts(child) = child.Font
                Remember(child)
            Next
        End Sub

    End Class

End Namespace
