Imports Microsoft.VisualBasic.CompilerServices

' The small classes through which the obfuscated code of the batch windows (D, Y), the web
' browser NV and the flavour cost table KQ makes one framework call each, and the fields of those
' windows and of the main window that the code reaches through them. Each holds the one Shared
' member its callers use, whose body is the call it stands for.

' Values, comparisons and conversions the compiler emits

''' <summary>Operators.ConditionalCompareObjectEqual: two values compared as the = operator compares them.</summary>
Friend NotInheritable Class BZA
    Friend Shared Function A(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
        Return Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
End Class

''' <summary>Operators.ConditionalCompareObjectLess: the &lt; operator on two values.</summary>
Friend NotInheritable Class TCQ
    Friend Shared Function A(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
        Return Operators.ConditionalCompareObjectLess(left, right, textCompare)
    End Function
End Class

''' <summary>Operators.DivideObject: the / operator on two values.</summary>
Friend NotInheritable Class TZA
    Friend Shared Function A(ByVal left As Object, ByVal right As Object) As Object
        Return Operators.DivideObject(left, right)
    End Function
End Class

''' <summary>CInt of a value.</summary>
Friend NotInheritable Class OB
    Friend Shared Function A(ByVal value As Object) As Integer
        Return Conversions.ToInteger(value)
    End Function
End Class

''' <summary>Val: the number at the start of a text.</summary>
Friend NotInheritable Class YY
    Friend Shared Function A(ByVal text As String) As Double
        Return Conversion.Val(text)
    End Function
End Class

''' <summary>Type.GetTypeFromHandle, which the compiler puts where GetType(X) is written.</summary>
Friend NotInheritable Class WL
    Friend Shared Function A(ByVal handle As RuntimeTypeHandle) As Type
        Return Type.GetTypeFromHandle(handle)
    End Function
End Class

''' <summary>Object.GetType.</summary>
Friend NotInheritable Class SZW
    Friend Shared Function A(ByVal value As Object) As Type
        Return value.GetType()
    End Function
End Class

''' <summary>The type handle of the numeric edit box.</summary>
Friend NotInheritable Class SZJ
    Friend Shared Function C() As RuntimeTypeHandle
        Return GetType(C1.Win.C1Input.C1NumericEdit).TypeHandle
    End Function
End Class

''' <summary>A cast to the numeric edit box.</summary>
Friend NotInheritable Class QZJ
    Friend Shared Function C(ByVal value As Object) As C1.Win.C1Input.C1NumericEdit
        Return CType(value, C1.Win.C1Input.C1NumericEdit)
    End Function
End Class

''' <summary>A new Object array of the given length.</summary>
Friend NotInheritable Class BSJ
    Friend Shared Function C(ByVal length As Integer) As Object()
        Return New Object(length - 1) {}
    End Function
End Class

''' <summary>No copy-back flags for a late-bound call.</summary>
Friend NotInheritable Class XSJ
    Friend Shared ReadOnly C As Boolean() = Nothing
End Class

''' <summary>No type arguments for a late-bound call.</summary>
Friend NotInheritable Class CQJ
    Friend Shared ReadOnly C As Type() = Nothing
End Class

''' <summary>NewLateBinding.LateGet: reads a member by its name.</summary>
Friend NotInheritable Class XRA
    Friend Shared Function A(ByVal instance As Object, ByVal type As Type, ByVal memberName As String, ByVal arguments As Object(), ByVal argumentNames As String(), ByVal typeArguments As Type(), ByVal copyBack As Boolean()) As Object
        Return NewLateBinding.LateGet(instance, type, memberName, arguments, argumentNames, typeArguments, copyBack)
    End Function
End Class

''' <summary>NewLateBinding.LateSet: sets a member by its name.</summary>
Friend NotInheritable Class ERA
    Friend Shared Sub A(ByVal instance As Object, ByVal type As Type, ByVal memberName As String, ByVal arguments As Object(), ByVal argumentNames As String(), ByVal typeArguments As Type())
        NewLateBinding.LateSet(instance, type, memberName, arguments, argumentNames, typeArguments)
    End Sub
End Class

' Pictures

''' <summary>New Bitmap(image): a copy of a picture.</summary>
Friend NotInheritable Class CUA
    Friend Shared Function A(ByVal image As Image) As Bitmap
        Return New Bitmap(image)
    End Function
End Class

''' <summary>New Bitmap(image, width, height): a picture scaled to a size.</summary>
Friend NotInheritable Class PRA
    Friend Shared Function A(ByVal image As Image, ByVal width As Integer, ByVal height As Integer) As Bitmap
        Return New Bitmap(image, width, height)
    End Function
End Class

''' <summary>The OK picture of the program's resources.</summary>
Friend NotInheritable Class MMM
    Friend Shared Function A() As Bitmap
        Return My.Resources._32px_ok
    End Function
End Class

' Forms, controls and messages

''' <summary>MsgBox.</summary>
Friend NotInheritable Class HO
    Friend Shared Function A(ByVal prompt As Object, ByVal buttons As MsgBoxStyle, ByVal title As Object) As MsgBoxResult
        Return Interaction.MsgBox(prompt, buttons, title)
    End Function
End Class

''' <summary>Form.Close.</summary>
Friend NotInheritable Class CD
    Friend Shared Sub W(ByVal form As Form)
        form.Close()
    End Sub
End Class

''' <summary>Sets Form.AcceptButton.</summary>
Friend NotInheritable Class HRA
    Friend Shared Sub A(ByVal form As Form, ByVal button As IButtonControl)
        form.AcceptButton = button
    End Sub
End Class

''' <summary>Sets Form.CancelButton.</summary>
Friend NotInheritable Class IX
    Friend Shared Sub A(ByVal form As Form, ByVal button As IButtonControl)
        form.CancelButton = button
    End Sub
End Class

''' <summary>Control.Controls.</summary>
Friend NotInheritable Class DN
    Friend Shared Function S(ByVal parent As Control) As Control.ControlCollection
        Return parent.Controls
    End Function
    Friend Shared Function W(ByVal parent As Control) As Control.ControlCollection
        Return parent.Controls
    End Function
End Class

''' <summary>Control.Text.</summary>
Friend NotInheritable Class TY
    Friend Shared Function A(ByVal control As Control) As String
        Return control.Text
    End Function
End Class

''' <summary>KeyPressEventArgs.KeyChar.</summary>
Friend NotInheritable Class BX
    Friend Shared Function A(ByVal e As KeyPressEventArgs) As Char
        Return e.KeyChar
    End Function
End Class

''' <summary>Sets KeyPressEventArgs.KeyChar.</summary>
Friend NotInheritable Class DX
    Friend Shared Sub A(ByVal e As KeyPressEventArgs, ByVal value As Char)
        e.KeyChar = value
    End Sub
End Class

''' <summary>C1NumericEdit.Value.</summary>
Friend NotInheritable Class EZA
    Friend Shared Function A(ByVal box As C1.Win.C1Input.C1NumericEdit) As Object
        Return box.Value
    End Function
End Class

''' <summary>Sets C1NumericEdit.Value.</summary>
Friend NotInheritable Class CMA
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1NumericEdit, ByVal value As Object)
        box.Value = value
    End Sub
End Class

' The flavour cost table KQ

''' <summary>KQ.Flav1Pct.</summary>
Friend NotInheritable Class URV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav1Pct
    End Function
End Class

''' <summary>KQ.Flav2Pct.</summary>
Friend NotInheritable Class RRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav2Pct
    End Function
End Class

''' <summary>KQ.Flav3Pct.</summary>
Friend NotInheritable Class BRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav3Pct
    End Function
End Class

''' <summary>KQ.Flav4Pct.</summary>
Friend NotInheritable Class DRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav4Pct
    End Function
End Class

''' <summary>KQ.Flav5Pct.</summary>
Friend NotInheritable Class KRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav5Pct
    End Function
End Class

''' <summary>KQ.Flav6Pct.</summary>
Friend NotInheritable Class YRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav6Pct
    End Function
End Class

''' <summary>KQ.Flav7Pct.</summary>
Friend NotInheritable Class JRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav7Pct
    End Function
End Class

''' <summary>KQ.Flav8Pct.</summary>
Friend NotInheritable Class FRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav8Pct
    End Function
End Class

''' <summary>KQ.Flav9Pct.</summary>
Friend NotInheritable Class IRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav9Pct
    End Function
End Class

''' <summary>KQ.Flav10Pct.</summary>
Friend NotInheritable Class NRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav10Pct
    End Function
End Class

''' <summary>KQ.Flav11Pct.</summary>
Friend NotInheritable Class CRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav11Pct
    End Function
End Class

''' <summary>KQ.Flav12Pct.</summary>
Friend NotInheritable Class ARV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav12Pct
    End Function
End Class

''' <summary>KQ.Flav13Pct.</summary>
Friend NotInheritable Class WRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav13Pct
    End Function
End Class

''' <summary>KQ.Flav14Pct.</summary>
Friend NotInheritable Class SRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav14Pct
    End Function
End Class

''' <summary>KQ.Flav15Pct.</summary>
Friend NotInheritable Class QRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav15Pct
    End Function
End Class

''' <summary>KQ.Flav16Pct.</summary>
Friend NotInheritable Class MRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav16Pct
    End Function
End Class

''' <summary>KQ.Flav17Pct.</summary>
Friend NotInheritable Class VRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav17Pct
    End Function
End Class

''' <summary>KQ.Flav18Pct.</summary>
Friend NotInheritable Class ZRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav18Pct
    End Function
End Class

''' <summary>KQ.Flav19Pct.</summary>
Friend NotInheritable Class ORV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav19Pct
    End Function
End Class

''' <summary>KQ.Flav20Pct.</summary>
Friend NotInheritable Class LRV
    Friend Shared Function A(ByVal form As KQ) As C1.Win.C1Input.C1NumericEdit
        Return form.Flav20Pct
    End Function
End Class

''' <summary>KQ.Panel.</summary>
Friend NotInheritable Class KBV
    Friend Shared Function A(ByVal form As KQ) As Panel
        Return form.Panel
    End Function
End Class

''' <summary>KQ.Button1.</summary>
Friend NotInheritable Class QUV
    Friend Shared Function A(ByVal form As KQ) As Button
        Return form.Button1
    End Function
End Class

' The main window AM

''' <summary>AM.flav1Pct.</summary>
Friend NotInheritable Class LAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav1Pct
    End Function
End Class

''' <summary>AM.flav2Pct.</summary>
Friend NotInheritable Class OAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav2Pct
    End Function
End Class

''' <summary>AM.flav3Pct.</summary>
Friend NotInheritable Class ZAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav3Pct
    End Function
End Class

''' <summary>AM.flav4Pct.</summary>
Friend NotInheritable Class VAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav4Pct
    End Function
End Class

''' <summary>AM.flav5Pct.</summary>
Friend NotInheritable Class MAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav5Pct
    End Function
End Class

''' <summary>AM.flav6Pct.</summary>
Friend NotInheritable Class QAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav6Pct
    End Function
End Class

''' <summary>AM.flav7Pct.</summary>
Friend NotInheritable Class SAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav7Pct
    End Function
End Class

''' <summary>AM.flav8Pct.</summary>
Friend NotInheritable Class WAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav8Pct
    End Function
End Class

''' <summary>AM.flav9Pct.</summary>
Friend NotInheritable Class AAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav9Pct
    End Function
End Class

''' <summary>AM.flav10Pct.</summary>
Friend NotInheritable Class CAZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav10Pct
    End Function
End Class

''' <summary>AM.flav11Pct.</summary>
Friend NotInheritable Class XCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav11Pct
    End Function
End Class

''' <summary>AM.flav12Pct.</summary>
Friend NotInheritable Class PCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav12Pct
    End Function
End Class

''' <summary>AM.flav13Pct.</summary>
Friend NotInheritable Class ECZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav13Pct
    End Function
End Class

''' <summary>AM.flav14Pct.</summary>
Friend NotInheritable Class HCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav14Pct
    End Function
End Class

''' <summary>AM.flav15Pct.</summary>
Friend NotInheritable Class TCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav15Pct
    End Function
End Class

''' <summary>AM.flav16Pct.</summary>
Friend NotInheritable Class GCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav16Pct
    End Function
End Class

''' <summary>AM.flav17Pct.</summary>
Friend NotInheritable Class UCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav17Pct
    End Function
End Class

''' <summary>AM.flav18Pct.</summary>
Friend NotInheritable Class RCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav18Pct
    End Function
End Class

''' <summary>AM.flav19Pct.</summary>
Friend NotInheritable Class BCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav19Pct
    End Function
End Class

''' <summary>AM.flav20Pct.</summary>
Friend NotInheritable Class DCZ
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav20Pct
    End Function
End Class
