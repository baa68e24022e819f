Imports Microsoft.VisualBasic.CompilerServices

' The small classes through which the main window's recipe pieces (AM.11, AM.12, AM.19) make one
' framework call each: the notes box and its toolbar, the help tooltips, the calculation and its
' result labels, the flavour rows, the stock table. Each holds the one Shared member its callers
' use, whose body is the call it stands for.

#Region "Main window: notes box and its toolbar"

''' <summary>The notes box of the main window.</summary>
Friend NotInheritable Class MUZ
    Friend Shared Function A(ByVal window As AM) As RichTextBox
        Return window.Notes
    End Function
End Class

''' <summary>The big notes box of the large notes window.</summary>
Friend NotInheritable Class CBZ
    Friend Shared Function A(ByVal window As PQ) As RichTextBox
        Return window.BigNotes
    End Function
End Class

''' <summary>Control.Visible set.</summary>
Friend NotInheritable Class FO
    Friend Shared Sub A(ByVal target As Control, ByVal value As Boolean)
        target.Visible = value
    End Sub
End Class

''' <summary>RichTextBox.Text get.</summary>
Friend NotInheritable Class OUZ
    Friend Shared Function A(ByVal box As RichTextBox) As String
        Return box.Text
    End Function
End Class

''' <summary>Len of a string.</summary>
Friend NotInheritable Class GHW
    Friend Shared Function A(ByVal text As String) As Integer
        Return Len(text)
    End Function
End Class

''' <summary>RichTextBox.Select(start, length).</summary>
Friend NotInheritable Class VWM
    Friend Shared Sub A(ByVal box As RichTextBox, ByVal start As Integer, ByVal length As Integer)
        box.Select(start, length)
    End Sub
End Class

''' <summary>Control.Focus.</summary>
Friend NotInheritable Class QUZ
    Friend Shared Function A(ByVal target As Control) As Boolean
        Return target.Focus()
    End Function
End Class

''' <summary>RichTextBox.ReadOnly get.</summary>
Friend NotInheritable Class RUZ
    Friend Shared Function A(ByVal box As RichTextBox) As Boolean
        Return box.ReadOnly
    End Function
End Class

''' <summary>RichTextBox.ReadOnly set.</summary>
Friend NotInheritable Class BUZ
    Friend Shared Sub A(ByVal box As RichTextBox, ByVal value As Boolean)
        box.ReadOnly = value
    End Sub
End Class

''' <summary>RichTextBox.SelectionLength get.</summary>
Friend NotInheritable Class YUZ
    Friend Shared Function A(ByVal box As RichTextBox) As Integer
        Return box.SelectionLength
    End Function
End Class

''' <summary>RichTextBox.SelectionFont get.</summary>
Friend NotInheritable Class JUZ
    Friend Shared Function A(ByVal box As RichTextBox) As Font
        Return box.SelectionFont
    End Function
End Class

''' <summary>RichTextBox.SelectionFont set.</summary>
Friend NotInheritable Class FUZ
    Friend Shared Sub A(ByVal box As RichTextBox, ByVal value As Font)
        box.SelectionFont = value
    End Sub
End Class

''' <summary>RichTextBox.Font get.</summary>
Friend NotInheritable Class NUZ
    Friend Shared Function A(ByVal box As RichTextBox) As Font
        Return box.Font
    End Function
End Class

''' <summary>RichTextBox.Font set.</summary>
Friend NotInheritable Class LUZ
    Friend Shared Sub A(ByVal box As RichTextBox, ByVal value As Font)
        box.Font = value
    End Sub
End Class

''' <summary>Font.Bold.</summary>
Friend NotInheritable Class KUZ
    Friend Shared Function A(ByVal value As Font) As Boolean
        Return value.Bold
    End Function
End Class

''' <summary>Font.Italic.</summary>
Friend NotInheritable Class DUZ
    Friend Shared Function A(ByVal value As Font) As Boolean
        Return value.Italic
    End Function
End Class

''' <summary>Font.Underline.</summary>
Friend NotInheritable Class UUZ
    Friend Shared Function A(ByVal value As Font) As Boolean
        Return value.Underline
    End Function
End Class

''' <summary>Font.Style.</summary>
Friend NotInheritable Class SYV
    Friend Shared Function A(ByVal value As Font) As FontStyle
        Return value.Style
    End Function
End Class

''' <summary>New Font(prototype, style).</summary>
Friend NotInheritable Class GZQ
    Friend Shared Function A(ByVal prototype As Font, ByVal style As FontStyle) As Font
        Return New Font(prototype, style)
    End Function
End Class

''' <summary>Nothing, as a rich text box.</summary>
Friend NotInheritable Class IZJ
    Friend Shared ReadOnly C As RichTextBox = Nothing
End Class

''' <summary>The notes box's font menu (Font, Reset to defaults).</summary>
Friend NotInheritable Class KXZ
    Friend Shared Function A(ByVal window As AM) As ContextMenuStrip
        Return window.ContextMenuStrip6
    End Function
End Class

''' <summary>ContextMenuStrip.Show().</summary>
Friend NotInheritable Class TUZ
    Friend Shared Sub A(ByVal menu As ContextMenuStrip)
        menu.Show()
    End Sub
End Class

''' <summary>Control.MousePosition: the pointer on the screen.</summary>
Friend NotInheritable Class GUZ
    Friend Shared Function A() As Point
        Return Control.MousePosition
    End Function
End Class

''' <summary>Point.X.</summary>
Friend NotInheritable Class QZQ
    Friend Shared Function A(ByVal value As Point) As Integer
        Return value.X
    End Function
End Class

''' <summary>Point.Y.</summary>
Friend NotInheritable Class SZQ
    Friend Shared Function A(ByVal value As Point) As Integer
        Return value.Y
    End Function
End Class

''' <summary>ToolStripDropDown.Left set.</summary>
Friend NotInheritable Class ILW
    Friend Shared Sub S(ByVal menu As ToolStripDropDown, ByVal value As Integer)
        menu.Left = value
    End Sub
End Class

''' <summary>ToolStripDropDown.Top set.</summary>
Friend NotInheritable Class YLW
    Friend Shared Sub S(ByVal menu As ToolStripDropDown, ByVal value As Integer)
        menu.Top = value
    End Sub
End Class

#End Region

#Region "Main window: help tooltips and side windows"

''' <summary>The main window's help tooltip.</summary>
Friend NotInheritable Class UJV
    Friend Shared Function A(ByVal window As AM) As ToolTip
        Return window.ToolTip1
    End Function
End Class

''' <summary>ToolTip.ToolTipTitle set.</summary>
Friend NotInheritable Class QYZ
    Friend Shared Sub A(ByVal tip As ToolTip, ByVal title As String)
        tip.ToolTipTitle = title
    End Sub
End Class

''' <summary>ToolTip.SetToolTip.</summary>
Friend NotInheritable Class PFW
    Friend Shared Sub A(ByVal tip As ToolTip, ByVal target As Control, ByVal text As String)
        tip.SetToolTip(target, text)
    End Sub
End Class

