Imports Microsoft.VisualBasic.CompilerServices

' The small classes through which the obfuscated code of the batch windows (D, Y), the web
' browser NV and the flavour cost table KQ makes one framework call each, and the fields of those
' windows and of the main window that the code reaches through them. Each holds the one Shared
' member its callers use, whose body is the call it stands for.

' Values, comparisons and conversions the compiler emits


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

''' <summary>No type arguments for a late-bound call.</summary>
Friend NotInheritable Class CQJ
    Friend Shared ReadOnly C As Type() = Nothing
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

' Creating the windows' parts (their designers' New calls)

''' <summary>New Container: the components of a window.</summary>
Friend NotInheritable Class PJ
    Friend Shared Function A() As System.ComponentModel.IContainer
        Return New System.ComponentModel.Container()
    End Function
End Class

''' <summary>New ToolTip.</summary>
Friend NotInheritable Class RYW
    Friend Shared Function A(ByVal container As System.ComponentModel.IContainer) As ToolTip
        Return New ToolTip(container)
    End Function
End Class

''' <summary>New ContextMenuStrip.</summary>
Friend NotInheritable Class FJ
    Friend Shared Function A(ByVal container As System.ComponentModel.IContainer) As ContextMenuStrip
        Return New ContextMenuStrip(container)
    End Function
End Class

''' <summary>New NetResize.</summary>
Friend NotInheritable Class XF
    Friend Shared Function A(ByVal container As System.ComponentModel.IContainer) As Softgroup.NetResize.NetResize
        Return New Softgroup.NetResize.NetResize(container)
    End Function
End Class

''' <summary>New PictureBox.</summary>
Friend NotInheritable Class DWA
    Friend Shared Function A() As PictureBox
        Return New PictureBox()
    End Function
End Class

''' <summary>New Button.</summary>
Friend NotInheritable Class DJ
    Friend Shared Function A() As Button
        Return New Button()
    End Function
End Class

''' <summary>New SaveFileDialog.</summary>
Friend NotInheritable Class AJ
    Friend Shared Function A() As SaveFileDialog
        Return New SaveFileDialog()
    End Function
End Class

''' <summary>New CheckBox.</summary>
Friend NotInheritable Class TF
    Friend Shared Function A() As CheckBox
        Return New CheckBox()
    End Function
End Class

''' <summary>New Label.</summary>
Friend NotInheritable Class UF
    Friend Shared Function A() As Label
        Return New Label()
    End Function
End Class

''' <summary>New LinkLabel.</summary>
Friend NotInheritable Class RMA
    Friend Shared Function A() As LinkLabel
        Return New LinkLabel()
    End Function
End Class

''' <summary>New C1ComboBox.</summary>
Friend NotInheritable Class ORF
    Friend Shared Function A() As C1.Win.C1Input.C1ComboBox
        Return New C1.Win.C1Input.C1ComboBox()
    End Function
End Class

''' <summary>New ProgressBar.</summary>
Friend NotInheritable Class KGA
    Friend Shared Function A() As ProgressBar
        Return New ProgressBar()
    End Function
End Class

''' <summary>New ComboBox.</summary>
Friend NotInheritable Class RTW
    Friend Shared Function A() As ComboBox
        Return New ComboBox()
    End Function
End Class

''' <summary>New WebBrowser.</summary>
Friend NotInheritable Class TBF
    Friend Shared Function A() As WebBrowser
        Return New WebBrowser()
    End Function
End Class

''' <summary>New ToolStripMenuItem.</summary>
Friend NotInheritable Class OJ
    Friend Shared Function A() As ToolStripMenuItem
        Return New ToolStripMenuItem()
    End Function
End Class

''' <summary>New ToolStripSeparator.</summary>
Friend NotInheritable Class YH
    Friend Shared Function A() As ToolStripSeparator
        Return New ToolStripSeparator()
    End Function
End Class

''' <summary>A new ToolStripItem array of the given length.</summary>
Friend NotInheritable Class ASJ
    Friend Shared Function C(ByVal length As Integer) As ToolStripItem()
        Return New ToolStripItem(length - 1) {}
    End Function
End Class

''' <summary>A new Char array of the given length.</summary>
Friend NotInheritable Class DVJ
    Friend Shared Function C(ByVal length As Integer) As Char()
        Return New Char(length - 1) {}
    End Function
End Class

' Layout and initialisation

''' <summary>ISupportInitialize.BeginInit.</summary>
Friend NotInheritable Class BF
    Friend Shared Sub A(ByVal target As System.ComponentModel.ISupportInitialize)
        target.BeginInit()
    End Sub
End Class

''' <summary>ISupportInitialize.EndInit.</summary>
Friend NotInheritable Class SN
    Friend Shared Sub A(ByVal target As System.ComponentModel.ISupportInitialize)
        target.EndInit()
    End Sub
End Class

''' <summary>Control.SuspendLayout.</summary>
Friend NotInheritable Class DF
    Friend Shared Sub S(ByVal target As Control)
        target.SuspendLayout()
    End Sub
    Friend Shared Sub W(ByVal target As Control)
        target.SuspendLayout()
    End Sub
End Class

''' <summary>Control.ResumeLayout.</summary>
Friend NotInheritable Class WN
    Friend Shared Sub S(ByVal target As Control, ByVal performLayout As Boolean)
        target.ResumeLayout(performLayout)
    End Sub
    Friend Shared Sub W(ByVal target As Control, ByVal performLayout As Boolean)
        target.ResumeLayout(performLayout)
    End Sub
End Class

''' <summary>Control.PerformLayout.</summary>
Friend NotInheritable Class AN
    Friend Shared Sub S(ByVal target As Control)
        target.PerformLayout()
    End Sub
    Friend Shared Sub W(ByVal target As Control)
        target.PerformLayout()
    End Sub
End Class

''' <summary>Control.ControlCollection.Add.</summary>
Friend NotInheritable Class YN
    Friend Shared Sub A(ByVal controls As Control.ControlCollection, ByVal value As Control)
        controls.Add(value)
    End Sub
End Class

' Control properties

''' <summary>Sets Control.Location.</summary>
Friend NotInheritable Class QI
    Friend Shared Sub A(ByVal target As Control, ByVal value As Point)
        target.Location = value
    End Sub
End Class

''' <summary>Sets Control.Margin.</summary>
Friend NotInheritable Class BR
    Friend Shared Sub W(ByVal target As Control, ByVal value As Padding)
        target.Margin = value
    End Sub
End Class

''' <summary>Sets Control.Name.</summary>
Friend NotInheritable Class NN
    Friend Shared Sub S(ByVal target As Control, ByVal value As String)
        target.Name = value
    End Sub
    Friend Shared Sub W(ByVal target As Control, ByVal value As String)
        target.Name = value
    End Sub
End Class

''' <summary>Sets Control.Size.</summary>
Friend NotInheritable Class SI
    Friend Shared Sub W(ByVal target As Control, ByVal value As Size)
        target.Size = value
    End Sub
End Class

''' <summary>Sets Control.TabIndex.</summary>
Friend NotInheritable Class WI
    Friend Shared Sub A(ByVal target As Control, ByVal value As Integer)
        target.TabIndex = value
    End Sub
End Class

''' <summary>Sets Control.Font.</summary>
Friend NotInheritable Class FN
    Friend Shared Sub A(ByVal target As Control, ByVal value As Font)
        target.Font = value
    End Sub
End Class

''' <summary>New Font(family, size, style, unit, character set).</summary>
Friend NotInheritable Class JN
    Friend Shared Function A(ByVal familyName As String, ByVal emSize As Single, ByVal style As FontStyle, ByVal unit As GraphicsUnit, ByVal gdiCharSet As Byte) As Font
        Return New Font(familyName, emSize, style, unit, gdiCharSet)
    End Function
End Class

''' <summary>Sets Control.BackgroundImage.</summary>
Friend NotInheritable Class JWA
    Friend Shared Sub A(ByVal target As Control, ByVal value As Image)
        target.BackgroundImage = value
    End Sub
End Class

''' <summary>Sets Control.BackgroundImageLayout.</summary>
Friend NotInheritable Class FWA
    Friend Shared Sub A(ByVal target As Control, ByVal value As ImageLayout)
        target.BackgroundImageLayout = value
    End Sub
End Class

''' <summary>Sets Control.Tag.</summary>
Friend NotInheritable Class AMA
    Friend Shared Sub A(ByVal target As Control, ByVal value As Object)
        target.Tag = value
    End Sub
End Class

''' <summary>Sets Control.ContextMenuStrip.</summary>
Friend NotInheritable Class DKZ
    Friend Shared Sub A(ByVal target As Control, ByVal value As ContextMenuStrip)
        target.ContextMenuStrip = value
    End Sub
End Class

' Buttons, check boxes, labels and pictures

''' <summary>Sets ButtonBase.AutoSize.</summary>
Friend NotInheritable Class OI
    Friend Shared Sub A(ByVal target As ButtonBase, ByVal value As Boolean)
        target.AutoSize = value
    End Sub
End Class

''' <summary>Sets ButtonBase.Image.</summary>
Friend NotInheritable Class IQA
    Friend Shared Sub A(ByVal target As ButtonBase, ByVal value As Image)
        target.Image = value
    End Sub
End Class

''' <summary>Sets ButtonBase.ImageAlign.</summary>
Friend NotInheritable Class NQA
    Friend Shared Sub A(ByVal target As ButtonBase, ByVal value As ContentAlignment)
        target.ImageAlign = value
    End Sub
End Class

''' <summary>Sets ButtonBase.TextAlign.</summary>
Friend NotInheritable Class LQA
    Friend Shared Sub A(ByVal target As ButtonBase, ByVal value As ContentAlignment)
        target.TextAlign = value
    End Sub
End Class

''' <summary>Sets ButtonBase.TextImageRelation.</summary>
Friend NotInheritable Class DFA
    Friend Shared Sub A(ByVal target As ButtonBase, ByVal value As TextImageRelation)
        target.TextImageRelation = value
    End Sub
End Class

''' <summary>Sets ButtonBase.Text.</summary>
Friend NotInheritable Class ZI
    Friend Shared Sub A(ByVal target As ButtonBase, ByVal value As String)
        target.Text = value
    End Sub
End Class

''' <summary>Sets ButtonBase.UseVisualStyleBackColor.</summary>
Friend NotInheritable Class VI
    Friend Shared Sub A(ByVal target As ButtonBase, ByVal value As Boolean)
        target.UseVisualStyleBackColor = value
    End Sub
End Class

''' <summary>Sets ButtonBase.UseMnemonic.</summary>
Friend NotInheritable Class CBM
    Friend Shared Sub A(ByVal target As ButtonBase, ByVal value As Boolean)
        target.UseMnemonic = value
    End Sub
End Class

''' <summary>Sets Label.AutoSize.</summary>
Friend NotInheritable Class MI
    Friend Shared Sub A(ByVal target As Label, ByVal value As Boolean)
        target.AutoSize = value
    End Sub
End Class

''' <summary>Sets Label.AutoEllipsis.</summary>
Friend NotInheritable Class GSA
    Friend Shared Sub A(ByVal target As Label, ByVal value As Boolean)
        target.AutoEllipsis = value
    End Sub
End Class

''' <summary>Sets LinkLabel.TabStop.</summary>
Friend NotInheritable Class PSA
    Friend Shared Sub A(ByVal target As LinkLabel, ByVal value As Boolean)
        target.TabStop = value
    End Sub
End Class

''' <summary>Sets LinkLabel.Text.</summary>
Friend NotInheritable Class ESA
    Friend Shared Sub A(ByVal target As LinkLabel, ByVal value As String)
        target.Text = value
    End Sub
End Class

''' <summary>Sets PictureBox.Image.</summary>
Friend NotInheritable Class XSA
    Friend Shared Sub A(ByVal target As PictureBox, ByVal value As Image)
        target.Image = value
    End Sub
End Class

''' <summary>Sets PictureBox.SizeMode.</summary>
Friend NotInheritable Class XUA
    Friend Shared Sub A(ByVal target As PictureBox, ByVal value As PictureBoxSizeMode)
        target.SizeMode = value
    End Sub
End Class

''' <summary>Sets PictureBox.TabIndex.</summary>
Friend NotInheritable Class IWA
    Friend Shared Sub A(ByVal target As PictureBox, ByVal value As Integer)
        target.TabIndex = value
    End Sub
End Class

''' <summary>Sets PictureBox.TabStop.</summary>
Friend NotInheritable Class NWA
    Friend Shared Sub A(ByVal target As PictureBox, ByVal value As Boolean)
        target.TabStop = value
    End Sub
End Class

''' <summary>Sets ProgressBar.Maximum.</summary>
Friend NotInheritable Class PGA
    Friend Shared Sub A(ByVal target As ProgressBar, ByVal value As Integer)
        target.Maximum = value
    End Sub
End Class

''' <summary>Sets ProgressBar.Step.</summary>
Friend NotInheritable Class UVI
    Friend Shared Sub A(ByVal target As ProgressBar, ByVal value As Integer)
        target.Step = value
    End Sub
End Class

''' <summary>Sets ComboBox.DropDownStyle.</summary>
Friend NotInheritable Class GUW
    Friend Shared Sub A(ByVal target As ComboBox, ByVal value As ComboBoxStyle)
        target.DropDownStyle = value
    End Sub
End Class

''' <summary>Sets ComboBox.FormattingEnabled.</summary>
Friend NotInheritable Class UUW
    Friend Shared Sub A(ByVal target As ComboBox, ByVal value As Boolean)
        target.FormattingEnabled = value
    End Sub
End Class

''' <summary>ComboBox.Items.</summary>
Friend NotInheritable Class RUW
    Friend Shared Function A(ByVal target As ComboBox) As ComboBox.ObjectCollection
        Return target.Items
    End Function
End Class

''' <summary>ComboBox.ObjectCollection.AddRange.</summary>
Friend NotInheritable Class BUW
    Friend Shared Sub A(ByVal items As ComboBox.ObjectCollection, ByVal values As Object())
        items.AddRange(values)
    End Sub
End Class

