<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class WarningScreenWithTextEntry
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WarningScreenWithTextEntry))
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintBatchListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CostsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintAsSeenOnScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToExcelWorkbookxlsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedgerToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CostsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsTextListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedgerToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CostsToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToPDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LedgerToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CostsToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomReportDesignerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.JuiceDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JLDataSet = New JuiceGrinder.JLDataSet()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.JuiceCostsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JuiceCostsTableAdapter = New JuiceGrinder.JLDataSetTableAdapters.JuiceCostsTableAdapter()
        Me.JuiceDataTableAdapter = New JuiceGrinder.JLDataSetTableAdapters.JuiceDataTableAdapter()
        Me.btnSave2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.grid = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBatchNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFlavorName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateCreated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBatchQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalBottles = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMixingEmployee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheckEmployee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNicBatch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFlavoringsBatch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDestroyed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ControlNavigator1 = New DevExpress.XtraEditors.ControlNavigator()
        Me.ControlNavigator2 = New DevExpress.XtraEditors.ControlNavigator()
        Me.grid2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBatchNumber1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRawMatCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBulkProdCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFinishingOpsCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalOpsCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarkup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarkedUpBatch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarkedUpBottle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.SearchControl2 = New DevExpress.XtraEditors.SearchControl()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RepairDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportDatabaseToXMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportBatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TodaysDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecipeNamefromMainWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VistaFolderBrowserDialog1 = New DialogExtender.VistaFolderBrowserDialog()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Separator1 = New LineSeparator()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.BetterSplitButtonReporting = New ComponentOwl.BetterSplitButton.BetterSplitButton()
        Me.SaveFileDialog3 = New System.Windows.Forms.SaveFileDialog()
        Me.NetworkUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.NetworkUpdateDataset = New System.ComponentModel.BackgroundWorker()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.JuiceDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JuiceCostsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchControl2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(41, 912)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(10)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 32)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Delete"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 5, 5, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1410, 50)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Current Batch List (create cost report below)"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintBatchListToolStripMenuItem, Me.PrintAsSeenOnScreenToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExportToExcelWorkbookxlsToolStripMenuItem, Me.SaveAsTextListToolStripMenuItem, Me.ExportToPDFToolStripMenuItem, Me.ToolStripMenuItem3, Me.CustomReportDesignerToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(166, 164)
        '
        'PrintBatchListToolStripMenuItem
        '
        Me.PrintBatchListToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedgerToolStripMenuItem, Me.CostsToolStripMenuItem})
        Me.PrintBatchListToolStripMenuItem.Name = "PrintBatchListToolStripMenuItem"
        Me.PrintBatchListToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.PrintBatchListToolStripMenuItem.Text = "Print Batch List"
        '
        'LedgerToolStripMenuItem
        '
        Me.LedgerToolStripMenuItem.Name = "LedgerToolStripMenuItem"
        Me.LedgerToolStripMenuItem.Size = New System.Drawing.Size(68, 22)
        Me.LedgerToolStripMenuItem.Text = ">>"
        '
        'CostsToolStripMenuItem
        '
        Me.CostsToolStripMenuItem.Name = "CostsToolStripMenuItem"
        Me.CostsToolStripMenuItem.Size = New System.Drawing.Size(68, 22)
        Me.CostsToolStripMenuItem.Text = "<<"
        '
        'PrintAsSeenOnScreenToolStripMenuItem
        '
        Me.PrintAsSeenOnScreenToolStripMenuItem.Name = "PrintAsSeenOnScreenToolStripMenuItem"
        Me.PrintAsSeenOnScreenToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.PrintAsSeenOnScreenToolStripMenuItem.Text = "Print as seen"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(162, 6)
        '
        'ExportToExcelWorkbookxlsToolStripMenuItem
        '
        Me.ExportToExcelWorkbookxlsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedgerToolStripMenuItem2, Me.CostsToolStripMenuItem2})
        Me.ExportToExcelWorkbookxlsToolStripMenuItem.Name = "ExportToExcelWorkbookxlsToolStripMenuItem"
        Me.ExportToExcelWorkbookxlsToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ExportToExcelWorkbookxlsToolStripMenuItem.Text = "Export to Excel"
        '
        'LedgerToolStripMenuItem2
        '
        Me.LedgerToolStripMenuItem2.Name = "LedgerToolStripMenuItem2"
        Me.LedgerToolStripMenuItem2.Size = New System.Drawing.Size(68, 22)
        Me.LedgerToolStripMenuItem2.Text = ">>"
        '
        'CostsToolStripMenuItem2
        '
        Me.CostsToolStripMenuItem2.Name = "CostsToolStripMenuItem2"
        Me.CostsToolStripMenuItem2.Size = New System.Drawing.Size(68, 22)
        Me.CostsToolStripMenuItem2.Text = "<<"
        '
        'SaveAsTextListToolStripMenuItem
        '
        Me.SaveAsTextListToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedgerToolStripMenuItem3, Me.CostsToolStripMenuItem4})
        Me.SaveAsTextListToolStripMenuItem.Name = "SaveAsTextListToolStripMenuItem"
        Me.SaveAsTextListToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.SaveAsTextListToolStripMenuItem.Text = "Save as txt list"
        '
        'LedgerToolStripMenuItem3
        '
        Me.LedgerToolStripMenuItem3.Name = "LedgerToolStripMenuItem3"
        Me.LedgerToolStripMenuItem3.Size = New System.Drawing.Size(68, 22)
        Me.LedgerToolStripMenuItem3.Text = ">>"
        '
        'CostsToolStripMenuItem4
        '
        Me.CostsToolStripMenuItem4.Name = "CostsToolStripMenuItem4"
        Me.CostsToolStripMenuItem4.Size = New System.Drawing.Size(68, 22)
        Me.CostsToolStripMenuItem4.Text = "<<"
        '
        'ExportToPDFToolStripMenuItem
        '
        Me.ExportToPDFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedgerToolStripMenuItem4, Me.CostsToolStripMenuItem3})
        Me.ExportToPDFToolStripMenuItem.Name = "ExportToPDFToolStripMenuItem"
        Me.ExportToPDFToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ExportToPDFToolStripMenuItem.Text = "Export to PDF"
        '
        'LedgerToolStripMenuItem4
        '
        Me.LedgerToolStripMenuItem4.Name = "LedgerToolStripMenuItem4"
        Me.LedgerToolStripMenuItem4.Size = New System.Drawing.Size(68, 22)
        Me.LedgerToolStripMenuItem4.Text = ">>"
        '
        'CostsToolStripMenuItem3
        '
        Me.CostsToolStripMenuItem3.Name = "CostsToolStripMenuItem3"
        Me.CostsToolStripMenuItem3.Size = New System.Drawing.Size(68, 22)
        Me.CostsToolStripMenuItem3.Text = "<<"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(162, 6)
        '
        'CustomReportDesignerToolStripMenuItem
        '
        Me.CustomReportDesignerToolStripMenuItem.Name = "CustomReportDesignerToolStripMenuItem"
        Me.CustomReportDesignerToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.CustomReportDesignerToolStripMenuItem.Text = "Other..."
        '
        'PrintForm1
        '
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'JuiceDataBindingSource
        '
        Me.JuiceDataBindingSource.DataMember = "JuiceData"
        Me.JuiceDataBindingSource.DataSource = Me.JLDataSet
        '
        'JLDataSet
        '
        Me.JLDataSet.DataSetName = "JLDataSet"
        Me.JLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(11, 912)
        Me.Button1.Margin = New System.Windows.Forms.Padding(10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(20, 32)
        Me.Button1.TabIndex = 77
        Me.Button1.Text = "-"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Title = "Save"
        '
        'JuiceCostsBindingSource
        '
        Me.JuiceCostsBindingSource.DataMember = "JuiceCosts"
        Me.JuiceCostsBindingSource.DataSource = Me.JLDataSet
        '
        'JuiceCostsTableAdapter
        '
        Me.JuiceCostsTableAdapter.ClearBeforeFill = True
        '
        'JuiceDataTableAdapter
        '
        Me.JuiceDataTableAdapter.ClearBeforeFill = True
        '
        'btnSave2
        '
        Me.btnSave2.Location = New System.Drawing.Point(742, 912)
        Me.btnSave2.Margin = New System.Windows.Forms.Padding(10)
        Me.btnSave2.Name = "btnSave2"
        Me.btnSave2.Size = New System.Drawing.Size(100, 32)
        Me.btnSave2.TabIndex = 31
        Me.btnSave2.Text = "Delete"
        Me.btnSave2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(153, 77)
        Me.Button5.Margin = New System.Windows.Forms.Padding(5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(32, 32)
        Me.Button5.TabIndex = 45
        Me.Button5.Text = "?"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(706, 77)
        Me.Button8.Margin = New System.Windows.Forms.Padding(5)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(32, 32)
        Me.Button8.TabIndex = 64
        Me.Button8.Text = "?"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'grid
        '
        Me.grid.DataSource = Me.JuiceDataBindingSource
        Me.grid.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5)
        Me.grid.Location = New System.Drawing.Point(11, 117)
        Me.grid.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.grid.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grid.MainView = Me.GridView1
        Me.grid.Margin = New System.Windows.Forms.Padding(5)
        Me.grid.Name = "grid"
        Me.grid.Size = New System.Drawing.Size(726, 568)
        Me.grid.TabIndex = 65
        Me.grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBatchNumber, Me.colFlavorName, Me.colDateCreated, Me.colBatchQuantity, Me.colTotalBottles, Me.colMixingEmployee, Me.colCheckEmployee, Me.colNicBatch, Me.GridColumn1, Me.GridColumn2, Me.colFlavoringsBatch, Me.colNotes, Me.colDestroyed, Me.colID})
        Me.GridView1.GridControl = Me.grid
        Me.GridView1.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsPrint.AllowMultilineHeaders = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'colBatchNumber
        '
        Me.colBatchNumber.Caption = "Batch Number"
        Me.colBatchNumber.FieldName = "Batch_Number"
        Me.colBatchNumber.Visible = True
        Me.colBatchNumber.VisibleIndex = 0
        Me.colBatchNumber.Width = 80
        '
        'colFlavorName
        '
        Me.colFlavorName.Caption = "Flavor Name"
        Me.colFlavorName.FieldName = "Flavor_Name"
        Me.colFlavorName.Visible = True
        Me.colFlavorName.VisibleIndex = 1
        Me.colFlavorName.Width = 120
        '
        'colDateCreated
        '
        Me.colDateCreated.Caption = "Date Created"
        Me.colDateCreated.FieldName = "Date_Created"
        Me.colDateCreated.Visible = True
        Me.colDateCreated.VisibleIndex = 2
        Me.colDateCreated.Width = 80
        '
        'colBatchQuantity
        '
        Me.colBatchQuantity.Caption = "Batch Quantity"
        Me.colBatchQuantity.FieldName = "Batch_Quantity"
        Me.colBatchQuantity.Visible = True
        Me.colBatchQuantity.VisibleIndex = 3
        Me.colBatchQuantity.Width = 70
        '
        'colTotalBottles
        '
        Me.colTotalBottles.Caption = "Total Bottles"
        Me.colTotalBottles.FieldName = "Total_Bottles"
        Me.colTotalBottles.Visible = True
        Me.colTotalBottles.VisibleIndex = 4
        Me.colTotalBottles.Width = 70
        '
        'colMixingEmployee
        '
        Me.colMixingEmployee.Caption = "Mixing Employee"
        Me.colMixingEmployee.FieldName = "Mixing_Employee"
        Me.colMixingEmployee.Visible = True
        Me.colMixingEmployee.VisibleIndex = 5
        Me.colMixingEmployee.Width = 90
        '
        'colCheckEmployee
        '
        Me.colCheckEmployee.Caption = "Check Employee"
        Me.colCheckEmployee.FieldName = "Check_Employee"
        Me.colCheckEmployee.Visible = True
        Me.colCheckEmployee.VisibleIndex = 6
        Me.colCheckEmployee.Width = 90
        '
        'colNicBatch
        '
        Me.colNicBatch.Caption = "PG/VG Batch"
        Me.colNicBatch.FieldName = "PG_VG_Batch"
        Me.colNicBatch.Visible = True
        Me.colNicBatch.VisibleIndex = 7
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Nic Batch"
        Me.GridColumn1.FieldName = "Nic_Batch"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 8
        Me.GridColumn1.Width = 70
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Nic Volume"
        Me.GridColumn2.FieldName = "Nic Volume"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 9
        Me.GridColumn2.Width = 70
        '
        'colFlavoringsBatch
        '
        Me.colFlavoringsBatch.Caption = "Flavorings Batch"
        Me.colFlavoringsBatch.FieldName = "Flavorings_Batch"
        Me.colFlavoringsBatch.Visible = True
        Me.colFlavoringsBatch.VisibleIndex = 10
        Me.colFlavoringsBatch.Width = 90
        '
        'colNotes
        '
        Me.colNotes.Caption = "Notes"
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Visible = True
        Me.colNotes.VisibleIndex = 11
        Me.colNotes.Width = 150
        '
        'colDestroyed
        '
        Me.colDestroyed.Caption = "Destroyed"
        Me.colDestroyed.FieldName = "Destroyed"
        Me.colDestroyed.Visible = True
        Me.colDestroyed.VisibleIndex = 12
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        '
        'ControlNavigator1
        '
        Me.ControlNavigator1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ControlNavigator1.Location = New System.Drawing.Point(195, 79)
        Me.ControlNavigator1.LookAndFeel.SkinName = "Sharp Plus"
        Me.ControlNavigator1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ControlNavigator1.Margin = New System.Windows.Forms.Padding(5)
        Me.ControlNavigator1.Name = "ControlNavigator1"
        Me.ControlNavigator1.NavigatableControl = Me.grid
        Me.ControlNavigator1.ShowToolTips = True
        Me.ControlNavigator1.Size = New System.Drawing.Size(194, 28)
        Me.ControlNavigator1.TabIndex = 66
        Me.ControlNavigator1.Text = "ControlNavigator1"
        Me.ControlNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        '
        'ControlNavigator2
        '
        Me.ControlNavigator2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ControlNavigator2.Location = New System.Drawing.Point(742, 79)
        Me.ControlNavigator2.LookAndFeel.SkinName = "Sharp Plus"
        Me.ControlNavigator2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ControlNavigator2.Margin = New System.Windows.Forms.Padding(5)
        Me.ControlNavigator2.Name = "ControlNavigator2"
        Me.ControlNavigator2.NavigatableControl = Me.grid2
        Me.ControlNavigator2.ShowToolTips = True
        Me.ControlNavigator2.Size = New System.Drawing.Size(194, 28)
        Me.ControlNavigator2.TabIndex = 68
        Me.ControlNavigator2.Text = "ControlNavigator2"
        Me.ControlNavigator2.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        '
        'grid2
        '
        Me.grid2.DataSource = Me.JuiceCostsBindingSource
        Me.grid2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5)
        Me.grid2.Location = New System.Drawing.Point(742, 117)
        Me.grid2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.grid2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grid2.MainView = Me.GridView2
        Me.grid2.Margin = New System.Windows.Forms.Padding(5)
        Me.grid2.Name = "grid2"
        Me.grid2.Size = New System.Drawing.Size(689, 568)
        Me.grid2.TabIndex = 67
        Me.grid2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBatchNumber1, Me.colRawMatCost, Me.colBulkProdCost, Me.colFinishingOpsCost, Me.colTotalOpsCost, Me.colMarkup, Me.colMarkedUpBatch, Me.colMarkedUpBottle, Me.colID1})
        Me.GridView2.GridControl = Me.grid2
        Me.GridView2.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.OptionsPrint.AutoWidth = False
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'colBatchNumber1
        '
        Me.colBatchNumber1.Caption = "Batch Number"
        Me.colBatchNumber1.FieldName = "Batch_Number"
        Me.colBatchNumber1.Visible = True
        Me.colBatchNumber1.VisibleIndex = 0
        Me.colBatchNumber1.Width = 80
        '
        'colRawMatCost
        '
        Me.colRawMatCost.DisplayFormat.FormatString = "c2"
        Me.colRawMatCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRawMatCost.Caption = "Raw Material Cost"
        Me.colRawMatCost.GroupFormat.FormatString = "c2"
        Me.colRawMatCost.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRawMatCost.FieldName = "Raw_Mat_Cost"
        Me.colRawMatCost.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colRawMatCost.Visible = True
        Me.colRawMatCost.VisibleIndex = 1
        Me.colRawMatCost.Width = 90
        '
        'colBulkProdCost
        '
        Me.colBulkProdCost.DisplayFormat.FormatString = "c2"
        Me.colBulkProdCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBulkProdCost.Caption = "Bulk Production Cost"
        Me.colBulkProdCost.FieldName = "Bulk_Prod_Cost"
        Me.colBulkProdCost.Visible = True
        Me.colBulkProdCost.VisibleIndex = 2
        Me.colBulkProdCost.Width = 90
        '
        'colFinishingOpsCost
        '
        Me.colFinishingOpsCost.DisplayFormat.FormatString = "c2"
        Me.colFinishingOpsCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFinishingOpsCost.Caption = "Finishing Ops Cost"
        Me.colFinishingOpsCost.FieldName = "Finishing_Ops_Cost"
        Me.colFinishingOpsCost.Visible = True
        Me.colFinishingOpsCost.VisibleIndex = 3
        Me.colFinishingOpsCost.Width = 90
        '
        'colTotalOpsCost
        '
        Me.colTotalOpsCost.DisplayFormat.FormatString = "c2"
        Me.colTotalOpsCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTotalOpsCost.Caption = "Total Ops Cost"
        Me.colTotalOpsCost.FieldName = "Total_Ops_Cost"
        Me.colTotalOpsCost.Visible = True
        Me.colTotalOpsCost.VisibleIndex = 4
        Me.colTotalOpsCost.Width = 90
        '
        'colMarkup
        '
        Me.colMarkup.DisplayFormat.FormatString = "n2"
        Me.colMarkup.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMarkup.Caption = "Markup"
        Me.colMarkup.FieldName = "Markup"
        Me.colMarkup.Visible = True
        Me.colMarkup.VisibleIndex = 5
        '
        'colMarkedUpBatch
        '
        Me.colMarkedUpBatch.DisplayFormat.FormatString = "c2"
        Me.colMarkedUpBatch.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMarkedUpBatch.Caption = "Marked Up Batch"
        Me.colMarkedUpBatch.FieldName = "Marked_Up_Batch"
        Me.colMarkedUpBatch.Visible = True
        Me.colMarkedUpBatch.VisibleIndex = 6
        Me.colMarkedUpBatch.Width = 90
        '
        'colMarkedUpBottle
        '
        Me.colMarkedUpBottle.DisplayFormat.FormatString = "c2"
        Me.colMarkedUpBottle.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMarkedUpBottle.Caption = "Marked Up Bottle"
        Me.colMarkedUpBottle.FieldName = "Marked_Up_Bottle"
        Me.colMarkedUpBottle.Visible = True
        Me.colMarkedUpBottle.VisibleIndex = 7
        Me.colMarkedUpBottle.Width = 90
        '
        'colID1
        '
        Me.colID1.Caption = "ID"
        Me.colID1.FieldName = "ID1"
        '
        'SearchControl1
        '
        Me.SearchControl1.Client = Me.grid
        Me.SearchControl1.Location = New System.Drawing.Point(421, 77)
        Me.SearchControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton(), New DevExpress.XtraEditors.Repository.MRUButton()})
        Me.SearchControl1.Properties.Client = Me.grid
        Me.SearchControl1.Properties.ShowMRUButton = True
        Me.SearchControl1.Size = New System.Drawing.Size(275, 32)
        Me.SearchControl1.TabIndex = 71
        '
        'SearchControl2
        '
        Me.SearchControl2.Client = Me.grid2
        Me.SearchControl2.Location = New System.Drawing.Point(986, 77)
        Me.SearchControl2.Margin = New System.Windows.Forms.Padding(5)
        Me.SearchControl2.Name = "SearchControl2"
        Me.SearchControl2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton(), New DevExpress.XtraEditors.Repository.MRUButton()})
        Me.SearchControl2.Properties.Client = Me.grid2
        Me.SearchControl2.Properties.ShowMRUButton = True
        Me.SearchControl2.Size = New System.Drawing.Size(315, 32)
        Me.SearchControl2.TabIndex = 72
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatabaseToolStripMenuItem, Me.InsertToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(412, 17)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(6, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 26
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DatabaseToolStripMenuItem
        '
        Me.DatabaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupDatabaseToolStripMenuItem, Me.PackDatabaseToolStripMenuItem, Me.RepairDatabaseToolStripMenuItem, Me.ToolStripMenuItem2, Me.ExportDatabaseToXMLToolStripMenuItem, Me.ToolStripMenuItem4, Me.ExportToolStripMenuItem, Me.ExportBatchToolStripMenuItem})
        Me.DatabaseToolStripMenuItem.Name = "DatabaseToolStripMenuItem"
        Me.DatabaseToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.DatabaseToolStripMenuItem.Text = "Database"
        '
        'BackupDatabaseToolStripMenuItem
        '
        Me.BackupDatabaseToolStripMenuItem.Name = "BackupDatabaseToolStripMenuItem"
        Me.BackupDatabaseToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.BackupDatabaseToolStripMenuItem.Text = "Backup Database"
        '
        'PackDatabaseToolStripMenuItem
        '
        Me.PackDatabaseToolStripMenuItem.Name = "PackDatabaseToolStripMenuItem"
        Me.PackDatabaseToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.PackDatabaseToolStripMenuItem.Text = "Pack Database"
        '
        'RepairDatabaseToolStripMenuItem
        '
        Me.RepairDatabaseToolStripMenuItem.Name = "RepairDatabaseToolStripMenuItem"
        Me.RepairDatabaseToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.RepairDatabaseToolStripMenuItem.Text = "Repair Database"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(175, 6)
        '
        'ExportDatabaseToXMLToolStripMenuItem
        '
        Me.ExportDatabaseToXMLToolStripMenuItem.Name = "ExportDatabaseToXMLToolStripMenuItem"
        Me.ExportDatabaseToXMLToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ExportDatabaseToXMLToolStripMenuItem.Text = "Export Database to XML"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(175, 6)
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ExportToolStripMenuItem.Text = "Export"
        '
        'ExportBatchToolStripMenuItem
        '
        Me.ExportBatchToolStripMenuItem.Name = "ExportBatchToolStripMenuItem"
        Me.ExportBatchToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ExportBatchToolStripMenuItem.Text = "Batch"
        '
        'InsertToolStripMenuItem
        '
        Me.InsertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TodaysDateToolStripMenuItem, Me.CurrentTimeToolStripMenuItem, Me.RecipeNamefromMainWindowToolStripMenuItem})
        Me.InsertToolStripMenuItem.Name = "InsertToolStripMenuItem"
        Me.InsertToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.InsertToolStripMenuItem.Text = "Insert"
        '
        'TodaysDateToolStripMenuItem
        '
        Me.TodaysDateToolStripMenuItem.Name = "TodaysDateToolStripMenuItem"
        Me.TodaysDateToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.TodaysDateToolStripMenuItem.Text = "Date"
        '
        'CurrentTimeToolStripMenuItem
        '
        Me.CurrentTimeToolStripMenuItem.Name = "CurrentTimeToolStripMenuItem"
        Me.CurrentTimeToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.CurrentTimeToolStripMenuItem.Text = "Time"
        '
        'RecipeNamefromMainWindowToolStripMenuItem
        '
        Me.RecipeNamefromMainWindowToolStripMenuItem.Name = "RecipeNamefromMainWindowToolStripMenuItem"
        Me.RecipeNamefromMainWindowToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.RecipeNamefromMainWindowToolStripMenuItem.Text = "Recipe"
        '
        'VistaFolderBrowserDialog1
        '
        Me.VistaFolderBrowserDialog1.Description = "Select backup location"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.A.My.Resources.Resources.LogicNPLogo
        Me.PictureBox2.Location = New System.Drawing.Point(14, 13)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 65)
        Me.PictureBox2.TabIndex = 50
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Location = New System.Drawing.Point(84, 28)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(138, 32)
        Me.LinkLabel2.TabIndex = 51
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "User Guide"
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.Filter = "XML Files (*.xml)|*.xml"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Separator1
        '
        Me.Separator1.Location = New System.Drawing.Point(-14, 924)
        Me.Separator1.Margin = New System.Windows.Forms.Padding(14)
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Size = New System.Drawing.Size(1410, 10)
        Me.Separator1.TabIndex = 39
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(860, 912)
        Me.Button3.Margin = New System.Windows.Forms.Padding(10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(150, 32)
        Me.Button3.TabIndex = 35
        Me.Button3.Text = "Print This List"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1222, 912)
        Me.Button2.Margin = New System.Windows.Forms.Padding(10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 32)
        Me.Button2.TabIndex = 69
        Me.Button2.Text = "Print This List"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Resizer1
        '
        Me.Resizer1.AutoRelocate = True
        Me.Resizer1.Enabled = True
        Me.Resizer1.IncludeFonts = True
        Me.Resizer1.ParentControl = Me
        '
        'BetterSplitButtonReporting
        '
        Me.BetterSplitButtonReporting.AllowFocus = True
        Me.BetterSplitButtonReporting.ContextMenuStrip = Me.ContextMenuStrip1
        Me.BetterSplitButtonReporting.Location = New System.Drawing.Point(11, 77)
        Me.BetterSplitButtonReporting.Name = "BetterSplitButtonReporting"
        Me.BetterSplitButtonReporting.Size = New System.Drawing.Size(140, 32)
        Me.BetterSplitButtonReporting.TabIndex = 95
        Me.BetterSplitButtonReporting.Text = "Print"
        '
        'SaveFileDialog3
        '
        Me.SaveFileDialog3.Filter = "Web Page (HTML)|*.html"
        Me.SaveFileDialog3.Title = "Export Batches"
        '
        'NetworkUpdateTimer
        '
        Me.NetworkUpdateTimer.Interval = 2000
        '
        'WarningScreenWithTextEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1409, 954)
        Me.Controls.Add(Me.BetterSplitButtonReporting)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Separator1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.SearchControl2)
        Me.Controls.Add(Me.SearchControl1)
        Me.Controls.Add(Me.grid2)
        Me.Controls.Add(Me.ControlNavigator2)
        Me.Controls.Add(Me.ControlNavigator1)
        Me.Controls.Add(Me.grid)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.btnSave2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSave)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1280, 974)
        Me.Name = "WarningScreenWithTextEntry"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Batches"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.JuiceDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JuiceCostsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchControl2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PrintBatchListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintAsSeenOnScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveAsTextListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToPDFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToExcelWorkbookxlsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents JLDataSet As JuiceGrinder.JLDataSet
    Friend WithEvents JuiceCostsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JuiceCostsTableAdapter As JuiceGrinder.JLDataSetTableAdapters.JuiceCostsTableAdapter
    Friend WithEvents JuiceDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JuiceDataTableAdapter As JuiceGrinder.JLDataSetTableAdapters.JuiceDataTableAdapter
    Friend WithEvents btnSave2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents LedgerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CostsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LedgerToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CostsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LedgerToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CostsToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LedgerToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CostsToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ControlNavigator1 As DevExpress.XtraEditors.ControlNavigator
    Friend WithEvents grid2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ControlNavigator2 As DevExpress.XtraEditors.ControlNavigator
    Friend WithEvents colBatchNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFlavorName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateCreated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBatchQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalBottles As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMixingEmployee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCheckEmployee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNicBatch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFlavoringsBatch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDestroyed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBatchNumber1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRawMatCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBulkProdCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFinishingOpsCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalOpsCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMarkup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMarkedUpBatch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMarkedUpBottle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents SearchControl2 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VistaFolderBrowserDialog1 As DialogExtender.VistaFolderBrowserDialog
    Friend WithEvents PackDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RepairDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ExportDatabaseToXMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Separator1 As LineSeparator
    Friend WithEvents InsertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TodaysDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecipeNamefromMainWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CustomReportDesignerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
    Friend WithEvents BetterSplitButtonReporting As ComponentOwl.BetterSplitButton.BetterSplitButton
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportBatchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog3 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents NetworkUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents NetworkUpdateDataset As System.ComponentModel.BackgroundWorker
End Class
