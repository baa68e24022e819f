<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UA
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.InvList = New DevExpress.XtraGrid.GridControl()
        Me.InvDBDataset1 = New JuiceGrinder.InvDBDataset()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIngredientName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManufacturer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPGPct = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVGPct = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmountAvailable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotifyAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastUsedOn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeactivated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPurchaseDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.IngredientsInventoryTableAdapter1 = New JuiceGrinder.InvDBDatasetTableAdapters.IngredientsInventoryTableAdapter()
        Me.LabelSearch = New System.Windows.Forms.Label()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.InvList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvDBDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnInsert
        '
        Me.btnInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsert.Location = New System.Drawing.Point(416, 426)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnInsert.TabIndex = 3
        Me.btnInsert.Text = ""
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'InvList
        '
        Me.InvList.DataMember = "IngredientsInventory"
        Me.InvList.DataSource = Me.InvDBDataset1
        Me.InvList.Location = New System.Drawing.Point(12, 38)
        Me.InvList.MainView = Me.GridView1
        Me.InvList.Name = "InvList"
        Me.InvList.Size = New System.Drawing.Size(560, 382)
        Me.InvList.TabIndex = 2
        Me.InvList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'InvDBDataset1
        '
        Me.InvDBDataset1.DataSetName = "InvDBDataset"
        Me.InvDBDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIID, Me.colIngredientName, Me.colManufacturer, Me.colPercent, Me.colPGPct, Me.colVGPct, Me.colAmountAvailable, Me.colNotifyAmount, Me.colLastUsedOn, Me.colDeactivated, Me.colPurchaseDate, Me.colVendor, Me.colNotes})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.GridControl = Me.InvList
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colIID
        '
        Me.colIID.FieldName = "IID"
        Me.colIID.Name = "colIID"
        '
        'colIngredientName
        '
        Me.colIngredientName.FieldName = "IngredientName"
        Me.colIngredientName.Name = "colIngredientName"
        Me.colIngredientName.Visible = True
        Me.colIngredientName.VisibleIndex = 0
        '
        'colManufacturer
        '
        Me.colManufacturer.FieldName = "Manufacturer"
        Me.colManufacturer.Name = "colManufacturer"
        Me.colManufacturer.Visible = True
        Me.colManufacturer.VisibleIndex = 1
        '
        'colPercent
        '
        Me.colPercent.FieldName = "Percent"
        Me.colPercent.Name = "colPercent"
        '
        'colPGPct
        '
        Me.colPGPct.FieldName = "PGPct"
        Me.colPGPct.Name = "colPGPct"
        '
        'colVGPct
        '
        Me.colVGPct.FieldName = "VGPct"
        Me.colVGPct.Name = "colVGPct"
        '
        'colAmountAvailable
        '
        Me.colAmountAvailable.FieldName = "AmountAvailable"
        Me.colAmountAvailable.Name = "colAmountAvailable"
        '
        'colNotifyAmount
        '
        Me.colNotifyAmount.FieldName = "NotifyAmount"
        Me.colNotifyAmount.Name = "colNotifyAmount"
        '
        'colLastUsedOn
        '
        Me.colLastUsedOn.FieldName = "LastUsedOn"
        Me.colLastUsedOn.Name = "colLastUsedOn"
        '
        'colDeactivated
        '
        Me.colDeactivated.FieldName = "Deactivated"
        Me.colDeactivated.Name = "colDeactivated"
        '
        'colPurchaseDate
        '
        Me.colPurchaseDate.FieldName = "PurchaseDate"
        Me.colPurchaseDate.Name = "colPurchaseDate"
        '
        'colVendor
        '
        Me.colVendor.FieldName = "Vendor"
        Me.colVendor.Name = "colVendor"
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        '
        'IngredientsInventoryTableAdapter1
        '
        Me.IngredientsInventoryTableAdapter1.ClearBeforeFill = True
        '
        'LabelSearch
        '
        Me.LabelSearch.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelSearch.Location = New System.Drawing.Point(12, 12)
        Me.LabelSearch.Name = "LabelSearch"
        Me.LabelSearch.Size = New System.Drawing.Size(56, 16)
        Me.LabelSearch.TabIndex = 0
        Me.LabelSearch.Text = ""
        '
        'SearchControl1
        '
        Me.SearchControl1.Client = Me.InvList
        Me.SearchControl1.Location = New System.Drawing.Point(74, 10)
        Me.SearchControl1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl1.Properties.Client = Me.InvList
        Me.SearchControl1.Properties.FindDelay = 100
        Me.SearchControl1.Properties.ShowDefaultButtonsMode = DevExpress.XtraEditors.Repository.ShowDefaultButtonsMode.AutoShowClear
        Me.SearchControl1.Size = New System.Drawing.Size(250, 20)
        Me.SearchControl1.TabIndex = 1
        '
        'Resizer1
        '
        Me.Resizer1.AutoRelocate = True
        Me.Resizer1.AutoResizeFont = True
        Me.Resizer1.DataGridViewAutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.None
        Me.Resizer1.Enabled = False
        Me.Resizer1.ParentControl = Me
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(497, 426)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = ""
        Me.Button1.UseVisualStyleBackColor = True
        '
        'UA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(584, 461)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LabelSearch)
        Me.Controls.Add(Me.SearchControl1)
        Me.Controls.Add(Me.InvList)
        Me.Controls.Add(Me.btnInsert)
        Me.Font = New System.Drawing.Font("", 9.75!)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = ""
        CType(Me.InvList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvDBDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnInsert As System.Windows.Forms.Button

    Friend WithEvents InvList As DevExpress.XtraGrid.GridControl

    Friend WithEvents InvDBDataset1 As JuiceGrinder.InvDBDataset
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIngredientName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManufacturer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPercent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPGPct As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVGPct As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmountAvailable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotifyAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastUsedOn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeactivated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPurchaseDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents IngredientsInventoryTableAdapter1 As JuiceGrinder.InvDBDatasetTableAdapters.IngredientsInventoryTableAdapter

    Friend WithEvents LabelSearch As System.Windows.Forms.Label
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