''' <summary>Sets FileDialog.Filter.</summary>
Friend NotInheritable Class CAA
    Friend Shared Sub A(ByVal dialog As FileDialog, ByVal value As String)
        dialog.Filter = value
    End Sub
End Class

' Menus

''' <summary>ToolStrip.Items.</summary>
Friend NotInheritable Class AF
    Friend Shared Function A(ByVal strip As ToolStrip) As ToolStripItemCollection
        Return strip.Items
    End Function
End Class

''' <summary>ToolStripDropDownItem.DropDownItems.</summary>
Friend NotInheritable Class JR
    Friend Shared Function A(ByVal item As ToolStripDropDownItem) As ToolStripItemCollection
        Return item.DropDownItems
    End Function
End Class

''' <summary>ToolStripItemCollection.AddRange.</summary>
Friend NotInheritable Class CF
    Friend Shared Sub A(ByVal items As ToolStripItemCollection, ByVal values As ToolStripItem())
        items.AddRange(values)
    End Sub
End Class

''' <summary>Sets ToolStripItem.Name.</summary>
Friend NotInheritable Class EI
    Friend Shared Sub A(ByVal item As ToolStripItem, ByVal value As String)
        item.Name = value
    End Sub
End Class

''' <summary>Sets ToolStripItem.Size.</summary>
Friend NotInheritable Class HI
    Friend Shared Sub A(ByVal item As ToolStripItem, ByVal value As Size)
        item.Size = value
    End Sub
End Class


''' <summary>Sets ToolStrip.ImageScalingSize.</summary>
Friend NotInheritable Class WF
    Friend Shared Sub A(ByVal strip As ToolStrip, ByVal value As Size)
        strip.ImageScalingSize = value
    End Sub
End Class

' The address box (C1ComboBox)

''' <summary>Sets C1ComboBox.AllowSpinLoop.</summary>
Friend NotInheritable Class PFF
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As Boolean)
        box.AllowSpinLoop = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.AutoOpen.</summary>
Friend NotInheritable Class EFF
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As Boolean)
        box.AutoOpen = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.AutoSize.</summary>
Friend NotInheritable Class GJM
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As Boolean)
        box.AutoSize = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.GapHeight.</summary>
Friend NotInheritable Class HFF
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As Integer)
        box.GapHeight = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.Image.</summary>
Friend NotInheritable Class GFF
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As Image)
        box.Image = value
    End Sub
End Class

''' <summary>Sets C1TextBox.ImagePadding, on a number box or the address box.</summary>
Friend NotInheritable Class WMA
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1TextBox, ByVal value As Padding)
        box.ImagePadding = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.ItemHeight.</summary>
Friend NotInheritable Class UFF
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As Integer)
        box.ItemHeight = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.ItemsDisplayMember.</summary>
Friend NotInheritable Class RFF
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As String)
        box.ItemsDisplayMember = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.ItemsValueMember.</summary>
Friend NotInheritable Class BFF
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As String)
        box.ItemsValueMember = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.NumericInput.</summary>
Friend NotInheritable Class DFF
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As Boolean)
        box.NumericInput = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.ShowContextMenu.</summary>
Friend NotInheritable Class KFF
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As Boolean)
        box.ShowContextMenu = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.ShowFocusRectangle.</summary>
Friend NotInheritable Class YFF
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As Boolean)
        box.ShowFocusRectangle = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.TextDetached.</summary>
Friend NotInheritable Class JFF
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As Boolean)
        box.TextDetached = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.VisibleButtons.</summary>
Friend NotInheritable Class FFF
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As C1.Win.C1Input.DropDownControlButtonFlags)
        box.VisibleButtons = value
    End Sub
End Class

''' <summary>Sets C1ComboBox.VisualStyle.</summary>
Friend NotInheritable Class UJM
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1ComboBox, ByVal value As C1.Win.C1Input.VisualStyle)
        box.VisualStyle = value
    End Sub
End Class

''' <summary>C1ComboBox.Text.</summary>
Friend NotInheritable Class DUF
    Friend Shared Function A(ByVal box As C1.Win.C1Input.C1ComboBox) As String
        Return box.Text
    End Function
End Class

' The page (WebBrowser)

''' <summary>Sets WebBrowser.IsWebBrowserContextMenuEnabled.</summary>
Friend NotInheritable Class IFF
    Friend Shared Sub A(ByVal browser As WebBrowser, ByVal value As Boolean)
        browser.IsWebBrowserContextMenuEnabled = value
    End Sub
End Class

''' <summary>Sets Control.MinimumSize.</summary>
Friend NotInheritable Class YRA
    Friend Shared Sub A(ByVal target As Control, ByVal value As Size)
        target.MinimumSize = value
    End Sub
End Class

''' <summary>Sets WebBrowser.ScriptErrorsSuppressed.</summary>
Friend NotInheritable Class NFF
    Friend Shared Sub A(ByVal browser As WebBrowser, ByVal value As Boolean)
        browser.ScriptErrorsSuppressed = value
    End Sub
End Class

''' <summary>Sets WebBrowser.WebBrowserShortcutsEnabled.</summary>
Friend NotInheritable Class LFF
    Friend Shared Sub A(ByVal browser As WebBrowser, ByVal value As Boolean)
        browser.WebBrowserShortcutsEnabled = value
    End Sub
End Class

''' <summary>Sets WebBrowser.AllowWebBrowserDrop.</summary>
Friend NotInheritable Class YUF
    Friend Shared Sub A(ByVal browser As WebBrowser, ByVal value As Boolean)
        browser.AllowWebBrowserDrop = value
    End Sub
End Class

''' <summary>Control.AllowDrop.</summary>
Friend NotInheritable Class KUF
    Friend Shared Function A(ByVal target As Control) As Boolean
        Return target.AllowDrop
    End Function
End Class

''' <summary>WebBrowser.Navigate.</summary>
Friend NotInheritable Class JUF
    Friend Shared Sub A(ByVal browser As WebBrowser, ByVal address As String)
        browser.Navigate(address)
    End Sub
End Class

''' <summary>WebBrowser.Stop.</summary>
Friend NotInheritable Class FUF
    Friend Shared Sub A(ByVal browser As WebBrowser)
        browser.Stop()
    End Sub
End Class

''' <summary>WebBrowser.Refresh.</summary>
Friend NotInheritable Class TUF
    Friend Shared Sub A(ByVal browser As WebBrowser)
        browser.Refresh()
    End Sub
End Class

''' <summary>WebBrowser.CanGoBack.</summary>
Friend NotInheritable Class RUF
    Friend Shared Function A(ByVal browser As WebBrowser) As Boolean
        Return browser.CanGoBack
    End Function
End Class

''' <summary>WebBrowser.GoBack.</summary>
Friend NotInheritable Class BUF
    Friend Shared Function A(ByVal browser As WebBrowser) As Boolean
        Return browser.GoBack()
    End Function
End Class

''' <summary>WebBrowser.CanGoForward.</summary>
Friend NotInheritable Class GUF
    Friend Shared Function A(ByVal browser As WebBrowser) As Boolean
        Return browser.CanGoForward
    End Function
End Class

''' <summary>WebBrowser.GoForward.</summary>
Friend NotInheritable Class UUF
    Friend Shared Function A(ByVal browser As WebBrowser) As Boolean
        Return browser.GoForward()
    End Function
End Class

' The NetResize component

''' <summary>Sets NetResize.AutoRelocate.</summary>
Friend NotInheritable Class RI
    Friend Shared Sub A(ByVal resizer As Softgroup.NetResize.NetResize, ByVal value As Boolean)
        resizer.AutoRelocate = value
    End Sub
End Class


''' <summary>Sets NetResize.FontResize.</summary>
Friend NotInheritable Class DI
    Friend Shared Sub A(ByVal resizer As Softgroup.NetResize.NetResize, ByVal value As Boolean)
        resizer.FontResize = value
    End Sub
End Class

''' <summary>Sets NetResize.ParentControl.</summary>
Friend NotInheritable Class KI
    Friend Shared Sub A(ByVal resizer As Softgroup.NetResize.NetResize, ByVal value As Control)
        resizer.ParentControl = value
    End Sub
End Class

' The window itself

''' <summary>Sets ContainerControl.AutoScaleDimensions.</summary>
Friend NotInheritable Class CI
    Friend Shared Sub A(ByVal form As ContainerControl, ByVal value As SizeF)
        form.AutoScaleDimensions = value
    End Sub
End Class

''' <summary>Sets ContainerControl.AutoScaleMode.</summary>
Friend NotInheritable Class XN
    Friend Shared Sub A(ByVal form As ContainerControl, ByVal value As AutoScaleMode)
        form.AutoScaleMode = value
    End Sub
End Class



''' <summary>Sets Form.ClientSize.</summary>
Partial Friend NotInheritable Class PN
    Friend Shared Sub W(ByVal form As Form, ByVal value As Size)
        form.ClientSize = value
    End Sub
End Class

''' <summary>Sets Form.ControlBox.</summary>
Friend NotInheritable Class KZM
    Friend Shared Sub A(ByVal form As Form, ByVal value As Boolean)
        form.ControlBox = value
    End Sub
End Class


''' <summary>Sets Form.KeyPreview.</summary>
Friend NotInheritable Class SSA
    Friend Shared Sub A(ByVal form As Form, ByVal value As Boolean)
        form.KeyPreview = value
    End Sub
End Class

''' <summary>Sets Form.Margin.</summary>
Friend NotInheritable Class QWA
    Friend Shared Sub A(ByVal form As Form, ByVal value As Padding)
        form.Margin = value
    End Sub
End Class


''' <summary>Sets Form.MinimizeBox.</summary>
Friend NotInheritable Class [IN]
    Friend Shared Sub A(ByVal form As Form, ByVal value As Boolean)
        form.MinimizeBox = value
    End Sub
End Class

''' <summary>Sets Form.MinimumSize.</summary>
Friend NotInheritable Class WSA
    Friend Shared Sub A(ByVal form As Form, ByVal value As Size)
        form.MinimumSize = value
    End Sub
End Class

''' <summary>Sets Form.ShowIcon.</summary>
Partial Friend NotInheritable Class LN
    Friend Shared Sub W(ByVal form As Form, ByVal value As Boolean)
        form.ShowIcon = value
    End Sub
End Class


''' <summary>Sets Form.Text.</summary>
Friend NotInheritable Class ZN
    Friend Shared Sub A(ByVal form As Form, ByVal value As String)
        form.Text = value
    End Sub
End Class

' Pictures of the program's resources

''' <summary>The lock picture (a secure page).</summary>
Friend NotInheritable Class VJF
    Friend Shared Function A() As Bitmap
        Return My.Resources._32px_brlock
    End Function
End Class

''' <summary>The save picture.</summary>
Friend NotInheritable Class LYS
    Friend Shared Function A() As Bitmap
        Return My.Resources._32px_savedisk
    End Function
End Class

''' <summary>The browser's refresh picture.</summary>
Friend NotInheritable Class MJF
    Friend Shared Function A() As Bitmap
        Return My.Resources._32px_brrefr
    End Function
End Class

''' <summary>The browser's stop picture.</summary>
Friend NotInheritable Class QJF
    Friend Shared Function A() As Bitmap
        Return My.Resources._32px_brstop
    End Function
End Class

''' <summary>The browser's forward picture.</summary>
Friend NotInheritable Class SJF
    Friend Shared Function A() As Bitmap
        Return My.Resources._32px_brforw
    End Function
End Class

''' <summary>The browser's back picture.</summary>
Friend NotInheritable Class WJF
    Friend Shared Function A() As Bitmap
        Return My.Resources._32px_brback
    End Function
End Class

''' <summary>The browser's go picture.</summary>
Friend NotInheritable Class AJF
    Friend Shared Function A() As Bitmap
        Return My.Resources._32px_brgo
    End Function
End Class

''' <summary>The help picture.</summary>
Friend NotInheritable Class CQA
    Friend Shared Function A() As Bitmap
        Return My.Resources.help_blue_16
    End Function
End Class

''' <summary>The web page picture.</summary>
Friend NotInheritable Class TFF
    Friend Shared Function A() As Bitmap
        Return My.Resources.page_white_world
    End Function
End Class

' Keys

''' <summary>KeyEventArgs.KeyCode.</summary>
Friend NotInheritable Class QQW
    Friend Shared Function A(ByVal e As KeyEventArgs) As Keys
        Return e.KeyCode
    End Function
End Class

' Text, errors and conversions


''' <summary>String.Compare.</summary>
Friend NotInheritable Class OUF
    Friend Shared Function A(ByVal left As String, ByVal right As String, ByVal ignoreCase As Boolean) As Integer
        Return String.Compare(left, right, ignoreCase)
    End Function
End Class

''' <summary>String.Split.</summary>
Friend NotInheritable Class YYZ
    Friend Shared Function A(ByVal text As String, ByVal separators As Char()) As String()
        Return text.Split(separators)
    End Function
End Class

''' <summary>Integer.TryParse.</summary>
Friend NotInheritable Class YMQ
    Friend Shared Function A(ByVal text As String, ByRef result As Integer) As Boolean
        Return Integer.TryParse(text, result)
    End Function
End Class

''' <summary>New Exception(message).</summary>
Friend NotInheritable Class EFS
    Friend Shared Function A(ByVal message As String) As Exception
        Return New Exception(message)
    End Function
End Class

''' <summary>No exception.</summary>
Friend NotInheritable Class IQJ
    Friend Shared ReadOnly C As Exception = Nothing
End Class

' The running program and the registry

''' <summary>Process.MainModule.</summary>
Friend NotInheritable Class NUF
    Friend Shared Function A(ByVal target As Process) As ProcessModule
        Return target.MainModule
    End Function
End Class

''' <summary>ProcessModule.FileName.</summary>
Friend NotInheritable Class LUF
    Friend Shared Function A(ByVal target As ProcessModule) As String
        Return target.FileName
    End Function
End Class


