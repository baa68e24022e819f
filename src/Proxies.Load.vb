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








''' <summary>String.ToUpper.</summary>
Friend NotInheritable Class AFW
    Friend Shared Function A(ByVal value As String) As String
        Return value.ToUpper()
    End Function
End Class


''' <summary>Environment.UserName.</summary>
Friend NotInheritable Class UZW
    Friend Shared Function A() As String
        Return Environment.UserName
    End Function
End Class

' ---- Messages ----



' ---- Arrays ----

''' <summary>A new array of text boxes of the given length.</summary>
Friend NotInheritable Class GSJ
    Friend Shared Function C(ByVal length As Integer) As TextBox()
        Return New TextBox(length - 1) {}
    End Function
End Class

' ---- Data ----







' ---- Controls ----


''' <summary>Control.Tag (set).</summary>
Friend NotInheritable Class VRS
    Friend Shared Sub A(ByVal target As Control, ByVal value As Object)
        target.Tag = value
    End Sub
End Class

' ---- The main window's fields ----


' The twenty flavour name boxes, in row order.

' ---- Menus, windows and the cursor (AM.13) ----







''' <summary>ToolStripItem.PerformClick.</summary>
Friend NotInheritable Class MCQ
    Friend Shared Sub A(ByVal item As ToolStripItem)
        item.PerformClick()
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



''' <summary>The type handle of TextBox.</summary>
Friend NotInheritable Class FZJ
    Friend Shared Function C() As RuntimeTypeHandle
        Return GetType(TextBox).TypeHandle
    End Function
End Class



''' <summary>A value as a TextBox (CType).</summary>
Friend NotInheritable Class CVJ
    Friend Shared Function C(ByVal value As Object) As TextBox
        Return CType(value, TextBox)
    End Function
End Class


''' <summary>TextBoxBase.Copy.</summary>
Friend NotInheritable Class PWM
    Friend Shared Sub A(ByVal box As TextBoxBase)
        box.Copy()
    End Sub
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


''' <summary>The colour box of the notes' highlighting.</summary>
Friend NotInheritable Class CCO
    Friend Shared Function A(ByVal form As AM) As DevExpress.XtraEditors.ColorEdit
        Return form.ColorEdit1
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

' ---- The flavour rows' boxes, keys and checks (AM.17) ----





''' <summary>Form.Close.</summary>
Friend NotInheritable Class CD
    Friend Shared Sub W(ByVal form As Form)
        form.Close()
    End Sub
End Class





































' ---- The recipe file's details (AM.17, AM.22) ----

''' <summary>The open dialog of recipe files.</summary>
Friend NotInheritable Class GIM
    Friend Shared Function A(ByVal form As AM) As OpenFileDialog
        Return form.OpenFileDialog1
    End Function
End Class

''' <summary>The save dialog of recipe files.</summary>
Friend NotInheritable Class HCL
    Friend Shared Function A(ByVal form As AM) As SaveFileDialog
        Return form.SaveFileDialog1
    End Function
End Class

''' <summary>New FileInfo(path).</summary>
Friend NotInheritable Class NIM
    Friend Shared Function A(ByVal path As String) As IO.FileInfo
        Return New IO.FileInfo(path)
    End Function
End Class

''' <summary>FileInfo.Length.</summary>
Friend NotInheritable Class CNW
    Friend Shared Function W(ByVal file As IO.FileInfo) As Long
        Return file.Length
    End Function
End Class

''' <summary>FileSystemProxy.GetFileInfo (My.Computer.FileSystem).</summary>
Friend NotInheritable Class ANW
    Friend Shared Function A(ByVal fileSystem As Microsoft.VisualBasic.MyServices.FileSystemProxy, ByVal path As String) As IO.FileInfo
        Return fileSystem.GetFileInfo(path)
    End Function
End Class

''' <summary>FileSystemInfo.CreationTime.</summary>
Friend NotInheritable Class QIM
    Friend Shared Function A(ByVal file As IO.FileInfo) As Date
        Return file.CreationTime
    End Function
End Class

''' <summary>FileSystemInfo.LastWriteTime.</summary>
Friend NotInheritable Class LNN
    Friend Shared Function A(ByVal file As IO.FileInfo) As Date
        Return file.LastWriteTime
    End Function
End Class

''' <summary>Conversions.ToString of a date (CStr).</summary>
Friend NotInheritable Class ABW
    Friend Shared Function A(ByVal value As Date) As String
        Return Conversions.ToString(value)
    End Function
End Class

' ---- The result labels, the inventory table, workers and the cursor (AM.41) ----






















''' <summary>Control.Controls.</summary>
Friend NotInheritable Class DN
    Friend Shared Function S(ByVal parent As Control) As Control.ControlCollection
        Return parent.Controls
    End Function

    Friend Shared Function W(ByVal window As Form) As Control.ControlCollection
        Return window.Controls
    End Function
    Friend Shared Function W(ByVal parent As Control) As Control.ControlCollection
        Return parent.Controls
    End Function
End Class









''' <summary>InputDialog.ShowDialog.</summary>
Friend NotInheritable Class VLA
    Friend Shared Function A(ByVal dialog As DialogExtender.InputDialog) As DialogResult
        Return dialog.ShowDialog()
    End Function
End Class

''' <summary>InputDialog.Input.</summary>
Friend NotInheritable Class MLA
    Friend Shared Function A(ByVal dialog As DialogExtender.InputDialog) As String
        Return dialog.Input
    End Function
End Class


''' <summary>C1SuperTooltip.Hide: takes the tip away.</summary>
Friend NotInheritable Class NDN
    Friend Shared Sub A(ByVal tip As C1.Win.C1SuperTooltip.C1SuperTooltip)
        tip.Hide()
    End Sub
End Class

''' <summary>Control.ControlCollection.Item(name).</summary>
Friend NotInheritable Class BY
    Friend Shared Function A(ByVal controls As Control.ControlCollection, ByVal name As String) As Control
        Return controls(name)
    End Function
End Class

''' <summary>String.Concat of two strings.</summary>
Friend NotInheritable Class RY
    Friend Shared Function A(ByVal first As String, ByVal second As String) As String
        Return String.Concat(first, second)
    End Function
