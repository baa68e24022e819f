' Draws a two-pixel-thick line, horizontal or vertical, as two one-pixel stripes in two colors,
' and supplies a designer that limits how it can be resized and edited. Property setters store
' values and repaint, and OnResize clamps the thickness back to 2 whenever the size changes.
' OnPaintBackground then fills each stripe. At design time, the smart-tag action list edits the
' control through TypeDescriptor, SelectionRules follows the current Orientation, and
' PostFilterProperties hides properties from the Properties window.
Imports System.ComponentModel
Imports System.ComponentModel.Design

#Region "UserControl"
<Designer(GetType(FootprintUserControlDesigner))>
Partial Public NotInheritable Class FootprintUserControl
	Inherits System.Windows.Forms.UserControl

''' <summary>
''' Orientation of the control
''' </summary>
Public Enum FootprintOrientation
	Horizontal = 0
	Vertical = 1
End Enum


''' <summary>
''' Setting Height here already triggers OnResize, which holds the thickness at 2.
''' </summary>
Public Sub New()
		' This call is required by the designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.
		Me.Height = 2

	End Sub

	' Control properties
#Region "Public Properties"

	' Field
	Private f_ForeColor0 As Color = ColorScheme.PrimaryColor
	''' <summary>
	''' Backing fields read by OnPaintBackground; row or column 0 uses f_ForeColor0 and row or
	''' column 1 uses f_ForeColor100.
	''' </summary>
	Private f_ForeColor100 As Color = ColorScheme.White
	''' <summary>
	''' Starting color for the gradient
	''' </summary>
	<DefaultValue(GetType(Color), "ControlDark")>
	Public Property ForeColor0() As Color
		Get
			Return Me.f_ForeColor0
		End Get
		Set(ByVal value As Color)
			Me.f_ForeColor0 = value
			' Invalidate makes the next paint use the new color.
			Me.Invalidate()
		End Set
	End Property

	''' <summary>
	''' Ending color for the gradient
	''' </summary>
	<DefaultValue(GetType(Color), "White")>
	Public Property ForeColor100() As Color
		Get
			Return Me.f_ForeColor100
		End Get
		Set(ByVal value As Color)
			Me.f_ForeColor100 = value
			Me.Invalidate()
		End Set
	End Property

	' Field
	Private f_Orientation As FootprintOrientation = FootprintOrientation.Horizontal
	''' <summary>
	''' Orientation of the control
	''' </summary>
	<DefaultValue(0)>
	Public Property Orientation() As FootprintOrientation
		Get
			Return Me.f_Orientation
		End Get
		Set(ByVal value As FootprintOrientation)
			' The field is stored before resizing so that OnResize, fired by each size assignment
			' below, clamps the correct axis. Example: a vertical 2x100 control set to Horizontal
			' gets Width = 100, then OnResize forces Height to 2, giving 100x2, so the length
			' carries over.
			Me.f_Orientation = value
			If value = FootprintOrientation.Horizontal Then
				Me.Width = Me.Height
				Me.Height = 2
			Else
				' Going from 100x2 to vertical sets Height to 100, and OnResize then sets Width to
				' 2.
				Me.Height = Me.Width
				Me.Width = 2
			End If
		End Set
	End Property

#End Region

	''' <summary>
	''' Keeps the thickness fixed according to "Orientation"
	''' </summary>
	''' <param name="e">EventArgs</param>
	Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
		MyBase.OnResize(e)
		' The assignment re-enters OnResize, where the thickness is already 2, so the recursion
		' stops there.
		If Orientation = FootprintOrientation.Horizontal Then
			Me.Height = 2
		Else
			Me.Width = 2
		End If
	End Sub


	' Paint routine
	Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)

		MyBase.OnPaintBackground(e)

		' The Using block disposes both brushes after each paint.
		Using brush0 As New SolidBrush(Me.ForeColor0), brush100 As New SolidBrush(Me.ForeColor100)
			If Orientation = FootprintOrientation.Horizontal Then
				' Horizontal rendering
				e.Graphics.FillRectangle(brush0, 0, 0, Me.Width, 1)
				' Each stripe is one pixel tall and matches the fixed height of 2.
				e.Graphics.FillRectangle(brush100, 0, 1, Me.Width, 1)
			Else
				' Vertical rendering
				e.Graphics.FillRectangle(brush0, 0, 0, 1, Me.Height)
				' The vertical case uses the same layout but in one-pixel columns.
				e.Graphics.FillRectangle(brush100, 1, 0, 1, Me.Height)
			End If
		End Using

	End Sub

	Private Sub UserControl_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
	End Sub

End Class

#End Region

Public NotInheritable Class FootprintUserControlDesigner
	Inherits System.Windows.Forms.Design.ControlDesigner

	''' <summary>
	''' Created lazily on the first ActionLists read and reused after that.
	''' </summary>
	Private f_actionLists As DesignerActionListCollection

	Private ReadOnly Property HostControl As FootprintUserControl
		Get
			Return CType(Me.Control, FootprintUserControl)
		End Get
	End Property

	Public Sub New()
	End Sub

	Public NotInheritable Class FootprintActionList
		Inherits DesignerActionList

		Private w_hostControl As FootprintUserControl
		Private w_designerActionUISvc As DesignerActionUIService = Nothing

		' Action list constructor
		Public Sub New(ByVal component As IComponent)
			MyBase.New(component)

			w_hostControl = CType(component, FootprintUserControl)
			' The service comes from the component's site, and InvertColors uses it to redraw the
			' smart-tag panel.
			w_designerActionUISvc = CType(GetService(GetType(DesignerActionUIService)), DesignerActionUIService)
		End Sub

