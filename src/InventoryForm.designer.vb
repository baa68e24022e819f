<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InventoryForm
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
        Me.chkNotify = New System.Windows.Forms.CheckBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.AddNewFlavorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToCSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupInventoryFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintInventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActionsStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ImportCSVFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackInventoryFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReusePreviousLayoutOnLoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetSortingGroupingToDefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.InvGrid = New DevExpress.XtraGrid.GridControl()
        Me.InvDBDataset1 = New Global.JuiceGrinder.InvDBDataset()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIngredientName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManufacturer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVGPct = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPGPct = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmountAvailable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotifyAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastUsedOn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeactivated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPurchaseDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpiration = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ctxRightClick = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelSearch = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.VistaFolderBrowserDialog1 = New DialogExtender.VistaFolderBrowserDialog()
        Me.lblRecs = New System.Windows.Forms.Label()
        Me.lblTotRecs = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.SplitButton1 = New ComponentOwl.BetterSplitButton.BetterSplitButton()
        Me.IngredientsInventoryTableAdapter1 = New Global.JuiceGrinder.InvDBDatasetTableAdapters.IngredientsInventoryTableAdapter()
        Me.ImportDialog = New DialogExtender.TaskDialog(Me.components)
        Me.tbtnOK = New DialogExtender.TaskDialogButton(Me.components)
        Me.tbtnCancel = New DialogExtender.TaskDialogButton(Me.components)
        Me.fmtJG2 = New DialogExtender.TaskDialogRadioButton(Me.components)
        Me.fmtJG3 = New DialogExtender.TaskDialogRadioButton(Me.components)
        Me.chkExpired = New System.Windows.Forms.CheckBox()
        Me.NetworkUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.NetworkUpdateDataset = New System.ComponentModel.BackgroundWorker()
        Me.ActionsStrip.SuspendLayout()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvDBDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxRightClick.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkNotify
        '
        Me.chkNotify.Location = New System.Drawing.Point(162, 7)
        Me.chkNotify.Name = "chkNotify"
        Me.chkNotify.Size = New System.Drawing.Size(36, 17)
        Me.chkNotify.TabIndex = 1
        Me.chkNotify.Text = "On"
        Me.chkNotify.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(770, 629)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(100, 28)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'AddNewFlavorToolStripMenuItem
        '
        Me.AddNewFlavorToolStripMenuItem.Image = Global.A.My.Resources.Resources.NewZTablePage
        Me.AddNewFlavorToolStripMenuItem.Name = "AddNewFlavorToolStripMenuItem"
        Me.AddNewFlavorToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AddNewFlavorToolStripMenuItem.Text = "Add New"
        '
        'DeleteAllToolStripMenuItem
        '
        Me.DeleteAllToolStripMenuItem.Image = Global.A.My.Resources.Resources.Clear2
        Me.DeleteAllToolStripMenuItem.Name = "DeleteAllToolStripMenuItem"
        Me.DeleteAllToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DeleteAllToolStripMenuItem.Text = "Remove Selected"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(167, 6)
        '
        'ExportToCSVToolStripMenuItem
        '
        Me.ExportToCSVToolStripMenuItem.Image = Global.A.My.Resources.Resources.Export
        Me.ExportToCSVToolStripMenuItem.Name = "ExportToCSVToolStripMenuItem"
        Me.ExportToCSVToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ExportToCSVToolStripMenuItem.Text = "Export List to CSV..."
        '
        'BackupInventoryFileToolStripMenuItem
        '
        Me.BackupInventoryFileToolStripMenuItem.Image = Global.A.My.Resources.Resources.DownloadFromWeb
        Me.BackupInventoryFileToolStripMenuItem.Name = "BackupInventoryFileToolStripMenuItem"
        Me.BackupInventoryFileToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BackupInventoryFileToolStripMenuItem.Text = "Backup List to File..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(167, 6)
        '
        'PrintInventoryToolStripMenuItem
        '
        Me.PrintInventoryToolStripMenuItem.Image = Global.A.My.Resources.Resources.Printer1
        Me.PrintInventoryToolStripMenuItem.Name = "PrintInventoryToolStripMenuItem"
        Me.PrintInventoryToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.PrintInventoryToolStripMenuItem.Text = "Print Ingredients List"
        '
        'ActionsStrip
        '
        Me.ActionsStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ActionsStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewFlavorToolStripMenuItem, Me.DeleteAllToolStripMenuItem, Me.ToolStripMenuItem1, Me.ImportCSVFileToolStripMenuItem, Me.ExportToCSVToolStripMenuItem, Me.BackupInventoryFileToolStripMenuItem, Me.PackInventoryFileToolStripMenuItem, Me.ToolStripMenuItem2, Me.PrintInventoryToolStripMenuItem, Me.ToolStripMenuItem4, Me.ReusePreviousLayoutOnLoadToolStripMenuItem, Me.ResetSortingGroupingToDefaultToolStripMenuItem})
        Me.ActionsStrip.Name = "ActionsStrip"
        Me.ActionsStrip.Size = New System.Drawing.Size(61, 4)
        '
        'ImportCSVFileToolStripMenuItem
        '
        Me.ImportCSVFileToolStripMenuItem.Image = Global.A.My.Resources.Resources.InstallEXE
        Me.ImportCSVFileToolStripMenuItem.Name = "ImportCSVFileToolStripMenuItem"
        Me.ImportCSVFileToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ImportCSVFileToolStripMenuItem.Text = "Import CSV File..."
        '
        'PackInventoryFileToolStripMenuItem
        '
        Me.PackInventoryFileToolStripMenuItem.Image = Global.A.My.Resources.Resources.UploadToWeb
        Me.PackInventoryFileToolStripMenuItem.Name = "PackInventoryFileToolStripMenuItem"
        Me.PackInventoryFileToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.PackInventoryFileToolStripMenuItem.Text = "Pack List to File..."
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(243, 6)
        '
        'ReusePreviousLayoutOnLoadToolStripMenuItem
        '
        Me.ReusePreviousLayoutOnLoadToolStripMenuItem.Name = "ReusePreviousLayoutOnLoadToolStripMenuItem"
        Me.ReusePreviousLayoutOnLoadToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ReusePreviousLayoutOnLoadToolStripMenuItem.Text = "Re&use Previous Layout on Load"
        '
        'ResetSortingGroupingToDefaultToolStripMenuItem
        '
        Me.ResetSortingGroupingToDefaultToolStripMenuItem.Name = "ResetSortingGroupingToDefaultToolStripMenuItem"
        Me.ResetSortingGroupingToDefaultToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ResetSortingGroupingToDefaultToolStripMenuItem.Text = "&Reset Layout to Default"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "ini"
        Me.SaveFileDialog1.Title = "Save As"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(12, 629)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "&Cancel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SearchControl1
        '
        Me.SearchControl1.Client = Me.InvGrid
        Me.SearchControl1.Location = New System.Drawing.Point(62, 5)
        Me.SearchControl1.Margin = New System.Windows.Forms.Padding(3)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl1.Properties.Client = Me.InvGrid
        Me.SearchControl1.Properties.FindDelay = 100
        Me.SearchControl1.Properties.ShowDefaultButtonsMode = DevExpress.XtraEditors.Repository.ShowDefaultButtonsMode.AutoShowClear
        Me.SearchControl1.Size = New System.Drawing.Size(200, 24)
        Me.SearchControl1.TabIndex = 36
        '
        'InvGrid
        '
        Me.InvGrid.DataMember = "IngredientsInventory"
        Me.InvGrid.DataSource = Me.InvDBDataset1
        Me.InvGrid.Location = New System.Drawing.Point(5, 35)
        Me.InvGrid.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.InvGrid.LookAndFeel.UseDefaultLookAndFeel = False
        Me.InvGrid.MainView = Me.GridView2
        Me.InvGrid.Name = "InvGrid"
        Me.InvGrid.Size = New System.Drawing.Size(868, 588)
        Me.InvGrid.TabIndex = 43
        Me.InvGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'InvDBDataset1
        '
        Me.InvDBDataset1.DataSetName = "InvDBDataset"
        Me.InvDBDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIID, Me.colIngredientName, Me.colManufacturer, Me.colVGPct, Me.colPGPct, Me.colPercent, Me.colAmountAvailable, Me.colNotifyAmount, Me.colLastUsedOn, Me.colDeactivated, Me.colLocation, Me.colPrice, Me.colVendor, Me.colNotes, Me.colPurchaseDate, Me.colExpiration})
        Me.GridView2.GridControl = Me.InvGrid
        Me.GridView2.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView2.OptionsFind.AllowFindPanel = False
        Me.GridView2.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView2.OptionsPrint.AutoWidth = False
        Me.GridView2.OptionsPrint.PrintFilterInfo = True
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView2.ViewCaption = "Ingredients Inventory"
        '
        'colIID
        '
        Me.colIID.FieldName = "IID"
        Me.colIID.Caption = "ID"
        '
        'colIngredientName
        '
        Me.colIngredientName.FieldName = "IngredientName"
        Me.colIngredientName.Caption = "Ingredient"
        Me.colIngredientName.Visible = True
        Me.colIngredientName.VisibleIndex = 0
        Me.colIngredientName.Width = 150
        '
        'colManufacturer
        '
        Me.colManufacturer.FieldName = "Manufacturer"
        Me.colManufacturer.Caption = "Manufacturer"
        Me.colManufacturer.Visible = True
        Me.colManufacturer.VisibleIndex = 1
        Me.colManufacturer.Width = 120
        '
        'colVGPct
        '
        Me.colVGPct.FieldName = "VGPct"
        Me.colVGPct.Caption = "VG %"
        Me.colVGPct.Visible = True
        Me.colVGPct.VisibleIndex = 2
        '
        'colPGPct
        '
        Me.colPGPct.FieldName = "PGPct"
        Me.colPGPct.Caption = "PG %"
        Me.colPGPct.Visible = True
        Me.colPGPct.VisibleIndex = 3
        '
        'colPercent
        '
        Me.colPercent.FieldName = "Percent"
        Me.colPercent.Caption = "Percent"
        Me.colPercent.Visible = True
        Me.colPercent.VisibleIndex = 4
        '
        'colAmountAvailable
        '
        Me.colAmountAvailable.FieldName = "AmountAvailable"
        Me.colAmountAvailable.Caption = "Amount Available"
        Me.colAmountAvailable.Visible = True
        Me.colAmountAvailable.VisibleIndex = 5
        Me.colAmountAvailable.Width = 100
        '
        'colNotifyAmount
        '
        Me.colNotifyAmount.FieldName = "NotifyAmount"
        Me.colNotifyAmount.Caption = "Notify Amount"
        Me.colNotifyAmount.Visible = True
        Me.colNotifyAmount.VisibleIndex = 6
        Me.colNotifyAmount.Width = 100
        '
        'colLastUsedOn
        '
        Me.colLastUsedOn.FieldName = "LastUsedOn"
        Me.colLastUsedOn.Caption = "Last Used On"
        Me.colLastUsedOn.Visible = True
        Me.colLastUsedOn.VisibleIndex = 7
        Me.colLastUsedOn.Width = 100
        '
        'colDeactivated
        '
        Me.colDeactivated.FieldName = "Deactivated"
        Me.colDeactivated.Caption = "Deactivated"
        Me.colDeactivated.Visible = True
        Me.colDeactivated.VisibleIndex = 8
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Caption = "Location"
        Me.colLocation.Visible = True
        Me.colLocation.VisibleIndex = 9
        Me.colLocation.Width = 100
        '
        'colPrice
        '
        Me.colPrice.DisplayFormat.FormatString = "c2"
        Me.colPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrice.FieldName = "Price"
        Me.colPrice.Caption = "Price"
        Me.colPrice.Visible = True
        Me.colPrice.VisibleIndex = 10
        Me.colPrice.Width = 80
        '
        'colVendor
        '
        Me.colVendor.FieldName = "Vendor"
        Me.colVendor.Caption = "Vendor"
        Me.colVendor.Visible = True
        Me.colVendor.VisibleIndex = 11
        Me.colVendor.Width = 100
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Caption = "Notes"
        Me.colNotes.Visible = True
        Me.colNotes.VisibleIndex = 12
        Me.colNotes.Width = 200
        '
        'colPurchaseDate
        '
        Me.colPurchaseDate.FieldName = "PurchaseDate"
        Me.colPurchaseDate.Caption = "Purchase Date"
        Me.colPurchaseDate.Visible = True
        Me.colPurchaseDate.VisibleIndex = 13
        '
        'colExpiration
        '
        Me.colExpiration.FieldName = "Expiration"
        Me.colExpiration.Caption = "Expiration"
        Me.colExpiration.Visible = True
        Me.colExpiration.VisibleIndex = 14
        '
        'ctxRightClick
        '
        Me.ctxRightClick.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ctxRightClick.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripMenuItem3, Me.SelectAllToolStripMenuItem})
        Me.ctxRightClick.Name = "ctxRightClick"
        Me.ctxRightClick.Size = New System.Drawing.Size(123, 98)
        Me.ctxRightClick.Text = "Edit"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(119, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'LabelSearch
        '
        Me.LabelSearch.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular)
        Me.LabelSearch.Location = New System.Drawing.Point(8, 8)
        Me.LabelSearch.Name = "LabelSearch"
        Me.LabelSearch.Size = New System.Drawing.Size(48, 17)
        Me.LabelSearch.TabIndex = 37
        Me.LabelSearch.Text = "Search"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.A.My.Resources.Resources.stopsign
        Me.PictureBox2.Location = New System.Drawing.Point(1032, 610)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 15)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 484
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Location = New System.Drawing.Point(1048, 612)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(7, 10, 0, 10)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(48, 13)
        Me.LinkLabel2.TabIndex = 485
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "LinkLabel2"
        '
        'VistaFolderBrowserDialog1
        '
        Me.VistaFolderBrowserDialog1.Description = "Please select a folder."
        '
        'lblRecs
        '
        Me.lblRecs.Location = New System.Drawing.Point(885, 39)
        Me.lblRecs.Name = "lblRecs"
        Me.lblRecs.Size = New System.Drawing.Size(0, 13)
        Me.lblRecs.TabIndex = 486
        Me.lblRecs.Text = "Records:"
        '
        'lblTotRecs
        '
        Me.lblTotRecs.AutoSize = True
        Me.lblTotRecs.Location = New System.Drawing.Point(796, 590)
        Me.lblTotRecs.Name = "lblTotRecs"
        Me.lblTotRecs.Size = New System.Drawing.Size(68, 15)
        Me.lblTotRecs.TabIndex = 487
        Me.lblTotRecs.Text = "0"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "csv"
        Me.OpenFileDialog1.FileName = "csv"
        Me.OpenFileDialog1.Filter = "Comma Separated Value files|*.csv|All files|*.*"
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.OpenFileDialog1.Title = "Open"
        '
        'Resizer1
        '
        Me.Resizer1.ResizeFonts = True
        Me.Resizer1.Enabled = True
        Me.Resizer1.Form = Me
        '
        'SplitButton1
        '
        Me.SplitButton1.AutoSize = True
        Me.SplitButton1.ContextMenuStrip = Me.ActionsStrip
        Me.SplitButton1.Location = New System.Drawing.Point(770, 3)
        Me.SplitButton1.Name = "SplitButton1"
        Me.SplitButton1.Size = New System.Drawing.Size(100, 28)
        Me.SplitButton1.TabIndex = 489
        Me.SplitButton1.Text = "Actions"
        '
        'IngredientsInventoryTableAdapter1
        '
        Me.IngredientsInventoryTableAdapter1.ClearBeforeFill = True
        '
        'ImportDialog
        '
        Me.ImportDialog.Buttons.Add(Me.tbtnOK)
        Me.ImportDialog.Buttons.Add(Me.tbtnCancel)
        Me.ImportDialog.Content = "What format is the first row?"
        Me.ImportDialog.ExpandedInformation = "Double-check that the first column of the first row contains a valid ingredient " &
    "name."
        Me.ImportDialog.Icon = DialogExtender.TaskDialogIcon.None
        Me.ImportDialog.InstructionText = "Are you using a headers row?"
        Me.ImportDialog.RadioButtons.Add(Me.fmtJG2)
        Me.ImportDialog.RadioButtons.Add(Me.fmtJG3)
        Me.ImportDialog.Text = "Juice Grinder"
        '
        'tbtnOK
        '
        Me.tbtnOK.ButtonType = DialogExtender.ButtonType.Ok
        Me.tbtnOK.Text = "&OK"
        '
        'tbtnCancel
        '
        Me.tbtnCancel.ButtonType = DialogExtender.ButtonType.Cancel
        Me.tbtnCancel.Text = "&Cancel"
        '
        'fmtJG2
        '
        Me.fmtJG2.Text = "Yes"
        '
        'fmtJG3
        '
        Me.fmtJG3.Checked = True
        Me.fmtJG3.Text = "No"
        '
        'chkExpired
        '
        Me.chkExpired.Location = New System.Drawing.Point(344, 6)
        Me.chkExpired.Name = "chkExpired"
        Me.chkExpired.Size = New System.Drawing.Size(378, 24)
        Me.chkExpired.TabIndex = 488
        Me.chkExpired.Text = "Warn when item expires within           days (0 disables warning)"
        Me.chkExpired.UseVisualStyleBackColor = True
        '
        'NetworkUpdateTimer
        '
        Me.NetworkUpdateTimer.Interval = 500
        '
        'InventoryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(882, 671)
        Me.Controls.Add(Me.chkExpired)
        Me.Controls.Add(Me.SplitButton1)
        Me.Controls.Add(Me.lblTotRecs)
        Me.Controls.Add(Me.lblRecs)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.InvGrid)
        Me.Controls.Add(Me.LabelSearch)
        Me.Controls.Add(Me.SearchControl1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.chkNotify)
        Me.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InventoryForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InventoryForm"
        Me.ActionsStrip.ResumeLayout(False)
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvDBDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxRightClick.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents grpIngredients As System.Windows.Forms.GroupBox
    Friend WithEvents ingList As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIngredientName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManufacturer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmountAvailable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotifyAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastUsedOn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkNotify As System.Windows.Forms.CheckBox
    Friend WithEvents AddNewFlavorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportToCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupInventoryFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintInventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents ActionsStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents LabelSearch As System.Windows.Forms.Label
    Friend WithEvents InvGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents VistaFolderBrowserDialog1 As DialogExtender.VistaFolderBrowserDialog
    Friend WithEvents InvDBDataset1 As Global.JuiceGrinder.InvDBDataset
    Friend WithEvents IngredientsInventoryTableAdapter1 As Global.JuiceGrinder.InvDBDatasetTableAdapters.IngredientsInventoryTableAdapter
    Friend WithEvents InvDBDataset As Global.JuiceGrinder.InvDBDataset
    Friend WithEvents IngredientsInventoryTableAdapter As Global.JuiceGrinder.InvDBDatasetTableAdapters.IngredientsInventoryTableAdapter
    Friend WithEvents ctxRightClick As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PackInventoryFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblRecs As System.Windows.Forms.Label
    Friend WithEvents lblTotRecs As System.Windows.Forms.Label
    Friend WithEvents ImportCSVFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReusePreviousLayoutOnLoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetSortingGroupingToDefaultToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitButton1 As ComponentOwl.BetterSplitButton.BetterSplitButton
    Friend WithEvents IngredientsInventoryTableAdapter2 As Global.JuiceGrinder.InvDBDatasetTableAdapters.IngredientsInventoryTableAdapter
    Friend WithEvents InvDBDataset2 As Global.JuiceGrinder.InvDBDataset
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpiration As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPurchaseDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeactivated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVGPct As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPGPct As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImportDialog As DialogExtender.TaskDialog
    Friend WithEvents fmtJG2 As DialogExtender.TaskDialogRadioButton
    Friend WithEvents fmtJG3 As DialogExtender.TaskDialogRadioButton
    Friend WithEvents tbtnOK As DialogExtender.TaskDialogButton
    Friend WithEvents tbtnCancel As DialogExtender.TaskDialogButton
    Friend WithEvents chkExpired As System.Windows.Forms.CheckBox
    Friend WithEvents NetworkUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents NetworkUpdateDataset As System.ComponentModel.BackgroundWorker
End Class