End Class

''' <summary>A value as a Label (CType).</summary>
Friend NotInheritable Class PWJ
    Friend Shared Function C(ByVal value As Object) As Label
        Return CType(value, Label)
    End Function
End Class

''' <summary>String.Format(format, arguments).</summary>
Friend NotInheritable Class JDN
    Friend Shared Function A(ByVal format As String, ByVal args As Object()) As String
        Return String.Format(format, args)
    End Function
End Class

''' <summary>BackgroundWorker.RunWorkerAsync.</summary>
Friend NotInheritable Class HAA
    Friend Shared Sub A(ByVal worker As System.ComponentModel.BackgroundWorker)
        worker.RunWorkerAsync()
    End Sub
End Class

''' <summary>Control.ModifierKeys, the modifier keys held down.</summary>
Friend NotInheritable Class FDN
    Friend Shared Function A() As Keys
        Return Control.ModifierKeys
    End Function
End Class

''' <summary>ToolStripItem.Visible (set).</summary>
Friend NotInheritable Class IJV
    Friend Shared Sub A(ByVal item As ToolStripItem, ByVal value As Boolean)
        item.Visible = value
    End Sub
End Class

''' <summary>Application.UseWaitCursor (set).</summary>
Friend NotInheritable Class WLN
    Friend Shared Sub A(ByVal value As Boolean)
        Application.UseWaitCursor = value
    End Sub
End Class

''' <summary>Computer.Registry (My.Computer.Registry).</summary>
Friend NotInheritable Class QHW
    Friend Shared Function A(ByVal computer As Microsoft.VisualBasic.Devices.Computer) As Microsoft.VisualBasic.MyServices.RegistryProxy
        Return computer.Registry
    End Function
End Class

''' <summary>RegistryProxy.GetValue(key name, value name, default).</summary>
Friend NotInheritable Class BHW
    Friend Shared Function A(ByVal registry As Microsoft.VisualBasic.MyServices.RegistryProxy, ByVal keyName As String, ByVal valueName As String, ByVal defaultValue As Object) As Object
        Return registry.GetValue(keyName, valueName, defaultValue)
    End Function
End Class

''' <summary>The worker that reloads the inventory from the shared database.</summary>
Friend NotInheritable Class IDN
    Friend Shared Function A(ByVal form As AM) As System.ComponentModel.BackgroundWorker
        Return form.NetworkUpdateDataset
    End Function
End Class

''' <summary>The worker that checks the steeping juices.</summary>
Friend NotInheritable Class TFN
    Friend Shared Function A(ByVal form As AM) As System.ComponentModel.BackgroundWorker
        Return form.CheckSteepStatus
    End Function
End Class

''' <summary>The Help menu's Debug item.</summary>
Friend NotInheritable Class ZZO
    Friend Shared Function A(ByVal form As AM) As ToolStripItem
        Return form.DebugToolStripMenuItem
    End Function
End Class

''' <summary>The separator under the Help menu's Debug item.</summary>
Friend NotInheritable Class VZO
    Friend Shared Function A(ByVal form As AM) As ToolStripItem
        Return form.ToolStripMenuItem18
    End Function
End Class

''' <summary>The password dialog.</summary>
Friend NotInheritable Class UCO
    Friend Shared Function A(ByVal form As AM) As DialogExtender.InputDialog
        Return form.PasswordDialog
    End Function
End Class

' ---- Closing: settings, backups, the save prompt, the screens (AM.27) ----


''' <summary>Sets KeyPressEventArgs.KeyChar.</summary>
Friend NotInheritable Class DX
    Friend Shared Sub A(ByVal e As KeyPressEventArgs, ByVal value As Char)
        e.KeyChar = value
    End Sub
End Class












''' <summary>Debugger.IsAttached: whether the program runs under a debugger.</summary>
Friend NotInheritable Class YIN
    Friend Shared Function A() As Boolean
        Return Debugger.IsAttached
    End Function
End Class

''' <summary>File.Copy(source, destination).</summary>
Friend NotInheritable Class BFN
    Friend Shared Sub A(ByVal source As String, ByVal destination As String)
        IO.File.Copy(source, destination)
    End Sub
End Class

''' <summary>File.Exists.</summary>
Friend NotInheritable Class ETA
    Friend Shared Function A(ByVal path As String) As Boolean
        Return IO.File.Exists(path)
    End Function
End Class

''' <summary>FileSystemProxy.DeleteFile (My.Computer.FileSystem).</summary>
Friend NotInheritable Class HTA
    Friend Shared Sub A(ByVal fileSystem As Microsoft.VisualBasic.MyServices.FileSystemProxy, ByVal path As String)
        fileSystem.DeleteFile(path)
    End Sub
End Class

''' <summary>DbConnection.Close.</summary>
Friend NotInheritable Class WQW
    Friend Shared Sub A(ByVal connection As System.Data.Common.DbConnection)
        connection.Close()
    End Sub
End Class

''' <summary>Environment.OSVersion.</summary>
Friend NotInheritable Class DZW
    Friend Shared Function A() As OperatingSystem
        Return Environment.OSVersion
    End Function
End Class

''' <summary>OperatingSystem.Version.</summary>
Friend NotInheritable Class XJV
    Friend Shared Function A(ByVal system As OperatingSystem) As Version
        Return system.Version
    End Function
End Class

''' <summary>Version.Major.</summary>
Friend NotInheritable Class NSM
    Friend Shared Function A(ByVal value As Version) As Integer
        Return value.Major
    End Function
End Class

''' <summary>Control.Handle.</summary>
Friend NotInheritable Class RMQ
    Friend Shared Function S(ByVal window As Form) As IntPtr
        Return window.Handle
    End Function
End Class

''' <summary>The question whether to save the changes.</summary>
Friend NotInheritable Class LFN
    Friend Shared Function A() As String
        Return My.Resources.SAVEQUESTION
    End Function
End Class