''' <summary>The Calculate button.</summary>
Friend NotInheritable Class ZCO
    Friend Shared Function A(ByVal window As AM) As Button
        Return window.btnCalc
    End Function
End Class

''' <summary>The Reset button.</summary>
Friend NotInheritable Class OCO
    Friend Shared Function A(ByVal window As AM) As Button
        Return window.btnReset
    End Function
End Class

''' <summary>The notes box, as the target of its help tooltip.</summary>
Friend NotInheritable Class ZCL
    Friend Shared Function A(ByVal window As AM) As RichTextBox
        Return window.Notes
    End Function
End Class

''' <summary>Control.Created: the window has been created and not yet destroyed.</summary>
Friend NotInheritable Class LLA
    Friend Shared Function A(ByVal window As Form) As Boolean
        Return window.Created
    End Function
End Class

''' <summary>Control.Visible get.</summary>
Friend NotInheritable Class SLN
    Friend Shared Function A(ByVal window As Form) As Boolean
        Return window.Visible
    End Function
End Class

''' <summary>Form.Show().</summary>
Friend NotInheritable Class OLA
    Friend Shared Sub A(ByVal window As Form)
        window.Show()
    End Sub
End Class

''' <summary>Form.Activate.</summary>
Friend NotInheritable Class TDA
    Friend Shared Sub W(ByVal window As Form)
        window.Activate()
    End Sub
End Class

#End Region

#Region "Conversions, operators and messages of the calculation"

''' <summary>Control.Text get.</summary>
Friend NotInheritable Class TY
    Friend Shared Function A(ByVal target As Control) As String
        Return target.Text
    End Function
End Class

''' <summary>Control.Text get, on a result label.</summary>
Friend NotInheritable Class KY
    Friend Shared Function A(ByVal target As Control) As String
        Return target.Text
    End Function
End Class

''' <summary>Control.Text set.</summary>
Friend NotInheritable Class AI
    Friend Shared Sub A(ByVal target As Control, ByVal value As String)
        target.Text = value
    End Sub
End Class

''' <summary>Control.BackColor set.</summary>
Friend NotInheritable Class UGA
    Friend Shared Sub A(ByVal target As Control, ByVal value As Color)
        target.BackColor = value
    End Sub
End Class

''' <summary>The colour that marks a result that is too low.</summary>
Friend NotInheritable Class XGA
    Friend Shared Function A() As Color
        Return Color.Red
    End Function
End Class

''' <summary>CDbl of a text (Conversions.ToDouble).</summary>
Friend NotInheritable Class YY
    Friend Shared Function A(ByVal text As String) As Double
        Return Conversions.ToDouble(text)
    End Function
End Class

''' <summary>CDbl of a text (Conversions.ToDouble).</summary>
Friend NotInheritable Class FZM
    Friend Shared Function A(ByVal text As String) As Double
        Return Conversions.ToDouble(text)
    End Function
End Class

''' <summary>Val of a text: the number it starts with, 0 when it has none.</summary>
Friend NotInheritable Class MLN
    Friend Shared Function A(ByVal text As String) As Double
        Return Conversion.Val(text)
    End Function
End Class

''' <summary>Val of a text: the number it starts with, 0 when it has none.</summary>
Friend NotInheritable Class CLW
    Friend Shared Function A(ByVal text As String) As Double
        Return Conversion.Val(text)
    End Function
End Class

''' <summary>IsNumeric.</summary>
Friend NotInheritable Class RVM
    Friend Shared Function A(ByVal value As Object) As Boolean
        Return Information.IsNumeric(value)
    End Function
End Class

''' <summary>CStr of a Double (Conversions.ToString).</summary>
Friend NotInheritable Class UZA
    Friend Shared Function A(ByVal value As Double) As String
        Return Conversions.ToString(value)
    End Function
End Class

''' <summary>CStr of an Integer (Conversions.ToString).</summary>
Friend NotInheritable Class CRA
    Friend Shared Function A(ByVal value As Integer) As String
        Return Conversions.ToString(value)
    End Function
End Class

''' <summary>CStr of an Object (Conversions.ToString).</summary>
Friend NotInheritable Class JL
    Friend Shared Function A(ByVal value As Object) As String
        Return Conversions.ToString(value)
    End Function
End Class

''' <summary>CStr of an Object (Conversions.ToString).</summary>
Friend NotInheritable Class ZZA
    Friend Shared Function W(ByVal value As Object) As String
        Return Conversions.ToString(value)
    End Function
End Class

''' <summary>CDbl of an Object (Conversions.ToDouble).</summary>
Friend NotInheritable Class JZA
    Friend Shared Function A(ByVal value As Object) As Double
        Return Conversions.ToDouble(value)
    End Function
End Class

''' <summary>CDec of an Object (Conversions.ToDecimal).</summary>
Friend NotInheritable Class GZA
    Friend Shared Function A(ByVal value As Object) As Decimal
        Return Conversions.ToDecimal(value)
    End Function
End Class

''' <summary>CBool of an Object (Conversions.ToBoolean).</summary>
Friend NotInheritable Class UO
    Friend Shared Function A(ByVal value As Object) As Boolean
        Return Conversions.ToBoolean(value)
    End Function
End Class

''' <summary>CDate of a text (Conversions.ToDate).</summary>
Friend NotInheritable Class HKS
    Friend Shared Function A(ByVal text As String) As DateTime
        Return Conversions.ToDate(text)
    End Function
End Class

''' <summary>CDate of an Object (Conversions.ToDate).</summary>
Friend NotInheritable Class TKS
    Friend Shared Function A(ByVal value As Object) As DateTime
        Return Conversions.ToDate(value)
    End Function
End Class

''' <summary>Math.Round(value, digits).</summary>
Friend NotInheritable Class FLN
    Friend Shared Function A(ByVal value As Double, ByVal digits As Integer) As Double
        Return Math.Round(value, digits)
    End Function
End Class

''' <summary>Math.Abs.</summary>
Friend NotInheritable Class JLN
    Friend Shared Function A(ByVal value As Double) As Double
        Return Math.Abs(value)
    End Function
End Class

''' <summary>Strings.Trim.</summary>
Friend NotInheritable Class YZA
    Friend Shared Function A(ByVal text As String) As String
        Return Strings.Trim(text)
    End Function
End Class

''' <summary>String.Concat of three strings.</summary>
Friend NotInheritable Class OX
    Friend Shared Function A(ByVal first As String, ByVal second As String, ByVal third As String) As String
        Return String.Concat(first, second, third)
    End Function
End Class

''' <summary>The &amp; operator on Objects (Operators.ConcatenateObject).</summary>
Friend NotInheritable Class YL
    Friend Shared Function A(ByVal left As Object, ByVal right As Object) As Object
        Return CompilerServices.Operators.ConcatenateObject(left, right)
    End Function
End Class

''' <summary>The + operator on Objects (Operators.AddObject).</summary>
Friend NotInheritable Class AWA
    Friend Shared Function A(ByVal left As Object, ByVal right As Object) As Object
        Return CompilerServices.Operators.AddObject(left, right)
    End Function
End Class

