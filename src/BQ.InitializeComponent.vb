' The window's layout: BQ declares its controls but the source holds no layout for them, so this is a
' plain one: the ingredient sizes and costs with the recipe's targets, the costs that result, the
' prices of a few bottle sizes, the chart and the print and save buttons.
Partial Public NotInheritable Class BQ

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog3 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.AsSimpleListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChartOnlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DetailedReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintAsTextListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveChartAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NicSize = New C1.Win.C1Input.C1NumericEdit()
        Me.NicCost = New C1.Win.C1Input.C1NumericEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PGSize = New C1.Win.C1Input.C1NumericEdit()
        Me.PGCost = New C1.Win.C1Input.C1NumericEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.VGSize = New C1.Win.C1Input.C1NumericEdit()
        Me.VGCost = New C1.Win.C1Input.C1NumericEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FlavSize = New C1.Win.C1Input.C1NumericEdit()
        Me.FlavCost = New C1.Win.C1Input.C1NumericEdit()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.PGASize = New C1.Win.C1Input.C1NumericEdit()
        Me.PGACost = New C1.Win.C1Input.C1NumericEdit()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.targetAmount = New C1.Win.C1Input.C1NumericEdit()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.targetNic = New C1.Win.C1Input.C1NumericEdit()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.baseNicPct = New C1.Win.C1Input.C1NumericEdit()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.baseNicPG = New C1.Win.C1Input.C1NumericEdit()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.baseNicVG = New C1.Win.C1Input.C1NumericEdit()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.targetPGPct = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.targetVGPct = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.targetFlavorPct = New C1.Win.C1Input.C1NumericEdit()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.targetPGA = New C1.Win.C1Input.C1NumericEdit()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lblSizeUnits = New System.Windows.Forms.Label()
        Me.RadioButtonML = New System.Windows.Forms.RadioButton()
        Me.RadioButtonL = New System.Windows.Forms.RadioButton()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.rNicPerMl = New C1.Win.C1Input.C1Label()
        Me.rNicCost = New C1.Win.C1Input.C1Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.rPGPerMl = New C1.Win.C1Input.C1Label()
        Me.rPGCost = New C1.Win.C1Input.C1Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.rVGPerMl = New C1.Win.C1Input.C1Label()
        Me.rVGCost = New C1.Win.C1Input.C1Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.rFlavPerMl = New C1.Win.C1Input.C1Label()
        Me.rFlavCost = New C1.Win.C1Input.C1Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.rPGAPerMl = New C1.Win.C1Input.C1Label()
        Me.rPGACost = New C1.Win.C1Input.C1Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.rTotalperMl = New C1.Win.C1Input.C1Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.rTotal100 = New C1.Win.C1Input.C1Label()
        Me.CostLabel = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.price10 = New C1.Win.C1Input.C1Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.price30 = New C1.Win.C1Input.C1Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.price50 = New C1.Win.C1Input.C1Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.price100 = New C1.Win.C1Input.C1Label()
        Me.lblRounded = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.UseMultiple = New System.Windows.Forms.CheckBox()
        Me.MultBut = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.OtherChart = New C1.Win.C1Chart.C1Chart()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BetterSplitButtonPrintSave = New ComponentOwl.BetterSplitButton.BetterSplitButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        CType(Me.NicSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NicCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PGSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PGCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlavSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlavCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PGASize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PGACost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.targetAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.targetNic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baseNicPct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baseNicPG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baseNicVG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.targetFlavorPct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.targetPGA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rNicPerMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rNicCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rPGPerMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rPGCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rVGPerMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rVGCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rFlavPerMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rFlavCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rPGAPerMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rPGACost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rTotalperMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rTotal100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.price10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.price30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.price50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.price100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AsSimpleListToolStripMenuItem, Me.ChartOnlyToolStripMenuItem, Me.ToolStripMenuItem1, Me.DetailedReportToolStripMenuItem, Me.PrintAsTextListToolStripMenuItem, Me.SaveChartAsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'AsSimpleListToolStripMenuItem
        '
        Me.AsSimpleListToolStripMenuItem.Name = "AsSimpleListToolStripMenuItem"
        Me.AsSimpleListToolStripMenuItem.Text = "As Simple List"
        '
        'ChartOnlyToolStripMenuItem
        '
        Me.ChartOnlyToolStripMenuItem.Name = "ChartOnlyToolStripMenuItem"
        Me.ChartOnlyToolStripMenuItem.Text = "Chart Only"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'DetailedReportToolStripMenuItem
        '
        Me.DetailedReportToolStripMenuItem.Name = "DetailedReportToolStripMenuItem"
        Me.DetailedReportToolStripMenuItem.Text = "Detailed Report"
        '
        'PrintAsTextListToolStripMenuItem
        '
        Me.PrintAsTextListToolStripMenuItem.Name = "PrintAsTextListToolStripMenuItem"
        Me.PrintAsTextListToolStripMenuItem.Text = "Print As Text List"
        '
        'SaveChartAsToolStripMenuItem
        '
        Me.SaveChartAsToolStripMenuItem.Name = "SaveChartAsToolStripMenuItem"
        Me.SaveChartAsToolStripMenuItem.Text = "Save Chart As..."
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(110, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 20)
        Me.Label9.Text = "Size (ml)"
        Me.GroupBox1.Controls.Add(Me.Label9)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(200, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 20)
        Me.Label10.Text = "Cost"
        Me.GroupBox1.Controls.Add(Me.Label10)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 20)
        Me.Label1.Text = "Nicotine"
        Me.GroupBox1.Controls.Add(Me.Label1)
        '
        'NicSize
        '
        Me.NicSize.Location = New System.Drawing.Point(110, 44)
        Me.NicSize.Name = "NicSize"
        Me.NicSize.Size = New System.Drawing.Size(80, 20)
        Me.NicSize.Value = 0D
        Me.GroupBox1.Controls.Add(Me.NicSize)
        '
        'NicCost
        '
        Me.NicCost.Location = New System.Drawing.Point(200, 44)
        Me.NicCost.Name = "NicCost"
        Me.NicCost.Size = New System.Drawing.Size(80, 20)
        Me.NicCost.Value = 0D
        Me.GroupBox1.Controls.Add(Me.NicCost)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 20)
        Me.Label6.Text = "PG"
        Me.GroupBox1.Controls.Add(Me.Label6)
        '
        'PGSize
        '
        Me.PGSize.Location = New System.Drawing.Point(110, 70)
        Me.PGSize.Name = "PGSize"
        Me.PGSize.Size = New System.Drawing.Size(80, 20)
        Me.PGSize.Value = 0D
        Me.GroupBox1.Controls.Add(Me.PGSize)
        '
        'PGCost
        '
        Me.PGCost.Location = New System.Drawing.Point(200, 70)
        Me.PGCost.Name = "PGCost"
        Me.PGCost.Size = New System.Drawing.Size(80, 20)
        Me.PGCost.Value = 0D
        Me.GroupBox1.Controls.Add(Me.PGCost)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 20)
        Me.Label7.Text = "VG"
        Me.GroupBox1.Controls.Add(Me.Label7)
        '
        'VGSize
        '
        Me.VGSize.Location = New System.Drawing.Point(110, 96)
        Me.VGSize.Name = "VGSize"
        Me.VGSize.Size = New System.Drawing.Size(80, 20)
        Me.VGSize.Value = 0D
        Me.GroupBox1.Controls.Add(Me.VGSize)
        '
        'VGCost
        '
        Me.VGCost.Location = New System.Drawing.Point(200, 96)
        Me.VGCost.Name = "VGCost"
        Me.VGCost.Size = New System.Drawing.Size(80, 20)
        Me.VGCost.Value = 0D
        Me.GroupBox1.Controls.Add(Me.VGCost)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 20)
        Me.Label8.Text = "Flavor"
        Me.GroupBox1.Controls.Add(Me.Label8)
        '
        'FlavSize
        '
        Me.FlavSize.Location = New System.Drawing.Point(110, 122)
        Me.FlavSize.Name = "FlavSize"
        Me.FlavSize.Size = New System.Drawing.Size(80, 20)
        Me.FlavSize.Value = 0D
        Me.GroupBox1.Controls.Add(Me.FlavSize)
        '
        'FlavCost
        '
        Me.FlavCost.Location = New System.Drawing.Point(200, 122)
        Me.FlavCost.Name = "FlavCost"
        Me.FlavCost.Size = New System.Drawing.Size(80, 20)
        Me.FlavCost.Value = 0D
        Me.GroupBox1.Controls.Add(Me.FlavCost)
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(10, 151)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(95, 20)
        Me.Label44.Text = "PGA"
        Me.GroupBox1.Controls.Add(Me.Label44)
        '
        'PGASize
        '
        Me.PGASize.Location = New System.Drawing.Point(110, 148)
        Me.PGASize.Name = "PGASize"
        Me.PGASize.Size = New System.Drawing.Size(80, 20)
        Me.PGASize.Value = 0D
        Me.GroupBox1.Controls.Add(Me.PGASize)
        '
        'PGACost
        '
        Me.PGACost.Location = New System.Drawing.Point(200, 148)
        Me.PGACost.Name = "PGACost"
        Me.PGACost.Size = New System.Drawing.Size(80, 20)
        Me.PGACost.Value = 0D
        Me.GroupBox1.Controls.Add(Me.PGACost)
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(10, 180)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(200, 20)
        Me.Label35.Text = "Targets"
        Me.GroupBox1.Controls.Add(Me.Label35)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 207)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 20)
        Me.Label11.Text = "Amount to make"
        Me.GroupBox1.Controls.Add(Me.Label11)
        '
        'targetAmount
        '
        Me.targetAmount.Location = New System.Drawing.Point(110, 204)
        Me.targetAmount.Name = "targetAmount"
        Me.targetAmount.Size = New System.Drawing.Size(80, 20)
        Me.targetAmount.Value = 0D
        Me.GroupBox1.Controls.Add(Me.targetAmount)
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(200, 207)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 20)
        Me.Label26.Text = "ml"
        Me.GroupBox1.Controls.Add(Me.Label26)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 233)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 20)
        Me.Label12.Text = "Target nicotine"
        Me.GroupBox1.Controls.Add(Me.Label12)
        '
        'targetNic
        '
        Me.targetNic.Location = New System.Drawing.Point(110, 230)
        Me.targetNic.Name = "targetNic"
        Me.targetNic.Size = New System.Drawing.Size(80, 20)
        Me.targetNic.Value = 0D
        Me.GroupBox1.Controls.Add(Me.targetNic)
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(200, 233)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 20)
        Me.Label27.Text = "mg/ml"
        Me.GroupBox1.Controls.Add(Me.Label27)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 259)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 20)
        Me.Label13.Text = "Nicotine base"
        Me.GroupBox1.Controls.Add(Me.Label13)
        '
        'baseNicPct
        '
        Me.baseNicPct.Location = New System.Drawing.Point(110, 256)
        Me.baseNicPct.Name = "baseNicPct"
        Me.baseNicPct.Size = New System.Drawing.Size(80, 20)
        Me.baseNicPct.Value = 0D
        Me.GroupBox1.Controls.Add(Me.baseNicPct)
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(200, 259)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 20)
        Me.Label28.Text = "mg/ml"
        Me.GroupBox1.Controls.Add(Me.Label28)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 285)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 20)
        Me.Label2.Text = "Base PG"
        Me.GroupBox1.Controls.Add(Me.Label2)
        '
        'baseNicPG
        '
        Me.baseNicPG.Location = New System.Drawing.Point(110, 282)
        Me.baseNicPG.Name = "baseNicPG"
        Me.baseNicPG.Size = New System.Drawing.Size(80, 20)
        Me.baseNicPG.Value = 0D
        Me.GroupBox1.Controls.Add(Me.baseNicPG)
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(200, 285)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 20)
        Me.Label29.Text = "%"
        Me.GroupBox1.Controls.Add(Me.Label29)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 311)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 20)
        Me.Label3.Text = "Base VG"
        Me.GroupBox1.Controls.Add(Me.Label3)
        '
        'baseNicVG
        '
        Me.baseNicVG.Location = New System.Drawing.Point(110, 308)
        Me.baseNicVG.Name = "baseNicVG"
        Me.baseNicVG.Size = New System.Drawing.Size(80, 20)
        Me.baseNicVG.Value = 0D
        Me.GroupBox1.Controls.Add(Me.baseNicVG)
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(200, 311)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(60, 20)
        Me.Label30.Text = "%"
        Me.GroupBox1.Controls.Add(Me.Label30)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(10, 337)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 20)
        Me.Label14.Text = "Target PG"
        Me.GroupBox1.Controls.Add(Me.Label14)
        '
        'targetPGPct
        '
        Me.targetPGPct.Location = New System.Drawing.Point(110, 334)
        Me.targetPGPct.Name = "targetPGPct"
        Me.targetPGPct.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox1.Controls.Add(Me.targetPGPct)
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(200, 337)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 20)
        Me.Label31.Text = "%"
        Me.GroupBox1.Controls.Add(Me.Label31)
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 363)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(95, 20)
        Me.Label15.Text = "Target VG"
        Me.GroupBox1.Controls.Add(Me.Label15)
        '
        'targetVGPct
        '
        Me.targetVGPct.Location = New System.Drawing.Point(110, 360)
        Me.targetVGPct.Name = "targetVGPct"
        Me.targetVGPct.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox1.Controls.Add(Me.targetVGPct)
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(200, 363)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 20)
        Me.Label32.Text = "%"
        Me.GroupBox1.Controls.Add(Me.Label32)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 389)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 20)
        Me.Label16.Text = "Flavor"
        Me.GroupBox1.Controls.Add(Me.Label16)
        '
        'targetFlavorPct
        '
        Me.targetFlavorPct.Location = New System.Drawing.Point(110, 386)
        Me.targetFlavorPct.Name = "targetFlavorPct"
        Me.targetFlavorPct.Size = New System.Drawing.Size(80, 20)
        Me.targetFlavorPct.Value = 0D
        Me.GroupBox1.Controls.Add(Me.targetFlavorPct)
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(200, 389)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 20)
        Me.Label33.Text = "%"
        Me.GroupBox1.Controls.Add(Me.Label33)
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(10, 415)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(95, 20)
        Me.Label17.Text = "PGA"
        Me.GroupBox1.Controls.Add(Me.Label17)
        '
        'targetPGA
        '
        Me.targetPGA.Location = New System.Drawing.Point(110, 412)
        Me.targetPGA.Name = "targetPGA"
        Me.targetPGA.Size = New System.Drawing.Size(80, 20)
        Me.targetPGA.Value = 0D
        Me.GroupBox1.Controls.Add(Me.targetPGA)
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(200, 415)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 20)
        Me.Label34.Text = "%"
        Me.GroupBox1.Controls.Add(Me.Label34)
        '
        'lblSizeUnits
        '
        Me.lblSizeUnits.Location = New System.Drawing.Point(10, 22)
        Me.lblSizeUnits.Name = "lblSizeUnits"
        Me.lblSizeUnits.Size = New System.Drawing.Size(70, 20)
        Me.lblSizeUnits.Text = "Sizes in"
        Me.GroupBox3.Controls.Add(Me.lblSizeUnits)
        '
        'RadioButtonML
        '
        Me.RadioButtonML.Location = New System.Drawing.Point(90, 20)
        Me.RadioButtonML.Name = "RadioButtonML"
        Me.RadioButtonML.Size = New System.Drawing.Size(50, 20)
        Me.RadioButtonML.Text = "ml"
        Me.RadioButtonML.Checked = True
        Me.GroupBox3.Controls.Add(Me.RadioButtonML)
        '
        'RadioButtonL
        '
        Me.RadioButtonL.Location = New System.Drawing.Point(150, 20)
        Me.RadioButtonL.Name = "RadioButtonL"
        Me.RadioButtonL.Size = New System.Drawing.Size(50, 20)
        Me.RadioButtonL.Text = "L"
        Me.GroupBox3.Controls.Add(Me.RadioButtonL)
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(10, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(95, 20)
        Me.Label37.Text = "Ingredient"
        Me.GroupBox2.Controls.Add(Me.Label37)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(110, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 20)
        Me.Label18.Text = "Per ml"
        Me.GroupBox2.Controls.Add(Me.Label18)
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(200, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 20)
        Me.Label19.Text = "In the mix"
        Me.GroupBox2.Controls.Add(Me.Label19)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(95, 20)
        Me.Label20.Text = "Nicotine"
        Me.GroupBox2.Controls.Add(Me.Label20)
        '
        'rNicPerMl
        '
        Me.rNicPerMl.Location = New System.Drawing.Point(110, 44)
        Me.rNicPerMl.Name = "rNicPerMl"
        Me.rNicPerMl.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.rNicPerMl)
        '
        'rNicCost
        '
        Me.rNicCost.Location = New System.Drawing.Point(200, 44)
        Me.rNicCost.Name = "rNicCost"
        Me.rNicCost.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.rNicCost)
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 70)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(95, 20)
        Me.Label21.Text = "PG"
        Me.GroupBox2.Controls.Add(Me.Label21)
        '
        'rPGPerMl
        '
        Me.rPGPerMl.Location = New System.Drawing.Point(110, 70)
        Me.rPGPerMl.Name = "rPGPerMl"
        Me.rPGPerMl.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.rPGPerMl)
        '
        'rPGCost
        '
        Me.rPGCost.Location = New System.Drawing.Point(200, 70)
        Me.rPGCost.Name = "rPGCost"
        Me.rPGCost.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.rPGCost)
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(10, 96)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(95, 20)
        Me.Label22.Text = "VG"
        Me.GroupBox2.Controls.Add(Me.Label22)
        '
        'rVGPerMl
        '
        Me.rVGPerMl.Location = New System.Drawing.Point(110, 96)
        Me.rVGPerMl.Name = "rVGPerMl"
        Me.rVGPerMl.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.rVGPerMl)
        '
        'rVGCost
        '
        Me.rVGCost.Location = New System.Drawing.Point(200, 96)
        Me.rVGCost.Name = "rVGCost"
        Me.rVGCost.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.rVGCost)
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(10, 122)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 20)
        Me.Label23.Text = "Flavor"
        Me.GroupBox2.Controls.Add(Me.Label23)
        '
        'rFlavPerMl
        '
        Me.rFlavPerMl.Location = New System.Drawing.Point(110, 122)
        Me.rFlavPerMl.Name = "rFlavPerMl"
        Me.rFlavPerMl.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.rFlavPerMl)
        '
        'rFlavCost
        '
        Me.rFlavCost.Location = New System.Drawing.Point(200, 122)
        Me.rFlavCost.Name = "rFlavCost"
        Me.rFlavCost.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.rFlavCost)
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(10, 148)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(95, 20)
        Me.Label45.Text = "PGA"
        Me.GroupBox2.Controls.Add(Me.Label45)
        '
        'rPGAPerMl
        '
        Me.rPGAPerMl.Location = New System.Drawing.Point(110, 148)
        Me.rPGAPerMl.Name = "rPGAPerMl"
        Me.rPGAPerMl.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.rPGAPerMl)
        '
        'rPGACost
        '
        Me.rPGACost.Location = New System.Drawing.Point(200, 148)
        Me.rPGACost.Name = "rPGACost"
        Me.rPGACost.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.rPGACost)
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 180)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(95, 20)
        Me.Label24.Text = "Total per ml"
        Me.GroupBox2.Controls.Add(Me.Label24)
        '
        'rTotalperMl
        '
        Me.rTotalperMl.Location = New System.Drawing.Point(110, 180)
        Me.rTotalperMl.Name = "rTotalperMl"
        Me.rTotalperMl.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.rTotalperMl)
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(10, 206)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(95, 20)
        Me.Label25.Text = "Total per 100 ml"
        Me.GroupBox2.Controls.Add(Me.Label25)
        '
        'rTotal100
        '
        Me.rTotal100.Location = New System.Drawing.Point(110, 206)
        Me.rTotal100.Name = "rTotal100"
        Me.rTotal100.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.rTotal100)
        '
        'CostLabel
        '
        Me.CostLabel.Location = New System.Drawing.Point(200, 180)
        Me.CostLabel.Name = "CostLabel"
        Me.CostLabel.Size = New System.Drawing.Size(80, 20)
        Me.CostLabel.Text = "Cost"
        Me.GroupBox2.Controls.Add(Me.CostLabel)
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(200, 206)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.Label38)
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(10, 240)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(200, 20)
        Me.Label42.Text = "Prices"
        Me.GroupBox2.Controls.Add(Me.Label42)
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(10, 264)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(95, 20)
        Me.Label36.Text = "10 ml"
        Me.GroupBox2.Controls.Add(Me.Label36)
        '
        'price10
        '
        Me.price10.Location = New System.Drawing.Point(110, 264)
        Me.price10.Name = "price10"
        Me.price10.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.price10)
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(10, 290)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(95, 20)
        Me.Label39.Text = "30 ml"
        Me.GroupBox2.Controls.Add(Me.Label39)
        '
        'price30
        '
        Me.price30.Location = New System.Drawing.Point(110, 290)
        Me.price30.Name = "price30"
        Me.price30.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.price30)
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(10, 316)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(95, 20)
        Me.Label40.Text = "50 ml"
        Me.GroupBox2.Controls.Add(Me.Label40)
        '
        'price50
        '
        Me.price50.Location = New System.Drawing.Point(110, 316)
        Me.price50.Name = "price50"
        Me.price50.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.price50)
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(10, 342)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(95, 20)
        Me.Label41.Text = "100 ml"
        Me.GroupBox2.Controls.Add(Me.Label41)
        '
        'price100
        '
        Me.price100.Location = New System.Drawing.Point(110, 342)
        Me.price100.Name = "price100"
        Me.price100.Size = New System.Drawing.Size(80, 20)
        Me.GroupBox2.Controls.Add(Me.price100)
        '
        'lblRounded
        '
        Me.lblRounded.Location = New System.Drawing.Point(200, 264)
        Me.lblRounded.Name = "lblRounded"
        Me.lblRounded.Size = New System.Drawing.Size(80, 20)
        Me.lblRounded.Text = "(rounded)"
        Me.GroupBox2.Controls.Add(Me.lblRounded)
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(10, 374)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(95, 20)
        Me.Label46.Text = "Bottles"
        Me.GroupBox2.Controls.Add(Me.Label46)
        '
        'UseMultiple
        '
        Me.UseMultiple.Location = New System.Drawing.Point(110, 372)
        Me.UseMultiple.Name = "UseMultiple"
        Me.UseMultiple.Size = New System.Drawing.Size(120, 20)
        Me.UseMultiple.Text = "Several bottles"
        Me.GroupBox2.Controls.Add(Me.UseMultiple)
        '
        'MultBut
        '
        Me.MultBut.Location = New System.Drawing.Point(240, 370)
        Me.MultBut.Name = "MultBut"
        Me.MultBut.Size = New System.Drawing.Size(60, 23)
        Me.MultBut.Text = "Multiply"
        Me.GroupBox2.Controls.Add(Me.MultBut)
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(10, 400)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(95, 20)
        Me.GroupBox2.Controls.Add(Me.Label47)
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(110, 400)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(190, 20)
        Me.GroupBox2.Controls.Add(Me.Label43)
        '
        'OtherChart
        '
        Me.OtherChart.Location = New System.Drawing.Point(640, 12)
        Me.OtherChart.Name = "OtherChart"
        Me.OtherChart.Size = New System.Drawing.Size(300, 20)
        Me.OtherChart.Text = "300"
        Me.Controls.Add(Me.OtherChart)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 500)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 23)
        Me.Button1.Text = "Calculate"
        Me.Controls.Add(Me.Button1)
        '
        'BetterSplitButtonPrintSave
        '
        Me.BetterSplitButtonPrintSave.Location = New System.Drawing.Point(108, 500)
        Me.BetterSplitButtonPrintSave.Name = "BetterSplitButtonPrintSave"
        Me.BetterSplitButtonPrintSave.Size = New System.Drawing.Size(110, 23)
        Me.BetterSplitButtonPrintSave.Text = "Print / Save"
        Me.BetterSplitButtonPrintSave.DropDownMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.BetterSplitButtonPrintSave)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(224, 500)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 23)
        Me.Button2.Text = "Print"
        Me.Controls.Add(Me.Button2)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(320, 500)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 23)
        Me.Button3.Text = "Save"
        Me.Controls.Add(Me.Button3)
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(416, 500)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 23)
        Me.Button5.Text = "Open"
        Me.Controls.Add(Me.Button5)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(512, 500)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(90, 23)
        Me.Button6.Text = "Save As"
        Me.Controls.Add(Me.Button6)
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(850, 500)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 23)
        Me.Button4.Text = "Close"
        Me.Controls.Add(Me.Button4)
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(640, 330)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.Image = Global.A.My.Resources.Resources._1418566459_Help
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Controls.Add(Me.PictureBox2)
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Location = New System.Drawing.Point(670, 334)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(120, 20)
        Me.LinkLabel2.Text = "Learn more"
        Me.Controls.Add(Me.LinkLabel2)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 480)
        Me.GroupBox1.Text = "Ingredients"
        Me.Controls.Add(Me.GroupBox1)
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(320, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(310, 430)
        Me.GroupBox2.Text = "Cost"
        Me.Controls.Add(Me.GroupBox2)
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(320, 446)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(310, 48)
        Me.GroupBox3.Text = "Units"
        Me.Controls.Add(Me.GroupBox3)
        '
        'PrintForm1
        '
        Me.PrintForm1.Form = Me
        '
        'Resizer1
        '
        Me.Resizer1.ParentControl = Me
        '
        'BQ
        '
        Me.ClientSize = New System.Drawing.Size(952, 535)
        Me.Name = "BQ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "E-Liquid Cost Calculator"
        CType(Me.NicSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NicCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PGSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PGCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlavSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlavCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PGASize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PGACost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.targetAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.targetNic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baseNicPct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baseNicPG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baseNicVG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.targetFlavorPct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.targetPGA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rNicPerMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rNicCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rPGPerMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rPGCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rVGPerMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rVGCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rFlavPerMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rFlavCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rPGAPerMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rPGACost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rTotalperMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rTotal100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.price10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.price30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.price50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.price100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