''' <summary>The reason shown while the window holds up a shutdown.</summary>
Friend NotInheritable Class YFN
    Friend Shared Function A() As String
        Return My.Resources.MSG_SHUTDOWN
    End Function
End Class

''' <summary>The message that the settings could not be saved to the registry for want of rights.</summary>
Friend NotInheritable Class DFN
    Friend Shared Function A() As String
        Return My.Resources.SAVE_SETTINGS_ERR_REG_PERMS
    End Function
End Class

''' <summary>The message that the settings could not be saved to the registry.</summary>
Friend NotInheritable Class KFN
    Friend Shared Function A() As String
        Return My.Resources.SAVE_SETTINGS_ERR_REG
    End Function
End Class

''' <summary>The message that the settings file could not be saved.</summary>
Friend NotInheritable Class OFN
    Friend Shared Function A() As String
        Return My.Resources.SAVE_SETTINGS_ERR_FILE
    End Function
End Class

''' <summary>C1TaskDialog.IsPlatformSupported: whether task dialogs can be shown here.</summary>
Friend NotInheritable Class JFN
    Friend Shared Function A() As Boolean
        Return C1.Win.C1Win7Pack.C1TaskDialog.IsPlatformSupported
    End Function
End Class

''' <summary>C1TaskDialog.Content (set).</summary>
Friend NotInheritable Class FFN
    Friend Shared Sub A(ByVal dialog As C1.Win.C1Win7Pack.C1TaskDialog, ByVal text As String)
        dialog.Content = text
    End Sub
End Class

''' <summary>C1TaskDialog.Show.</summary>
Friend NotInheritable Class IFN
    Friend Shared Function A(ByVal dialog As C1.Win.C1Win7Pack.C1TaskDialog) As C1.Win.C1Win7Pack.TaskDialogResult
        Return dialog.Show()
    End Function
End Class

''' <summary>C1TaskDialog.IsVerificationChecked: the "don't ask again" box.</summary>
Friend NotInheritable Class NFN
    Friend Shared Function A(ByVal dialog As C1.Win.C1Win7Pack.C1TaskDialog) As Boolean
        Return dialog.IsVerificationChecked
    End Function
End Class

''' <summary>CancelEventArgs.Cancel (set).</summary>
Friend NotInheritable Class MNW
    Friend Shared Sub A(ByVal e As System.ComponentModel.CancelEventArgs, ByVal value As Boolean)
        e.Cancel = value
    End Sub
End Class

''' <summary>CancelEventArgs.Cancel (get).</summary>
Friend NotInheritable Class ZFN
    Friend Shared Function A(ByVal e As System.ComponentModel.CancelEventArgs) As Boolean
        Return e.Cancel
    End Function
End Class

