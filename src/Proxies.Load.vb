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

' ---- Menus, windows and the cursor (AM.13) ----

''' <summary>ContextMenuStrip.Show().</summary>
Friend NotInheritable Class TUZ
    Friend Shared Sub A(ByVal menu As ContextMenuStrip)
        menu.Show()
    End Sub
End Class

''' <summary>Cursor.Position.</summary>
Friend NotInheritable Class GUZ
    Friend Shared Function A() As Point
        Return Cursor.Position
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

''' <summary>ToolStripDropDown.Left (set).</summary>
Friend NotInheritable Class ILW
    Friend Shared Sub S(ByVal menu As ContextMenuStrip, ByVal value As Integer)
        menu.Left = value
    End Sub
End Class

''' <summary>ToolStripDropDown.Top (set).</summary>
Friend NotInheritable Class YLW
    Friend Shared Sub S(ByVal menu As ContextMenuStrip, ByVal value As Integer)
        menu.Top = value
    End Sub
End Class

''' <summary>ToolStripItem.PerformClick.</summary>
Friend NotInheritable Class MCQ
    Friend Shared Sub A(ByVal item As ToolStripItem)
        item.PerformClick()
    End Sub
End Class

''' <summary>Form.Visible.</summary>
Friend NotInheritable Class LLA
    Friend Shared Function A(ByVal window As Form) As Boolean
        Return window.Visible
    End Function
End Class

''' <summary>Form.Activate.</summary>
Friend NotInheritable Class OLA
    Friend Shared Sub A(ByVal window As Form)
        window.Activate()
    End Sub
End Class

''' <summary>ToolTip.ToolTipTitle (set).</summary>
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

''' <summary>String.Equals of two strings.</summary>
Friend NotInheritable Class EO
    Friend Shared Function A(ByVal left As String, ByVal right As String) As Boolean
        Return String.Equals(left, right)
    End Function
End Class

''' <summary>The message that a window is already open.</summary>
Friend NotInheritable Class ALN
    Friend Shared Function A() As String
        Return My.Resources.FormAlreadyOpenMessage
    End Function
End Class

''' <summary>The message that a window is already open (its second resource).</summary>
Friend NotInheritable Class BLN
    Friend Shared Function A() As String
        Return My.Resources.msgFormOpen
    End Function
End Class

' ---- Files, folders, processes and threads (AM.13) ----

''' <summary>Application.ExecutablePath.</summary>
Friend NotInheritable Class EVM
    Friend Shared Function A() As String
        Return Application.ExecutablePath
    End Function
End Class

''' <summary>Path.GetDirectoryName.</summary>
Friend NotInheritable Class HVM
    Friend Shared Function A(ByVal path As String) As String
        Return IO.Path.GetDirectoryName(path)
    End Function
End Class

''' <summary>Process.Start of a file.</summary>
Friend NotInheritable Class QLW
    Friend Shared Function A(ByVal fileName As String) As Process
        Return Process.Start(fileName)
    End Function
End Class

''' <summary>Directory.GetFiles(folder, pattern, search option).</summary>
Friend NotInheritable Class HVW
    Friend Shared Function A(ByVal folder As String, ByVal pattern As String, ByVal searchOption As IO.SearchOption) As String()
        Return IO.Directory.GetFiles(folder, pattern, searchOption)
    End Function
End Class

''' <summary>The length of an array of strings.</summary>
Friend NotInheritable Class WQJ
    Friend Shared Function C(ByVal values As String()) As Integer
        Return values.Length
    End Function
End Class

''' <summary>File.Delete.</summary>
Friend NotInheritable Class EWM
    Friend Shared Sub A(ByVal path As String)
        IO.File.Delete(path)
    End Sub
End Class

''' <summary>New Thread(start).</summary>
Friend NotInheritable Class EGA
    Friend Shared Function A(ByVal start As Threading.ThreadStart) As Threading.Thread
        Return New Threading.Thread(start)
    End Function
End Class

''' <summary>Thread.Start.</summary>
Friend NotInheritable Class TGA
    Friend Shared Sub A(ByVal thread As Threading.Thread)
        thread.Start()
    End Sub
End Class

' ---- Types and the focused box (AM.13) ----

''' <summary>Object.GetType.</summary>
Friend NotInheritable Class SZW
    Friend Shared Function A(ByVal value As Object) As Type
        Return value.GetType()
    End Function
End Class

''' <summary>Type.GetTypeFromHandle.</summary>
Friend NotInheritable Class WL
    Friend Shared Function A(ByVal handle As RuntimeTypeHandle) As Type
        Return Type.GetTypeFromHandle(handle)
    End Function
End Class

''' <summary>The type handle of TextBox.</summary>
Friend NotInheritable Class FZJ
    Friend Shared Function C() As RuntimeTypeHandle
        Return GetType(TextBox).TypeHandle
    End Function
End Class

''' <summary>The type handle of RichTextBox.</summary>
Friend NotInheritable Class JZJ
    Friend Shared Function C() As RuntimeTypeHandle
        Return GetType(RichTextBox).TypeHandle
    End Function
End Class

''' <summary>ContainerControl.ActiveControl.</summary>
Friend NotInheritable Class JQW
    Friend Shared Function W(ByVal window As Form) As Control
        Return window.ActiveControl
    End Function
End Class

''' <summary>A value as a TextBox (CType).</summary>
Friend NotInheritable Class CVJ
    Friend Shared Function C(ByVal value As Object) As TextBox
        Return CType(value, TextBox)
    End Function
End Class

''' <summary>A value as a RichTextBox (CType).</summary>
Friend NotInheritable Class YZJ
    Friend Shared Function C(ByVal value As Object) As RichTextBox
        Return CType(value, RichTextBox)
    End Function
