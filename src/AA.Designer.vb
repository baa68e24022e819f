<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AA
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AA))
        Me.Separator1 = New LineSeparator()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.grid = New DevExpress.XtraGrid.GridControl()
        Me.JlSales1 = New JuiceGrinder.JLSalesSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFlavorName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNicLevel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBatchNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colSoldBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ControlNavigator1 = New DevExpress.XtraEditors.ControlNavigator()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintBatchListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintAsSeenOnScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToExcelWorkbookxlsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsTextListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToPDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomReportDesignerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RepairDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportDatabaseToXMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportSalesRecordsToCSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecipeNamefromMainWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.JuiceSalesTableAdapter = New JuiceGrinder.JLSalesSetTableAdapters.JuiceSalesTableAdapter()
        Me.VistaFolderBrowserDialog1 = New DialogExtender.VistaFolderBrowserDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PrintBW = New System.ComponentModel.BackgroundWorker()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.BetterSplitButtonReporting = New ComponentOwl.BetterSplitButton.BetterSplitButton()
        Me.SaveFileDialog3 = New System.Windows.Forms.SaveFileDialog()
        Me.NetworkUpdateDataset = New System.ComponentModel.BackgroundWorker()
        Me.NetworkUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JlSales1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Separator1
        '
        Me.Separator1.Location = New System.Drawing.Point(180, 321)
        Me.Separator1.Margin = New System.Windows.Forms.Padding(0)
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Size = New System.Drawing.Size(35, 175)
        Me.Separator1.TabIndex = 13
        '
        'SearchControl1
        '
        Me.SearchControl1.Client = Me.grid
        Me.SearchControl1.Location = New System.Drawing.Point(0, 27)
        Me.SearchControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton(), New DevExpress.XtraEditors.Repository.MRUButton()})
        Me.SearchControl1.Properties.Client = Me.grid
        Me.SearchControl1.Properties.ShowMRUButton = True
        Me.SearchControl1.Size = New System.Drawing.Size(338, 20)
        Me.SearchControl1.TabIndex = 55
        '
        'grid
        '
        Me.grid.DataMember = "JuiceSales"
        Me.grid.DataSource = Me.JlSales1
        Me.grid.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(0)
        GridLevelNode1.RelationName = "JuiceSales"
        Me.grid.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grid.Location = New System.Drawing.Point(0, 48)
        Me.grid.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.grid.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grid.MainView = Me.GridView1
        Me.grid.Margin = New System.Windows.Forms.Padding(0)
        Me.grid.Name = "grid"
        Me.grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1})
        Me.grid.Size = New System.Drawing.Size(1930, 703)
        Me.grid.TabIndex = 15
        Me.grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'JlSales1
        '
        Me.JlSales1.DataSetName = "JLSalesSet"
        Me.JlSales1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colFlavorName, Me.colNicLevel, Me.colBatchNumber, Me.GridColumn1, Me.colSoldBy})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1158, 553, 260, 232)
        Me.GridView1.GridControl = Me.grid
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView1.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsSelection.ShowCheckBoxSelectorInPrintExport = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colFlavorName
        '
        Me.colFlavorName.FieldName = "Flavor_Name"
        Me.colFlavorName.Name = "colFlavorName"
        Me.colFlavorName.Visible = True
        Me.colFlavorName.VisibleIndex = 0
        Me.colFlavorName.Width = 250
        '
        'colNicLevel
        '
        Me.colNicLevel.FieldName = "Nic_Level"
        Me.colNicLevel.Name = "colNicLevel"
        Me.colNicLevel.Visible = True
        Me.colNicLevel.VisibleIndex = 1
        Me.colNicLevel.Width = 80
        '
        'colBatchNumber
        '
        Me.colBatchNumber.FieldName = "Batch_Number"
        Me.colBatchNumber.Name = "colBatchNumber"
        Me.colBatchNumber.Visible = True
        Me.colBatchNumber.VisibleIndex = 2
        Me.colBatchNumber.Width = 100
        '
        'GridColumn1
        '
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemDateEdit1
        Me.GridColumn1.DisplayFormat.FormatString = "d"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn1.FieldName = "_Date_Time"
        Me.GridColumn1.GroupFormat.FormatString = "d"
        Me.GridColumn1.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.DateTime
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        Me.GridColumn1.Width = 150
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.RepositoryItemDateEdit1.Mask.EditMask = "Date"
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        '
        'colSoldBy
        '
        Me.colSoldBy.FieldName = "Sold_By"
        Me.colSoldBy.Name = "colSoldBy"
        Me.colSoldBy.Visible = True
        Me.colSoldBy.VisibleIndex = 4
        Me.colSoldBy.Width = 80
        '
        'ControlNavigator1
        '
        Me.ControlNavigator1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ControlNavigator1.Location = New System.Drawing.Point(1, 752)
        Me.ControlNavigator1.LookAndFeel.SkinName = "Office 2013"
        Me.ControlNavigator1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.ControlNavigator1.Margin = New System.Windows.Forms.Padding(0)
        Me.ControlNavigator1.Name = "ControlNavigator1"
        Me.ControlNavigator1.NavigatableControl = Me.grid
        Me.ControlNavigator1.ShowToolTips = True
        Me.ControlNavigator1.Size = New System.Drawing.Size(463, 23)
        Me.ControlNavigator1.TabIndex = 29
        Me.ControlNavigator1.Text = "ControlNavigator1"
        Me.ControlNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(91, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0, 5, 0, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(230, 22)
        Me.Label2.TabIndex = 119
        Me.Label2.Text = "All Sales List"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(238, 770)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(82, 27)
        Me.btnSave.TabIndex = 120
        Me.btnSave.Text = "DB Commit"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(125, 769)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(114, 27)
        Me.Button2.TabIndex = 121
        Me.Button2.Text = "Return to Event "
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintBatchListToolStripMenuItem, Me.PrintAsSeenOnScreenToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExportToExcelWorkbookxlsToolStripMenuItem, Me.SaveAsTextListToolStripMenuItem, Me.ExportToPDFToolStripMenuItem, Me.ToolStripMenuItem3, Me.CustomReportDesignerToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(263, 148)
        '
        'PrintBatchListToolStripMenuItem
        '
        Me.PrintBatchListToolStripMenuItem.Name = "PrintBatchListToolStripMenuItem"
        Me.PrintBatchListToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.PrintBatchListToolStripMenuItem.Text = "Print List"
        '
        'PrintAsSeenOnScreenToolStripMenuItem
        '
        Me.PrintAsSeenOnScreenToolStripMenuItem.Name = "PrintAsSeenOnScreenToolStripMenuItem"
        Me.PrintAsSeenOnScreenToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.PrintAsSeenOnScreenToolStripMenuItem.Text = "Print Form"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(259, 6)
        '
        'ExportToExcelWorkbookxlsToolStripMenuItem
        '
        Me.ExportToExcelWorkbookxlsToolStripMenuItem.Name = "ExportToExcelWorkbookxlsToolStripMenuItem"
        Me.ExportToExcelWorkbookxlsToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.ExportToExcelWorkbookxlsToolStripMenuItem.Text = "Export To Excel Workbook (.xls)"
        '
        'SaveAsTextListToolStripMenuItem
        '
        Me.SaveAsTextListToolStripMenuItem.Name = "SaveAsTextListToolStripMenuItem"
        Me.SaveAsTextListToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.SaveAsTextListToolStripMenuItem.Text = "Save As Text List (.txt)"
        '
        'ExportToPDFToolStripMenuItem
        '
        Me.ExportToPDFToolStripMenuItem.Name = "ExportToPDFToolStripMenuItem"
        Me.ExportToPDFToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.ExportToPDFToolStripMenuItem.Text = "Export To PDF"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(259, 6)
        '
        'CustomReportDesignerToolStripMenuItem
        '
        Me.CustomReportDesignerToolStripMenuItem.Name = "CustomReportDesignerToolStripMenuItem"
        Me.CustomReportDesignerToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.CustomReportDesignerToolStripMenuItem.Text = "Custom Report Designer"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(895, 769)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(142, 27)
        Me.Button5.TabIndex = 124
        Me.Button5.Text = "Go to Main Application"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatabaseToolStripMenuItem, Me.InsertToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(873, 25)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 4, 0, 4)
        Me.MenuStrip1.Size = New System.Drawing.Size(202, 24)
        Me.MenuStrip1.TabIndex = 125
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DatabaseToolStripMenuItem
        '
        Me.DatabaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupDatabaseToolStripMenuItem, Me.PackDatabaseToolStripMenuItem, Me.RepairDatabaseToolStripMenuItem, Me.ToolStripMenuItem2, Me.ExportDatabaseToXMLToolStripMenuItem, Me.ToolStripMenuItem4, Me.ExportSalesRecordsToCSVToolStripMenuItem})
        Me.DatabaseToolStripMenuItem.Name = "DatabaseToolStripMenuItem"
        Me.DatabaseToolStripMenuItem.Size = New System.Drawing.Size(68, 16)
        Me.DatabaseToolStripMenuItem.Text = "Database"
        '
        'BackupDatabaseToolStripMenuItem
        '
        Me.BackupDatabaseToolStripMenuItem.Name = "BackupDatabaseToolStripMenuItem"
        Me.BackupDatabaseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BackupDatabaseToolStripMenuItem.Text = "Backup Database"
        '
        'PackDatabaseToolStripMenuItem
        '
        Me.PackDatabaseToolStripMenuItem.Name = "PackDatabaseToolStripMenuItem"
        Me.PackDatabaseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PackDatabaseToolStripMenuItem.Text = "Pack Database"
        '
        'RepairDatabaseToolStripMenuItem
        '
        Me.RepairDatabaseToolStripMenuItem.Name = "RepairDatabaseToolStripMenuItem"
        Me.RepairDatabaseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RepairDatabaseToolStripMenuItem.Text = "Repair Database"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(177, 6)
        '
        'ExportDatabaseToXMLToolStripMenuItem
        '
        Me.ExportDatabaseToXMLToolStripMenuItem.Name = "ExportDatabaseToXMLToolStripMenuItem"
        Me.ExportDatabaseToXMLToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExportDatabaseToXMLToolStripMenuItem.Text = "Export to XML"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(259, 6)
        '
        'ExportSalesRecordsToCSVToolStripMenuItem
        '
        Me.ExportSalesRecordsToCSVToolStripMenuItem.Name = "ExportSalesRecordsToCSVToolStripMenuItem"
        Me.ExportSalesRecordsToCSVToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.ExportSalesRecordsToCSVToolStripMenuItem.Text = "Export Sales Records to .CSV"
        '
        'InsertToolStripMenuItem
        '
        Me.InsertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RecipeNamefromMainWindowToolStripMenuItem, Me.TimeToolStripMenuItem})
        Me.InsertToolStripMenuItem.Name = "InsertToolStripMenuItem"
        Me.InsertToolStripMenuItem.Size = New System.Drawing.Size(56, 16)
        Me.InsertToolStripMenuItem.Text = "Insert"
        '
        'RecipeNamefromMainWindowToolStripMenuItem
        '
        Me.RecipeNamefromMainWindowToolStripMenuItem.Name = "RecipeNamefromMainWindowToolStripMenuItem"
        Me.RecipeNamefromMainWindowToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.RecipeNamefromMainWindowToolStripMenuItem.Text = "Filter - Recipe Name from Main Window"
        '
        'TimeToolStripMenuItem
        '
        Me.TimeToolStripMenuItem.Name = "TimeToolStripMenuItem"
        Me.TimeToolStripMenuItem.Size = New System.Drawing.Size(57, 19)
        Me.TimeToolStripMenuItem.Text = "Test"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(18, 4)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 1, 3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 19)
        Me.Label1.TabIndex = 130
        Me.Label1.Text = "Filters"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(153, 202)
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MgToolStripMenuItem, Me.MgToolStripMenuItem1, Me.MgToolStripMenuItem2, Me.MgToolStripMenuItem3, Me.MgToolStripMenuItem4, Me.MgToolStripMenuItem5, Me.MgToolStripMenuItem6})
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TestToolStripMenuItem.Text = "nic level"
        '
        'MgToolStripMenuItem
        '
        Me.MgToolStripMenuItem.Name = "MgToolStripMenuItem"
        Me.MgToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MgToolStripMenuItem.Text = "mg"
        '
        'MgToolStripMenuItem1
        '
        Me.MgToolStripMenuItem1.Name = "MgToolStripMenuItem1"
        Me.MgToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.MgToolStripMenuItem1.Text = "mg"
        '
        'MgToolStripMenuItem2
        '
        Me.MgToolStripMenuItem2.Name = "MgToolStripMenuItem2"
        Me.MgToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.MgToolStripMenuItem2.Text = "mg"
        '
        'MgToolStripMenuItem3
        '
        Me.MgToolStripMenuItem3.Name = "MgToolStripMenuItem3"
        Me.MgToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.MgToolStripMenuItem3.Text = "mg"
        '
        'MgToolStripMenuItem4
        '
        Me.MgToolStripMenuItem4.Name = "MgToolStripMenuItem4"
        Me.MgToolStripMenuItem4.Size = New System.Drawing.Size(152, 22)
        Me.MgToolStripMenuItem4.Text = "mg"
        '
        'MgToolStripMenuItem5
        '
        Me.MgToolStripMenuItem5.Name = "MgToolStripMenuItem5"
        Me.MgToolStripMenuItem5.Size = New System.Drawing.Size(152, 22)
        Me.MgToolStripMenuItem5.Text = "mg"
        '
        'MgToolStripMenuItem6
        '
        Me.MgToolStripMenuItem6.Name = "MgToolStripMenuItem6"
        Me.MgToolStripMenuItem6.Size = New System.Drawing.Size(152, 22)
        Me.MgToolStripMenuItem6.Text = "mg"
        '
        'JuiceSalesTableAdapter
        '
        Me.JuiceSalesTableAdapter.ClearBeforeFill = True
        '
        'PrintForm1
        '
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(0, 770)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(122, 27)
        Me.Button1.TabIndex = 137
        Me.Button1.Text = "Save Prog. and Close"
        Me.ToolTip1.SetToolTip(Me.Button1, "CAUTION: Returns user to event entry screen")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.ShowAlways = True
        '
        'Resizer1
        '
        Me.Resizer1.Enabled = True
        Me.Resizer1.LockForm = True
        Me.Resizer1.ParentControl = Me
        '
        'BetterSplitButtonReporting
        '
        Me.BetterSplitButtonReporting.AllowCheckOnClick = True
        Me.BetterSplitButtonReporting.DropDownMenuStrip = Me.ContextMenuStrip1
        Me.BetterSplitButtonReporting.Location = New System.Drawing.Point(340, 770)
        Me.BetterSplitButtonReporting.Name = "BetterSplitButtonReporting"
        Me.BetterSplitButtonReporting.Size = New System.Drawing.Size(108, 27)
        Me.BetterSplitButtonReporting.TabIndex = 139
        Me.BetterSplitButtonReporting.Text = "Reporting"
        '
        'NetworkUpdateTimer
        '
        Me.NetworkUpdateTimer.Interval = 1000
        '
        'AA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1090, 893)
        Me.Controls.Add(Me.BetterSplitButtonReporting)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.grid)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Separator1)
        Me.Controls.Add(Me.SearchControl1)
        Me.Controls.Add(Me.ControlNavigator1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnSave)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calibration Sales Records"
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JlSales1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Separator1 As LineSeparator
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents ControlNavigator1 As DevExpress.XtraEditors.ControlNavigator
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PrintBatchListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintAsSeenOnScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportToExcelWorkbookxlsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsTextListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToPDFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CustomReportDesignerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PackDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RepairDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportDatabaseToXMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecipeNamefromMainWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents JlSales1 As JuiceGrinder.JLSalesSet
    Friend WithEvents JuiceSalesTableAdapter1 As JuiceGrinder.JLSalesSetTableAdapters.JuiceSalesTableAdapter
    Friend WithEvents JlSalesSet As JuiceGrinder.JLSalesSet
    Friend WithEvents JuiceSalesTableAdapter As JuiceGrinder.JLSalesSetTableAdapters.JuiceSalesTableAdapter
    Friend WithEvents VistaFolderBrowserDialog1 As DialogExtender.VistaFolderBrowserDialog
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFlavorName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNicLevel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBatchNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents colSoldBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PrintBW As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
    Friend WithEvents BetterSplitButtonReporting As ComponentOwl.BetterSplitButton.BetterSplitButton
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportSalesRecordsToCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog3 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents NetworkUpdateDataset As System.ComponentModel.BackgroundWorker
    Friend WithEvents NetworkUpdateTimer As System.Windows.Forms.Timer
End Class