''' <summary>Application.Exit.</summary>
Friend NotInheritable Class [TO]
    Friend Shared Sub A()
        Application.Exit()
    End Sub
End Class

''' <summary>Operators.CompareObjectEqual, the = of two Object values.</summary>
Friend NotInheritable Class EBA
    Friend Shared Function A(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Object
        Return Operators.CompareObjectEqual(left, right, textCompare)
    End Function
End Class

''' <summary>RegistryProxy.SetValue(key name, value name, value).</summary>
Friend NotInheritable Class SHW
    Friend Shared Sub A(ByVal registry As Microsoft.VisualBasic.MyServices.RegistryProxy, ByVal keyName As String, ByVal valueName As String, ByVal value As Object)
        registry.SetValue(keyName, valueName, value)
    End Sub
End Class

''' <summary>RegistryProxy.SetValue(key name, value name, value, kind).</summary>
Friend NotInheritable Class RHW
    Friend Shared Sub A(ByVal registry As Microsoft.VisualBasic.MyServices.RegistryProxy, ByVal keyName As String, ByVal valueName As String, ByVal value As Object, ByVal kind As Microsoft.Win32.RegistryValueKind)
        registry.SetValue(keyName, valueName, value, kind)
    End Sub
End Class

''' <summary>New FontConverter().</summary>
Friend NotInheritable Class ONN
    Friend Shared Function A() As FontConverter
        Return New FontConverter()
    End Function
End Class

''' <summary>TypeConverter.ConvertToString.</summary>
Friend NotInheritable Class ZNN
    Friend Shared Function A(ByVal converter As System.ComponentModel.TypeConverter, ByVal value As Object) As String
        Return converter.ConvertToString(value)
    End Function
End Class

''' <summary>BitArray.Clone.</summary>
Friend NotInheritable Class SA
    Friend Shared Function A(ByVal bits As BitArray) As Object
        Return bits.Clone()
    End Function

    ''' <summary>New BitArray(bits).</summary>
    Friend Shared Function C(ByVal bits As BitArray) As BitArray
        Return New BitArray(bits)
    End Function
End Class

''' <summary>DateTime.ToString(format).</summary>
Friend NotInheritable Class GZW
    Friend Shared Function A(ByVal value As Date, ByVal format As String) As String
        Return value.ToString(format)
    End Function
End Class

''' <summary>Screen.AllScreens.</summary>
Friend NotInheritable Class XIN
    Friend Shared Function A() As Screen()
        Return Screen.AllScreens
    End Function
End Class

''' <summary>The length of an array.</summary>
Friend NotInheritable Class EZJ
    Friend Shared Function C(ByVal items As Array) As Integer
        Return items.Length
    End Function
End Class

''' <summary>Screen.DeviceName.</summary>
Friend NotInheritable Class RFN
    Friend Shared Function A(ByVal display As Screen) As String
        Return display.DeviceName
    End Function
End Class

''' <summary>Screen.FromControl.</summary>
Friend NotInheritable Class UFN
    Friend Shared Function A(ByVal target As Control) As Screen
        Return Screen.FromControl(target)
    End Function
End Class

''' <summary>Form.WindowState (get).</summary>
Friend NotInheritable Class YJV
    Friend Shared Function S(ByVal window As Form) As FormWindowState
        Return window.WindowState
    End Function
End Class

''' <summary>Form.WindowState (set).</summary>
Friend NotInheritable Class JJV
    Friend Shared Sub S(ByVal window As Form, ByVal value As FormWindowState)
        window.WindowState = value
    End Sub
End Class

''' <summary>Control.Left.</summary>
Friend NotInheritable Class DVM
    Friend Shared Function S(ByVal window As Form) As Integer
        Return window.Left
    End Function
End Class

''' <summary>Control.Top.</summary>
Friend NotInheritable Class KVM
    Friend Shared Function S(ByVal window As Form) As Integer
        Return window.Top
    End Function
End Class

''' <summary>Control.Height.</summary>
Friend NotInheritable Class FLW
    Friend Shared Function W(ByVal window As Form) As Integer
        Return window.Height
    End Function
End Class

''' <summary>Timer.Stop.</summary>
Friend NotInheritable Class SAA
    Friend Shared Sub A(ByVal timer As Timer)
        timer.Stop()
    End Sub
End Class

''' <summary>The timer that reloads the inventory from the shared database.</summary>
Friend NotInheritable Class YCO
    Friend Shared Function A(ByVal form As AM) As Timer
        Return form.NetworkUpdateTimer
    End Function
End Class

''' <summary>The timer that checks the steeping juices.</summary>
Friend NotInheritable Class JCO
    Friend Shared Function A(ByVal form As AM) As Timer
        Return form.CheckSteepStatusTimer
    End Function
End Class

''' <summary>The closing prompt "save changes?", a task dialog.</summary>
Friend NotInheritable Class VAO
    Friend Shared Function A(ByVal form As AM) As C1.Win.C1Win7Pack.C1TaskDialog
        Return form.ExitSaveMsg
    End Function
End Class

''' <summary>The Save item of the File menu.</summary>
Friend NotInheritable Class FJO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.SaveRecipeToolStripMenuItem
    End Function
End Class

''' <summary>The recent-files list.</summary>
Friend NotInheritable Class XNN
    Friend Shared Function A(ByVal form As AM) As MRUCollection
        Return form.mruList
    End Function
End Class

' ---- Start-up: options, licence, screens, defaults, menus and buttons (AM.22) ----


''' <summary>Sets ToolStripItem.ToolTipText.</summary>
Friend NotInheritable Class ALA
    Friend Shared Sub A(ByVal item As ToolStripItem, ByVal value As String)
        item.ToolTipText = value
    End Sub
End Class



''' <summary>Sets ToolStripItem.Enabled.</summary>
Friend NotInheritable Class CX
    Friend Shared Sub A(ByVal item As ToolStripItem, ByVal value As Boolean)
        item.Enabled = value
    End Sub
End Class



''' <summary>Sets ToolStripItem.Text.</summary>
Friend NotInheritable Class GI
    Friend Shared Sub A(ByVal item As ToolStripItem, ByVal value As String)
        item.Text = value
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




''' <summary>CInt of a value.</summary>
Friend NotInheritable Class OB
    Friend Shared Function A(ByVal value As Object) As Integer
        Return Conversions.ToInteger(value)
    End Function
End Class


''' <summary>Sets Form.StartPosition.</summary>
Friend NotInheritable Class [ON]
    Friend Shared Sub W(ByVal form As Form, ByVal value As FormStartPosition)
        form.StartPosition = value
    End Sub
End Class



''' <summary>Control.Hide.</summary>
Friend NotInheritable Class QLA
    Friend Shared Sub W(ByVal target As Control)
        target.Hide()
    End Sub
End Class




''' <summary>AM.MicrosoftExcelWorkbookxlsxToolStripMenuItem.</summary>
Friend NotInheritable Class SLA
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.MicrosoftExcelWorkbookxlsxToolStripMenuItem
    End Function
End Class

''' <summary>Sets Form.ShowInTaskbar.</summary>
Friend NotInheritable Class SWA
    Friend Shared Sub A(ByVal form As Form, ByVal value As Boolean)
        form.ShowInTaskbar = value
    End Sub
End Class

''' <summary>Sets GroupBox.Text.</summary>
Friend NotInheritable Class TSA
    Friend Shared Sub A(ByVal box As GroupBox, ByVal value As String)
        box.Text = value
    End Sub
End Class





''' <summary>Control.CheckForIllegalCrossThreadCalls (set).</summary>
Friend NotInheritable Class FX
    Friend Shared Sub A(ByVal value As Boolean)
        Control.CheckForIllegalCrossThreadCalls = value
    End Sub
End Class

''' <summary>FileSystemProxy.FileExists (My.Computer.FileSystem).</summary>
Friend NotInheritable Class LX
    Friend Shared Function A(ByVal fileSystem As Microsoft.VisualBasic.MyServices.FileSystemProxy, ByVal path As String) As Boolean
        Return fileSystem.FileExists(path)
    End Function
End Class

''' <summary>FileSystemProxy.OpenTextFileReader (My.Computer.FileSystem).</summary>
Friend NotInheritable Class PXM
    Friend Shared Function A(ByVal fileSystem As Microsoft.VisualBasic.MyServices.FileSystemProxy, ByVal path As String) As IO.StreamReader
        Return fileSystem.OpenTextFileReader(path)
    End Function
End Class

''' <summary>StreamReader.ReadLine.</summary>
Friend NotInheritable Class EXM
    Friend Shared Function A(ByVal reader As IO.StreamReader) As String
        Return reader.ReadLine()
    End Function
End Class

''' <summary>StreamReader.Close.</summary>
Friend NotInheritable Class ZOW
    Friend Shared Sub A(ByVal reader As IO.StreamReader)
        reader.Close()
    End Sub
End Class

''' <summary>CryptoLicense.HasDateExpires.</summary>
Friend NotInheritable Class MFN
    Friend Shared Function A(ByVal license As CryptoLicense) As Boolean
        Return license.HasDateExpires
    End Function
End Class

''' <summary>CryptoLicense.ValidateSignature.</summary>
Friend NotInheritable Class QFN
    Friend Shared Function A(ByVal license As CryptoLicense) As Boolean
        Return license.ValidateSignature()
    End Function
End Class

''' <summary>WindowsFormsApplicationBase.CommandLineArgs (My.Application).</summary>
Friend NotInheritable Class SFN
    Friend Shared Function A(ByVal application As Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase) As ObjectModel.ReadOnlyCollection(Of String)
        Return application.CommandLineArgs
    End Function
End Class

''' <summary>Console.WriteLine.</summary>
Friend NotInheritable Class AFN
    Friend Shared Sub A(ByVal text As String)
        Console.WriteLine(text)
    End Sub
End Class

''' <summary>LikeOperator.LikeString, the Like of a text and a pattern.</summary>
Friend NotInheritable Class WFW
    Friend Shared Function A(ByVal source As String, ByVal pattern As String, ByVal compareOption As CompareMethod) As Boolean
        Return LikeOperator.LikeString(source, pattern, compareOption)
    End Function
End Class

''' <summary>The message that a file is not one of the program's recipe files.</summary>
Friend NotInheritable Class CFN
    Friend Shared Function A() As String
        Return My.Resources.FILENOTJUICEGRINDER
    End Function
End Class

''' <summary>TypeConverter.ConvertFromString.</summary>
Friend NotInheritable Class JIN
    Friend Shared Function A(ByVal converter As System.ComponentModel.TypeConverter, ByVal text As String) As Object
        Return converter.ConvertFromString(text)
    End Function
End Class

''' <summary>A value as a Font (CType).</summary>
Friend NotInheritable Class HZJ
    Friend Shared Function C(ByVal value As Object) As Font
        Return CType(value, Font)
    End Function
End Class

''' <summary>A value as a BitArray (CType).</summary>
Friend NotInheritable Class FIN
    Friend Shared Function A(ByVal value As Object) As BitArray
        Return CType(value, BitArray)
    End Function
End Class

''' <summary>An exception as an IndexOutOfRangeException (TryCast).</summary>
Friend NotInheritable Class SOJ
    Friend Shared Function C(ByVal ex As Exception) As IndexOutOfRangeException
        Return TryCast(ex, IndexOutOfRangeException)
    End Function
End Class

''' <summary>An exception as a SecurityException (TryCast).</summary>
Friend NotInheritable Class MQJ
    Friend Shared Function C(ByVal ex As Exception) As Security.SecurityException
        Return TryCast(ex, Security.SecurityException)
    End Function
End Class

''' <summary>An exception as a DirectoryNotFoundException (TryCast).</summary>
Friend NotInheritable Class QOJ
    Friend Shared Function C(ByVal ex As Exception) As IO.DirectoryNotFoundException
        Return TryCast(ex, IO.DirectoryNotFoundException)
    End Function
End Class

''' <summary>An exception as a FileNotFoundException (TryCast).</summary>
Friend NotInheritable Class DWJ
    Friend Shared Function C(ByVal ex As Exception) As IO.FileNotFoundException
        Return TryCast(ex, IO.FileNotFoundException)
    End Function
End Class

''' <summary>Form.CenterToScreen, which is protected, on a window.</summary>
Friend NotInheritable Class HMV
    Friend Shared Sub A(ByVal window As Form)
        GetType(Form).GetMethod("CenterToScreen", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(window, Nothing)
    End Sub
End Class

''' <summary>Screen.WorkingArea.</summary>
Friend NotInheritable Class UIN
    Friend Shared Function A(ByVal display As Screen) As Rectangle
        Return display.WorkingArea
    End Function
End Class

''' <summary>Rectangle.Contains(point).</summary>
Friend NotInheritable Class PIN
    Friend Shared Function A(ByVal area As Rectangle, ByVal value As Point) As Boolean
        Return area.Contains(value)
    End Function
End Class

''' <summary>Rectangle.Left.</summary>
Friend NotInheritable Class EIN
    Friend Shared Function A(ByVal area As Rectangle) As Integer
        Return area.Left
    End Function
End Class

''' <summary>Rectangle.Top.</summary>
Friend NotInheritable Class TIN
    Friend Shared Function A(ByVal area As Rectangle) As Integer
        Return area.Top
    End Function
End Class

''' <summary>Rectangle.Location.</summary>
Friend NotInheritable Class RIN
    Friend Shared Function A(ByVal area As Rectangle) As Point
        Return area.Location
    End Function
End Class

''' <summary>Point.X (set).</summary>
Friend NotInheritable Class HIN
    Friend Shared Sub A(ByRef target As Point, ByVal value As Integer)
        target.X = value
    End Sub
End Class

''' <summary>Point.Y (set).</summary>
Friend NotInheritable Class GIN
    Friend Shared Sub A(ByRef target As Point, ByVal value As Integer)
        target.Y = value
    End Sub
End Class

''' <summary>A point as a Size (CType).</summary>
Friend NotInheritable Class BIN
    Friend Shared Function A(ByVal value As Point) As Size
        Return CType(value, Size)
    End Function
End Class

''' <summary>Point.Add(point, size).</summary>
Friend NotInheritable Class DIN
    Friend Shared Function A(ByVal value As Point, ByVal offset As Size) As Point
        Return Point.Add(value, offset)
    End Function
End Class

''' <summary>Form.Location (set).</summary>
Friend NotInheritable Class KIN
    Friend Shared Sub W(ByVal window As Form, ByVal value As Point)
        window.Location = value
    End Sub
End Class

''' <summary>Conversions.ToBoolean of a text (CBool).</summary>
Friend NotInheritable Class ABQ
    Friend Shared Function A(ByVal text As String) As Boolean
        Return Conversions.ToBoolean(text)
    End Function
End Class

''' <summary>ToolStripMenuItem.Checked (set).</summary>
Friend NotInheritable Class RXS
    Friend Shared Sub A(ByVal item As ToolStripMenuItem, ByVal value As Boolean)
        item.Checked = value
    End Sub
End Class

''' <summary>ToolTip.Active (set).</summary>
Friend NotInheritable Class HFW
    Friend Shared Sub A(ByVal tip As ToolTip, ByVal value As Boolean)
        tip.Active = value
    End Sub
End Class

''' <summary>CheckBox.Checked (set).</summary>
Friend NotInheritable Class UDA
    Friend Shared Sub A(ByVal box As CheckBox, ByVal value As Boolean)
        box.Checked = value
    End Sub
End Class

''' <summary>Operators.ConditionalCompareObjectGreaterEqual, the &gt;= of two Object values in an If.</summary>
Friend NotInheritable Class CWA
    Friend Shared Function A(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
        Return Operators.ConditionalCompareObjectGreaterEqual(left, right, textCompare)
    End Function
End Class

''' <summary>The message that Word is needed.</summary>
Friend NotInheritable Class MIN
    Friend Shared Function A() As String
        Return My.Resources.MSG_NEEDS_WORD
    End Function
End Class

''' <summary>The message that Excel is needed.</summary>
Friend NotInheritable Class QIN
    Friend Shared Function A() As String
        Return My.Resources.MSG_REQUIRES_XCL
    End Function
End Class

''' <summary>The message that the chosen defaults file is missing.</summary>
Friend NotInheritable Class NIN
    Friend Shared Function A() As String
        Return My.Resources.DEFAULTS_FILE_MISSING
    End Function
End Class

''' <summary>The message that the chosen defaults file could not be read.</summary>
Friend NotInheritable Class LIN
    Friend Shared Function A() As String
        Return My.Resources.DEFTSUSERERR
    End Function
End Class

''' <summary>The message that the program's defaults file is missing.</summary>
Friend NotInheritable Class OIN
    Friend Shared Function A() As String
        Return My.Resources.DEFAULTS_MISSING
    End Function
End Class

''' <summary>The message that the program's defaults file could not be read.</summary>
Friend NotInheritable Class ZIN
    Friend Shared Function A() As String
        Return My.Resources.DEFTSDEFERR
    End Function
End Class

''' <summary>The note that the built-in defaults are in use.</summary>
Friend NotInheritable Class VIN
    Friend Shared Function A() As String
        Return My.Resources.DEFAULTS_SRC_BUILTIN
    End Function
End Class

''' <summary>Assembly.LoadFrom.</summary>
Friend NotInheritable Class SIN
    Friend Shared Function A(ByVal path As String) As Reflection.Assembly
        Return Reflection.Assembly.LoadFrom(path)
    End Function
End Class

''' <summary>Assembly.GetType(name).</summary>
Friend NotInheritable Class WIN
    Friend Shared Function A(ByVal assembly As Reflection.Assembly, ByVal name As String) As Type
        Return assembly.GetType(name)
    End Function
End Class

''' <summary>Activator.CreateInstance(type).</summary>
Friend NotInheritable Class AIN
    Friend Shared Function A(ByVal type As Type) As Object
        Return Activator.CreateInstance(type)
    End Function
End Class

''' <summary>The recent-files list of the window (set).</summary>
Friend NotInheritable Class CIN
    Friend Shared Sub A(ByVal form As AM, ByVal value As MRUCollection)
        form.mruList = value
    End Sub
End Class

''' <summary>Control.CreateGraphics.</summary>
Friend NotInheritable Class PMQ
    Friend Shared Function S(ByVal window As Form) As Graphics
        Return window.CreateGraphics()
    End Function
End Class

''' <summary>Graphics.DpiY.</summary>
Friend NotInheritable Class CYV
    Friend Shared Function A(ByVal graphics As Graphics) As Single
        Return graphics.DpiY
    End Function
End Class

''' <summary>Rater.Shape (set).</summary>
Friend NotInheritable Class OJV
    Friend Shared Sub A(ByVal rater As ShaperRater.Rater, ByVal value As ShaperRater.Rater.eShape)
        rater.Shape = value
    End Sub
End Class

''' <summary>Rater.ShapeColorFill (set).</summary>
Friend NotInheritable Class ZJV
    Friend Shared Sub A(ByVal rater As ShaperRater.Rater, ByVal value As Color)
        rater.ShapeColorFill = value
    End Sub
End Class

''' <summary>Rater.ShapeColorHover (set).</summary>
Friend NotInheritable Class MJV
    Friend Shared Sub A(ByVal rater As ShaperRater.Rater, ByVal value As Color)
        rater.ShapeColorHover = value
    End Sub
End Class

''' <summary>Color.Red.</summary>
Friend NotInheritable Class LJV
    Friend Shared Function A() As Color
        Return Color.Red
    End Function
End Class

''' <summary>Color.Gold.</summary>
Friend NotInheritable Class VJV
    Friend Shared Function A() As Color
        Return Color.Gold
    End Function
End Class

''' <summary>DateTime.Date.</summary>
Friend NotInheritable Class TNN
    Friend Shared Function A(ByVal value As Date) As Date
        Return value.Date
    End Function
End Class

''' <summary>DateTime.Parse(text).</summary>
Friend NotInheritable Class NZM
    Friend Shared Function A(ByVal text As String) As Date
        Return DateTime.Parse(text)
    End Function
End Class

''' <summary>DateTime.AddDays.</summary>
Friend NotInheritable Class GNN
    Friend Shared Function A(ByVal value As Date, ByVal days As Double) As Date
        Return value.AddDays(days)
    End Function
End Class

''' <summary>DateTime.Today.</summary>
Friend NotInheritable Class RWM
    Friend Shared Function A() As Date
        Return DateTime.Today
    End Function
End Class

''' <summary>New CultureInfo(name, useUserOverride).</summary>
Friend NotInheritable Class UNN
    Friend Shared Function A(ByVal name As String, ByVal useUserOverride As Boolean) As Globalization.CultureInfo
        Return New Globalization.CultureInfo(name, useUserOverride)
    End Function
End Class

''' <summary>DateTime.Parse(text, provider).</summary>
Friend NotInheritable Class RNN
    Friend Shared Function A(ByVal text As String, ByVal provider As IFormatProvider) As Date
        Return DateTime.Parse(text, provider)
    End Function
End Class

''' <summary>DateTime.Subtract(date), the time between two dates.</summary>
Friend NotInheritable Class BNN
    Friend Shared Function A(ByVal value As Date, ByVal other As Date) As TimeSpan
        Return value.Subtract(other)
    End Function
End Class

''' <summary>TimeSpan.FromDays.</summary>
Friend NotInheritable Class DNN
    Friend Shared Function A(ByVal days As Double) As TimeSpan
        Return TimeSpan.FromDays(days)
    End Function
End Class

''' <summary>The &gt; of two time spans.</summary>
Friend NotInheritable Class KNN
    Friend Shared Function A(ByVal left As TimeSpan, ByVal right As TimeSpan) As Boolean
        Return left > right
    End Function
End Class

''' <summary>A new array of buttons of the given length.</summary>
Friend NotInheritable Class MOJ
    Friend Shared Function C(ByVal length As Integer) As Button()
        Return New Button(length - 1) {}
    End Function
End Class

''' <summary>The length of an array.</summary>
Friend NotInheritable Class VOJ
    Friend Shared Function C(ByVal items As Array) As Integer
        Return items.Length
    End Function
End Class

''' <summary>DbConnection.ConnectionString (set).</summary>
Friend NotInheritable Class ZX
    Friend Shared Sub A(ByVal connection As System.Data.Common.DbConnection, ByVal value As String)
        connection.ConnectionString = value
    End Sub
End Class

''' <summary>The DYMO LabelWriters installed (Framework.GetPrinters).</summary>
Friend NotInheritable Class DKQ
    Friend Shared Function A() As DYMO.Label.Framework.Printers
        Return DYMO.Label.Framework.Framework.GetPrinters()
    End Function
End Class

''' <summary>SystemHotKey.SetHotKey(key, modifiers).</summary>
Friend NotInheritable Class JNN
    Friend Shared Sub A(ByVal hotKey As LogicNP.ShellObjects.SystemHotKey, ByVal key As Keys, ByVal modifiers As LogicNP.ShellObjects.KeyModifiers)
        hotKey.SetHotKey(key, modifiers)
    End Sub
End Class

''' <summary>SystemHotKey.Enabled (set).</summary>
Friend NotInheritable Class HJV
    Friend Shared Sub A(ByVal hotKey As LogicNP.ShellObjects.SystemHotKey, ByVal value As Boolean)
        hotKey.Enabled = value
    End Sub
End Class

''' <summary>Timer.Start.</summary>
Friend NotInheritable Class MX
    Friend Shared Sub A(ByVal timer As Timer)
        timer.Start()
    End Sub
End Class

' The main window's menu items, boxes, hot keys and workers that the start-up sets.

''' <summary>The add-on registration item (disabled when the licence status allows none).</summary>
Friend NotInheritable Class VNO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.AddonRegistrationToolStripMenuItem
    End Function
End Class

''' <summary>The layout pack item.</summary>
Friend NotInheritable Class QNO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.PACKToolStripMenuItem
    End Function
End Class

''' <summary>The Commercial menu, shown with the commercial add-on.</summary>
Friend NotInheritable Class VOO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.CommercialToolStripMenuItem
    End Function
End Class

''' <summary>The item that reloads the shared database.</summary>
Friend NotInheritable Class QLO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.ForceDatabaseReloadFromNetworkToolStripMenuItem
    End Function
End Class

''' <summary>The separator under the shared-database item.</summary>
Friend NotInheritable Class MLO
    Friend Shared Function A(ByVal form As AM) As ToolStripItem
        Return form.ToolStripMenuItem46
    End Function
End Class

''' <summary>The Check for Updates item.</summary>
Friend NotInheritable Class YVO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.CheckForUpdatesToolStripMenuItem
    End Function
End Class

''' <summary>The Portable item of the options menu.</summary>
Friend NotInheritable Class EFO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.PortableToolStripMenuItem
    End Function
End Class

''' <summary>The import/export settings item.</summary>
Friend NotInheritable Class UIO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.ImportExportSettingsToolStripMenuItem
    End Function
End Class

''' <summary>The separator under the import/export settings item.</summary>
Friend NotInheritable Class YIO
    Friend Shared Function A(ByVal form As AM) As ToolStripItem
        Return form.ToolStripMenuItem41
    End Function
End Class

''' <summary>The Reset Window Size item.</summary>
Friend NotInheritable Class FJV
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.ResetWindowSizeToolStripMenuItem
    End Function
End Class

''' <summary>The separator under the Reset Window Size item.</summary>
Friend NotInheritable Class YLO
    Friend Shared Function A(ByVal form As AM) As ToolStripItem
        Return form.ToolStripMenuItem40
    End Function
End Class

''' <summary>The item that opens a recipe in the text editor.</summary>
Friend NotInheritable Class BJV
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.mnuOpenInEditor
    End Function
End Class

''' <summary>The Recent Files item, the recent-files list's menu.</summary>
Friend NotInheritable Class JIO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.RecentFilesToolStripMenuItem
    End Function
End Class

''' <summary>The box of the base and target defaults, whose title names the defaults file.</summary>
Friend NotInheritable Class HXZ
    Friend Shared Function A(ByVal form As AM) As GroupBox
        Return form.boxDefaults
    End Function
End Class

''' <summary>The Highlight check box.</summary>
Friend NotInheritable Class HXO
    Friend Shared Function A(ByVal form As AM) As CheckBox
        Return form.Highlight
    End Function
End Class

''' <summary>The Recalculate After Opening item.</summary>
Friend NotInheritable Class TFO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.RecalculateAfterOpeningToolStripMenuItem
    End Function
End Class

''' <summary>The Include Grams item of the print menu.</summary>
Friend NotInheritable Class EIO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.IncludeGramsToolStripMenuItem
    End Function
End Class

''' <summary>The Include Grams item of the window menu's print menu.</summary>
Friend NotInheritable Class OGO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.IncludeGramsToolStripMenuItem1
    End Function
End Class

''' <summary>The PDF export item, made through Word.</summary>
Friend NotInheritable Class GFO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.PortableDocumentFormatpdfToolStripMenuItem
    End Function
End Class

''' <summary>An Excel export item.</summary>
Friend NotInheritable Class SFO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.Excel2007WorkbookxlsxToolStripMenuItem
    End Function
End Class

''' <summary>An Excel export item.</summary>
Friend NotInheritable Class WFO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.LcompSheetForWindows95ToolStripMenuItem
    End Function
End Class

''' <summary>The window menu's Excel export item.</summary>
Friend NotInheritable Class AFO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.ExcelWorkbookxlsToolStripMenuItem
    End Function
End Class

''' <summary>The DYMO label print item.</summary>
Friend NotInheritable Class RFO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.PrintDymoBottleLabelToolStripMenuItem
    End Function
End Class

''' <summary>The unit item ml.</summary>
Friend NotInheritable Class YTO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.MLToolStripMenuItem1
    End Function
End Class

''' <summary>The unit item g.</summary>
Friend NotInheritable Class FTO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.GToolStripMenuItem
    End Function
End Class

''' <summary>The unit item drops.</summary>
Friend NotInheritable Class ITO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.DropsToolStripMenuItem
    End Function
End Class

''' <summary>The unit item none.</summary>
Friend NotInheritable Class NTO
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.NoneToolStripMenuItem
    End Function
End Class

''' <summary>The Open Recipe item.</summary>
Friend NotInheritable Class BIM
    Friend Shared Function A(ByVal form As AM) As ToolStripMenuItem
        Return form.OpenRecipeToolStripMenuItem
    End Function
End Class

''' <summary>The first hot key.</summary>
Friend NotInheritable Class GFV
    Friend Shared Function A(ByVal form As AM) As LogicNP.ShellObjects.SystemHotKey
        Return form.SystemHotKey
    End Function
End Class

''' <summary>The second hot key.</summary>
Friend NotInheritable Class UFV
    Friend Shared Function A(ByVal form As AM) As LogicNP.ShellObjects.SystemHotKey
        Return form.SystemHotKey2
    End Function
End Class

''' <summary>The third hot key.</summary>
Friend NotInheritable Class RFV
    Friend Shared Function A(ByVal form As AM) As LogicNP.ShellObjects.SystemHotKey
        Return form.SystemHotKey3
    End Function
End Class

''' <summary>The worker of the automatic update check.</summary>
Friend NotInheritable Class YNN
    Friend Shared Function A(ByVal form As AM) As System.ComponentModel.BackgroundWorker
        Return form.UpdateChecker
    End Function
End Class

' The flavour rows' F buttons, in row order (RRO, row 6, is listed twice by its caller).
Friend NotInheritable Class JRO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF1
    End Function
End Class
Friend NotInheritable Class YRO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF2
    End Function
End Class
Friend NotInheritable Class KRO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF3
    End Function
End Class
Friend NotInheritable Class DRO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF4
    End Function
End Class
Friend NotInheritable Class BRO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF5
    End Function
End Class
Friend NotInheritable Class RRO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF6
    End Function
End Class
Friend NotInheritable Class URO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF7
    End Function
End Class
Friend NotInheritable Class GRO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF8
    End Function
End Class
Friend NotInheritable Class TRO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF9
    End Function
End Class
Friend NotInheritable Class LUO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF10
    End Function
End Class
Friend NotInheritable Class HRO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF11
    End Function
End Class
Friend NotInheritable Class DUO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF12
    End Function
End Class
Friend NotInheritable Class EUO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF13
    End Function
End Class
Friend NotInheritable Class QGO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF14
    End Function
End Class
Friend NotInheritable Class ERO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF15
    End Function
End Class
Friend NotInheritable Class PRO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF16
    End Function
End Class
Friend NotInheritable Class XRO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF17
    End Function
End Class
Friend NotInheritable Class CUO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF18
    End Function
End Class
Friend NotInheritable Class AUO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF19
    End Function
End Class
Friend NotInheritable Class WUO
    Friend Shared Function A(ByVal form As AM) As Button
        Return form.btnF20
    End Function
End Class

''' <summary>Trace.WriteLine.</summary>
Friend NotInheritable Class PNN
    Friend Shared Sub A(ByVal text As String)
        Trace.WriteLine(text)
    End Sub
End Class

''' <summary>Debug.WriteLine.</summary>
Friend NotInheritable Class ENN
    Friend Shared Sub A(ByVal text As String)
        Debug.WriteLine(text)
    End Sub
End Class

''' <summary>Trace.TraceInformation.</summary>
Friend NotInheritable Class HNN
    Friend Shared Sub A(ByVal text As String)
        Trace.TraceInformation(text)
    End Sub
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

    ''' <summary>A screen's device name without the NUL characters and spaces that may pad it.</summary>
    Friend Function D(ByVal deviceName As String) As String
        Return deviceName.Replace(ControlChars.NullChar, "").Trim()
    End Function

    ''' <summary>Whether the run count has reached another multiple of the interval (the runs at which a notice is shown).</summary>
    Friend Function I(ByVal count As Integer, ByVal interval As Integer) As Boolean
        Return interval > 0 AndAlso count Mod interval = 0
    End Function

    ''' <summary>Whether Microsoft Excel is installed (its automation class Excel.Application is registered).</summary>
    Friend Function PA() As Boolean
        Try
            Return Type.GetTypeFromProgID("Excel.Application") IsNot Nothing
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>The major version of the installed Excel (0 when there is none).</summary>
    Friend Function CW() As Object
        Return InstalledVersion("Excel.Application")
    End Function

    ''' <summary>The major version of the installed Word (0 when there is none).</summary>
    Friend Function XA() As Object
        Return InstalledVersion("Word.Application")
    End Function

    ''' <summary>
    ''' The major version of an installed Office program, from the registry's name of its current
    ''' automation class (HKEY_CLASSES_ROOT\name\CurVer, for example "Word.Application.16").
    ''' </summary>
    Private Function InstalledVersion(ByVal progId As String) As Integer
        Try
            Dim current As String = CStr(My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" & progId & "\CurVer", "", Nothing))
            Dim major As Integer
            If current IsNot Nothing AndAlso Integer.TryParse(current.Substring(current.LastIndexOf("."c) + 1), major) Then Return major
        Catch ex As Exception
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Opens the program's help, in the mode that the command line or the stored option asks for
    ''' (the main window opens it again when it closes).
    ''' </summary>
    Friend Sub MW()
        Utilities.ShowHelp(Q.WB, V.L.OQ, Global.A.E.CQG)
    End Sub

    ''' <summary>Notes in the program's log that the built-in defaults are in use, the defaults file having failed.</summary>
    Friend Sub E()
        Helpers.LogInfo(My.Resources.DEFAULTS_SRC_BUILTIN)
    End Sub

End Module