''' <summary>Environment.Is64BitOperatingSystem.</summary>
Friend NotInheritable Class FZW
    Friend Shared Function A() As Boolean
        Return Environment.Is64BitOperatingSystem
    End Function
End Class

''' <summary>RegistryKey.CreateSubKey.</summary>
Friend NotInheritable Class ZUF
    Friend Shared Function A(ByVal root As Microsoft.Win32.RegistryKey, ByVal subkey As String, ByVal check As Microsoft.Win32.RegistryKeyPermissionCheck) As Microsoft.Win32.RegistryKey
        Return root.CreateSubKey(subkey, check)
    End Function
End Class

''' <summary>RegistryKey.OpenSubKey.</summary>
Friend NotInheritable Class IUF
    Friend Shared Function A(ByVal root As Microsoft.Win32.RegistryKey, ByVal subkey As String, ByVal check As Microsoft.Win32.RegistryKeyPermissionCheck, ByVal rights As System.Security.AccessControl.RegistryRights) As Microsoft.Win32.RegistryKey
        Return root.OpenSubKey(subkey, check, rights)
    End Function
End Class

''' <summary>RegistryKey.SetValue.</summary>
Friend NotInheritable Class VUF
    Friend Shared Sub A(ByVal key As Microsoft.Win32.RegistryKey, ByVal name As String, ByVal value As Object, ByVal kind As Microsoft.Win32.RegistryValueKind)
        key.SetValue(name, value, kind)
    End Sub
End Class

''' <summary>RegistryKey.GetValue.</summary>
Friend NotInheritable Class WOW
    Friend Shared Function A(ByVal key As Microsoft.Win32.RegistryKey, ByVal name As String) As Object
        Return key.GetValue(name)
    End Function
End Class

' The main window's base fields that the browser copies text into

' The web browser NV: its fields

''' <summary>NV.ToolTip1.</summary>
Friend NotInheritable Class CJF
    Friend Shared Function A(ByVal form As NV) As ToolTip
        Return form.ToolTip1
    End Function
End Class

''' <summary>NV.SaveFileDialog1.</summary>
Friend NotInheritable Class XFF
    Friend Shared Function A(ByVal form As NV) As SaveFileDialog
        Return form.SaveFileDialog1
    End Function
End Class

''' <summary>NV.BaseToolStripMenuItem.</summary>
Friend NotInheritable Class OFF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.BaseToolStripMenuItem
    End Function
End Class

''' <summary>NV.CopyToPGToolStripMenuItem.</summary>
Friend NotInheritable Class ZFF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.CopyToPGToolStripMenuItem
    End Function
End Class

''' <summary>NV.CopyToVGToolStripMenuItem.</summary>
Friend NotInheritable Class VFF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.CopyToVGToolStripMenuItem
    End Function
End Class

''' <summary>NV.CopyToStrengthToolStripMenuItem.</summary>
Friend NotInheritable Class MFF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.CopyToStrengthToolStripMenuItem
    End Function
End Class

''' <summary>NV.TargetToolStripMenuItem.</summary>
Friend NotInheritable Class QFF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.TargetToolStripMenuItem
    End Function
End Class

''' <summary>NV.CopyToTargetNicToolStripMenuItem.</summary>
Friend NotInheritable Class SFF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.CopyToTargetNicToolStripMenuItem
    End Function
End Class

''' <summary>NV.CopyToAmountToMakeToolStripMenuItem.</summary>
Friend NotInheritable Class WFF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.CopyToAmountToMakeToolStripMenuItem
    End Function
End Class

''' <summary>NV.CopyToWaterVodkaPGAToolStripMenuItem.</summary>
Friend NotInheritable Class AFF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.CopyToWaterVodkaPGAToolStripMenuItem
    End Function
End Class

''' <summary>NV.ToolStripMenuItem1.</summary>
Friend NotInheritable Class CFF
    Friend Shared Function A(ByVal form As NV) As ToolStripSeparator
        Return form.ToolStripMenuItem1
    End Function
End Class

''' <summary>NV.CopyToTargetPGToolStripMenuItem.</summary>
Friend NotInheritable Class XIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.CopyToTargetPGToolStripMenuItem
    End Function
End Class

''' <summary>NV.CopyToTargetVGToolStripMenuItem.</summary>
Friend NotInheritable Class PIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.CopyToTargetVGToolStripMenuItem
    End Function
End Class

''' <summary>NV.FlavoringsToolStripMenuItem.</summary>
Friend NotInheritable Class EIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.FlavoringsToolStripMenuItem
    End Function
End Class

''' <summary>NV.CopyToFlavoring1ToolStripMenuItem.</summary>
Friend NotInheritable Class HIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.CopyToFlavoring1ToolStripMenuItem
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem.</summary>
Friend NotInheritable Class TIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem
    End Function
End Class

''' <summary>NV.PercentToolStripMenuItem.</summary>
Friend NotInheritable Class GIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PercentToolStripMenuItem
    End Function
End Class

''' <summary>NV.PGToolStripMenuItem.</summary>
Friend NotInheritable Class UIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PGToolStripMenuItem
    End Function
End Class

''' <summary>NV.VGToolStripMenuItem.</summary>
Friend NotInheritable Class RIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.VGToolStripMenuItem
    End Function
End Class

''' <summary>NV.ToolStripMenuItem2.</summary>
Friend NotInheritable Class BIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem2
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem1.</summary>
Friend NotInheritable Class DIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem1
    End Function
End Class

''' <summary>NV.ToolStripMenuItem3.</summary>
Friend NotInheritable Class KIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem3
    End Function
End Class

''' <summary>NV.ToolStripMenuItem4.</summary>
Friend NotInheritable Class YIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem4
    End Function
End Class

''' <summary>NV.ToolStripMenuItem5.</summary>
Friend NotInheritable Class JIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem5
    End Function
End Class

''' <summary>NV.ToolStripMenuItem6.</summary>
Friend NotInheritable Class FIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem6
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem2.</summary>
Friend NotInheritable Class IIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem2
    End Function
End Class

''' <summary>NV.ToolStripMenuItem7.</summary>
Friend NotInheritable Class NIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem7
    End Function
End Class

''' <summary>NV.ToolStripMenuItem8.</summary>
Friend NotInheritable Class LIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem8
    End Function
End Class

''' <summary>NV.ToolStripMenuItem9.</summary>
Friend NotInheritable Class OIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem9
    End Function
End Class

''' <summary>NV.ToolStripMenuItem10.</summary>
Friend NotInheritable Class ZIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem10
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem3.</summary>
Friend NotInheritable Class VIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem3
    End Function
End Class

''' <summary>NV.ToolStripMenuItem11.</summary>
Friend NotInheritable Class MIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem11
    End Function
End Class

''' <summary>NV.ToolStripMenuItem12.</summary>
Friend NotInheritable Class QIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem12
    End Function
End Class

''' <summary>NV.ToolStripMenuItem13.</summary>
Friend NotInheritable Class SIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem13
    End Function
End Class

''' <summary>NV.ToolStripMenuItem14.</summary>
Friend NotInheritable Class WIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem14
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem4.</summary>
Friend NotInheritable Class AIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem4
    End Function
End Class

''' <summary>NV.ToolStripMenuItem15.</summary>
Friend NotInheritable Class CIF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem15
    End Function
End Class

''' <summary>NV.ToolStripMenuItem16.</summary>
Friend NotInheritable Class XNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem16
    End Function
End Class

''' <summary>NV.ToolStripMenuItem17.</summary>
Friend NotInheritable Class PNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem17
    End Function
End Class

''' <summary>NV.ToolStripMenuItem18.</summary>
Friend NotInheritable Class ENF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem18
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem5.</summary>
Friend NotInheritable Class HNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem5
    End Function
End Class

''' <summary>NV.ToolStripMenuItem19.</summary>
Friend NotInheritable Class TNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem19
    End Function
End Class

''' <summary>NV.ToolStripMenuItem20.</summary>
Friend NotInheritable Class GNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem20
    End Function
End Class

''' <summary>NV.ToolStripMenuItem21.</summary>
Friend NotInheritable Class UNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem21
    End Function
End Class

''' <summary>NV.ToolStripMenuItem22.</summary>
Friend NotInheritable Class RNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem22
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem6.</summary>
Friend NotInheritable Class BNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem6
    End Function
End Class

''' <summary>NV.ToolStripMenuItem23.</summary>
Friend NotInheritable Class DNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem23
    End Function
End Class

''' <summary>NV.ToolStripMenuItem24.</summary>
Friend NotInheritable Class KNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem24
    End Function
End Class

''' <summary>NV.ToolStripMenuItem25.</summary>
Friend NotInheritable Class YNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem25
    End Function
End Class

''' <summary>NV.ToolStripMenuItem26.</summary>
Friend NotInheritable Class JNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem26
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem7.</summary>
Friend NotInheritable Class FNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem7
    End Function
End Class

''' <summary>NV.ToolStripMenuItem27.</summary>
Friend NotInheritable Class INF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem27
    End Function
End Class

''' <summary>NV.ToolStripMenuItem28.</summary>
Friend NotInheritable Class NNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem28
    End Function
End Class

''' <summary>NV.ToolStripMenuItem29.</summary>
Friend NotInheritable Class LNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem29
    End Function
End Class

''' <summary>NV.ToolStripMenuItem30.</summary>
Friend NotInheritable Class ONF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem30
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem8.</summary>
Friend NotInheritable Class ZNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem8
    End Function
End Class

''' <summary>NV.ToolStripMenuItem31.</summary>
Friend NotInheritable Class VNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem31
    End Function
End Class

''' <summary>NV.ToolStripMenuItem32.</summary>
Friend NotInheritable Class MNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem32
    End Function
End Class

''' <summary>NV.ToolStripMenuItem33.</summary>
Friend NotInheritable Class QNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem33
    End Function
End Class

''' <summary>NV.ToolStripMenuItem34.</summary>
Friend NotInheritable Class SNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem34
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem9.</summary>
Friend NotInheritable Class WNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem9
    End Function
End Class

''' <summary>NV.ToolStripMenuItem35.</summary>
Friend NotInheritable Class ANF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem35
    End Function
End Class

''' <summary>NV.ToolStripMenuItem36.</summary>
Friend NotInheritable Class CNF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem36
    End Function
End Class

''' <summary>NV.ToolStripMenuItem37.</summary>
Friend NotInheritable Class XLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.ToolStripMenuItem37
    End Function
End Class

''' <summary>NV.Flavoring11ToolStripMenuItem.</summary>
Friend NotInheritable Class PLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.Flavoring11ToolStripMenuItem
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem10.</summary>
Friend NotInheritable Class ELF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem10
    End Function
End Class

''' <summary>NV.PercentToolStripMenuItem1.</summary>
Friend NotInheritable Class HLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PercentToolStripMenuItem1
    End Function
End Class

''' <summary>NV.PGToolStripMenuItem1.</summary>
Friend NotInheritable Class TLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PGToolStripMenuItem1
    End Function
End Class

''' <summary>NV.VGToolStripMenuItem1.</summary>
Friend NotInheritable Class GLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.VGToolStripMenuItem1
    End Function
End Class

''' <summary>NV.Flavoring12ToolStripMenuItem.</summary>
Friend NotInheritable Class ULF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.Flavoring12ToolStripMenuItem
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem11.</summary>
Friend NotInheritable Class RLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem11
    End Function
End Class

''' <summary>NV.PercentToolStripMenuItem2.</summary>
Friend NotInheritable Class BLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PercentToolStripMenuItem2
    End Function
End Class

''' <summary>NV.PGToolStripMenuItem2.</summary>
Friend NotInheritable Class DLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PGToolStripMenuItem2
    End Function
End Class

''' <summary>NV.VGToolStripMenuItem2.</summary>
Friend NotInheritable Class KLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.VGToolStripMenuItem2
    End Function
End Class

''' <summary>NV.Flavoring13ToolStripMenuItem.</summary>
Friend NotInheritable Class YLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.Flavoring13ToolStripMenuItem
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem12.</summary>
Friend NotInheritable Class JLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem12
    End Function
End Class

''' <summary>NV.PercentToolStripMenuItem3.</summary>
Friend NotInheritable Class FLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PercentToolStripMenuItem3
    End Function
End Class

''' <summary>NV.PGToolStripMenuItem3.</summary>
Friend NotInheritable Class ILF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PGToolStripMenuItem3
    End Function
End Class

''' <summary>NV.VGToolStripMenuItem3.</summary>
Friend NotInheritable Class NLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.VGToolStripMenuItem3
    End Function
End Class

''' <summary>NV.Flavoring14ToolStripMenuItem.</summary>
Friend NotInheritable Class LLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.Flavoring14ToolStripMenuItem
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem13.</summary>
Friend NotInheritable Class OLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem13
    End Function
End Class

''' <summary>NV.PercentToolStripMenuItem4.</summary>
Friend NotInheritable Class ZLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PercentToolStripMenuItem4
    End Function
End Class

''' <summary>NV.PGToolStripMenuItem4.</summary>
Friend NotInheritable Class VLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PGToolStripMenuItem4
    End Function
End Class

''' <summary>NV.VGToolStripMenuItem4.</summary>
Friend NotInheritable Class MLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.VGToolStripMenuItem4
    End Function
End Class

''' <summary>NV.Flavoring15ToolStripMenuItem.</summary>
Friend NotInheritable Class QLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.Flavoring15ToolStripMenuItem
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem14.</summary>
Friend NotInheritable Class SLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem14
    End Function
End Class

''' <summary>NV.PercentToolStripMenuItem5.</summary>
Friend NotInheritable Class WLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PercentToolStripMenuItem5
    End Function
End Class

''' <summary>NV.PGToolStripMenuItem5.</summary>
Friend NotInheritable Class ALF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PGToolStripMenuItem5
    End Function
End Class

''' <summary>NV.VGToolStripMenuItem5.</summary>
Friend NotInheritable Class CLF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.VGToolStripMenuItem5
    End Function
End Class

''' <summary>NV.Flavoring16ToolStripMenuItem.</summary>
Friend NotInheritable Class XOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.Flavoring16ToolStripMenuItem
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem15.</summary>
Friend NotInheritable Class POF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem15
    End Function
End Class

''' <summary>NV.PercentToolStripMenuItem6.</summary>
Friend NotInheritable Class EOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PercentToolStripMenuItem6
    End Function
End Class

''' <summary>NV.PGToolStripMenuItem6.</summary>
Friend NotInheritable Class HOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PGToolStripMenuItem6
    End Function
