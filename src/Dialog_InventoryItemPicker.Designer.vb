<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_InventoryItemPicker
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblInventory = New System.Windows.Forms.Label()
        Me.btnAddAll = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.IngredientsInventoryTableAdapter1 = New JuiceGrinder.InvDBDatasetTableAdapters.IngredientsInventoryTableAdapter()
        Me.InvDBDataset1 = New JuiceGrinder.InvDBDataset()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintShoppingListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToTextFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListView1 = New PrintableListView.PrintableListView()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddInventoryItemToShoppingListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManuallyTypeItemForShoppingListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BetterSplitButtonPrintSave = New ComponentOwl.BetterSplitButton.BetterSplitButton()
        Me.BetterSplitButtonAddFromInventory = New ComponentOwl.BetterSplitButton.BetterSplitButton()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnAddAllExpired = New System.Windows.Forms.Button()
        Me.NetworkUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.NetworkUpdateDataset = New System.ComponentModel.BackgroundWorker()
        CType(Me.InvDBDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblInventory
        '
        Me.lblInventory.Location = New System.Drawing.Point(12, 12)
        Me.lblInventory.Name = "lblInventory"
        Me.lblInventory.Size = New System.Drawing.Size(304, 13)
        Me.lblInventory.TabIndex = 5
        Me.lblInventory.Text = "Double-click or press Enter to add the highlighted items to the list"
        '
        'btnAddAll
        '
        Me.btnAddAll.Location = New System.Drawing.Point(418, 7)
        Me.btnAddAll.Name = "btnAddAll"
        Me.btnAddAll.Size = New System.Drawing.Size(114, 22)
        Me.btnAddAll.TabIndex = 7
        Me.btnAddAll.Text = "Add All Items"
        Me.btnAddAll.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(418, 34)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(114, 22)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Clear ShoppingList"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'IngredientsInventoryTableAdapter1
        '
        Me.IngredientsInventoryTableAdapter1.ClearBeforeFill = True
        '
        'InvDBDataset1
        '
        Me.InvDBDataset1.DataSetName = "InvDBDataset"
        Me.InvDBDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(418, 61)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 22)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Remove All Selected"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintShoppingListToolStripMenuItem, Me.SaveToTextFileToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(175, 48)
        '
        'PrintShoppingListToolStripMenuItem
        '
        Me.PrintShoppingListToolStripMenuItem.Image = Global.A.My.Resources.Resources.printer
        Me.PrintShoppingListToolStripMenuItem.Name = "PrintShoppingListToolStripMenuItem"
        Me.PrintShoppingListToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.PrintShoppingListToolStripMenuItem.Text = "Print Shopping List"
        '
        'SaveToTextFileToolStripMenuItem
        '
        Me.SaveToTextFileToolStripMenuItem.Image = Global.A.My.Resources.Resources.disk
        Me.SaveToTextFileToolStripMenuItem.Name = "SaveToTextFileToolStripMenuItem"
        Me.SaveToTextFileToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.SaveToTextFileToolStripMenuItem.Text = "Save to text file"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4})
        Me.ListView1.FitToPage = True
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(12, 28)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(300, 243)
        Me.ListView1.TabIndex = 28
        Me.ListView1.Title = ""
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Product"
        Me.ColumnHeader3.Width = 180
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Units"
        Me.ColumnHeader4.Width = 100
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "txt"
        Me.SaveFileDialog1.FileName = "ShoppingList"
        Me.SaveFileDialog1.Filter = "TextFiles|*.txt"
        Me.SaveFileDialog1.Title = "Save Shopping List"
        '
        'Resizer1
        '
        Me.Resizer1.AutoCenterForm = False
        Me.Resizer1.Enabled = False
        Me.Resizer1.FontResize = True
        Me.Resizer1.ParentControl = Me
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.A.My.Resources.Resources.nuvola_help
        Me.PictureBox2.Location = New System.Drawing.Point(531, 92)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(324, 95)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(201, 34)
        Me.LinkLabel2.TabIndex = 15
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "If this dialog says there is not enough product in the inventory, click here"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddInventoryItemToShoppingListToolStripMenuItem, Me.ManuallyTypeItemForShoppingListToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(172, 48)
        Me.ContextMenuStrip2.Text = "Add From Inventory"
        '
        'AddInventoryItemToShoppingListToolStripMenuItem
        '
        Me.AddInventoryItemToShoppingListToolStripMenuItem.Image = Global.A.My.Resources.Resources.basket_add
        Me.AddInventoryItemToShoppingListToolStripMenuItem.Name = "AddInventoryItemToShoppingListToolStripMenuItem"
        Me.AddInventoryItemToShoppingListToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AddInventoryItemToShoppingListToolStripMenuItem.Text = "Add product to inventory"
        '
        'ManuallyTypeItemForShoppingListToolStripMenuItem
        '
        Me.ManuallyTypeItemForShoppingListToolStripMenuItem.Image = Global.A.My.Resources.Resources.compose
        Me.ManuallyTypeItemForShoppingListToolStripMenuItem.Name = "ManuallyTypeItemForShoppingListToolStripMenuItem"
        Me.ManuallyTypeItemForShoppingListToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ManuallyTypeItemForShoppingListToolStripMenuItem.Text = "Manually type item"
        '
        'BetterSplitButtonPrintSave
        '
        Me.BetterSplitButtonPrintSave.AutoSize = True
        Me.BetterSplitButtonPrintSave.ContextMenuStrip = Me.ContextMenuStrip1
        Me.BetterSplitButtonPrintSave.Location = New System.Drawing.Point(418, 91)
        Me.BetterSplitButtonPrintSave.Name = "BetterSplitButtonPrintSave"
        Me.BetterSplitButtonPrintSave.Size = New System.Drawing.Size(107, 30)
        Me.BetterSplitButtonPrintSave.TabIndex = 17
        Me.BetterSplitButtonPrintSave.Text = "&Print Shopping List"
        '
        'BetterSplitButtonAddFromInventory
        '
        Me.BetterSplitButtonAddFromInventory.AutoSize = True
        Me.BetterSplitButtonAddFromInventory.ContextMenuStrip = Me.ContextMenuStrip2
        Me.BetterSplitButtonAddFromInventory.Location = New System.Drawing.Point(418, 125)
        Me.BetterSplitButtonAddFromInventory.Name = "BetterSplitButtonAddFromInventory"
        Me.BetterSplitButtonAddFromInventory.Size = New System.Drawing.Size(107, 30)
        Me.BetterSplitButtonAddFromInventory.TabIndex = 19
        Me.BetterSplitButtonAddFromInventory.Text = "&Add From Inventory"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(418, 237)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(114, 32)
        Me.btnClose.TabIndex = 29
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnAddAllExpired
        '
        Me.btnAddAllExpired.Location = New System.Drawing.Point(418, 183)
        Me.btnAddAllExpired.Name = "btnAddAllExpired"
        Me.btnAddAllExpired.Size = New System.Drawing.Size(114, 22)
        Me.btnAddAllExpired.TabIndex = 30
        Me.btnAddAllExpired.Text = "Add All Expired Items"
        Me.btnAddAllExpired.UseVisualStyleBackColor = True
        '
        'NetworkUpdateTimer
        '
        Me.NetworkUpdateTimer.Interval = 1000
        '
        'Dialog_InventoryItemPicker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(544, 281)
        Me.Controls.Add(Me.btnAddAllExpired)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.BetterSplitButtonAddFromInventory)
        Me.Controls.Add(Me.BetterSplitButtonPrintSave)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btnAddAll)
        Me.Controls.Add(Me.lblInventory)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(330, 160)
        Me.Name = "Dialog_InventoryItemPicker"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Shopping List"
        CType(Me.InvDBDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblInventory As Label
    Friend WithEvents btnAddAll As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents IngredientsInventoryTableAdapter1 As JuiceGrinder.InvDBDatasetTableAdapters.IngredientsInventoryTableAdapter
    Friend WithEvents InvDBDataset1 As JuiceGrinder.InvDBDataset
    Friend WithEvents Button1 As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents PrintShoppingListToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToTextFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents AddInventoryItemToShoppingListToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ManuallyTypeItemForShoppingListToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BetterSplitButtonPrintSave As ComponentOwl.BetterSplitButton.BetterSplitButton
    Friend WithEvents BetterSplitButtonAddFromInventory As ComponentOwl.BetterSplitButton.BetterSplitButton
    Public WithEvents ListView1 As PrintableListView.PrintableListView
    Friend WithEvents btnClose As Button
    Friend WithEvents btnAddAllExpired As Button
    Friend WithEvents NetworkUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents NetworkUpdateDataset As System.ComponentModel.BackgroundWorker
End Class
