Imports LogicNP.CryptoLicensing
Imports Microsoft.VisualBasic.CompilerServices

' The small classes through which the main window's start-up, closing, licence and flavour-row
' pieces (AM.13, AM.17, AM.22, AM.27, AM.40, AM.41) make one framework or form call each. Each
' holds the one Shared member its callers use, whose body is the call it stands for.

' ---- Licence ----

''' <summary>New CryptoLicense(storage mode, licence file, validation key).</summary>
Friend NotInheritable Class KX
    Friend Shared Function A(ByVal mode As LicenseStorageMode, ByVal path As String, ByVal validationKey As String) As CryptoLicense
        Return New CryptoLicense(mode, path, validationKey)
    End Function
End Class

''' <summary>CryptoLicense.Load.</summary>
Friend NotInheritable Class YX
    Friend Shared Function A(ByVal license As CryptoLicense) As Boolean
        Return license.Load()
    End Function
End Class

''' <summary>CryptoLicense.Status.</summary>
Friend NotInheritable Class JX
    Friend Shared Function A(ByVal license As CryptoLicense) As LicenseStatus
        Return license.Status
    End Function
End Class

''' <summary>CryptoLicense.IsEvaluationLicense.</summary>
Friend NotInheritable Class MMQ
    Friend Shared Function A(ByVal license As CryptoLicense) As Boolean
        Return license.IsEvaluationLicense()
    End Function
End Class

''' <summary>CryptoLicense.IsFeaturePresent.</summary>
Friend NotInheritable Class QWM
    Friend Shared Function A(ByVal license As CryptoLicense, ByVal feature As LicenseFeatures, ByVal checkValid As Boolean) As Boolean
        Return license.IsFeaturePresent(feature, checkValid)
    End Function
End Class

''' <summary>CryptoLicense.Remove.</summary>
Friend NotInheritable Class WDN
    Friend Shared Function A(ByVal license As CryptoLicense) As Boolean
        Return license.Remove()
    End Function
End Class

''' <summary>CryptoLicense.Dispose.</summary>
Friend NotInheritable Class CMQ
    Friend Shared Sub A(ByVal license As CryptoLicense)
        license.Dispose()
    End Sub
End Class

' ---- Conversions, comparisons and text ----

''' <summary>Conversions.ToString of a value (CStr).</summary>
Friend NotInheritable Class JL
    Friend Shared Function A(ByVal value As Object) As String
        Return Conversions.ToString(value)
    End Function
End Class

''' <summary>Conversions.ToString of an Integer (CStr).</summary>
Friend NotInheritable Class CRA
    Friend Shared Function A(ByVal value As Integer) As String
        Return Conversions.ToString(value)
    End Function
End Class

''' <summary>Operators.ConcatenateObject, the &amp; of two Object values.</summary>
Friend NotInheritable Class YL
    Friend Shared Function A(ByVal left As Object, ByVal right As Object) As Object
        Return Operators.ConcatenateObject(left, right)
    End Function
End Class

''' <summary>String.Concat of three strings.</summary>
Friend NotInheritable Class OX
    Friend Shared Function A(ByVal first As String, ByVal second As String, ByVal third As String) As String
        Return String.Concat(first, second, third)
    End Function
End Class

''' <summary>Operators.CompareString, the comparison of two strings (0 when equal).</summary>
Friend NotInheritable Class DY
    Friend Shared Function A(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean) As Integer
        Return Operators.CompareString(left, right, textCompare)
    End Function
End Class

''' <summary>Operators.ConditionalCompareObjectEqual, the = of two Object values in an If.</summary>
Friend NotInheritable Class BZA
    Friend Shared Function A(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
        Return Operators.ConditionalCompareObjectEqual(left, right, textCompare)
    End Function
End Class

''' <summary>Strings.Trim.</summary>
Friend NotInheritable Class YZA
    Friend Shared Function A(ByVal value As String) As String
        Return Strings.Trim(value)
    End Function