End Class

''' <summary>NV.VGToolStripMenuItem6.</summary>
Friend NotInheritable Class TOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.VGToolStripMenuItem6
    End Function
End Class

''' <summary>NV.Flavoring17ToolStripMenuItem.</summary>
Friend NotInheritable Class GOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.Flavoring17ToolStripMenuItem
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem16.</summary>
Friend NotInheritable Class UOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem16
    End Function
End Class

''' <summary>NV.PercentToolStripMenuItem7.</summary>
Friend NotInheritable Class ROF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PercentToolStripMenuItem7
    End Function
End Class

''' <summary>NV.PGToolStripMenuItem7.</summary>
Friend NotInheritable Class BOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PGToolStripMenuItem7
    End Function
End Class

''' <summary>NV.VGToolStripMenuItem7.</summary>
Friend NotInheritable Class DOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.VGToolStripMenuItem7
    End Function
End Class

''' <summary>NV.Flavoring18ToolStripMenuItem.</summary>
Friend NotInheritable Class KOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.Flavoring18ToolStripMenuItem
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem17.</summary>
Friend NotInheritable Class YOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem17
    End Function
End Class

''' <summary>NV.PercentToolStripMenuItem8.</summary>
Friend NotInheritable Class JOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PercentToolStripMenuItem8
    End Function
End Class

''' <summary>NV.PGToolStripMenuItem8.</summary>
Friend NotInheritable Class FOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PGToolStripMenuItem8
    End Function
End Class

''' <summary>NV.VGToolStripMenuItem8.</summary>
Friend NotInheritable Class IOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.VGToolStripMenuItem8
    End Function
End Class

''' <summary>NV.Flavoring19ToolStripMenuItem.</summary>
Friend NotInheritable Class NOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.Flavoring19ToolStripMenuItem
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem18.</summary>
Friend NotInheritable Class LOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem18
    End Function
End Class

''' <summary>NV.PercentToolStripMenuItem9.</summary>
Friend NotInheritable Class OOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PercentToolStripMenuItem9
    End Function
End Class

''' <summary>NV.PGToolStripMenuItem9.</summary>
Friend NotInheritable Class ZOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PGToolStripMenuItem9
    End Function
End Class

''' <summary>NV.VGToolStripMenuItem9.</summary>
Friend NotInheritable Class VOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.VGToolStripMenuItem9
    End Function
End Class

''' <summary>NV.Flavoring20ToolStripMenuItem.</summary>
Friend NotInheritable Class MOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.Flavoring20ToolStripMenuItem
    End Function
End Class

''' <summary>NV.NameToolStripMenuItem19.</summary>
Friend NotInheritable Class QOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.NameToolStripMenuItem19
    End Function
End Class

''' <summary>NV.PercentToolStripMenuItem10.</summary>
Friend NotInheritable Class SOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PercentToolStripMenuItem10
    End Function
End Class

''' <summary>NV.PGToolStripMenuItem10.</summary>
Friend NotInheritable Class WOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.PGToolStripMenuItem10
    End Function
End Class

''' <summary>NV.VGToolStripMenuItem10.</summary>
Friend NotInheritable Class AOF
    Friend Shared Function A(ByVal form As NV) As ToolStripMenuItem
        Return form.VGToolStripMenuItem10
    End Function
End Class

''' <summary>NV.allowPopup.</summary>
Friend NotInheritable Class COF
    Friend Shared Function A(ByVal form As NV) As CheckBox
        Return form.allowPopup
    End Function
End Class

''' <summary>NV.Separator3.</summary>
Friend NotInheritable Class XZF
    Friend Shared Function A(ByVal form As NV) As LineSeparator
        Return form.Separator3
    End Function
End Class

''' <summary>NV.Label5.</summary>
Friend NotInheritable Class PZF
    Friend Shared Function A(ByVal form As NV) As Label
        Return form.Label5
    End Function
End Class

''' <summary>NV.st.</summary>
Friend NotInheritable Class EZF
    Friend Shared Function A(ByVal form As NV) As Label
        Return form.st
    End Function
End Class

''' <summary>NV.LinkLabel1.</summary>
Friend NotInheritable Class HZF
    Friend Shared Function A(ByVal form As NV) As LinkLabel
        Return form.LinkLabel1
    End Function
End Class

''' <summary>NV.Button8.</summary>
Friend NotInheritable Class TZF
    Friend Shared Function A(ByVal form As NV) As Button
        Return form.Button8
    End Function
End Class

''' <summary>NV.Separator2.</summary>
Friend NotInheritable Class GZF
    Friend Shared Function A(ByVal form As NV) As LineSeparator
        Return form.Separator2
    End Function
End Class

''' <summary>NV.ProgressBar1.</summary>
Friend NotInheritable Class UZF
    Friend Shared Function A(ByVal form As NV) As ProgressBar
        Return form.ProgressBar1
    End Function
End Class

''' <summary>NV.Label3.</summary>
Friend NotInheritable Class RZF
    Friend Shared Function A(ByVal form As NV) As Label
        Return form.Label3
    End Function
End Class

''' <summary>NV.Separator1.</summary>
Friend NotInheritable Class BZF
    Friend Shared Function A(ByVal form As NV) As LineSeparator
        Return form.Separator1
    End Function
End Class

''' <summary>NV.ComboBox1.</summary>
Friend NotInheritable Class DZF
    Friend Shared Function A(ByVal form As NV) As ComboBox
        Return form.ComboBox1
    End Function
End Class

''' <summary>NV.CheckBox1.</summary>
Friend NotInheritable Class KZF
    Friend Shared Function A(ByVal form As NV) As CheckBox
        Return form.CheckBox1
    End Function
End Class

''' <summary>NV.Button6.</summary>
Friend NotInheritable Class YZF
    Friend Shared Function A(ByVal form As NV) As Button
        Return form.Button6
    End Function
End Class

''' <summary>NV.Button5.</summary>
Friend NotInheritable Class JZF
    Friend Shared Function A(ByVal form As NV) As Button
        Return form.Button5
    End Function
End Class

''' <summary>NV.Button4.</summary>
Friend NotInheritable Class FZF
    Friend Shared Function A(ByVal form As NV) As Button
        Return form.Button4
    End Function
End Class

''' <summary>NV.Button3.</summary>
Friend NotInheritable Class IZF
    Friend Shared Function A(ByVal form As NV) As Button
        Return form.Button3
    End Function
End Class

''' <summary>NV.Button2.</summary>
Friend NotInheritable Class NZF
    Friend Shared Function A(ByVal form As NV) As Button
        Return form.Button2
    End Function
End Class

''' <summary>NV.Label2.</summary>
Friend NotInheritable Class LZF
    Friend Shared Function A(ByVal form As NV) As Label
        Return form.Label2
    End Function
End Class

''' <summary>NV.Button1.</summary>
Friend NotInheritable Class OZF
    Friend Shared Function A(ByVal form As NV) As Button
        Return form.Button1
    End Function
End Class

''' <summary>NV.wb.</summary>
Friend NotInheritable Class ZZF
    Friend Shared Function A(ByVal form As NV) As WebBrowser
        Return form.wb
    End Function
End Class

''' <summary>NV.enc.</summary>
Friend NotInheritable Class VZF
    Friend Shared Function A(ByVal form As NV) As PictureBox
        Return form.enc
    End Function
End Class

''' <summary>NV.urlbox.</summary>
Friend NotInheritable Class MZF
    Friend Shared Function A(ByVal form As NV) As C1.Win.C1Input.C1ComboBox
        Return form.urlbox
    End Function
End Class

''' <summary>NV.PictureBox2.</summary>
Friend NotInheritable Class QZF
    Friend Shared Function A(ByVal form As NV) As PictureBox
        Return form.PictureBox2
    End Function
End Class

''' <summary>NV.ContextMenuStrip1.</summary>
Friend NotInheritable Class SZF
    Friend Shared Function A(ByVal form As NV) As ContextMenuStrip
        Return form.ContextMenuStrip1
    End Function
End Class

''' <summary>NV.Resizer1.</summary>
Friend NotInheritable Class WZF
    Friend Shared Function A(ByVal form As NV) As Softgroup.NetResize.NetResize
        Return form.Resizer1
    End Function
End Class

''' <summary>Sets NV.ToolTip1.</summary>
Friend NotInheritable Class BRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolTip)
        form.ToolTip1 = value
    End Sub
End Class

''' <summary>Sets NV.PictureBox2.</summary>
Friend NotInheritable Class DRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As PictureBox)
        form.PictureBox2 = value
    End Sub
End Class

''' <summary>Sets NV.Button1.</summary>
Friend NotInheritable Class KRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As Button)
        form.Button1 = value
    End Sub
End Class

''' <summary>Sets NV.Button2.</summary>
Friend NotInheritable Class YRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As Button)
        form.Button2 = value
    End Sub
End Class

''' <summary>Sets NV.Button3.</summary>
Friend NotInheritable Class JRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As Button)
        form.Button3 = value
    End Sub
End Class

''' <summary>Sets NV.Button4.</summary>
Friend NotInheritable Class FRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As Button)
        form.Button4 = value
    End Sub
End Class

''' <summary>Sets NV.Button5.</summary>
Friend NotInheritable Class IRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As Button)
        form.Button5 = value
    End Sub
End Class

''' <summary>Sets NV.Button6.</summary>
Friend NotInheritable Class NRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As Button)
        form.Button6 = value
    End Sub
End Class

''' <summary>Sets NV.SaveFileDialog1.</summary>
Friend NotInheritable Class LRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As SaveFileDialog)
        form.SaveFileDialog1 = value
    End Sub
End Class

''' <summary>Sets NV.urlbox.</summary>
Friend NotInheritable Class ZRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As C1.Win.C1Input.C1ComboBox)
        form.urlbox = value
    End Sub
End Class

''' <summary>Sets NV.CheckBox1.</summary>
Friend NotInheritable Class VRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As CheckBox)
        form.CheckBox1 = value
    End Sub
End Class

''' <summary>Sets NV.Label2.</summary>
Friend NotInheritable Class MRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As Label)
        form.Label2 = value
    End Sub
End Class

''' <summary>Sets NV.Label3.</summary>
Friend NotInheritable Class QRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As Label)
        form.Label3 = value
    End Sub
End Class

''' <summary>Sets NV.LinkLabel1.</summary>
Friend NotInheritable Class SRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As LinkLabel)
        form.LinkLabel1 = value
    End Sub
End Class

''' <summary>Sets NV.ProgressBar1.</summary>
Friend NotInheritable Class WRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ProgressBar)
        form.ProgressBar1 = value
    End Sub
End Class

''' <summary>Sets NV.Label5.</summary>
Friend NotInheritable Class ARF
    Friend Shared Sub A(ByVal form As NV, ByVal value As Label)
        form.Label5 = value
    End Sub
End Class

''' <summary>Sets NV.ComboBox1.</summary>
Friend NotInheritable Class CRF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ComboBox)
        form.ComboBox1 = value
    End Sub
End Class

''' <summary>Sets NV.enc.</summary>
Friend NotInheritable Class XBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As PictureBox)
        form.enc = value
    End Sub
End Class

''' <summary>Sets NV.allowPopup.</summary>
Friend NotInheritable Class PBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As CheckBox)
        form.allowPopup = value
    End Sub
End Class

''' <summary>Sets NV.Button8.</summary>
Friend NotInheritable Class EBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As Button)
        form.Button8 = value
    End Sub
End Class

''' <summary>Sets NV.st.</summary>
Friend NotInheritable Class HBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As Label)
        form.st = value
    End Sub
End Class

''' <summary>Sets NV.wb.</summary>
Friend NotInheritable Class GBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As WebBrowser)
        form.wb = value
    End Sub
End Class

''' <summary>Sets NV.ContextMenuStrip1.</summary>
Friend NotInheritable Class UBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ContextMenuStrip)
        form.ContextMenuStrip1 = value
    End Sub
End Class