End Class

''' <summary>TextBoxBase.Copy.</summary>
Friend NotInheritable Class PWM
    Friend Shared Sub A(ByVal box As TextBoxBase)
        box.Copy()
    End Sub
End Class

''' <summary>TextBoxBase.SelectionLength.</summary>
Friend NotInheritable Class YUZ
    Friend Shared Function A(ByVal box As TextBoxBase) As Integer
        Return box.SelectionLength
    End Function
End Class

''' <summary>RichTextBox.SelectionBackColor (set).</summary>
Friend NotInheritable Class XUZ
    Friend Shared Sub A(ByVal box As RichTextBox, ByVal value As Color)
        box.SelectionBackColor = value
    End Sub
End Class

''' <summary>RichTextBox.BackColor (set).</summary>
Friend NotInheritable Class HUZ
    Friend Shared Sub A(ByVal box As RichTextBox, ByVal value As Color)
        box.BackColor = value
    End Sub
End Class

''' <summary>ColorEdit.Color.</summary>
Friend NotInheritable Class DFV
    Friend Shared Function A(ByVal edit As DevExpress.XtraEditors.ColorEdit) As Color
        Return edit.Color
    End Function
End Class

''' <summary>Control.Text (set).</summary>
Friend NotInheritable Class MGZ
    Friend Shared Sub A(ByVal target As Control, ByVal text As String)
        target.Text = text
    End Sub
End Class

' ---- Window layout (AM.13, AM.22) ----

''' <summary>Form.AutoSize (set).</summary>
Friend NotInheritable Class UK
    Friend Shared Sub A(ByVal window As Form, ByVal value As Boolean)
        window.AutoSize = value
    End Sub
End Class

''' <summary>Form.AutoSizeMode (set).</summary>
Friend NotInheritable Class BK
    Friend Shared Sub W(ByVal window As Form, ByVal value As AutoSizeMode)
        window.AutoSizeMode = value
    End Sub
End Class

''' <summary>Form.FormBorderStyle (set).</summary>
Friend NotInheritable Class RK
    Friend Shared Sub W(ByVal window As Form, ByVal value As FormBorderStyle)
        window.FormBorderStyle = value
    End Sub
End Class

''' <summary>Form.MaximizeBox (set).</summary>
Friend NotInheritable Class DK
    Friend Shared Sub W(ByVal window As Form, ByVal value As Boolean)
        window.MaximizeBox = value
    End Sub
End Class

''' <summary>NetResize.MinimumSize (set).</summary>
Friend NotInheritable Class GK
    Friend Shared Sub A(ByVal resizer As Softgroup.NetResize.NetResize, ByVal value As Size)
        resizer.MinimumSize = value
    End Sub
End Class

''' <summary>NetResize.Enabled (set).</summary>
Friend NotInheritable Class BI
    Friend Shared Sub A(ByVal resizer As Softgroup.NetResize.NetResize, ByVal value As Boolean)
        resizer.Enabled = value
    End Sub
End Class

' ---- More of the main window's fields (AM.13) ----

''' <summary>The notes box.</summary>
Friend NotInheritable Class MUZ
    Friend Shared Function A(ByVal form As AM) As RichTextBox
        Return form.Notes
    End Function
End Class

''' <summary>The colour box of the notes' highlighting.</summary>
Friend NotInheritable Class CCO
    Friend Shared Function A(ByVal form As AM) As DevExpress.XtraEditors.ColorEdit
        Return form.ColorEdit1
    End Function
End Class

''' <summary>The tooltip of the fields' help texts.</summary>
Friend NotInheritable Class UJV
    Friend Shared Function A(ByVal form As AM) As ToolTip
        Return form.ToolTip1
    End Function
End Class

''' <summary>The main window's resizer.</summary>
Friend NotInheritable Class NJV
    Friend Shared Function A(ByVal form As AM) As Softgroup.NetResize.NetResize
        Return form.Resizer1
    End Function
End Class

''' <summary>The Help item of the Help menu.</summary>
Friend NotInheritable Class JJO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.HelpToolStripMenuItem1
    End Function
End Class

''' <summary>The recipe name box.</summary>
Friend NotInheritable Class OCL
    Friend Shared Function A(ByVal form As AM) As TextBox
        Return form.txtRecName
    End Function
End Class

''' <summary>The notes box, as the control its help text is set on.</summary>
Friend NotInheritable Class DTO
    Friend Shared Function A(ByVal form As AM) As RichTextBox
        Return form.Notes
    End Function
End Class

' The drop-down menus of presets that buttons open at the cursor.
Friend NotInheritable Class GXZ
    Friend Shared Function A(ByVal form As AM) As ContextMenuStrip
        Return form.ContextMenuStrip1
    End Function
End Class
Friend NotInheritable Class UXZ
    Friend Shared Function A(ByVal form As AM) As ContextMenuStrip
        Return form.ContextMenuStrip2
    End Function
End Class
Friend NotInheritable Class RXZ
    Friend Shared Function A(ByVal form As AM) As ContextMenuStrip
        Return form.ContextMenuStrip3
    End Function
End Class
Friend NotInheritable Class BXZ
    Friend Shared Function A(ByVal form As AM) As ContextMenuStrip
        Return form.ContextMenuStrip4
    End Function
End Class
Friend NotInheritable Class DXZ
    Friend Shared Function A(ByVal form As AM) As ContextMenuStrip
        Return form.ContextMenuStrip5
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

    ''' <summary>Runs a program, or opens a file in the program the system has for it.</summary>
    Friend Sub BA(ByVal command As String)
        Try
            Process.Start(command)
        Catch ex As Exception
            Utilities.LogError("OV.BA", ex)
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Application.ProductName)
        End Try
    End Sub

End Module
