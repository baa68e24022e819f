' The window's layout: Y declares its controls but the source holds no layout for them, so this is a
' plain one: the batch size with the bottles it makes, the ingredient list, the buttons, and the
' reports menu of the split button.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class Y

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InputDialog1 = New DialogExtender.InputDialog(Me.components)
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PrintProductionSlipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToExcelSpreadsheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Batch = New System.Windows.Forms.GroupBox()
        Me.ColumnHeader0 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.batchSize = New C1.Win.C1Input.C1NumericEdit()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.totBots = New System.Windows.Forms.Label()
        Me.BatchItems = New System.Windows.Forms.ListView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.filename = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkAdjustInventoryOnCalculate = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BetterSplitButtonReporting = New ComponentOwl.BetterSplitButton.BetterSplitButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        CType(Me.batchSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Batch.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintProductionSlipToolStripMenuItem, Me.ExportToExcelSpreadsheetToolStripMenuItem, Me.PrintWindowToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'PrintProductionSlipToolStripMenuItem
        '
        Me.PrintProductionSlipToolStripMenuItem.Name = "PrintProductionSlipToolStripMenuItem"
        Me.PrintProductionSlipToolStripMenuItem.Text = "Print Production Slip"
        '
        'ExportToExcelSpreadsheetToolStripMenuItem
        '
        Me.ExportToExcelSpreadsheetToolStripMenuItem.Name = "ExportToExcelSpreadsheetToolStripMenuItem"
        Me.ExportToExcelSpreadsheetToolStripMenuItem.Text = "Export To Excel Spreadsheet"
        '
        'PrintWindowToolStripMenuItem
        '
        Me.PrintWindowToolStripMenuItem.Name = "PrintWindowToolStripMenuItem"
        Me.PrintWindowToolStripMenuItem.Text = "Print Window"
        '
        'ColumnHeader0
        '
        Me.ColumnHeader0.Text = "Ingredient"
        Me.ColumnHeader0.Width = 140
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Amount (ml)"
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Amount (L)"
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Weight (g)"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Cost"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Stock"
        Me.ColumnHeader5.Width = 80
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.Text = "Batch size (ml)"
        Me.GroupBox1.Controls.Add(Me.Label1)
        '
        'batchSize
        '
        Me.batchSize.Location = New System.Drawing.Point(125, 21)
        Me.batchSize.Name = "batchSize"
        Me.batchSize.Size = New System.Drawing.Size(90, 20)
        Me.batchSize.Value = 0D
        Me.GroupBox1.Controls.Add(Me.batchSize)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(225, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 23)
        Me.Button2.Text = "Bottles..."
        Me.GroupBox1.Controls.Add(Me.Button2)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 20)
        Me.Label2.Text = "Bottles"
        Me.GroupBox1.Controls.Add(Me.Label2)
        '
        'totBots
        '
        Me.totBots.Location = New System.Drawing.Point(125, 52)
        Me.totBots.Name = "totBots"
        Me.totBots.Size = New System.Drawing.Size(90, 20)
        Me.totBots.Text = "0"
        Me.GroupBox1.Controls.Add(Me.totBots)
        '
        'BatchItems
        '
        Me.BatchItems.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader0, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.BatchItems.Location = New System.Drawing.Point(10, 20)
        Me.BatchItems.Name = "BatchItems"
        Me.BatchItems.Size = New System.Drawing.Size(560, 300)
        Me.BatchItems.View = System.Windows.Forms.View.Details
        Me.BatchItems.FullRowSelect = True
        Me.BatchItems.GridLines = True
        Me.BatchItems.HideSelection = False
        Me.Batch.Controls.Add(Me.BatchItems)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 434)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.Text = "Recipe file"
        Me.Controls.Add(Me.Label3)
        '
        'filename
        '
        Me.filename.Location = New System.Drawing.Point(98, 434)
        Me.filename.Name = "filename"
        Me.filename.Size = New System.Drawing.Size(300, 20)
        Me.Controls.Add(Me.filename)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 458)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(560, 20)
        Me.Controls.Add(Me.Label4)
        '
        'chkAdjustInventoryOnCalculate
        '
        Me.chkAdjustInventoryOnCalculate.Location = New System.Drawing.Point(330, 20)
        Me.chkAdjustInventoryOnCalculate.Name = "chkAdjustInventoryOnCalculate"
        Me.chkAdjustInventoryOnCalculate.Size = New System.Drawing.Size(250, 20)
        Me.chkAdjustInventoryOnCalculate.Text = "Adjust the inventory when calculating"
        Me.Controls.Add(Me.chkAdjustInventoryOnCalculate)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 486)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 23)
        Me.Button1.Text = "Calculate"
        Me.Controls.Add(Me.Button1)
        '
        'BetterSplitButtonReporting
        '
        Me.BetterSplitButtonReporting.Location = New System.Drawing.Point(98, 486)
        Me.BetterSplitButtonReporting.Name = "BetterSplitButtonReporting"
        Me.BetterSplitButtonReporting.Size = New System.Drawing.Size(100, 23)
        Me.BetterSplitButtonReporting.Text = "Reports"
        Me.BetterSplitButtonReporting.DropDownMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.BetterSplitButtonReporting)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(204, 486)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 23)
        Me.Button3.Text = "Save"
        Me.Controls.Add(Me.Button3)
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(290, 486)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 23)
        Me.Button4.Text = "Open"
        Me.Controls.Add(Me.Button4)
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(376, 486)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 23)
        Me.Button5.Text = "Costs..."
        Me.Controls.Add(Me.Button5)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(462, 486)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 23)
        Me.Button6.Text = "Prices..."
        Me.Controls.Add(Me.Button6)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(510, 520)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 23)
        Me.Button7.Text = "Close"
        Me.Controls.Add(Me.Button7)
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(12, 520)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.Image = Global.A.My.Resources.Resources.help_blue_16
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Controls.Add(Me.PictureBox2)
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Location = New System.Drawing.Point(38, 522)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(250, 20)
        Me.LinkLabel2.Text = "Buy the commercial add-in"
        Me.Controls.Add(Me.LinkLabel2)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(310, 84)
        Me.GroupBox1.Text = "Batch Size"
        Me.Controls.Add(Me.GroupBox1)
        '
        'Batch
        '
        Me.Batch.Location = New System.Drawing.Point(12, 104)
        Me.Batch.Name = "Batch"
        Me.Batch.Size = New System.Drawing.Size(580, 326)
        Me.Batch.Text = "Ingredients"
        Me.Controls.Add(Me.Batch)
        '
        'PrintForm1
        '
        Me.PrintForm1.Form = Me
        '
        'Resizer1
        '
        Me.Resizer1.ParentControl = Me
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.DefaultExt = "xml"
        '
        'Y
        '
        Me.ClientSize = New System.Drawing.Size(604, 552)
        Me.Name = "Y"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Batch Production"
        CType(Me.batchSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Batch.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