''' <summary>Sets NV.BaseToolStripMenuItem.</summary>
Friend NotInheritable Class RBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.BaseToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.CopyToPGToolStripMenuItem.</summary>
Friend NotInheritable Class BBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.CopyToPGToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.CopyToVGToolStripMenuItem.</summary>
Friend NotInheritable Class DBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.CopyToVGToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.CopyToStrengthToolStripMenuItem.</summary>
Friend NotInheritable Class KBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.CopyToStrengthToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.TargetToolStripMenuItem.</summary>
Friend NotInheritable Class YBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.TargetToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.CopyToTargetNicToolStripMenuItem.</summary>
Friend NotInheritable Class JBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.CopyToTargetNicToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.CopyToAmountToMakeToolStripMenuItem.</summary>
Friend NotInheritable Class FBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.CopyToAmountToMakeToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.CopyToWaterVodkaPGAToolStripMenuItem.</summary>
Friend NotInheritable Class IBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.CopyToWaterVodkaPGAToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem1.</summary>
Friend NotInheritable Class NBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripSeparator)
        form.ToolStripMenuItem1 = value
    End Sub
End Class

''' <summary>Sets NV.CopyToTargetPGToolStripMenuItem.</summary>
Friend NotInheritable Class LBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.CopyToTargetPGToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.CopyToTargetVGToolStripMenuItem.</summary>
Friend NotInheritable Class OBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.CopyToTargetVGToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.FlavoringsToolStripMenuItem.</summary>
Friend NotInheritable Class ZBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.FlavoringsToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.CopyToFlavoring1ToolStripMenuItem.</summary>
Friend NotInheritable Class VBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.CopyToFlavoring1ToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem.</summary>
Friend NotInheritable Class MBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.PercentToolStripMenuItem.</summary>
Friend NotInheritable Class QBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PercentToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.PGToolStripMenuItem.</summary>
Friend NotInheritable Class SBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PGToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.VGToolStripMenuItem.</summary>
Friend NotInheritable Class WBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.VGToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem2.</summary>
Friend NotInheritable Class ABF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem2 = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem1.</summary>
Friend NotInheritable Class CBF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem1 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem3.</summary>
Friend NotInheritable Class XDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem3 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem4.</summary>
Friend NotInheritable Class PDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem4 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem5.</summary>
Friend NotInheritable Class EDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem5 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem6.</summary>
Friend NotInheritable Class HDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem6 = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem2.</summary>
Friend NotInheritable Class TDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem2 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem7.</summary>
Friend NotInheritable Class GDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem7 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem8.</summary>
Friend NotInheritable Class UDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem8 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem9.</summary>
Friend NotInheritable Class RDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem9 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem10.</summary>
Friend NotInheritable Class BDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem10 = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem3.</summary>
Friend NotInheritable Class DDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem3 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem11.</summary>
Friend NotInheritable Class KDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem11 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem12.</summary>
Friend NotInheritable Class YDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem12 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem13.</summary>
Friend NotInheritable Class JDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem13 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem14.</summary>
Friend NotInheritable Class FDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem14 = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem4.</summary>
Friend NotInheritable Class IDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem4 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem15.</summary>
Friend NotInheritable Class NDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem15 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem16.</summary>
Friend NotInheritable Class LDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem16 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem17.</summary>
Friend NotInheritable Class ODF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem17 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem18.</summary>
Friend NotInheritable Class ZDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem18 = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem5.</summary>
Friend NotInheritable Class VDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem5 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem19.</summary>
Friend NotInheritable Class MDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem19 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem20.</summary>
Friend NotInheritable Class QDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem20 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem21.</summary>
Friend NotInheritable Class SDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem21 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem22.</summary>
Friend NotInheritable Class WDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem22 = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem6.</summary>
Friend NotInheritable Class ADF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem6 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem23.</summary>
Friend NotInheritable Class CDF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem23 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem24.</summary>
Friend NotInheritable Class XKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem24 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem25.</summary>
Friend NotInheritable Class PKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem25 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem26.</summary>
Friend NotInheritable Class EKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem26 = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem7.</summary>
Friend NotInheritable Class HKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem7 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem27.</summary>
Friend NotInheritable Class TKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem27 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem28.</summary>
Friend NotInheritable Class GKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem28 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem29.</summary>
Friend NotInheritable Class UKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem29 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem30.</summary>
Friend NotInheritable Class RKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem30 = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem8.</summary>
Friend NotInheritable Class BKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem8 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem31.</summary>
Friend NotInheritable Class DKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem31 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem32.</summary>
Friend NotInheritable Class KKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem32 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem33.</summary>
Friend NotInheritable Class YKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem33 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem34.</summary>
Friend NotInheritable Class JKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem34 = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem9.</summary>
Friend NotInheritable Class FKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem9 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem35.</summary>
Friend NotInheritable Class IKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem35 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem36.</summary>
Friend NotInheritable Class NKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem36 = value
    End Sub
End Class

''' <summary>Sets NV.ToolStripMenuItem37.</summary>
Friend NotInheritable Class LKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.ToolStripMenuItem37 = value
    End Sub
End Class

''' <summary>Sets NV.Flavoring11ToolStripMenuItem.</summary>
Friend NotInheritable Class OKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.Flavoring11ToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem10.</summary>
Friend NotInheritable Class ZKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem10 = value
    End Sub
End Class

''' <summary>Sets NV.PercentToolStripMenuItem1.</summary>
Friend NotInheritable Class VKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PercentToolStripMenuItem1 = value
    End Sub
End Class

''' <summary>Sets NV.PGToolStripMenuItem1.</summary>
Friend NotInheritable Class MKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PGToolStripMenuItem1 = value
    End Sub
End Class

''' <summary>Sets NV.VGToolStripMenuItem1.</summary>
Friend NotInheritable Class QKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.VGToolStripMenuItem1 = value
    End Sub
End Class

''' <summary>Sets NV.Flavoring12ToolStripMenuItem.</summary>
Friend NotInheritable Class SKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.Flavoring12ToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem11.</summary>
Friend NotInheritable Class WKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem11 = value
    End Sub
End Class

''' <summary>Sets NV.PercentToolStripMenuItem2.</summary>
Friend NotInheritable Class AKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PercentToolStripMenuItem2 = value
    End Sub
End Class

''' <summary>Sets NV.PGToolStripMenuItem2.</summary>
Friend NotInheritable Class CKF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PGToolStripMenuItem2 = value
    End Sub
End Class

''' <summary>Sets NV.VGToolStripMenuItem2.</summary>
Friend NotInheritable Class XYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.VGToolStripMenuItem2 = value
    End Sub
End Class

''' <summary>Sets NV.Flavoring13ToolStripMenuItem.</summary>
Friend NotInheritable Class PYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.Flavoring13ToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem12.</summary>
Friend NotInheritable Class EYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem12 = value
    End Sub
End Class

''' <summary>Sets NV.PercentToolStripMenuItem3.</summary>
Friend NotInheritable Class HYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PercentToolStripMenuItem3 = value
    End Sub
End Class

''' <summary>Sets NV.PGToolStripMenuItem3.</summary>
Friend NotInheritable Class TYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PGToolStripMenuItem3 = value
    End Sub
End Class

''' <summary>Sets NV.VGToolStripMenuItem3.</summary>
Friend NotInheritable Class GYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.VGToolStripMenuItem3 = value
    End Sub
End Class

''' <summary>Sets NV.Flavoring14ToolStripMenuItem.</summary>
Friend NotInheritable Class UYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.Flavoring14ToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem13.</summary>
Friend NotInheritable Class RYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem13 = value
    End Sub
End Class

''' <summary>Sets NV.PercentToolStripMenuItem4.</summary>
Friend NotInheritable Class BYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PercentToolStripMenuItem4 = value
    End Sub
End Class

''' <summary>Sets NV.PGToolStripMenuItem4.</summary>
Friend NotInheritable Class DYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PGToolStripMenuItem4 = value
    End Sub
End Class

''' <summary>Sets NV.VGToolStripMenuItem4.</summary>
Friend NotInheritable Class KYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.VGToolStripMenuItem4 = value
    End Sub
End Class

''' <summary>Sets NV.Flavoring15ToolStripMenuItem.</summary>
Friend NotInheritable Class YYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.Flavoring15ToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem14.</summary>
Friend NotInheritable Class JYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem14 = value
    End Sub
End Class

''' <summary>Sets NV.PercentToolStripMenuItem5.</summary>
Friend NotInheritable Class FYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PercentToolStripMenuItem5 = value
    End Sub
End Class

''' <summary>Sets NV.PGToolStripMenuItem5.</summary>
Friend NotInheritable Class IYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PGToolStripMenuItem5 = value
    End Sub
End Class

''' <summary>Sets NV.VGToolStripMenuItem5.</summary>
Friend NotInheritable Class NYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.VGToolStripMenuItem5 = value
    End Sub
End Class

''' <summary>Sets NV.Flavoring16ToolStripMenuItem.</summary>
Friend NotInheritable Class LYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.Flavoring16ToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem15.</summary>
Friend NotInheritable Class OYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem15 = value
    End Sub
End Class

''' <summary>Sets NV.PercentToolStripMenuItem6.</summary>
Friend NotInheritable Class ZYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PercentToolStripMenuItem6 = value
    End Sub
End Class

''' <summary>Sets NV.PGToolStripMenuItem6.</summary>
Friend NotInheritable Class VYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PGToolStripMenuItem6 = value
    End Sub
End Class

''' <summary>Sets NV.VGToolStripMenuItem6.</summary>
Friend NotInheritable Class MYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.VGToolStripMenuItem6 = value
    End Sub
End Class

''' <summary>Sets NV.Flavoring17ToolStripMenuItem.</summary>
Friend NotInheritable Class QYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.Flavoring17ToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem16.</summary>
Friend NotInheritable Class SYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem16 = value
    End Sub
End Class

''' <summary>Sets NV.PercentToolStripMenuItem7.</summary>
Friend NotInheritable Class WYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PercentToolStripMenuItem7 = value
    End Sub
End Class

''' <summary>Sets NV.PGToolStripMenuItem7.</summary>
Friend NotInheritable Class AYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PGToolStripMenuItem7 = value
    End Sub
End Class

''' <summary>Sets NV.VGToolStripMenuItem7.</summary>
Friend NotInheritable Class CYF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.VGToolStripMenuItem7 = value
    End Sub
End Class

''' <summary>Sets NV.Flavoring18ToolStripMenuItem.</summary>
Friend NotInheritable Class XJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.Flavoring18ToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem17.</summary>
Friend NotInheritable Class PJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem17 = value
    End Sub
End Class

''' <summary>Sets NV.PercentToolStripMenuItem8.</summary>
Friend NotInheritable Class EJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PercentToolStripMenuItem8 = value
    End Sub
End Class

''' <summary>Sets NV.PGToolStripMenuItem8.</summary>
Friend NotInheritable Class HJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PGToolStripMenuItem8 = value
    End Sub
End Class

''' <summary>Sets NV.VGToolStripMenuItem8.</summary>
Friend NotInheritable Class TJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.VGToolStripMenuItem8 = value
    End Sub
End Class

''' <summary>Sets NV.Flavoring19ToolStripMenuItem.</summary>
Friend NotInheritable Class GJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.Flavoring19ToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem18.</summary>
Friend NotInheritable Class UJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem18 = value
    End Sub
End Class

''' <summary>Sets NV.PercentToolStripMenuItem9.</summary>
Friend NotInheritable Class RJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PercentToolStripMenuItem9 = value
    End Sub
End Class

''' <summary>Sets NV.PGToolStripMenuItem9.</summary>
Friend NotInheritable Class BJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PGToolStripMenuItem9 = value
    End Sub
End Class

''' <summary>Sets NV.VGToolStripMenuItem9.</summary>
Friend NotInheritable Class DJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.VGToolStripMenuItem9 = value
    End Sub
End Class

''' <summary>Sets NV.Flavoring20ToolStripMenuItem.</summary>
Friend NotInheritable Class KJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.Flavoring20ToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets NV.NameToolStripMenuItem19.</summary>
Friend NotInheritable Class YJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.NameToolStripMenuItem19 = value
    End Sub
End Class

''' <summary>Sets NV.PercentToolStripMenuItem10.</summary>
Friend NotInheritable Class JJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PercentToolStripMenuItem10 = value
    End Sub
End Class

''' <summary>Sets NV.PGToolStripMenuItem10.</summary>
Friend NotInheritable Class FJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.PGToolStripMenuItem10 = value
    End Sub
End Class

''' <summary>Sets NV.VGToolStripMenuItem10.</summary>
Friend NotInheritable Class IJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As ToolStripMenuItem)
        form.VGToolStripMenuItem10 = value
    End Sub
End Class

''' <summary>Sets NV.Resizer1.</summary>
Friend NotInheritable Class NJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As Softgroup.NetResize.NetResize)
        form.Resizer1 = value
    End Sub
End Class

''' <summary>Sets NV.Separator1.</summary>
Friend NotInheritable Class LJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As LineSeparator)
        form.Separator1 = value
    End Sub
End Class

''' <summary>Sets NV.Separator2.</summary>
Friend NotInheritable Class OJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As LineSeparator)
        form.Separator2 = value
    End Sub
End Class

''' <summary>Sets NV.Separator3.</summary>
Friend NotInheritable Class ZJF
    Friend Shared Sub A(ByVal form As NV, ByVal value As LineSeparator)
        form.Separator3 = value
    End Sub
End Class

' The batch production sheet Y: its fields

''' <summary>Y.ExportToExcelSpreadsheetToolStripMenuItem.</summary>
Friend NotInheritable Class MQA
    Friend Shared Function A(ByVal form As Y) As ToolStripMenuItem
        Return form.ExportToExcelSpreadsheetToolStripMenuItem
    End Function
End Class

''' <summary>Y.Resizer1.</summary>
Friend NotInheritable Class HWA
    Friend Shared Function A(ByVal form As Y) As Softgroup.NetResize.NetResize
        Return form.Resizer1
    End Function
End Class

''' <summary>Y.Button1.</summary>
Friend NotInheritable Class QSA
    Friend Shared Function A(ByVal form As Y) As Button
        Return form.Button1
    End Function
End Class

''' <summary>Y.InputDialog1.</summary>
Friend NotInheritable Class SQA
    Friend Shared Function A(ByVal form As Y) As DialogExtender.InputDialog
        Return form.InputDialog1
    End Function
End Class

''' <summary>Y.batchSize.</summary>
Friend NotInheritable Class ASA
    Friend Shared Function A(ByVal form As Y) As C1.Win.C1Input.C1NumericEdit
        Return form.batchSize
    End Function
End Class

''' <summary>Y.PrintForm1.</summary>
Friend NotInheritable Class AQA
    Friend Shared Function A(ByVal form As Y) As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
        Return form.PrintForm1
    End Function
End Class

''' <summary>Y.BatchItems.</summary>
Friend NotInheritable Class UQA
    Friend Shared Function A(ByVal form As Y) As ListView
        Return form.BatchItems
    End Function
End Class

''' <summary>Y.SaveFileDialog1.</summary>
Friend NotInheritable Class KLA
    Friend Shared Function A(ByVal form As Y) As SaveFileDialog
        Return form.SaveFileDialog1
    End Function
End Class

' The main window's fields that the batch windows read


' Windows, menu items, dialogs and printing


''' <summary>Control.Select.</summary>
Friend NotInheritable Class CLA
    Friend Shared Sub A(ByVal target As Control)
        target.Select()
    End Sub
End Class


''' <summary>ToolStripItem.Enabled.</summary>
Friend NotInheritable Class WLA
    Friend Shared Function A(ByVal item As ToolStripItem) As Boolean
        Return item.Enabled
    End Function
End Class





''' <summary>Sets PrintForm.PrinterSettings.</summary>
Friend NotInheritable Class II
    Friend Shared Sub A(ByVal printer As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, ByVal value As System.Drawing.Printing.PrinterSettings)
        printer.PrinterSettings = value
    End Sub
End Class

''' <summary>PrintForm.Print.</summary>
Friend NotInheritable Class VD
    Friend Shared Sub A(ByVal printer As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm)
        printer.Print()
    End Sub
End Class

' Lists

''' <summary>ListView.Items.</summary>
Friend NotInheritable Class FY
    Friend Shared Function A(ByVal list As ListView) As ListView.ListViewItemCollection
        Return list.Items
    End Function
