' Stand-in for ComponentOne C1Input (C1.Win.C1Input), which can't be had here: a numeric edit box
' whose Value is a Decimal, a label that shows a value in its display format, and a combo box that
' is a plain text box (the web browser's address box).
' Only the members the program uses are here.
Imports System.ComponentModel
Imports System.Globalization

Namespace C1.Win.C1Input

    Public Enum FormatTypeEnum
        DefaultFormat
        CustomFormat
        Currency
    End Enum

    Public Enum DropDownControlButtonFlags
        None = 0
        DropDown = 1
        UpDown = 2
    End Enum

    Public Enum VisualStyle
        Custom
    End Enum

    <Flags>
    Public Enum FormatInfoInheritFlags
        None = 0
        CustomFormat = 1
        Alignment = 2
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatTypeEnum
        Public Property CustomFormat As String = ""
        Public Property Inherit As FormatInfoInheritFlags
        Public Property TrimStart As Boolean

        ' The value as text in the format that this info and the control's FormatType give.
        Friend Function Format(value As Object, controlType As FormatTypeEnum) As String
            If value Is Nothing OrElse Not IsNumeric(value) Then Return CStr(value)
            Dim number As Decimal = CDec(value)
            If FormatType = FormatTypeEnum.CustomFormat AndAlso CustomFormat <> "" Then Return number.ToString(CustomFormat)
            If controlType = FormatTypeEnum.Currency Then Return number.ToString("c")
            Return number.ToString()
        End Function
    End Class

    Public Class ErrorInfo
        Public Property ShowErrorMessage As Boolean = True
    End Class

    Public Class C1NumericEdit
        Inherits C1TextBox
        Implements ISupportInitialize

        Private ReadOnly _display As New FormatInfo()
        Private ReadOnly _error As New ErrorInfo()

        Public Property FormatType As FormatTypeEnum
        Public Property VisibleButtons As DropDownControlButtonFlags
        Public Property VisualStyle As VisualStyle

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property DisplayFormat As FormatInfo
            Get
                Return _display
            End Get
        End Property

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property ErrorInfo As ErrorInfo
            Get
                Return _error
            End Get
        End Property

        ' The number typed in; text that is no number counts as 0.
        Public Property Value As Decimal
            Get
                Dim number As Decimal
                If Decimal.TryParse(Text, NumberStyles.Any, CultureInfo.CurrentCulture, number) Then Return number
                Return 0D
            End Get
            Set(value As Decimal)
                Text = _display.Format(value, FormatType)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class C1Label
        Inherits Label
        Implements ISupportInitialize

        Private ReadOnly _display As New FormatInfo()
        Private _value As Object

        Public Property FormatType As FormatTypeEnum
        ' When set, Text is written on its own and a new Value doesn't change it.
        Public Property TextDetached As Boolean

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property DisplayFormat As FormatInfo
            Get
                Return _display
            End Get
        End Property

        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
                If Not TextDetached Then Text = _display.Format(value, FormatType)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' The text box the C1Input boxes are made from.
    Public Class C1TextBox
        Inherits TextBox

        Public Property ImagePadding As Padding
    End Class

    ' A combo box: here a text box with the combo box's settings and no list.
    Public Class C1ComboBox
        Inherits C1TextBox
        Implements ISupportInitialize

        Public Property AllowSpinLoop As Boolean
        Public Property AutoOpen As Boolean
        Public Property GapHeight As Integer
        Public Property Image As Image
        Public Property ItemHeight As Integer
        Public Property ItemsDisplayMember As String = ""
        Public Property ItemsValueMember As String = ""
        Public Property NumericInput As Boolean
        Public Property ShowContextMenu As Boolean = True
        Public Property ShowFocusRectangle As Boolean
        Public Property TextDetached As Boolean
        Public Property VisibleButtons As DropDownControlButtonFlags
        Public Property VisualStyle As VisualStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