#Region "Properties"

		Public Property Color0 As Color
			Get
				Return w_hostControl.ForeColor0
			End Get
			Set(ByVal value As Color)
				' Setting the value through a PropertyDescriptor raises the designer's
				' component-change notifications, so the edit is serialized and can be undone,
				' unlike a direct assignment.
				SetHostProperty("ForeColor0", value)
			End Set
		End Property

		Public Property Color100 As Color
			Get
				Return w_hostControl.ForeColor100
			End Get
			Set(ByVal value As Color)
				SetHostProperty("ForeColor100", value)
			End Set
		End Property

		Public Property OrientationType As FootprintUserControl.FootprintOrientation
			Get
				Return w_hostControl.Orientation
			End Get
			Set(ByVal value As FootprintUserControl.FootprintOrientation)
				SetHostProperty("Orientation", value)
			End Set
		End Property

		Private Sub SetHostProperty(ByVal name As String, ByVal value As Object)
			' The name must match a public property of FootprintUserControl. The strings passed in
			' are fixed and do all match.
			TypeDescriptor.GetProperties(w_hostControl)(name).SetValue(w_hostControl, value)
		End Sub

#End Region


		''' <summary>
		''' Reverse the colors
		''' </summary>
		Public Sub InvertColors()
			' The old value is kept first. With colors A and B, after the next line both hold B,
			' and the temp restores A into ForeColor100.
			Dim temporaryColor As Color = w_hostControl.ForeColor0
			SetHostProperty("ForeColor0", w_hostControl.ForeColor100)
			SetHostProperty("ForeColor100", temporaryColor)
			' Without this refresh, the open panel would still show the colors from before the
			' swap.
			w_designerActionUISvc.Refresh(w_hostControl)
		End Sub


		' Change what is shown in the SmartTags
		Public Overrides Function GetSortedActionItems() As DesignerActionItemCollection

			Dim designerActionItemCollection As New DesignerActionItemCollection()

			designerActionItemCollection.Add(New DesignerActionHeaderItem("Color"))
			' The first argument must match a property name of this action list, such as Color0,
			' and not one of the host's names. All items use the "Color" category, so they appear
			' under the single header.
			designerActionItemCollection.Add(New DesignerActionPropertyItem("Color0", "Gradient color on the left/top", "Color", "Color of the left or top half"))
			designerActionItemCollection.Add(New DesignerActionPropertyItem("Color100", "Gradient color on the right/bottom", "Color", "Color of the right or bottom half"))
			designerActionItemCollection.Add(New DesignerActionPropertyItem("OrientationType", "Control orientation", "Color", "Horizontal or vertical line"))
			' The final True also exposes the method as a designer verb in the context menu.
			designerActionItemCollection.Add(New DesignerActionMethodItem(Me, "InvertColors", "Invert Colors", "Color", "Reverse the colors", True))

			Return designerActionItemCollection

		End Function

	End Class

	Public Overrides ReadOnly Property ActionLists As DesignerActionListCollection
		Get
			If f_actionLists Is Nothing Then
				f_actionLists = New DesignerActionListCollection()
				f_actionLists.Add(New FootprintActionList(Me.Component))
			End If
			Return f_actionLists
		End Get
	End Property

	Public Overrides ReadOnly Property SelectionRules As System.Windows.Forms.Design.SelectionRules
		Get
			Dim rules As System.Windows.Forms.Design.SelectionRules = System.Windows.Forms.Design.SelectionRules.Visible

			' This is re-evaluated on every query, so after the orientation changes only the grips
			' along the line's length are offered.
			If HostControl.Orientation = FootprintUserControl.FootprintOrientation.Horizontal Then
				' Horizontally
				rules = rules Or System.Windows.Forms.Design.SelectionRules.LeftSizeable Or System.Windows.Forms.Design.SelectionRules.RightSizeable
			Else
				' Vertically
				rules = rules Or System.Windows.Forms.Design.SelectionRules.TopSizeable Or System.Windows.Forms.Design.SelectionRules.BottomSizeable
			End If

			Return rules

		End Get
	End Property

#Region "Hide Unwanted"
	Protected Overrides Sub PostFilterProperties(ByVal properties As IDictionary)

		' These entries are removed from what the designer's property browser shows.
		properties.Remove("BackColor")
		properties.Remove("BackgroundImage")
		properties.Remove("BackgroundImageLayout")
		properties.Remove("AllowDrop")
		properties.Remove("Text")
		properties.Remove("ForeColor")
		properties.Remove("ImeMode")

		MyBase.PostFilterProperties(properties)

	End Sub
#End Region

End Class