End Class

''' <summary>ListView.ListViewItemCollection.Item.</summary>
Friend NotInheritable Class IY
    Friend Shared Function A(ByVal items As ListView.ListViewItemCollection, ByVal index As Integer) As ListViewItem
        Return items(index)
    End Function
End Class

''' <summary>ListViewItem.SubItems.</summary>
Friend NotInheritable Class NY
    Friend Shared Function A(ByVal item As ListViewItem) As ListViewItem.ListViewSubItemCollection
        Return item.SubItems
    End Function
End Class

''' <summary>ListViewItem.ListViewSubItemCollection.Item.</summary>
Friend NotInheritable Class PK
    Friend Shared Function A(ByVal subItems As ListViewItem.ListViewSubItemCollection, ByVal index As Integer) As ListViewItem.ListViewSubItem
        Return subItems(index)
    End Function
End Class

''' <summary>ListViewItem.ListViewSubItem.Text.</summary>
Friend NotInheritable Class EK
    Friend Shared Function A(ByVal subItem As ListViewItem.ListViewSubItem) As String
        Return subItem.Text
    End Function
End Class

''' <summary>ListView.Groups.</summary>
Friend NotInheritable Class MD
    Friend Shared Function A(ByVal list As ListView) As ListViewGroupCollection
        Return list.Groups
    End Function
End Class

''' <summary>ListViewGroupCollection.Count.</summary>
Friend NotInheritable Class QD
    Friend Shared Function A(ByVal groups As ListViewGroupCollection) As Integer
        Return groups.Count
    End Function
End Class

' Text and values

' The licence




' Late binding

' Excel (NetOffice)

' The batch cost window D: creating its parts

''' <summary>New ListView.</summary>
Friend NotInheritable Class HJ
    Friend Shared Function A() As ListView
        Return New ListView()
    End Function
End Class

''' <summary>New ColumnHeader.</summary>
Friend NotInheritable Class RJ
    Friend Shared Function A() As ColumnHeader
        Return New ColumnHeader()
    End Function
End Class

''' <summary>New GroupBox.</summary>
Friend NotInheritable Class JMA
    Friend Shared Function A() As GroupBox
        Return New GroupBox()
    End Function
End Class

''' <summary>New C1NumericEdit.</summary>
Friend NotInheritable Class DVA
    Friend Shared Function A() As C1.Win.C1Input.C1NumericEdit
        Return New C1.Win.C1Input.C1NumericEdit()
    End Function
End Class

''' <summary>New C1Label.</summary>
Friend NotInheritable Class WKA
    Friend Shared Function A() As C1.Win.C1Input.C1Label
        Return New C1.Win.C1Input.C1Label()
    End Function
End Class

''' <summary>New PrintForm.</summary>
Friend NotInheritable Class EF
    Friend Shared Function A(ByVal container As System.ComponentModel.IContainer) As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
        Return New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(container)
    End Function
End Class

''' <summary>New PrintDocument.</summary>
Friend NotInheritable Class NYA
    Friend Shared Function A() As System.Drawing.Printing.PrintDocument
        Return New System.Drawing.Printing.PrintDocument()
    End Function
End Class

''' <summary>New OpenFileDialog.</summary>
Friend NotInheritable Class ZMA
    Friend Shared Function A() As OpenFileDialog
        Return New OpenFileDialog()
    End Function
End Class

''' <summary>New BetterSplitButton.</summary>
Friend NotInheritable Class YJ
    Friend Shared Function A() As ComponentOwl.BetterSplitButton.BetterSplitButton
        Return New ComponentOwl.BetterSplitButton.BetterSplitButton()
    End Function
End Class

''' <summary>New ListViewItem(texts, picture).</summary>
Friend NotInheritable Class GVA
    Friend Shared Function A(ByVal items As String(), ByVal imageIndex As Integer) As ListViewItem
        Return New ListViewItem(items, imageIndex)
    End Function
End Class

''' <summary>New ListViewItem(texts, picture, colours, font).</summary>
Friend NotInheritable Class UVA
    Friend Shared Function A(ByVal items As String(), ByVal imageIndex As Integer, ByVal foreColor As Color, ByVal backColor As Color, ByVal font As Font) As ListViewItem
        Return New ListViewItem(items, imageIndex, foreColor, backColor, font)
    End Function
End Class

''' <summary>New ComponentResourceManager: the resources of a window.</summary>
Friend NotInheritable Class EJ
    Friend Shared Function A(ByVal type As Type) As System.ComponentModel.ComponentResourceManager
        Return New System.ComponentModel.ComponentResourceManager(type)
    End Function
End Class

''' <summary>The type handle of the batch cost window.</summary>
Friend NotInheritable Class PSJ
    Friend Shared Function C() As RuntimeTypeHandle
        Return GetType(D).TypeHandle
    End Function
End Class

''' <summary>ResourceManager.GetObject.</summary>
Friend NotInheritable Class FI
    Friend Shared Function A(ByVal resources As Resources.ResourceManager, ByVal name As String) As Object
        Return resources.GetObject(name)
    End Function
End Class

''' <summary>A cast to PrinterSettings.</summary>
Friend NotInheritable Class SSJ
    Friend Shared Function C(ByVal value As Object) As System.Drawing.Printing.PrinterSettings
        Return CType(value, System.Drawing.Printing.PrinterSettings)
    End Function
End Class

''' <summary>A new ColumnHeader array of the given length.</summary>
Friend NotInheritable Class CSJ
    Friend Shared Function C(ByVal length As Integer) As ColumnHeader()
        Return New ColumnHeader(length - 1) {}
    End Function
End Class

''' <summary>A new ListViewItem array of the given length.</summary>
Friend NotInheritable Class ESJ
    Friend Shared Function C(ByVal length As Integer) As ListViewItem()
        Return New ListViewItem(length - 1) {}
    End Function
End Class

''' <summary>A new Integer array of the given length.</summary>
Friend NotInheritable Class WSJ
    Friend Shared Function C(ByVal length As Integer) As Integer()
        Return New Integer(length - 1) {}
    End Function
End Class

''' <summary>The calculator picture.</summary>
Friend NotInheritable Class BFA
    Friend Shared Function A() As Bitmap
        Return My.Resources.calculator
    End Function
End Class

' The list and its columns

''' <summary>ListView.Columns.</summary>
Friend NotInheritable Class KF
    Friend Shared Function A(ByVal list As ListView) As ListView.ColumnHeaderCollection
        Return list.Columns
    End Function
End Class

''' <summary>ListView.ColumnHeaderCollection.AddRange.</summary>
Friend NotInheritable Class YF
    Friend Shared Sub A(ByVal columns As ListView.ColumnHeaderCollection, ByVal values As ColumnHeader())
        columns.AddRange(values)
    End Sub
End Class

''' <summary>ListView.ListViewItemCollection.AddRange.</summary>
Friend NotInheritable Class GQA
    Friend Shared Sub A(ByVal items As ListView.ListViewItemCollection, ByVal values As ListViewItem())
        items.AddRange(values)
    End Sub
End Class

''' <summary>Sets ListView.FullRowSelect.</summary>
Friend NotInheritable Class TQA
    Friend Shared Sub A(ByVal list As ListView, ByVal value As Boolean)
        list.FullRowSelect = value
    End Sub
End Class

''' <summary>Sets ListView.UseCompatibleStateImageBehavior.</summary>
Friend NotInheritable Class JF
    Friend Shared Sub A(ByVal list As ListView, ByVal value As Boolean)
        list.UseCompatibleStateImageBehavior = value
    End Sub
End Class

''' <summary>Sets ListView.View.</summary>
Friend NotInheritable Class FF
    Friend Shared Sub A(ByVal list As ListView, ByVal value As View)
        list.View = value
    End Sub
End Class

''' <summary>Sets ColumnHeader.Text.</summary>
Friend NotInheritable Class LF
    Friend Shared Sub A(ByVal column As ColumnHeader, ByVal value As String)
        column.Text = value
    End Sub
End Class

''' <summary>Sets ColumnHeader.Width.</summary>
Friend NotInheritable Class ZF
    Friend Shared Sub A(ByVal column As ColumnHeader, ByVal value As Integer)
        column.Width = value
    End Sub
End Class

''' <summary>ListView.ListViewItemCollection.Clear.</summary>
Friend NotInheritable Class POA
    Friend Shared Sub A(ByVal items As ListView.ListViewItemCollection)
        items.Clear()
    End Sub
End Class

''' <summary>ListView.ListViewItemCollection.Add.</summary>
Friend NotInheritable Class GY
    Friend Shared Function A(ByVal items As ListView.ListViewItemCollection, ByVal text As String) As ListViewItem
        Return items.Add(text)
    End Function
End Class

''' <summary>ListViewItem.ListViewSubItemCollection.Add.</summary>
Friend NotInheritable Class LY
    Friend Shared Function A(ByVal subItems As ListViewItem.ListViewSubItemCollection, ByVal text As String) As ListViewItem.ListViewSubItem
        Return subItems.Add(text)
    End Function
End Class

' Group boxes, number boxes and value labels

''' <summary>Sets Control.Padding.</summary>
Friend NotInheritable Class KR
    Friend Shared Sub A(ByVal target As Control, ByVal value As Padding)
        target.Padding = value
    End Sub
End Class

''' <summary>Sets GroupBox.TabStop.</summary>
Friend NotInheritable Class HSA
    Friend Shared Sub A(ByVal box As GroupBox, ByVal value As Boolean)
        box.TabStop = value
    End Sub
End Class


''' <summary>Sets C1NumericEdit.FormatType.</summary>
Friend NotInheritable Class UFA
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1NumericEdit, ByVal value As C1.Win.C1Input.FormatTypeEnum)
        box.FormatType = value
    End Sub
End Class

''' <summary>Sets C1NumericEdit.VisibleButtons.</summary>
Friend NotInheritable Class XQA
    Friend Shared Sub A(ByVal box As C1.Win.C1Input.C1NumericEdit, ByVal value As C1.Win.C1Input.DropDownControlButtonFlags)
        box.VisibleButtons = value
    End Sub
End Class

''' <summary>Sets C1Label.BorderStyle.</summary>
Friend NotInheritable Class XFA
    Friend Shared Sub A(ByVal label As C1.Win.C1Input.C1Label, ByVal value As BorderStyle)
        label.BorderStyle = value
    End Sub
End Class

''' <summary>Sets C1Label.FormatType.</summary>
Friend NotInheritable Class PFA
    Friend Shared Sub A(ByVal label As C1.Win.C1Input.C1Label, ByVal value As C1.Win.C1Input.FormatTypeEnum)
        label.FormatType = value
    End Sub
End Class

''' <summary>Sets C1Label.Tag.</summary>
Friend NotInheritable Class EFA
    Friend Shared Sub A(ByVal label As C1.Win.C1Input.C1Label, ByVal value As Object)
        label.Tag = value
    End Sub
End Class

''' <summary>Sets C1Label.Value.</summary>
Friend NotInheritable Class HFA
    Friend Shared Sub A(ByVal label As C1.Win.C1Input.C1Label, ByVal value As Object)
        label.Value = value
    End Sub
End Class

''' <summary>C1Label.Value.</summary>
Friend NotInheritable Class HDA
    Friend Shared Function A(ByVal label As C1.Win.C1Input.C1Label) As Object
        Return label.Value
    End Function
End Class

''' <summary>Sets Label.TextAlign.</summary>
Friend NotInheritable Class OQA
    Friend Shared Sub A(ByVal label As Label, ByVal value As ContentAlignment)
        label.TextAlign = value
    End Sub
End Class

''' <summary>Sets Label.UseMnemonic.</summary>
Friend NotInheritable Class VJA
    Friend Shared Sub A(ByVal label As Label, ByVal value As Boolean)
        label.UseMnemonic = value
    End Sub
End Class

' Printing the window, and the split button

''' <summary>Sets PrintForm.Form.</summary>
Friend NotInheritable Class YI
    Friend Shared Sub A(ByVal printer As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, ByVal value As Form)
        printer.Form = value
    End Sub
End Class

''' <summary>Sets PrintForm.PrintAction.</summary>
Friend NotInheritable Class JI
    Friend Shared Sub A(ByVal printer As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, ByVal value As System.Drawing.Printing.PrintAction)
        printer.PrintAction = value
    End Sub
End Class

''' <summary>Sets PrintForm.PrintFileName.</summary>
Friend NotInheritable Class LI
    Friend Shared Sub A(ByVal printer As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, ByVal value As String)
        printer.PrintFileName = value
    End Sub
End Class

''' <summary>Sets BetterSplitButton.AllowFocus.</summary>
Friend NotInheritable Class VF
    Friend Shared Sub A(ByVal button As ComponentOwl.BetterSplitButton.BetterSplitButton, ByVal value As Boolean)
        button.AllowFocus = value
    End Sub
End Class

''' <summary>Sets BetterSplitButton.DropDownMenuStrip.</summary>
Friend NotInheritable Class MF
    Friend Shared Sub A(ByVal button As ComponentOwl.BetterSplitButton.BetterSplitButton, ByVal value As ContextMenuStrip)
        button.DropDownMenuStrip = value
    End Sub
End Class

''' <summary>Sets BetterSplitButton.ImageAlign.</summary>
Friend NotInheritable Class QF
    Friend Shared Sub A(ByVal button As ComponentOwl.BetterSplitButton.BetterSplitButton, ByVal value As ContentAlignment)
        button.ImageAlign = value
    End Sub
End Class

''' <summary>Sets BetterSplitButton.Text.</summary>
Friend NotInheritable Class SF
    Friend Shared Sub A(ByVal button As ComponentOwl.BetterSplitButton.BetterSplitButton, ByVal value As String)
        button.Text = value
    End Sub
End Class


' Arithmetic and conversions of the cost calculation