End Class

''' <summary>String.ToUpper.</summary>
Friend NotInheritable Class AFW
    Friend Shared Function A(ByVal value As String) As String
        Return value.ToUpper()
    End Function
End Class

''' <summary>Exception.Message.</summary>
Friend NotInheritable Class PO
    Friend Shared Function A(ByVal ex As Exception) As String
        Return ex.Message
    End Function
End Class

''' <summary>Environment.UserName.</summary>
Friend NotInheritable Class UZW
    Friend Shared Function A() As String
        Return Environment.UserName
    End Function
End Class

' ---- Messages ----

''' <summary>Interaction.MsgBox.</summary>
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

' ---- Arrays ----

''' <summary>A new array of text boxes of the given length.</summary>
Friend NotInheritable Class GSJ
    Friend Shared Function C(ByVal length As Integer) As TextBox()
        Return New TextBox(length - 1) {}
    End Function
End Class

' ---- Data ----

''' <summary>DataSet.Tables.</summary>
Friend NotInheritable Class MZA
    Friend Shared Function W(ByVal dataSet As DataSet) As DataTableCollection
        Return dataSet.Tables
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

''' <summary>DataRow.Item(column name).</summary>
Friend NotInheritable Class VZA
    Friend Shared Function A(ByVal row As DataRow, ByVal column As String) As Object
        Return row(column)
    End Function
End Class

' ---- Controls ----

''' <summary>TextBox.Text (get).</summary>
Friend NotInheritable Class TY
    Friend Shared Function A(ByVal box As TextBox) As String
        Return box.Text
    End Function
End Class

''' <summary>Control.Tag (set).</summary>
Friend NotInheritable Class VRS
    Friend Shared Sub A(ByVal target As Control, ByVal value As Object)
        target.Tag = value
    End Sub
End Class

' ---- The main window's fields ----

''' <summary>The main window's inventory dataset.</summary>
Friend NotInheritable Class PVA
    Friend Shared Function A(ByVal form As AM) As JuiceGrinder.InvDBDataset
        Return form.InvDBDataset1
    End Function
End Class

' The twenty flavour name boxes, in row order.
Friend NotInheritable Class KK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav1Name
    End Function
End Class
Friend NotInheritable Class YK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav2Name
    End Function
End Class
Friend NotInheritable Class JK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav3Name
    End Function
End Class
Friend NotInheritable Class FK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav4Name
    End Function
End Class
Friend NotInheritable Class IK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav5Name
    End Function
End Class
Friend NotInheritable Class NK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav6Name
    End Function
End Class
Friend NotInheritable Class LK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav7Name
    End Function
End Class
Friend NotInheritable Class OK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav8Name
    End Function
End Class
Friend NotInheritable Class ZK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav9Name
    End Function
End Class
Friend NotInheritable Class VK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav10Name
    End Function
End Class
Friend NotInheritable Class MK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav11Name
    End Function
End Class
Friend NotInheritable Class QK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav12Name
    End Function
End Class
Friend NotInheritable Class SK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav13Name
    End Function
End Class
Friend NotInheritable Class WK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav14Name
    End Function
End Class
Friend NotInheritable Class AK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav15Name
    End Function
End Class
Friend NotInheritable Class CK
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav16Name
    End Function
End Class
Friend NotInheritable Class XY
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav17Name
    End Function
End Class
Friend NotInheritable Class PY
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav18Name
    End Function
End Class
Friend NotInheritable Class EY
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav19Name
    End Function
End Class
Friend NotInheritable Class HY
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.flav20Name
    End Function
End Class

' ---- More of the helper module OV ----

''' <summary>
''' More of the helper module of the obfuscated code, from the callers in the main window's
''' start-up, closing and licence pieces.
''' </summary>
Partial Friend Module OV

    ''' <summary>The name of this computer.</summary>
    Friend Function L() As String
        Return Environment.MachineName
    End Function

End Module
