' Stand-in for DevExpress XtraEditors ColorEdit, which can't be had here: a box that shows a colour
' and lets the user pick another one from the colour dialog when clicked.
' Only the members the main window AM, Options and the notes window PQ use are here. Opening the
' dialog raises Popup, a new colour ColorChanged and EditValueChanged, and closing it Closed.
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
                If value = _color Then Return
                _color = value
                Invalidate()
                RaiseEvent ColorChanged(Me, EventArgs.Empty)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent Popup(Me, EventArgs.Empty)
            Using dialog As New ColorDialog()
                dialog.Color = _color
                If dialog.ShowDialog(FindForm()) = DialogResult.OK Then Color = dialog.Color
            End Using
            RaiseEvent Closed(Me, EventArgs.Empty)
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

        ''' <summary>Raised when the colour changes.</summary>
        Public Event ColorChanged As EventHandler
        ''' <summary>Raised when the edit value (the colour) changes.</summary>
        Public Event EditValueChanged As EventHandler
        ''' <summary>Raised as the colour dialog opens.</summary>
        Public Event Popup As EventHandler
        ''' <summary>Raised when the colour dialog has closed.</summary>
        Public Event Closed As EventHandler

        Private _tip As ToolTip
        ''' <summary>The text shown when the pointer rests on the box.</summary>
        Public Property ToolTip As String
            Get
                Return If(_tip Is Nothing, "", _tip.GetToolTip(Me))
            End Get
            Set(value As String)
                If _tip Is Nothing Then _tip = New ToolTip()
                _tip.SetToolTip(Me, value)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ' The colour box's value as the designer sets it, and its settings object.
    Partial Public Class ColorEdit

        Public ReadOnly Property Properties As New Repository.RepositoryItemColorEdit()

        ' The colour as an Object, as the designer writes it.
        Public Property EditValue As Object
            Get
                Return Color
            End Get
            Set(value As Object)
                Color = If(TypeOf value Is System.Drawing.Color, CType(value, System.Drawing.Color), System.Drawing.Color.Empty)
            End Set
        End Property

    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ' The colour box's settings: its buttons and which colour lists it offers.
    Public Class RepositoryItemColorEdit
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Buttons As New Controls.EditorButtonCollection()
        Public Property ShowSystemColors As Boolean = True
        Public Property ShowWebColors As Boolean = True

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Combo
        Clear
        Search
    End Enum

    ' A button of an editor, of one of the predefined kinds.
    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Sub AddRange(buttons As EditorButton())
            For Each button As EditorButton In buttons
                Add(button)
            Next
        End Sub
    End Class

End Namespace