''' <summary>Mid: part of a text.</summary>
Friend NotInheritable Class EDA
    Friend Shared Function A(ByVal text As String, ByVal start As Integer, ByVal length As Integer) As String
        Return Strings.Mid(text, start, length)
    End Function
End Class

''' <summary>CultureInfo.CurrentCulture.</summary>
Friend NotInheritable Class PZ
    Friend Shared Function A() As Globalization.CultureInfo
        Return Globalization.CultureInfo.CurrentCulture
    End Function
End Class

''' <summary>CultureInfo.NumberFormat.</summary>
Friend NotInheritable Class XBA
    Friend Shared Function A(ByVal culture As Globalization.CultureInfo) As Globalization.NumberFormatInfo
        Return culture.NumberFormat
    End Function
End Class

''' <summary>NumberFormatInfo.CurrencySymbol.</summary>
Friend NotInheritable Class PBA
    Friend Shared Function A(ByVal format As Globalization.NumberFormatInfo) As String
        Return format.CurrencySymbol
    End Function
End Class


''' <summary>Array.Length.</summary>
Friend NotInheritable Class TSJ
    Friend Shared Function C(ByVal values As Array) As Integer
        Return values.Length
    End Function
End Class

' The products table of the inventory

' The main window's result labels: the ml of each ingredient

' The stock window IS (V.L.QS): the price per litre of each ingredient

''' <summary>[IS].cNicL.</summary>
Friend NotInheritable Class TBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cNicL
    End Function
End Class

''' <summary>[IS].cPGL.</summary>
Friend NotInheritable Class GBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cPGL
    End Function
End Class

''' <summary>[IS].cVGL.</summary>
Friend NotInheritable Class UBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cVGL
    End Function
End Class

''' <summary>[IS].cPGAL.</summary>
Friend NotInheritable Class RBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cPGAL
    End Function
End Class

''' <summary>[IS].cFlav1L.</summary>
Friend NotInheritable Class BBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav1L
    End Function
End Class

''' <summary>[IS].cFlav2L.</summary>
Friend NotInheritable Class DBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav2L
    End Function
End Class

''' <summary>[IS].cFlav3L.</summary>
Friend NotInheritable Class KBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav3L
    End Function
End Class

''' <summary>[IS].cFlav4L.</summary>
Friend NotInheritable Class YBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav4L
    End Function
End Class

''' <summary>[IS].cFlav5L.</summary>
Friend NotInheritable Class JBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav5L
    End Function
End Class

''' <summary>[IS].cFlav6L.</summary>
Friend NotInheritable Class FBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav6L
    End Function
End Class

''' <summary>[IS].cFlav7L.</summary>
Friend NotInheritable Class IBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav7L
    End Function
End Class

''' <summary>[IS].cFlav8L.</summary>
Friend NotInheritable Class NBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav8L
    End Function
End Class

''' <summary>[IS].cFlav9L.</summary>
Friend NotInheritable Class LBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav9L
    End Function
End Class

''' <summary>[IS].cFlav10L.</summary>
Friend NotInheritable Class OBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav10L
    End Function
End Class

''' <summary>[IS].cFlav11L.</summary>
Friend NotInheritable Class ZBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav11L
    End Function
End Class

''' <summary>[IS].cFlav12l.</summary>
Friend NotInheritable Class VBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav12l
    End Function
End Class

''' <summary>[IS].cFlav13l.</summary>
Friend NotInheritable Class MBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav13l
    End Function
End Class

''' <summary>[IS].cFlav14l.</summary>
Friend NotInheritable Class QBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav14l
    End Function
End Class

''' <summary>[IS].cFlav15l.</summary>
Friend NotInheritable Class SBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav15l
    End Function
End Class

''' <summary>[IS].cFlav16l.</summary>
Friend NotInheritable Class WBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav16l
    End Function
End Class

''' <summary>[IS].cFlav17l.</summary>
Friend NotInheritable Class ABA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav17l
    End Function
End Class

''' <summary>[IS].cFlav18l.</summary>
Friend NotInheritable Class CBA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav18l
    End Function
End Class

''' <summary>[IS].cFlav19l.</summary>
Friend NotInheritable Class XDA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav19l
    End Function
End Class

''' <summary>[IS].cFlav20l.</summary>
Friend NotInheritable Class PDA
    Friend Shared Function A(ByVal form As [IS]) As C1.Win.C1Input.C1NumericEdit
        Return form.cFlav20l
    End Function
End Class

' The batch cost and markup window D: its fields

''' <summary>D.BatchItems.</summary>
Friend NotInheritable Class GIA
    Friend Shared Function A(ByVal form As D) As ListView
        Return form.BatchItems
    End Function
End Class

''' <summary>D.GroupBox1.</summary>
Friend NotInheritable Class UIA
    Friend Shared Function A(ByVal form As D) As GroupBox
        Return form.GroupBox1
    End Function
End Class

''' <summary>D.GroupBox2.</summary>
Friend NotInheritable Class MIA
    Friend Shared Function A(ByVal form As D) As GroupBox
        Return form.GroupBox2
    End Function
End Class

''' <summary>D.GroupBox3.</summary>
Friend NotInheritable Class PNA
    Friend Shared Function A(ByVal form As D) As GroupBox
        Return form.GroupBox3
    End Function
End Class

''' <summary>D.cInProcTesting.</summary>
Friend NotInheritable Class RIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1NumericEdit
        Return form.cInProcTesting
    End Function
End Class

''' <summary>D.cShipCost.</summary>
Friend NotInheritable Class BIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1NumericEdit
        Return form.cShipCost
    End Function
End Class

''' <summary>D.cQCCost.</summary>
Friend NotInheritable Class YIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1NumericEdit
        Return form.cQCCost
    End Function
End Class

''' <summary>D.cCostDays.</summary>
Friend NotInheritable Class JIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1NumericEdit
        Return form.cCostDays
    End Function
End Class

''' <summary>D.cDays.</summary>
Friend NotInheritable Class FIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1NumericEdit
        Return form.cDays
    End Function
End Class

''' <summary>D.cPackage.</summary>
Friend NotInheritable Class IIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1NumericEdit
        Return form.cPackage
    End Function
End Class

''' <summary>D.cMixingSupply.</summary>
Friend NotInheritable Class OIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1NumericEdit
        Return form.cMixingSupply
    End Function
End Class

''' <summary>D.cOpCost.</summary>
Friend NotInheritable Class ZIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1NumericEdit
        Return form.cOpCost
    End Function
End Class

''' <summary>D.cProdTime.</summary>
Friend NotInheritable Class VIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1NumericEdit
        Return form.cProdTime
    End Function
End Class

''' <summary>D.Markup.</summary>
Friend NotInheritable Class AIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1NumericEdit
        Return form.Markup
    End Function
End Class

''' <summary>D.cFinishing.</summary>
Friend NotInheritable Class DIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1Label
        Return form.cFinishing
    End Function
End Class

''' <summary>D.cTotalOpsCost.</summary>
Friend NotInheritable Class KIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1Label
        Return form.cTotalOpsCost
    End Function
End Class

''' <summary>D.cBulkProd.</summary>
Friend NotInheritable Class NIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1Label
        Return form.cBulkProd
    End Function
End Class

''' <summary>D.cRawMat.</summary>
Friend NotInheritable Class LIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1Label
        Return form.cRawMat
    End Function
End Class

''' <summary>D.rTotalunits.</summary>
Friend NotInheritable Class QIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1Label
        Return form.rTotalunits
    End Function
End Class

''' <summary>D.rMarkupBottle.</summary>
Friend NotInheritable Class SIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1Label
        Return form.rMarkupBottle
    End Function
End Class

''' <summary>D.rMarkupBatch.</summary>
Friend NotInheritable Class WIA
    Friend Shared Function A(ByVal form As D) As C1.Win.C1Input.C1Label
        Return form.rMarkupBatch
    End Function
End Class

''' <summary>D.Label11.</summary>
Friend NotInheritable Class CJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label11
    End Function
End Class

''' <summary>D.Label12.</summary>
Friend NotInheritable Class TFA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label12
    End Function
End Class

''' <summary>D.Label13.</summary>
Friend NotInheritable Class GFA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label13
    End Function
End Class

''' <summary>D.Label14.</summary>
Friend NotInheritable Class RFA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label14
    End Function
End Class

''' <summary>D.filename.</summary>
Friend NotInheritable Class FFA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.filename
    End Function
End Class

''' <summary>D.Label17.</summary>
Friend NotInheritable Class IFA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label17
    End Function
End Class

''' <summary>D.Button8.</summary>
Friend NotInheritable Class NFA
    Friend Shared Function A(ByVal form As D) As Button
        Return form.Button8
    End Function
End Class

''' <summary>D.Button9.</summary>
Friend NotInheritable Class LFA
    Friend Shared Function A(ByVal form As D) As Button
        Return form.Button9
    End Function
End Class

''' <summary>D.Label16.</summary>
Friend NotInheritable Class HIA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label16
    End Function
End Class

''' <summary>D.Button1.</summary>
Friend NotInheritable Class PIA
    Friend Shared Function A(ByVal form As D) As Button
        Return form.Button1
    End Function
End Class

''' <summary>D.Button2.</summary>
Friend NotInheritable Class SFA
    Friend Shared Function A(ByVal form As D) As Button
        Return form.Button2
    End Function
End Class

''' <summary>D.Button3.</summary>
Friend NotInheritable Class WFA
    Friend Shared Function A(ByVal form As D) As Button
        Return form.Button3
    End Function
End Class

''' <summary>D.Button4.</summary>
Friend NotInheritable Class AFA
    Friend Shared Function A(ByVal form As D) As Button
        Return form.Button4
    End Function
End Class

''' <summary>D.Button5.</summary>
Friend NotInheritable Class XIA
    Friend Shared Function A(ByVal form As D) As Button
        Return form.Button5
    End Function
End Class

''' <summary>D.Button6.</summary>
Friend NotInheritable Class EIA
    Friend Shared Function A(ByVal form As D) As Button
        Return form.Button6
    End Function
End Class

''' <summary>D.Button7.</summary>
Friend NotInheritable Class TIA
    Friend Shared Function A(ByVal form As D) As Button
        Return form.Button7
    End Function
End Class

''' <summary>D.PrintStructuredCostReportToolStripMenuItem.</summary>
Friend NotInheritable Class KFA
    Friend Shared Function A(ByVal form As D) As ToolStripMenuItem
        Return form.PrintStructuredCostReportToolStripMenuItem
    End Function
End Class

''' <summary>D.PrintWindowAsisToolStripMenuItem.</summary>
Friend NotInheritable Class YFA
    Friend Shared Function A(ByVal form As D) As ToolStripMenuItem
        Return form.PrintWindowAsisToolStripMenuItem
    End Function
End Class

''' <summary>D.PrintForm1.</summary>
Friend NotInheritable Class JFA
    Friend Shared Function A(ByVal form As D) As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
        Return form.PrintForm1
    End Function
End Class

''' <summary>D.OpenFileDialog1.</summary>
Friend NotInheritable Class OFA
    Friend Shared Function A(ByVal form As D) As OpenFileDialog
        Return form.OpenFileDialog1
    End Function
End Class

''' <summary>D.BetterSplitButtonReporting.</summary>
Friend NotInheritable Class QFA
    Friend Shared Function A(ByVal form As D) As ComponentOwl.BetterSplitButton.BetterSplitButton
        Return form.BetterSplitButtonReporting
    End Function
End Class

''' <summary>D.chkAdjustInventoryOnCalculate.</summary>
Friend NotInheritable Class MFA
    Friend Shared Function A(ByVal form As D) As CheckBox
        Return form.chkAdjustInventoryOnCalculate
    End Function
End Class

''' <summary>D.LinkLabel2.</summary>
Friend NotInheritable Class CFA
    Friend Shared Function A(ByVal form As D) As LinkLabel
        Return form.LinkLabel2
    End Function
End Class

''' <summary>D.PictureBox2.</summary>
Friend NotInheritable Class XNA
    Friend Shared Function A(ByVal form As D) As PictureBox
        Return form.PictureBox2
    End Function
End Class

''' <summary>D.Resizer1.</summary>
Friend NotInheritable Class ENA
    Friend Shared Function A(ByVal form As D) As Softgroup.NetResize.NetResize
        Return form.Resizer1
    End Function
End Class

''' <summary>D.Separator1.</summary>
Friend NotInheritable Class ZFA
    Friend Shared Function A(ByVal form As D) As LineSeparator
        Return form.Separator1
    End Function
End Class

''' <summary>D.Separator2.</summary>
Friend NotInheritable Class VFA
    Friend Shared Function A(ByVal form As D) As LineSeparator
        Return form.Separator2
    End Function
End Class

''' <summary>D.ContextMenuStrip1.</summary>
Friend NotInheritable Class CIA
    Friend Shared Function A(ByVal form As D) As ContextMenuStrip
        Return form.ContextMenuStrip1
    End Function
End Class

''' <summary>D.ColumnHeader0.</summary>
Friend NotInheritable Class TJA
    Friend Shared Function A(ByVal form As D) As ColumnHeader
        Return form.ColumnHeader0
    End Function
End Class

''' <summary>D.ColumnHeader1.</summary>
Friend NotInheritable Class GJA
    Friend Shared Function A(ByVal form As D) As ColumnHeader
        Return form.ColumnHeader1
    End Function
End Class

''' <summary>D.ColumnHeader2.</summary>
Friend NotInheritable Class UJA
    Friend Shared Function A(ByVal form As D) As ColumnHeader
        Return form.ColumnHeader2
    End Function
End Class

''' <summary>D.ColumnHeader3.</summary>
Friend NotInheritable Class RJA
    Friend Shared Function A(ByVal form As D) As ColumnHeader
        Return form.ColumnHeader3
    End Function
End Class

''' <summary>D.ColumnHeader4.</summary>
Friend NotInheritable Class BJA
    Friend Shared Function A(ByVal form As D) As ColumnHeader
        Return form.ColumnHeader4
    End Function
End Class

''' <summary>D.Label1.</summary>
Friend NotInheritable Class DJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label1
    End Function
End Class

''' <summary>D.Label2.</summary>
Friend NotInheritable Class KJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label2
    End Function
End Class

''' <summary>D.Label3.</summary>
Friend NotInheritable Class YJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label3
    End Function