''' <summary>The - operator on Objects (Operators.SubtractObject).</summary>
Friend NotInheritable Class KKM
    Friend Shared Function A(ByVal left As Object, ByVal right As Object) As Object
        Return CompilerServices.Operators.SubtractObject(left, right)
    End Function
End Class

''' <summary>The * operator on Objects (Operators.MultiplyObject).</summary>
Friend NotInheritable Class XZA
    Friend Shared Function A(ByVal left As Object, ByVal right As Object) As Object
        Return CompilerServices.Operators.MultiplyObject(left, right)
    End Function
End Class

''' <summary>The / operator on Objects (Operators.DivideObject).</summary>
Friend NotInheritable Class TZA
    Friend Shared Function A(ByVal left As Object, ByVal right As Object) As Object
        Return CompilerServices.Operators.DivideObject(left, right)
    End Function
End Class

''' <summary>The Not operator on an Object (Operators.NotObject).</summary>
Friend NotInheritable Class GO
    Friend Shared Function A(ByVal value As Object) As Object
        Return CompilerServices.Operators.NotObject(value)
    End Function
End Class

''' <summary>The = test on Objects in an If (Operators.ConditionalCompareObjectEqual).</summary>
Friend NotInheritable Class BZA
    Friend Shared Function A(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
End Class

''' <summary>The &lt;&gt; test on Objects in an If (Operators.ConditionalCompareObjectNotEqual).</summary>
Friend NotInheritable Class LQW
    Friend Shared Function A(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectNotEqual(left, right, textCompare)
    End Function
End Class

''' <summary>String comparison as the = and &lt;&gt; operators make it (Operators.CompareString).</summary>
Friend NotInheritable Class DY
    Friend Shared Function A(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean) As Integer
        Return CompilerServices.Operators.CompareString(left, right, textCompare)
    End Function
End Class

''' <summary>A late-bound read of a member (NewLateBinding.LateGet).</summary>
Friend NotInheritable Class XRA
    Friend Shared Function A(ByVal instance As Object, ByVal type As Type, ByVal memberName As String, ByVal arguments As Object(),
                             ByVal argumentNames As String(), ByVal typeArguments As Type(), ByVal copyBack As Boolean()) As Object
        Return NewLateBinding.LateGet(instance, type, memberName, arguments, argumentNames, typeArguments, copyBack)
    End Function
End Class

''' <summary>Type.GetTypeFromHandle.</summary>
Friend NotInheritable Class WL
    Friend Shared Function A(ByVal handle As RuntimeTypeHandle) As Type
        Return Type.GetTypeFromHandle(handle)
    End Function
End Class

''' <summary>The type handle of Math, whose Round the Object branch calls late bound.</summary>
Friend NotInheritable Class LOJ
    Friend Shared Function C() As RuntimeTypeHandle
        Return GetType(Math).TypeHandle
    End Function
End Class

''' <summary>A new Object array of the given length.</summary>
Friend NotInheritable Class BSJ
    Friend Shared Function C(ByVal length As Integer) As Object()
        Return New Object(length - 1) {}
    End Function
End Class

''' <summary>A new Boolean array of the given length.</summary>
Friend NotInheritable Class AMJ
    Friend Shared Function C(ByVal length As Integer) As Boolean()
        Return New Boolean(length - 1) {}
    End Function
End Class

''' <summary>Nothing, as the copy-back flags of a late-bound call.</summary>
Friend NotInheritable Class XSJ
    Friend Shared ReadOnly C As Boolean() = Nothing
End Class

''' <summary>MsgBox(prompt, buttons, title).</summary>
Friend NotInheritable Class HO
    Friend Shared Function A(ByVal prompt As Object, ByVal buttons As MsgBoxStyle, ByVal title As Object) As MsgBoxResult
        Return Interaction.MsgBox(prompt, buttons, title)
    End Function
End Class

''' <summary>MessageBox.Show(text, caption, buttons, icon).</summary>
Friend NotInheritable Class AAA
    Friend Shared Function A(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        Return MessageBox.Show(text, caption, buttons, icon)
    End Function
End Class

''' <summary>Exception.Message.</summary>
Friend NotInheritable Class PO
    Friend Shared Function A(ByVal ex As Exception) As String
        Return ex.Message
    End Function
End Class

''' <summary>Exception.ToString: the type, message and stack of the exception.</summary>
Friend NotInheritable Class UAA
    Friend Shared Function A(ByVal ex As Exception) As String
        Return ex.ToString()
    End Function
End Class

''' <summary>The message for a nicotine base of zero strength.</summary>
Friend NotInheritable Class KLN
    Friend Shared Function A() As String
        Return My.Resources.ZERO_NIC_MSG
    End Function
End Class

''' <summary>The message for an entry that is not a number.</summary>
Friend NotInheritable Class YLN
    Friend Shared Function A() As String
        Return My.Resources.CALCVALUE_NOT_NUMERIC
    End Function
End Class

''' <summary>The error text put on the PG row when PG runs short.</summary>
Friend NotInheritable Class ILN
    Friend Shared Function A() As String
        Return My.Resources.CALC_HTMLPG
    End Function
End Class

''' <summary>The error text put on the VG row when VG runs short.</summary>
Friend NotInheritable Class NLN
    Friend Shared Function A() As String
        Return My.Resources.CALC_HTMLVG
    End Function
End Class

''' <summary>The message for both PG and VG running short.</summary>
Friend NotInheritable Class LLN
    Friend Shared Function A() As String
        Return My.Resources.LOWPGVG_CALC
    End Function
End Class

''' <summary>The message for PG running short.</summary>
Friend NotInheritable Class OLN
    Friend Shared Function A() As String
        Return My.Resources.LOWPG_CALC
    End Function
End Class

''' <summary>The message for VG running short.</summary>
Friend NotInheritable Class ZLN
    Friend Shared Function A() As String
        Return My.Resources.LOWVG_CALC
    End Function
End Class

''' <summary>The program's help file.</summary>
Friend NotInheritable Class LO
    Friend Shared Function A() As String
        Return Q.WB
    End Function
End Class

''' <summary>C1SuperErrorProvider.Clear.</summary>
Friend NotInheritable Class DLN
    Friend Shared Sub A(ByVal provider As C1.Win.C1SuperTooltip.C1SuperErrorProvider)
        provider.Clear()
    End Sub
End Class

''' <summary>C1SuperErrorProvider.SetIconAlignment.</summary>
Friend NotInheritable Class LCL
    Friend Shared Sub A(ByVal provider As C1.Win.C1SuperTooltip.C1SuperErrorProvider, ByVal target As Control, ByVal alignment As ErrorIconAlignment)
        provider.SetIconAlignment(target, alignment)
    End Sub
End Class

''' <summary>C1SuperErrorProvider.SetError.</summary>
Friend NotInheritable Class VLN
    Friend Shared Sub A(ByVal provider As C1.Win.C1SuperTooltip.C1SuperErrorProvider, ByVal target As Control, ByVal text As String)
        provider.SetError(target, text)
    End Sub
End Class

''' <summary>CheckBox.Checked get.</summary>
Friend NotInheritable Class QB
    Friend Shared Function A(ByVal box As CheckBox) As Boolean
        Return box.Checked
    End Function
End Class

''' <summary>Control.Name.</summary>
Friend NotInheritable Class FZA
    Friend Shared Function A(ByVal target As Control) As String
        Return target.Name
    End Function
End Class

#End Region

#Region "The ingredient stock: table rows, lists and dates"

''' <summary>The stock table of the ingredient dataset.</summary>
Friend NotInheritable Class EVA
    Friend Shared Function A(ByVal data As JuiceGrinder.InvDBDataset) As JuiceGrinder.InvDBDataset.IngredientsInventoryDataTable
        Return data.IngredientsInventory
    End Function
End Class

''' <summary>DataSet.Tables.</summary>
Friend NotInheritable Class MZA
    Friend Shared Function W(ByVal data As DataSet) As DataTableCollection
        Return data.Tables
    End Function
End Class

''' <summary>DataTableCollection.Item(name).</summary>
Friend NotInheritable Class QZA
    Friend Shared Function A(ByVal tables As DataTableCollection, ByVal name As String) As DataTable
        Return tables(name)
    End Function
End Class

''' <summary>DataTable.Rows.</summary>
Friend NotInheritable Class SZA
    Friend Shared Function W(ByVal table As DataTable) As DataRowCollection
        Return table.Rows
    End Function
End Class

''' <summary>DataRowCollection.Count.</summary>
Friend NotInheritable Class KZA
    Friend Shared Function A(ByVal rows As DataRowCollection) As Integer
        Return rows.Count
    End Function
End Class

''' <summary>DataRowCollection.Item(index).</summary>
Friend NotInheritable Class WZA
    Friend Shared Function A(ByVal rows As DataRowCollection, ByVal index As Integer) As DataRow
        Return rows(index)
    End Function
End Class

''' <summary>DataRow.Item(column) get.</summary>
Friend NotInheritable Class VZA
    Friend Shared Function A(ByVal row As DataRow, ByVal column As String) As Object
        Return row(column)
    End Function
End Class

''' <summary>DataRow.Item(column) set.</summary>
Friend NotInheritable Class CZA
    Friend Shared Sub A(ByVal row As DataRow, ByVal column As String, ByVal value As Object)
        row(column) = value
    End Sub
End Class

''' <summary>New ArrayList.</summary>
Friend NotInheritable Class RZA
    Friend Shared Function A() As ArrayList
        Return New ArrayList()
    End Function
End Class

''' <summary>ArrayList.Count.</summary>
Friend NotInheritable Class NZA
    Friend Shared Function A(ByVal list As ArrayList) As Integer
        Return list.Count
    End Function
End Class

''' <summary>ArrayList.Add.</summary>
Friend NotInheritable Class IZA
    Friend Shared Function A(ByVal list As ArrayList, ByVal value As Object) As Integer
        Return list.Add(value)
    End Function
End Class

''' <summary>ArrayList.Clear.</summary>
Friend NotInheritable Class DZA
    Friend Shared Sub A(ByVal list As ArrayList)
        list.Clear()
    End Sub
End Class

''' <summary>IsDBNull.</summary>
Friend NotInheritable Class XOA
    Friend Shared Function A(ByVal value As Object) As Boolean
        Return Information.IsDBNull(value)
    End Function
End Class

''' <summary>IsDate.</summary>
Friend NotInheritable Class DXS
    Friend Shared Function A(ByVal value As Object) As Boolean
        Return Information.IsDate(value)
    End Function
End Class

''' <summary>DateTime.Now.</summary>
Friend NotInheritable Class AZA
    Friend Shared Function A() As DateTime
        Return DateTime.Now
    End Function
End Class

''' <summary>DateTime.ToShortDateString.</summary>
Friend NotInheritable Class RO
    Friend Shared Function A(ByVal value As DateTime) As String
        Return value.ToShortDateString()
    End Function
End Class

''' <summary>DateTime.Compare.</summary>
Friend NotInheritable Class GKS
    Friend Shared Function A(ByVal first As DateTime, ByVal second As DateTime) As Integer
        Return DateTime.Compare(first, second)
    End Function
End Class

#End Region
#Region "Main window: the recipe's input boxes, result labels and the stock table"

''' <summary>The percentage box of flavour row 1.</summary>
Friend NotInheritable Class LAZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav1Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 2.</summary>
Friend NotInheritable Class OAZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav2Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 3.</summary>
Friend NotInheritable Class ZAZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav3Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 4.</summary>
Friend NotInheritable Class VAZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav4Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 5.</summary>
Friend NotInheritable Class MAZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav5Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 6.</summary>
Friend NotInheritable Class QAZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav6Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 7.</summary>
Friend NotInheritable Class SAZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav7Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 8.</summary>
Friend NotInheritable Class WAZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav8Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 9.</summary>
Friend NotInheritable Class AAZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav9Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 10.</summary>
Friend NotInheritable Class CAZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav10Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 11.</summary>
Friend NotInheritable Class XCZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav11Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 12.</summary>
Friend NotInheritable Class PCZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav12Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 13.</summary>
Friend NotInheritable Class ECZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav13Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 14.</summary>
Friend NotInheritable Class HCZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav14Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 15.</summary>
Friend NotInheritable Class TCZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav15Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 16.</summary>
Friend NotInheritable Class GCZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav16Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 17.</summary>
Friend NotInheritable Class UCZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav17Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 18.</summary>
Friend NotInheritable Class RCZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav18Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 19.</summary>
Friend NotInheritable Class BCZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav19Pct
    End Function
End Class

''' <summary>The percentage box of flavour row 20.</summary>
Friend NotInheritable Class DCZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav20Pct
    End Function
End Class

''' <summary>The PG share box of flavour row 1.</summary>
Friend NotInheritable Class XKO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav1PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 2.</summary>
Friend NotInheritable Class RKO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav2PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 3.</summary>
Friend NotInheritable Class LKO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav3PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 4.</summary>
Friend NotInheritable Class XYO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav4PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 5.</summary>
Friend NotInheritable Class DYO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav5PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 6.</summary>
Friend NotInheritable Class CKO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav6PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 7.</summary>
Friend NotInheritable Class NKO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav7PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 8.</summary>
Friend NotInheritable Class ADO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav8PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 9.</summary>
Friend NotInheritable Class LDO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav9PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 10.</summary>
Friend NotInheritable Class MUO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav10PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 11.</summary>
Friend NotInheritable Class XDO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav11PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 12.</summary>
Friend NotInheritable Class FUO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav12PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 13.</summary>
Friend NotInheritable Class UUO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav13PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 14.</summary>
Friend NotInheritable Class CGO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav14PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 15.</summary>
Friend NotInheritable Class MBO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav15PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 16.</summary>
Friend NotInheritable Class IBO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav16PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 17.</summary>
Friend NotInheritable Class BBO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav17PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 18.</summary>
Friend NotInheritable Class EBO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav18PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 19.</summary>
Friend NotInheritable Class SRO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav19PGPct
    End Function
End Class

''' <summary>The PG share box of flavour row 20.</summary>
Friend NotInheritable Class LRO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav20PGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 1.</summary>
Friend NotInheritable Class EKO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav1VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 2.</summary>
Friend NotInheritable Class BKO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav2VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 3.</summary>
Friend NotInheritable Class ZKO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav3VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 4.</summary>
Friend NotInheritable Class EYO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav4VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 5.</summary>
Friend NotInheritable Class RYO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav5VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 6.</summary>
Friend NotInheritable Class WKO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav6VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 7.</summary>
Friend NotInheritable Class FKO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav7VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 8.</summary>
Friend NotInheritable Class WDO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav8VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 9.</summary>
Friend NotInheritable Class IDO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav9VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 10.</summary>
Friend NotInheritable Class SUO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav10VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 11.</summary>
Friend NotInheritable Class EDO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav11VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 12.</summary>
Friend NotInheritable Class NUO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav12VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 13.</summary>
Friend NotInheritable Class BUO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav13VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 14.</summary>
Friend NotInheritable Class PUO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav14VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 15.</summary>
Friend NotInheritable Class SBO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav15VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 16.</summary>
Friend NotInheritable Class LBO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav16VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 17.</summary>
Friend NotInheritable Class KBO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav17VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 18.</summary>
Friend NotInheritable Class TBO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav18VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 19.</summary>
Friend NotInheritable Class ARO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav19VGPct
    End Function
End Class

''' <summary>The VG share box of flavour row 20.</summary>
Friend NotInheritable Class ZRO
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav20VGPct
    End Function
End Class

''' <summary>The check box of flavour row 1.</summary>
Friend NotInheritable Class RDO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav1Check
    End Function
End Class

''' <summary>The check box of flavour row 2.</summary>
Friend NotInheritable Class UKO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav2Check
    End Function
End Class

''' <summary>The check box of flavour row 3.</summary>
Friend NotInheritable Class IKO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav3Check
    End Function
End Class

''' <summary>The check box of flavour row 4.</summary>
Friend NotInheritable Class AKO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav4Check
    End Function
End Class

''' <summary>The check box of flavour row 5.</summary>
Friend NotInheritable Class BYO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav5Check
    End Function
End Class

''' <summary>The check box of flavour row 6.</summary>
Friend NotInheritable Class PYO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav6Check
    End Function
End Class

''' <summary>The check box of flavour row 7.</summary>
Friend NotInheritable Class OKO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav7Check
    End Function
End Class

''' <summary>The check box of flavour row 8.</summary>
Friend NotInheritable Class PKO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav8Check
    End Function
End Class

''' <summary>The check box of flavour row 9.</summary>
Friend NotInheritable Class ODO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav9Check
    End Function
End Class

''' <summary>The check box of flavour row 10.</summary>
Friend NotInheritable Class ZUO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav10Check
    End Function
End Class

''' <summary>The check box of flavour row 11.</summary>
Friend NotInheritable Class ABO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav11Check
    End Function
End Class

''' <summary>The check box of flavour row 12.</summary>
Friend NotInheritable Class YUO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav12Check
    End Function
End Class

''' <summary>The check box of flavour row 13.</summary>
Friend NotInheritable Class TUO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav13Check
    End Function
End Class

''' <summary>The check box of flavour row 14.</summary>
Friend NotInheritable Class WGO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav14Check
    End Function
End Class

''' <summary>The check box of flavour row 15.</summary>
Friend NotInheritable Class ZBO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav15Check
    End Function
End Class

''' <summary>The check box of flavour row 16.</summary>
Friend NotInheritable Class JBO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav16Check
    End Function
End Class

''' <summary>The check box of flavour row 17.</summary>
Friend NotInheritable Class UBO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav17Check
    End Function
End Class

''' <summary>The check box of flavour row 18.</summary>
Friend NotInheritable Class XBO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav18Check
    End Function
End Class

''' <summary>The check box of flavour row 19.</summary>
Friend NotInheritable Class MRO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav19Check
    End Function
End Class

''' <summary>The check box of flavour row 20.</summary>
Friend NotInheritable Class IRO
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.flav20Check
    End Function
End Class

''' <summary>The name box of flavour row 1.</summary>
Friend NotInheritable Class KK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav1Name
    End Function
End Class

''' <summary>The name box of flavour row 2.</summary>
Friend NotInheritable Class YK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav2Name
    End Function
End Class

''' <summary>The name box of flavour row 3.</summary>
Friend NotInheritable Class JK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav3Name
    End Function
End Class

''' <summary>The name box of flavour row 4.</summary>
Friend NotInheritable Class FK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav4Name
    End Function
End Class

''' <summary>The name box of flavour row 5.</summary>
Friend NotInheritable Class IK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav5Name
    End Function
End Class

''' <summary>The name box of flavour row 6.</summary>
Friend NotInheritable Class NK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav6Name
    End Function
End Class

''' <summary>The name box of flavour row 7.</summary>
Friend NotInheritable Class LK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav7Name
    End Function
End Class

''' <summary>The name box of flavour row 8.</summary>
Friend NotInheritable Class OK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav8Name
    End Function
End Class

''' <summary>The name box of flavour row 9.</summary>
Friend NotInheritable Class ZK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav9Name
    End Function
End Class

''' <summary>The name box of flavour row 10.</summary>
Friend NotInheritable Class VK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav10Name
    End Function
End Class

''' <summary>The name box of flavour row 11.</summary>
Friend NotInheritable Class MK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav11Name
    End Function
End Class

''' <summary>The name box of flavour row 12.</summary>
Friend NotInheritable Class QK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav12Name
    End Function
End Class

''' <summary>The name box of flavour row 13.</summary>
Friend NotInheritable Class SK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav13Name
    End Function
End Class

''' <summary>The name box of flavour row 14.</summary>
Friend NotInheritable Class WK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav14Name
    End Function
End Class

''' <summary>The name box of flavour row 15.</summary>
Friend NotInheritable Class AK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav15Name
    End Function
End Class

''' <summary>The name box of flavour row 16.</summary>
Friend NotInheritable Class CK
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav16Name
    End Function
End Class

''' <summary>The name box of flavour row 17.</summary>
Friend NotInheritable Class XY
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav17Name
    End Function
End Class

''' <summary>The name box of flavour row 18.</summary>
Friend NotInheritable Class PY
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav18Name
    End Function
End Class

''' <summary>The name box of flavour row 19.</summary>
Friend NotInheritable Class EY
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav19Name
    End Function
End Class

''' <summary>The name box of flavour row 20.</summary>
Friend NotInheritable Class HY
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.flav20Name
    End Function
End Class

''' <summary>The name label of result row 1.</summary>
Friend NotInheritable Class NHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav1
    End Function
End Class

''' <summary>The name label of result row 2.</summary>
Friend NotInheritable Class AHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav2
    End Function
End Class

''' <summary>The name label of result row 3.</summary>
Friend NotInheritable Class PTO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav3
    End Function
End Class

''' <summary>The name label of result row 4.</summary>
Friend NotInheritable Class VHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav4
    End Function
End Class

''' <summary>The name label of result row 5.</summary>
Friend NotInheritable Class KHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav5
    End Function
End Class

''' <summary>The name label of result row 6.</summary>
Friend NotInheritable Class HHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav6
    End Function
End Class

''' <summary>The name label of result row 7.</summary>
Friend NotInheritable Class QEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav7
    End Function
End Class

''' <summary>The name label of result row 8.</summary>
Friend NotInheritable Class FEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav8
    End Function
End Class

''' <summary>The name label of result row 9.</summary>
Friend NotInheritable Class BEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav9
    End Function
End Class

''' <summary>The name label of result row 10.</summary>
Friend NotInheritable Class TEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav10
    End Function
End Class

''' <summary>The name label of result row 11.</summary>
Friend NotInheritable Class APO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav11
    End Function
End Class

''' <summary>The name label of result row 12.</summary>
Friend NotInheritable Class WPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav12
    End Function
End Class

''' <summary>The name label of result row 13.</summary>
Friend NotInheritable Class SPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav13
    End Function
End Class

''' <summary>The name label of result row 14.</summary>
Friend NotInheritable Class QPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav14
    End Function
End Class

''' <summary>The name label of result row 15.</summary>
Friend NotInheritable Class MPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav15
    End Function
End Class

''' <summary>The name label of result row 16.</summary>
Friend NotInheritable Class VPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav16
    End Function
End Class

''' <summary>The name label of result row 17.</summary>
Friend NotInheritable Class ZPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav17
    End Function
End Class

''' <summary>The name label of result row 18.</summary>
Friend NotInheritable Class OPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav18
    End Function
End Class

''' <summary>The name label of result row 19.</summary>
Friend NotInheritable Class LPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav19
    End Function
End Class

''' <summary>The name label of result row 20.</summary>
Friend NotInheritable Class NPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.lblFlav20
    End Function
End Class

''' <summary>The ml of flavour row 1.</summary>
Friend NotInheritable Class UOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav1ml
    End Function
End Class

''' <summary>The grams of flavour row 1.</summary>
Friend NotInheritable Class SHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav1G
    End Function
End Class

''' <summary>The drops of flavour row 1.</summary>
Friend NotInheritable Class ZHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav1Drops
    End Function
End Class

''' <summary>The percentage of flavour row 1.</summary>
Friend NotInheritable Class MHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav1Pct
    End Function
End Class

''' <summary>The ml of flavour row 2.</summary>
Friend NotInheritable Class ROA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav2Ml
    End Function
End Class

''' <summary>The grams of flavour row 2.</summary>
Friend NotInheritable Class HTO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav2G
    End Function
End Class

''' <summary>The drops of flavour row 2.</summary>
Friend NotInheritable Class XTO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav2Drops
    End Function
End Class

''' <summary>The percentage of flavour row 2.</summary>
Friend NotInheritable Class ETO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav2Pct
    End Function
End Class

''' <summary>The ml of flavour row 3.</summary>
Friend NotInheritable Class BOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav3Ml
    End Function
End Class

''' <summary>The grams of flavour row 3.</summary>
Friend NotInheritable Class QHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav3G
    End Function
End Class

''' <summary>The drops of flavour row 3.</summary>
Friend NotInheritable Class CHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav3Drops
    End Function
End Class

''' <summary>The percentage of flavour row 3.</summary>
Friend NotInheritable Class WHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav3Pct
    End Function
End Class

''' <summary>The ml of flavour row 4.</summary>
Friend NotInheritable Class DOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav4Ml
    End Function
End Class

''' <summary>The grams of flavour row 4.</summary>
Friend NotInheritable Class JHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav4G
    End Function
End Class

''' <summary>The drops of flavour row 4.</summary>
Friend NotInheritable Class LHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav4Drops
    End Function
End Class

''' <summary>The percentage of flavour row 4.</summary>
Friend NotInheritable Class IHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav4Pct
    End Function
End Class

''' <summary>The ml of flavour row 5.</summary>
Friend NotInheritable Class KOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav5Ml
    End Function
End Class

''' <summary>The grams of flavour row 5.</summary>
Friend NotInheritable Class GHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav5G
    End Function
End Class

''' <summary>The drops of flavour row 5.</summary>
Friend NotInheritable Class BHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav5Drops
    End Function
End Class

''' <summary>The percentage of flavour row 5.</summary>
Friend NotInheritable Class RHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav5Pct
    End Function
End Class

''' <summary>The ml of flavour row 6.</summary>
Friend NotInheritable Class YOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav6Ml
    End Function
End Class

''' <summary>The grams of flavour row 6.</summary>
Friend NotInheritable Class WEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav6G
    End Function
End Class

''' <summary>The drops of flavour row 6.</summary>
Friend NotInheritable Class PHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav6Drops
    End Function
End Class

''' <summary>The percentage of flavour row 6.</summary>
Friend NotInheritable Class CEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav6Pct
    End Function
End Class

''' <summary>The ml of flavour row 7.</summary>
Friend NotInheritable Class JOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav7Ml
    End Function
End Class

''' <summary>The grams of flavour row 7.</summary>
Friend NotInheritable Class NEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav7G
    End Function
End Class

''' <summary>The drops of flavour row 7.</summary>
Friend NotInheritable Class VEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav7Drops
    End Function
End Class

''' <summary>The percentage of flavour row 7.</summary>
Friend NotInheritable Class OEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav7Pct
    End Function
End Class

''' <summary>The ml of flavour row 8.</summary>
Friend NotInheritable Class FOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav8Ml
    End Function
End Class

''' <summary>The grams of flavour row 8.</summary>
Friend NotInheritable Class DEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav8G
    End Function
End Class

''' <summary>The drops of flavour row 8.</summary>
Friend NotInheritable Class YEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav8Drops
    End Function
End Class

''' <summary>The percentage of flavour row 8.</summary>
Friend NotInheritable Class KEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav8Pct
    End Function
End Class

''' <summary>The ml of flavour row 9.</summary>
Friend NotInheritable Class IOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav9Ml
    End Function
End Class

''' <summary>The grams of flavour row 9.</summary>
Friend NotInheritable Class GEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav9G
    End Function
End Class

''' <summary>The drops of flavour row 9.</summary>
Friend NotInheritable Class REO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav9Drops
    End Function
End Class

''' <summary>The percentage of flavour row 9.</summary>
Friend NotInheritable Class UEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav9Pct
    End Function
End Class

''' <summary>The ml of flavour row 10.</summary>
Friend NotInheritable Class NOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav10Ml
    End Function
End Class

''' <summary>The grams of flavour row 10.</summary>
Friend NotInheritable Class PEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav10G
    End Function
End Class

''' <summary>The drops of flavour row 10.</summary>
Friend NotInheritable Class HEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav10Drops
    End Function
End Class

''' <summary>The percentage of flavour row 10.</summary>
Friend NotInheritable Class EEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav10Pct
    End Function
End Class

''' <summary>The ml of flavour row 11.</summary>
Friend NotInheritable Class LOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav11Ml
    End Function
End Class

''' <summary>The grams of flavour row 11.</summary>
Friend NotInheritable Class JPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav11G
    End Function
End Class

''' <summary>The drops of flavour row 11.</summary>
Friend NotInheritable Class IPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav11Drops
    End Function
End Class

''' <summary>The percentage of flavour row 11.</summary>
Friend NotInheritable Class FPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav11Pct
    End Function
End Class

''' <summary>The ml of flavour row 12.</summary>
Friend NotInheritable Class OOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav12Ml
    End Function
End Class

''' <summary>The grams of flavour row 12.</summary>
Friend NotInheritable Class DPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav12G
    End Function
End Class

''' <summary>The drops of flavour row 12.</summary>
Friend NotInheritable Class YPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav12Drops
    End Function
End Class

''' <summary>The percentage of flavour row 12.</summary>
Friend NotInheritable Class KPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav12Pct
    End Function
End Class

''' <summary>The ml of flavour row 13.</summary>
Friend NotInheritable Class ZOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav13Ml
    End Function
End Class

''' <summary>The grams of flavour row 13.</summary>
Friend NotInheritable Class UPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav13G
    End Function
End Class

''' <summary>The drops of flavour row 13.</summary>
Friend NotInheritable Class BPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav13Drops
    End Function
End Class

''' <summary>The percentage of flavour row 13.</summary>
Friend NotInheritable Class RPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav13Pct
    End Function
End Class

''' <summary>The ml of flavour row 14.</summary>
Friend NotInheritable Class VOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav14Ml
    End Function
End Class

''' <summary>The grams of flavour row 14.</summary>
Friend NotInheritable Class HPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav14G
    End Function
End Class

''' <summary>The drops of flavour row 14.</summary>
Friend NotInheritable Class GPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav14Drops
    End Function
End Class

''' <summary>The percentage of flavour row 14.</summary>
Friend NotInheritable Class TPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav14Pct
    End Function
End Class

''' <summary>The ml of flavour row 15.</summary>
Friend NotInheritable Class MOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav15Ml
    End Function
End Class

''' <summary>The grams of flavour row 15.</summary>
Friend NotInheritable Class XPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav15G
    End Function
End Class

''' <summary>The drops of flavour row 15.</summary>
Friend NotInheritable Class EPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav15Drops
    End Function
End Class

''' <summary>The percentage of flavour row 15.</summary>
Friend NotInheritable Class PPO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav15Pct
    End Function
End Class

''' <summary>The ml of flavour row 16.</summary>
Friend NotInheritable Class QOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav16Ml
    End Function
End Class

''' <summary>The grams of flavour row 16.</summary>
Friend NotInheritable Class WXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav16G
    End Function
End Class

''' <summary>The drops of flavour row 16.</summary>
Friend NotInheritable Class CXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav16Drops
    End Function
End Class

''' <summary>The percentage of flavour row 16.</summary>
Friend NotInheritable Class AXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav16Pct
    End Function
End Class

''' <summary>The ml of flavour row 17.</summary>
Friend NotInheritable Class SOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav17Ml
    End Function
End Class

''' <summary>The grams of flavour row 17.</summary>
Friend NotInheritable Class MXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav17G
    End Function
End Class

''' <summary>The drops of flavour row 17.</summary>
Friend NotInheritable Class SXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav17Drops
    End Function
End Class

''' <summary>The percentage of flavour row 17.</summary>
Friend NotInheritable Class QXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav17Pct
    End Function
End Class

''' <summary>The ml of flavour row 18.</summary>
Friend NotInheritable Class WOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav18Ml
    End Function
End Class

''' <summary>The grams of flavour row 18.</summary>
Friend NotInheritable Class OXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav18G
    End Function
End Class

''' <summary>The drops of flavour row 18.</summary>
Friend NotInheritable Class VXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav18Drops
    End Function
End Class

''' <summary>The percentage of flavour row 18.</summary>
Friend NotInheritable Class ZXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav18Pct
    End Function
End Class

''' <summary>The ml of flavour row 19.</summary>
Friend NotInheritable Class AOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav19Ml
    End Function
End Class

''' <summary>The grams of flavour row 19.</summary>
Friend NotInheritable Class IXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav19G
    End Function
End Class

''' <summary>The drops of flavour row 19.</summary>
Friend NotInheritable Class LXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav19Drops
    End Function
End Class

''' <summary>The percentage of flavour row 19.</summary>
Friend NotInheritable Class NXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav19Pct
    End Function
End Class

''' <summary>The ml of flavour row 20.</summary>
Friend NotInheritable Class COA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav20Ml
    End Function
End Class

''' <summary>The grams of flavour row 20.</summary>
Friend NotInheritable Class BXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav20G
    End Function
End Class

''' <summary>The drops of flavour row 20.</summary>
Friend NotInheritable Class JXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav20Drops
    End Function
End Class

''' <summary>The percentage of flavour row 20.</summary>
Friend NotInheritable Class KXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rFlav20Pct
    End Function
End Class

''' <summary>The ml of the nicotine base row.</summary>
Friend NotInheritable Class EOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rNicMl
    End Function
End Class

''' <summary>The grams of the nicotine base row.</summary>
Friend NotInheritable Class LEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rNicG
    End Function
End Class

''' <summary>The drops of the nicotine base row.</summary>
Friend NotInheritable Class JEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rNicDrops
    End Function
End Class

''' <summary>The percentage of the nicotine base row.</summary>
Friend NotInheritable Class IEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rNicPct
    End Function
End Class

''' <summary>The ml of the PG row.</summary>
Friend NotInheritable Class HOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rPGMl
    End Function
End Class

''' <summary>The grams of the PG row.</summary>
Friend NotInheritable Class AEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rPGG
    End Function
End Class

''' <summary>The drops of the PG row.</summary>
Friend NotInheritable Class MEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rPGDrops
    End Function
End Class

''' <summary>The percentage of the PG row.</summary>
Friend NotInheritable Class SEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rPGPct
    End Function
End Class

''' <summary>The ml of the VG row.</summary>
Friend NotInheritable Class TOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rVGMl
    End Function
End Class

''' <summary>The grams of the VG row.</summary>
Friend NotInheritable Class UHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rVGG
    End Function
End Class

''' <summary>The drops of the VG row.</summary>
Friend NotInheritable Class EHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rVGDrops
    End Function
End Class

''' <summary>The percentage of the VG row.</summary>
Friend NotInheritable Class THO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rVGPct
    End Function
End Class

''' <summary>The ml of the PGA row.</summary>
Friend NotInheritable Class GOA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rPGAml
    End Function
End Class

''' <summary>The grams of the PGA row.</summary>
Friend NotInheritable Class FHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rPGAG
    End Function
End Class

''' <summary>The drops of the PGA row.</summary>
Friend NotInheritable Class DHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rPGADrops
    End Function
End Class

''' <summary>The percentage of the PGA row.</summary>
Friend NotInheritable Class YHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rPGAPct
    End Function
End Class

''' <summary>The ml of the base ingredients (nicotine, PG, VG, PGA) row.</summary>
Friend NotInheritable Class FXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rIngMl
    End Function
End Class

''' <summary>The grams of the base ingredients (nicotine, PG, VG, PGA) row.</summary>
Friend NotInheritable Class YXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rIngG
    End Function
End Class

''' <summary>The drops of the base ingredients (nicotine, PG, VG, PGA) row.</summary>
Friend NotInheritable Class UXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rIngDrops
    End Function
End Class

''' <summary>The percentage of the base ingredients (nicotine, PG, VG, PGA) row.</summary>
Friend NotInheritable Class DXO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.rIngPct
    End Function
End Class

''' <summary>The ml of the whole recipe row.</summary>
Friend NotInheritable Class HZA
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.totMl
    End Function
End Class

''' <summary>The grams of the whole recipe row.</summary>
Friend NotInheritable Class TTO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.totG
    End Function
End Class

''' <summary>The drops of the whole recipe row.</summary>
Friend NotInheritable Class UTO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.totDrops
    End Function
End Class

''' <summary>The percentage of the whole recipe row.</summary>
Friend NotInheritable Class GTO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.totPct
    End Function
End Class

''' <summary>The nicotine strength of the nicotine base (mg/ml).</summary>
Friend NotInheritable Class RNZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.baseNicPct
    End Function
End Class

''' <summary>The PG share of the nicotine base.</summary>
Friend NotInheritable Class DNZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.baseNicPG
    End Function
End Class

''' <summary>The VG share of the nicotine base.</summary>
Friend NotInheritable Class UNZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.baseNicVG
    End Function
End Class

''' <summary>The target nicotine strength (mg/ml).</summary>
Friend NotInheritable Class ADQ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.targetNicMg
    End Function
End Class

''' <summary>The amount of liquid to make (ml).</summary>
Friend NotInheritable Class PZA
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.targetAmount
    End Function
End Class

''' <summary>The PGA share of the liquid.</summary>
Friend NotInheritable Class BNZ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.targetPGA
    End Function
End Class

''' <summary>The target PG share.</summary>
Friend NotInheritable Class SDQ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.targetPctPG
    End Function
End Class

''' <summary>The target VG share.</summary>
Friend NotInheritable Class WDQ
    Friend Shared Function A(ByVal window As AM) As TextBox
        Return window.targetPctVG
    End Function
End Class

''' <summary>The check box that chooses the plain Double calculation.</summary>
Friend NotInheritable Class KJV
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.UsePrecise
    End Function
End Class

''' <summary>The check box that takes each mix off the ingredient stock.</summary>
Friend NotInheritable Class FWM
    Friend Shared Function A(ByVal window As AM) As CheckBox
        Return window.chkAutoInv
    End Function
End Class

''' <summary>The caption of the PG result row, where a too-low PG is reported.</summary>
Friend NotInheritable Class ZEO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.Label44
    End Function
End Class

''' <summary>The caption of the VG result row, where a too-low VG is reported.</summary>
Friend NotInheritable Class XHO
    Friend Shared Function A(ByVal window As AM) As Label
        Return window.Label74
    End Function
End Class

''' <summary>The main window's error provider.</summary>
Friend NotInheritable Class JXZ
    Friend Shared Function A(ByVal window As AM) As C1.Win.C1SuperTooltip.C1SuperErrorProvider
        Return window.C1SuperErrorProvider1
    End Function
End Class

''' <summary>The ingredient stock dataset.</summary>
Friend NotInheritable Class PVA
    Friend Shared Function A(ByVal window As AM) As JuiceGrinder.InvDBDataset
        Return window.InvDBDataset1
    End Function
End Class

''' <summary>The ingredient stock table adapter.</summary>
Friend NotInheritable Class XVA
    Friend Shared Function A(ByVal window As AM) As JuiceGrinder.InvDBDatasetTableAdapters.IngredientsInventoryTableAdapter
        Return window.IngredientsInventoryTableAdapter1
    End Function
End Class

#End Region

#Region "Main window: the flavour rows' own handlers"

''' <summary>The ingredient tooltip of the main window, shown on a flavour name.</summary>
Friend NotInheritable Class DCO
    Friend Shared Function A(ByVal window As AM) As C1.Win.C1SuperTooltip.C1SuperTooltip
        Return window.IngTooltip
    End Function
End Class

''' <summary>C1SuperTooltip.Show(text, control).</summary>
Friend NotInheritable Class INN
    Friend Shared Sub A(ByVal tip As C1.Win.C1SuperTooltip.C1SuperTooltip, ByVal text As String, ByVal target As Control)
        tip.Show(text, target)
    End Sub
End Class

''' <summary>Control.Tag get.</summary>
Friend NotInheritable Class FNN
    Friend Shared Function A(ByVal target As Control) As Object
        Return target.Tag
    End Function
End Class

''' <summary>Control.Text set.</summary>
Friend NotInheritable Class YMW
    Friend Shared Sub A(ByVal target As Control, ByVal value As String)
        target.Text = value
    End Sub
End Class

''' <summary>Control.Enabled set.</summary>
Friend NotInheritable Class XP
    Friend Shared Sub A(ByVal target As Control, ByVal value As Boolean)
        target.Enabled = value
    End Sub
End Class

''' <summary>TextBox.TextAlign set.</summary>
Friend NotInheritable Class XQM
    Friend Shared Sub A(ByVal box As TextBox, ByVal value As HorizontalAlignment)
        box.TextAlign = value
    End Sub
End Class

''' <summary>CheckBox.CheckState get.</summary>
Friend NotInheritable Class NNN
    Friend Shared Function A(ByVal box As CheckBox) As CheckState
        Return box.CheckState
    End Function
End Class

''' <summary>KeyPressEventArgs.KeyChar.</summary>
Friend NotInheritable Class BX
    Friend Shared Function A(ByVal e As KeyPressEventArgs) As Char
        Return e.KeyChar
    End Function
End Class

''' <summary>KeyPressEventArgs.Handled set.</summary>
Friend NotInheritable Class PON
    Friend Shared Sub A(ByVal e As KeyPressEventArgs, ByVal value As Boolean)
        e.Handled = value
    End Sub
End Class

''' <summary>Char.IsDigit.</summary>
Friend NotInheritable Class CLN
    Friend Shared Function A(ByVal value As Char) As Boolean
        Return Char.IsDigit(value)
    End Function
End Class

''' <summary>CStr of a Char (Conversions.ToString).</summary>
Friend NotInheritable Class XON
    Friend Shared Function A(ByVal value As Char) As String
        Return Conversions.ToString(value)
    End Function
End Class

''' <summary>String.IsNullOrEmpty.</summary>
Friend NotInheritable Class OKQ
    Friend Shared Function A(ByVal text As String) As Boolean
        Return String.IsNullOrEmpty(text)
    End Function
End Class

''' <summary>The = test on Objects in an If (Operators.ConditionalCompareObjectEqual).</summary>
Friend NotInheritable Class TCQ
    Friend Shared Function A(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
        Return CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
End Class

''' <summary>The = operator on Objects (Operators.CompareObjectEqual).</summary>
Friend NotInheritable Class MRS
    Friend Shared Function A(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Object
        Return CompilerServices.Operators.CompareObjectEqual(left, right, textCompare)
    End Function
End Class

''' <summary>The Or operator on Objects (Operators.OrObject).</summary>
Friend NotInheritable Class HBA
    Friend Shared Function A(ByVal left As Object, ByVal right As Object) As Object
        Return CompilerServices.Operators.OrObject(left, right)
    End Function
End Class

#End Region
