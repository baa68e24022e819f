Imports Microsoft.VisualBasic.CompilerServices

' The small classes through which the main window's recipe pieces (AM.11, AM.12, AM.19) make one
' framework call each: the notes box and its toolbar, the help tooltips, the calculation and its
' result labels, the flavour rows, the stock table. Each holds the one Shared member its callers
' use, whose body is the call it stands for.

#Region "Main window: notes box and its toolbar"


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



''' <summary>A late-bound read of a member (NewLateBinding.LateGet).</summary>
Friend NotInheritable Class XRA
    Friend Shared Function A(ByVal instance As Object, ByVal type As Type, ByVal memberName As String, ByVal arguments As Object(),
                             ByVal argumentNames As String(), ByVal typeArguments As Type(), ByVal copyBack As Boolean()) As Object
        Return NewLateBinding.LateGet(instance, type, memberName, arguments, argumentNames, typeArguments, copyBack)
    End Function
End Class


''' <summary>The type handle of Math, whose Round the Object branch calls late bound.</summary>
Friend NotInheritable Class LOJ
    Friend Shared Function C() As RuntimeTypeHandle
        Return GetType(Math).TypeHandle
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