End Class

''' <summary>D.Label4.</summary>
Friend NotInheritable Class JJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label4
    End Function
End Class

''' <summary>D.Label5.</summary>
Friend NotInheritable Class FJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label5
    End Function
End Class

''' <summary>D.Label6.</summary>
Friend NotInheritable Class IJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label6
    End Function
End Class

''' <summary>D.Label7.</summary>
Friend NotInheritable Class NJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label7
    End Function
End Class

''' <summary>D.Label8.</summary>
Friend NotInheritable Class LJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label8
    End Function
End Class

''' <summary>D.Label9.</summary>
Friend NotInheritable Class OJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label9
    End Function
End Class

''' <summary>D.Label10.</summary>
Friend NotInheritable Class ZJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label10
    End Function
End Class

''' <summary>D.Label15.</summary>
Friend NotInheritable Class MJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label15
    End Function
End Class

''' <summary>D.Label18.</summary>
Friend NotInheritable Class QJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label18
    End Function
End Class

''' <summary>D.Label19.</summary>
Friend NotInheritable Class SJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label19
    End Function
End Class

''' <summary>D.Label20.</summary>
Friend NotInheritable Class WJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.Label20
    End Function
End Class

''' <summary>D.lblMixingSupplyCost.</summary>
Friend NotInheritable Class AJA
    Friend Shared Function A(ByVal form As D) As Label
        Return form.lblMixingSupplyCost
    End Function
End Class

''' <summary>Sets D.BatchItems.</summary>
Friend NotInheritable Class DDA
    Friend Shared Sub A(ByVal form As D, ByVal value As ListView)
        form.BatchItems = value
    End Sub
End Class

''' <summary>Sets D.ColumnHeader0.</summary>
Friend NotInheritable Class KDA
    Friend Shared Sub A(ByVal form As D, ByVal value As ColumnHeader)
        form.ColumnHeader0 = value
    End Sub
End Class

''' <summary>Sets D.ColumnHeader1.</summary>
Friend NotInheritable Class YDA
    Friend Shared Sub A(ByVal form As D, ByVal value As ColumnHeader)
        form.ColumnHeader1 = value
    End Sub
End Class

''' <summary>Sets D.ColumnHeader2.</summary>
Friend NotInheritable Class JDA
    Friend Shared Sub A(ByVal form As D, ByVal value As ColumnHeader)
        form.ColumnHeader2 = value
    End Sub
End Class

''' <summary>Sets D.ColumnHeader3.</summary>
Friend NotInheritable Class FDA
    Friend Shared Sub A(ByVal form As D, ByVal value As ColumnHeader)
        form.ColumnHeader3 = value
    End Sub
End Class

''' <summary>Sets D.ColumnHeader4.</summary>
Friend NotInheritable Class IDA
    Friend Shared Sub A(ByVal form As D, ByVal value As ColumnHeader)
        form.ColumnHeader4 = value
    End Sub
End Class

''' <summary>Sets D.GroupBox1.</summary>
Friend NotInheritable Class NDA
    Friend Shared Sub A(ByVal form As D, ByVal value As GroupBox)
        form.GroupBox1 = value
    End Sub
End Class

''' <summary>Sets D.GroupBox2.</summary>
Friend NotInheritable Class VKA
    Friend Shared Sub A(ByVal form As D, ByVal value As GroupBox)
        form.GroupBox2 = value
    End Sub
End Class

''' <summary>Sets D.GroupBox3.</summary>
Friend NotInheritable Class ZYA
    Friend Shared Sub A(ByVal form As D, ByVal value As GroupBox)
        form.GroupBox3 = value
    End Sub
End Class

''' <summary>Sets D.cInProcTesting.</summary>
Friend NotInheritable Class LDA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1NumericEdit)
        form.cInProcTesting = value
    End Sub
End Class

''' <summary>Sets D.cCostDays.</summary>
Friend NotInheritable Class ZDA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1NumericEdit)
        form.cCostDays = value
    End Sub
End Class

''' <summary>Sets D.cDays.</summary>
Friend NotInheritable Class XKA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1NumericEdit)
        form.cDays = value
    End Sub
End Class

''' <summary>Sets D.cQCCost.</summary>
Friend NotInheritable Class PKA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1NumericEdit)
        form.cQCCost = value
    End Sub
End Class

''' <summary>Sets D.cOpCost.</summary>
Friend NotInheritable Class EKA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1NumericEdit)
        form.cOpCost = value
    End Sub
End Class

''' <summary>Sets D.cProdTime.</summary>
Friend NotInheritable Class HKA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1NumericEdit)
        form.cProdTime = value
    End Sub
End Class

''' <summary>Sets D.cPackage.</summary>
Friend NotInheritable Class KKA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1NumericEdit)
        form.cPackage = value
    End Sub
End Class

''' <summary>Sets D.Markup.</summary>
Friend NotInheritable Class YKA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1NumericEdit)
        form.Markup = value
    End Sub
End Class

''' <summary>Sets D.cShipCost.</summary>
Friend NotInheritable Class JKA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1NumericEdit)
        form.cShipCost = value
    End Sub
End Class

''' <summary>Sets D.cMixingSupply.</summary>
Friend NotInheritable Class PYA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1NumericEdit)
        form.cMixingSupply = value
    End Sub
End Class

''' <summary>Sets D.Label5.</summary>
Friend NotInheritable Class ODA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label5 = value
    End Sub
End Class

''' <summary>Sets D.Label4.</summary>
Friend NotInheritable Class VDA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label4 = value
    End Sub
End Class

''' <summary>Sets D.Label3.</summary>
Friend NotInheritable Class QDA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label3 = value
    End Sub
End Class

''' <summary>Sets D.Label2.</summary>
Friend NotInheritable Class WDA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label2 = value
    End Sub
End Class

''' <summary>Sets D.Label1.</summary>
Friend NotInheritable Class ADA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label1 = value
    End Sub
End Class

''' <summary>Sets D.Label10.</summary>
Friend NotInheritable Class CDA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label10 = value
    End Sub
End Class

''' <summary>Sets D.Label9.</summary>
Friend NotInheritable Class TKA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label9 = value
    End Sub
End Class

''' <summary>Sets D.Label8.</summary>
Friend NotInheritable Class GKA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label8 = value
    End Sub
End Class

''' <summary>Sets D.Label7.</summary>
Friend NotInheritable Class UKA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label7 = value
    End Sub
End Class

''' <summary>Sets D.Label6.</summary>
Friend NotInheritable Class RKA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label6 = value
    End Sub
End Class

''' <summary>Sets D.Label13.</summary>
Friend NotInheritable Class FKA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label13 = value
    End Sub
End Class

''' <summary>Sets D.Label12.</summary>
Friend NotInheritable Class IKA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label12 = value
    End Sub
End Class

''' <summary>Sets D.Label11.</summary>
Friend NotInheritable Class NKA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label11 = value
    End Sub
End Class

''' <summary>Sets D.Label14.</summary>
Friend NotInheritable Class LKA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label14 = value
    End Sub
End Class

''' <summary>Sets D.Label16.</summary>
Friend NotInheritable Class OKA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label16 = value
    End Sub
End Class

''' <summary>Sets D.Label15.</summary>
Friend NotInheritable Class QKA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label15 = value
    End Sub
End Class

''' <summary>Sets D.Label19.</summary>
Friend NotInheritable Class CKA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label19 = value
    End Sub
End Class

''' <summary>Sets D.Label20.</summary>
Friend NotInheritable Class XYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label20 = value
    End Sub
End Class

''' <summary>Sets D.filename.</summary>
Friend NotInheritable Class EYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.filename = value
    End Sub
End Class

''' <summary>Sets D.Label17.</summary>
Friend NotInheritable Class HYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label17 = value
    End Sub
End Class

''' <summary>Sets D.Label18.</summary>
Friend NotInheritable Class VYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.Label18 = value
    End Sub
End Class

''' <summary>Sets D.lblMixingSupplyCost.</summary>
Friend NotInheritable Class MYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Label)
        form.lblMixingSupplyCost = value
    End Sub
End Class

''' <summary>Sets D.cBulkProd.</summary>
Friend NotInheritable Class MDA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1Label)
        form.cBulkProd = value
    End Sub
End Class

''' <summary>Sets D.cRawMat.</summary>
Friend NotInheritable Class SDA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1Label)
        form.cRawMat = value
    End Sub
End Class

''' <summary>Sets D.cTotalOpsCost.</summary>
Friend NotInheritable Class BKA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1Label)
        form.cTotalOpsCost = value
    End Sub
End Class

''' <summary>Sets D.rMarkupBottle.</summary>
Friend NotInheritable Class DKA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1Label)
        form.rMarkupBottle = value
    End Sub
End Class

''' <summary>Sets D.rMarkupBatch.</summary>
Friend NotInheritable Class MKA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1Label)
        form.rMarkupBatch = value
    End Sub
End Class

''' <summary>Sets D.cFinishing.</summary>
Friend NotInheritable Class SKA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1Label)
        form.cFinishing = value
    End Sub
End Class

''' <summary>Sets D.rTotalunits.</summary>
Friend NotInheritable Class AKA
    Friend Shared Sub A(ByVal form As D, ByVal value As C1.Win.C1Input.C1Label)
        form.rTotalunits = value
    End Sub
End Class

''' <summary>Sets D.Button1.</summary>
Friend NotInheritable Class ZKA
    Friend Shared Sub A(ByVal form As D, ByVal value As Button)
        form.Button1 = value
    End Sub
End Class

''' <summary>Sets D.Button2.</summary>
Friend NotInheritable Class TYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Button)
        form.Button2 = value
    End Sub
End Class

''' <summary>Sets D.Button3.</summary>
Friend NotInheritable Class GYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Button)
        form.Button3 = value
    End Sub
End Class

''' <summary>Sets D.Button4.</summary>
Friend NotInheritable Class DYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Button)
        form.Button4 = value
    End Sub
End Class

''' <summary>Sets D.Button5.</summary>
Friend NotInheritable Class FYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Button)
        form.Button5 = value
    End Sub
End Class

''' <summary>Sets D.Button6.</summary>
Friend NotInheritable Class IYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Button)
        form.Button6 = value
    End Sub
End Class

''' <summary>Sets D.Button7.</summary>
Friend NotInheritable Class OYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Button)
        form.Button7 = value
    End Sub
End Class

''' <summary>Sets D.Button8.</summary>
Friend NotInheritable Class QYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Button)
        form.Button8 = value
    End Sub
End Class

''' <summary>Sets D.Button9.</summary>
Friend NotInheritable Class SYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Button)
        form.Button9 = value
    End Sub
End Class

''' <summary>Sets D.ContextMenuStrip1.</summary>
Friend NotInheritable Class UYA
    Friend Shared Sub A(ByVal form As D, ByVal value As ContextMenuStrip)
        form.ContextMenuStrip1 = value
    End Sub
End Class

''' <summary>Sets D.PrintStructuredCostReportToolStripMenuItem.</summary>
Friend NotInheritable Class RYA
    Friend Shared Sub A(ByVal form As D, ByVal value As ToolStripMenuItem)
        form.PrintStructuredCostReportToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets D.PrintWindowAsisToolStripMenuItem.</summary>
Friend NotInheritable Class BYA
    Friend Shared Sub A(ByVal form As D, ByVal value As ToolStripMenuItem)
        form.PrintWindowAsisToolStripMenuItem = value
    End Sub
End Class

''' <summary>Sets D.PictureBox2.</summary>
Friend NotInheritable Class KYA
    Friend Shared Sub A(ByVal form As D, ByVal value As PictureBox)
        form.PictureBox2 = value
    End Sub
End Class

''' <summary>Sets D.LinkLabel2.</summary>
Friend NotInheritable Class YYA
    Friend Shared Sub A(ByVal form As D, ByVal value As LinkLabel)
        form.LinkLabel2 = value
    End Sub
End Class

''' <summary>Sets D.PrintForm1.</summary>
Friend NotInheritable Class JYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm)
        form.PrintForm1 = value
    End Sub
End Class

''' <summary>Sets D.PrintDocument1.</summary>
Friend NotInheritable Class LYA
    Friend Shared Sub A(ByVal form As D, ByVal value As System.Drawing.Printing.PrintDocument)
        form.PrintDocument1 = value
    End Sub
End Class

''' <summary>Sets D.OpenFileDialog1.</summary>
Friend NotInheritable Class WYA
    Friend Shared Sub A(ByVal form As D, ByVal value As OpenFileDialog)
        form.OpenFileDialog1 = value
    End Sub
End Class

''' <summary>Sets D.SaveFileDialog1.</summary>
Friend NotInheritable Class AYA
    Friend Shared Sub A(ByVal form As D, ByVal value As SaveFileDialog)
        form.SaveFileDialog1 = value
    End Sub
End Class

''' <summary>Sets D.Resizer1.</summary>
Friend NotInheritable Class CYA
    Friend Shared Sub A(ByVal form As D, ByVal value As Softgroup.NetResize.NetResize)
        form.Resizer1 = value
    End Sub
End Class

''' <summary>Sets D.BetterSplitButtonReporting.</summary>
Friend NotInheritable Class XJA
    Friend Shared Sub A(ByVal form As D, ByVal value As ComponentOwl.BetterSplitButton.BetterSplitButton)
        form.BetterSplitButtonReporting = value
    End Sub
End Class

''' <summary>Sets D.chkAdjustInventoryOnCalculate.</summary>
Friend NotInheritable Class PJA
    Friend Shared Sub A(ByVal form As D, ByVal value As CheckBox)
        form.chkAdjustInventoryOnCalculate = value
    End Sub
End Class

''' <summary>Sets D.Separator1.</summary>
Friend NotInheritable Class EJA
    Friend Shared Sub A(ByVal form As D, ByVal value As LineSeparator)
        form.Separator1 = value
    End Sub
End Class

''' <summary>Sets D.Separator2.</summary>
Friend NotInheritable Class HJA
    Friend Shared Sub A(ByVal form As D, ByVal value As LineSeparator)
        form.Separator2 = value
    End Sub
End Class
