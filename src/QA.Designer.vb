<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QA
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
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.grpIngredients = New System.Windows.Forms.GroupBox()
    Me.btnRemove = New System.Windows.Forms.Button()
    Me.dtaGrid = New System.Windows.Forms.DataGridView()
    Me.grpAddIngredient = New System.Windows.Forms.GroupBox()
    Me.btnAdd = New System.Windows.Forms.Button()
    Me.numVolML = New System.Windows.Forms.NumericUpDown()
    Me.lblVolumemL = New System.Windows.Forms.Label()
    Me.numVGPct = New System.Windows.Forms.NumericUpDown()
    Me.lblVG = New System.Windows.Forms.Label()
    Me.lblPG = New System.Windows.Forms.Label()
    Me.numPGPct = New System.Windows.Forms.NumericUpDown()
    Me.numNicLevel = New System.Windows.Forms.NumericUpDown()
    Me.lblNicotineLevel = New System.Windows.Forms.Label()
    Me.txtIngName = New System.Windows.Forms.TextBox()
    Me.lblIngName = New System.Windows.Forms.Label()
    Me.grpResults = New System.Windows.Forms.GroupBox()
    Me.txtVolMl = New System.Windows.Forms.TextBox()
    Me.lblVolume = New System.Windows.Forms.Label()
    Me.txtVGLevel = New System.Windows.Forms.TextBox()
    Me.lblVGResult = New System.Windows.Forms.Label()
    Me.txtPGLevel = New System.Windows.Forms.TextBox()
    Me.lblPGResult = New System.Windows.Forms.Label()
    Me.txtNicLevel = New System.Windows.Forms.TextBox()
    Me.lblNicLevel = New System.Windows.Forms.Label()
    Me.grpChange = New System.Windows.Forms.GroupBox()
    Me.numDesiredNicMg = New System.Windows.Forms.NumericUpDown()
    Me.numChgNicBaseMl = New System.Windows.Forms.NumericUpDown()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.lblNicBaseMlAdd = New System.Windows.Forms.Label()
    Me.txtAddPGorVG = New System.Windows.Forms.TextBox()
    Me.txtAddNicBaseMl = New System.Windows.Forms.TextBox()
    Me.lblAdd = New System.Windows.Forms.Label()
    Me.lblArrow = New System.Windows.Forms.Label()
    Me.btnCalculate = New System.Windows.Forms.Button()
    Me.lblDesiredMgmL = New System.Windows.Forms.Label()
    Me.lblNicBaseMgmL = New System.Windows.Forms.Label()
    Me.btnClose = New System.Windows.Forms.Button()
    Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
    Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.colNic = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.colVG = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.colPG = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.colVol = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.grpIngredients.SuspendLayout()
    CType(Me.dtaGrid, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grpAddIngredient.SuspendLayout()
    CType(Me.numVolML, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numVGPct, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numPGPct, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numNicLevel, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grpResults.SuspendLayout()
    Me.grpChange.SuspendLayout()
    CType(Me.numDesiredNicMg, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numChgNicBaseMl, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'grpIngredients
    '
    Me.grpIngredients.Controls.Add(Me.btnRemove)
    Me.grpIngredients.Controls.Add(Me.dtaGrid)
    Me.grpIngredients.Location = New System.Drawing.Point(13, 13)
    Me.grpIngredients.Name = "grpIngredients"
    Me.grpIngredients.Size = New System.Drawing.Size(437, 181)
    Me.grpIngredients.TabIndex = 26
    Me.grpIngredients.TabStop = False
    Me.grpIngredients.Text = "Ingredients to Add"
    '
    'btnRemove
    '
    Me.btnRemove.Location = New System.Drawing.Point(6, 152)
    Me.btnRemove.Name = "btnRemove"
    Me.btnRemove.Size = New System.Drawing.Size(174, 23)
    Me.btnRemove.TabIndex = 15
    Me.btnRemove.Text = "Remove"
    Me.btnRemove.UseVisualStyleBackColor = True
    '
    'dtaGrid
    '
    Me.dtaGrid.AllowUserToAddRows = False
    Me.dtaGrid.AllowUserToDeleteRows = False
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.dtaGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
    Me.dtaGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dtaGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
    Me.dtaGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dtaGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colName, Me.colNic, Me.colVG, Me.colPG, Me.colVol})
    Me.dtaGrid.Location = New System.Drawing.Point(6, 19)
    Me.dtaGrid.MultiSelect = False
    Me.dtaGrid.Name = "dtaGrid"
    Me.dtaGrid.ReadOnly = True
    Me.dtaGrid.RowHeadersVisible = False
    Me.dtaGrid.RowTemplate.Height = 20
    Me.dtaGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.dtaGrid.ShowCellErrors = False
    Me.dtaGrid.Size = New System.Drawing.Size(425, 127)
    Me.dtaGrid.TabIndex = 0
    '
    'grpAddIngredient
    '
    Me.grpAddIngredient.Controls.Add(Me.btnAdd)
    Me.grpAddIngredient.Controls.Add(Me.numVolML)
    Me.grpAddIngredient.Controls.Add(Me.lblVolumemL)
    Me.grpAddIngredient.Controls.Add(Me.numVGPct)
    Me.grpAddIngredient.Controls.Add(Me.lblVG)
    Me.grpAddIngredient.Controls.Add(Me.lblPG)
    Me.grpAddIngredient.Controls.Add(Me.numPGPct)
    Me.grpAddIngredient.Controls.Add(Me.numNicLevel)
    Me.grpAddIngredient.Controls.Add(Me.lblNicotineLevel)
    Me.grpAddIngredient.Controls.Add(Me.txtIngName)
    Me.grpAddIngredient.Controls.Add(Me.lblIngName)
    Me.grpAddIngredient.Location = New System.Drawing.Point(13, 200)
    Me.grpAddIngredient.Name = "grpAddIngredient"
    Me.grpAddIngredient.Size = New System.Drawing.Size(437, 114)
    Me.grpAddIngredient.TabIndex = 27
    Me.grpAddIngredient.TabStop = False
    Me.grpAddIngredient.Text = "1) Add an Ingredient"
    '
    'btnAdd
    '
    Me.btnAdd.Location = New System.Drawing.Point(253, 85)
    Me.btnAdd.Name = "btnAdd"
    Me.btnAdd.Size = New System.Drawing.Size(174, 23)
    Me.btnAdd.TabIndex = 14
    Me.btnAdd.Text = "Add"
    Me.btnAdd.UseVisualStyleBackColor = True
    '
    'numVolML
    '
    Me.numVolML.DecimalPlaces = 1
    Me.numVolML.Location = New System.Drawing.Point(87, 50)
    Me.numVolML.Name = "numVolML"
    Me.numVolML.Size = New System.Drawing.Size(54, 23)
    Me.numVolML.TabIndex = 11
    '
    'lblVolumemL
    '
    Me.lblVolumemL.AutoSize = True
    Me.lblVolumemL.Location = New System.Drawing.Point(35, 53)
    Me.lblVolumemL.Name = "lblVolumemL"
    Me.lblVolumemL.Size = New System.Drawing.Size(46, 15)
    Me.lblVolumemL.TabIndex = 10
    Me.lblVolumemL.Text = "Volume:"
    '
    'numVGPct
    '
    Me.numVGPct.DecimalPlaces = 1
    Me.numVGPct.Location = New System.Drawing.Point(252, 50)
    Me.numVGPct.Name = "numVGPct"
    Me.numVGPct.Size = New System.Drawing.Size(50, 23)
    Me.numVGPct.TabIndex = 9
    '
    'lblVG
    '
    Me.lblVG.AutoSize = True
    Me.lblVG.Location = New System.Drawing.Point(156, 53)
    Me.lblVG.Name = "lblVG"
    Me.lblVG.Size = New System.Drawing.Size(92, 15)
    Me.lblVG.TabIndex = 8
    Me.lblVG.Text = "VG Ingredient %"
    '
    'lblPG
    '
    Me.lblPG.AutoSize = True
    Me.lblPG.Location = New System.Drawing.Point(308, 53)
    Me.lblPG.Name = "lblPG"
    Me.lblPG.Size = New System.Drawing.Size(93, 15)
    Me.lblPG.TabIndex = 6
    Me.lblPG.Text = "PG Ingredient %"
    '
    'numPGPct
    '
    Me.numPGPct.DecimalPlaces = 1
    Me.numPGPct.Location = New System.Drawing.Point(381, 50)
    Me.numPGPct.Name = "numPGPct"
    Me.numPGPct.Size = New System.Drawing.Size(50, 23)
    Me.numPGPct.TabIndex = 7
    '
    'numNicLevel
    '
    Me.numNicLevel.DecimalPlaces = 2
    Me.numNicLevel.Location = New System.Drawing.Point(354, 18)
    Me.numNicLevel.Name = "numNicLevel"
    Me.numNicLevel.Size = New System.Drawing.Size(75, 23)
    Me.numNicLevel.TabIndex = 3
    '
    'lblNicotineLevel
    '
    Me.lblNicotineLevel.AutoSize = True
    Me.lblNicotineLevel.Location = New System.Drawing.Point(201, 21)
    Me.lblNicotineLevel.Name = "lblNicotineLevel"
    Me.lblNicotineLevel.Size = New System.Drawing.Size(147, 15)
    Me.lblNicotineLevel.TabIndex = 2
    Me.lblNicotineLevel.Text = "Nicotine (prefer 30 or higher):"
    '
    'txtIngName
    '
    Me.txtIngName.Location = New System.Drawing.Point(87, 18)
    Me.txtIngName.Name = "txtIngName"
    Me.txtIngName.Size = New System.Drawing.Size(108, 23)
    Me.txtIngName.TabIndex = 1
    '
    'lblIngName
    '
    Me.lblIngName.AutoSize = True
    Me.lblIngName.Location = New System.Drawing.Point(18, 21)
    Me.lblIngName.Name = "lblIngName"
    Me.lblIngName.Size = New System.Drawing.Size(63, 15)
    Me.lblIngName.TabIndex = 0
    Me.lblIngName.Text = "Ingredient:"
    '
    'grpResults
    '
    Me.grpResults.Controls.Add(Me.txtVolMl)
    Me.grpResults.Controls.Add(Me.lblVolume)
    Me.grpResults.Controls.Add(Me.txtVGLevel)
    Me.grpResults.Controls.Add(Me.lblVGResult)
    Me.grpResults.Controls.Add(Me.txtPGLevel)
    Me.grpResults.Controls.Add(Me.lblPGResult)
    Me.grpResults.Controls.Add(Me.txtNicLevel)
    Me.grpResults.Controls.Add(Me.lblNicLevel)
    Me.grpResults.Location = New System.Drawing.Point(13, 318)
    Me.grpResults.Name = "grpResults"
    Me.grpResults.Size = New System.Drawing.Size(437, 94)
    Me.grpResults.TabIndex = 28
    Me.grpResults.TabStop = False
    Me.grpResults.Text = "Preview Results"
    '
    'txtVolMl
    '
    Me.txtVolMl.Location = New System.Drawing.Point(90, 20)
    Me.txtVolMl.Name = "txtVolMl"
    Me.txtVolMl.ReadOnly = True
    Me.txtVolMl.Size = New System.Drawing.Size(60, 23)
    Me.txtVolMl.TabIndex = 9
    '
    'lblVolume
    '
    Me.lblVolume.AutoSize = True
    Me.lblVolume.Location = New System.Drawing.Point(6, 23)
    Me.lblVolume.Name = "lblVolume"
    Me.lblVolume.Size = New System.Drawing.Size(75, 15)
    Me.lblVolume.TabIndex = 8
    Me.lblVolume.Text = "Volume (mL):"
    '
    'txtVGLevel
    '
    Me.txtVGLevel.Location = New System.Drawing.Point(90, 56)
    Me.txtVGLevel.Name = "txtVGLevel"
    Me.txtVGLevel.ReadOnly = True
    Me.txtVGLevel.Size = New System.Drawing.Size(60, 23)
    Me.txtVGLevel.TabIndex = 7
    '
    'lblVGResult
    '
    Me.lblVGResult.AutoSize = True
    Me.lblVGResult.Location = New System.Drawing.Point(6, 59)
    Me.lblVGResult.Name = "lblVGResult"
    Me.lblVGResult.Size = New System.Drawing.Size(55, 15)
    Me.lblVGResult.TabIndex = 6
    Me.lblVGResult.Text = "VG Level:"
    '
    'txtPGLevel
    '
    Me.txtPGLevel.Location = New System.Drawing.Point(300, 56)
    Me.txtPGLevel.Name = "txtPGLevel"
    Me.txtPGLevel.ReadOnly = True
    Me.txtPGLevel.Size = New System.Drawing.Size(60, 23)
    Me.txtPGLevel.TabIndex = 5
    '
    'lblPGResult
    '
    Me.lblPGResult.AutoSize = True
    Me.lblPGResult.Location = New System.Drawing.Point(220, 59)
    Me.lblPGResult.Name = "lblPGResult"
    Me.lblPGResult.Size = New System.Drawing.Size(55, 15)
    Me.lblPGResult.TabIndex = 4
    Me.lblPGResult.Text = "PG Level:"
    '
    'txtNicLevel
    '
    Me.txtNicLevel.Location = New System.Drawing.Point(300, 20)
    Me.txtNicLevel.Name = "txtNicLevel"
    Me.txtNicLevel.ReadOnly = True
    Me.txtNicLevel.Size = New System.Drawing.Size(60, 23)
    Me.txtNicLevel.TabIndex = 11
    '
    'lblNicLevel
    '
    Me.lblNicLevel.AutoSize = True
    Me.lblNicLevel.Location = New System.Drawing.Point(220, 23)
    Me.lblNicLevel.Name = "lblNicLevel"
    Me.lblNicLevel.Size = New System.Drawing.Size(58, 15)
    Me.lblNicLevel.TabIndex = 10
    Me.lblNicLevel.Text = "Nic Level:"
    '
    'grpChange
    '
    Me.grpChange.Controls.Add(Me.numDesiredNicMg)
    Me.grpChange.Controls.Add(Me.numChgNicBaseMl)
    Me.grpChange.Controls.Add(Me.Label1)
    Me.grpChange.Controls.Add(Me.lblNicBaseMlAdd)
    Me.grpChange.Controls.Add(Me.txtAddPGorVG)
    Me.grpChange.Controls.Add(Me.txtAddNicBaseMl)
    Me.grpChange.Controls.Add(Me.lblAdd)
    Me.grpChange.Controls.Add(Me.lblArrow)
    Me.grpChange.Controls.Add(Me.btnCalculate)
    Me.grpChange.Controls.Add(Me.lblDesiredMgmL)
    Me.grpChange.Controls.Add(Me.lblNicBaseMgmL)
    Me.grpChange.Location = New System.Drawing.Point(13, 418)
    Me.grpChange.Name = "grpChange"
    Me.grpChange.Size = New System.Drawing.Size(437, 115)
    Me.grpChange.TabIndex = 29
    Me.grpChange.TabStop = False
    Me.grpChange.Text = "3) Desired Change"
    '
    'numDesiredNicMg
    '
    Me.numDesiredNicMg.DecimalPlaces = 1
    Me.numDesiredNicMg.Location = New System.Drawing.Point(180, 52)
    Me.numDesiredNicMg.Name = "numDesiredNicMg"
    Me.numDesiredNicMg.Size = New System.Drawing.Size(50, 23)
    Me.numDesiredNicMg.TabIndex = 16
    '
    'numChgNicBaseMl
    '
    Me.numChgNicBaseMl.DecimalPlaces = 3
    Me.numChgNicBaseMl.Location = New System.Drawing.Point(360, 52)
    Me.numChgNicBaseMl.Name = "numChgNicBaseMl"
    Me.numChgNicBaseMl.Size = New System.Drawing.Size(60, 23)
    Me.numChgNicBaseMl.TabIndex = 13
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(42, 22)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(80, 15)
    Me.Label1.TabIndex = 24
    Me.Label1.Text = "PG mL to Add:"
    '
    'lblNicBaseMlAdd
    '
    Me.lblNicBaseMlAdd.AutoSize = True
    Me.lblNicBaseMlAdd.Location = New System.Drawing.Point(205, 22)
    Me.lblNicBaseMlAdd.Name = "lblNicBaseMlAdd"
    Me.lblNicBaseMlAdd.Size = New System.Drawing.Size(140, 15)
    Me.lblNicBaseMlAdd.TabIndex = 23
    Me.lblNicBaseMlAdd.Text = "Nicotine Base mL to Add:"
    '
    'txtAddPGorVG
    '
    Me.txtAddPGorVG.Location = New System.Drawing.Point(130, 19)
    Me.txtAddPGorVG.Name = "txtAddPGorVG"
    Me.txtAddPGorVG.Size = New System.Drawing.Size(65, 23)
    Me.txtAddPGorVG.TabIndex = 22
    '
    'txtAddNicBaseMl
    '
    Me.txtAddNicBaseMl.Location = New System.Drawing.Point(356, 19)
    Me.txtAddNicBaseMl.Name = "txtAddNicBaseMl"
    Me.txtAddNicBaseMl.Size = New System.Drawing.Size(65, 23)
    Me.txtAddNicBaseMl.TabIndex = 21
    '
    'lblAdd
    '
    Me.lblAdd.AutoSize = True
    Me.lblAdd.Location = New System.Drawing.Point(6, 22)
    Me.lblAdd.Name = "lblAdd"
    Me.lblAdd.Size = New System.Drawing.Size(32, 15)
    Me.lblAdd.TabIndex = 20
    Me.lblAdd.Text = "Add:"
    '
    'lblArrow
    '
    Me.lblArrow.AutoSize = True
    Me.lblArrow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblArrow.Location = New System.Drawing.Point(6, 55)
    Me.lblArrow.Name = "lblArrow"
    Me.lblArrow.Size = New System.Drawing.Size(54, 16)
    Me.lblArrow.TabIndex = 19
    Me.lblArrow.Text = "Change"
    '
    'btnCalculate
    '
    Me.btnCalculate.Location = New System.Drawing.Point(6, 84)
    Me.btnCalculate.Name = "btnCalculate"
    Me.btnCalculate.Size = New System.Drawing.Size(127, 23)
    Me.btnCalculate.TabIndex = 34
    Me.btnCalculate.Text = "Calculate"
    Me.btnCalculate.UseVisualStyleBackColor = True
    '
    'lblDesiredMgmL
    '
    Me.lblDesiredMgmL.AutoSize = True
    Me.lblDesiredMgmL.Location = New System.Drawing.Point(66, 55)
    Me.lblDesiredMgmL.Name = "lblDesiredMgmL"
    Me.lblDesiredMgmL.Size = New System.Drawing.Size(108, 15)
    Me.lblDesiredMgmL.TabIndex = 18
    Me.lblDesiredMgmL.Text = "Desired Nic mg/mL"
    '
    'lblNicBaseMgmL
    '
    Me.lblNicBaseMgmL.AutoSize = True
    Me.lblNicBaseMgmL.Location = New System.Drawing.Point(245, 55)
    Me.lblNicBaseMgmL.Name = "lblNicBaseMgmL"
    Me.lblNicBaseMgmL.Size = New System.Drawing.Size(106, 15)
    Me.lblNicBaseMgmL.TabIndex = 17
    Me.lblNicBaseMgmL.Text = "Nic mg Just Added"
    '
    'btnClose
    '
    Me.btnClose.Location = New System.Drawing.Point(343, 566)
    Me.btnClose.Name = "btnClose"
    Me.btnClose.Size = New System.Drawing.Size(107, 23)
    Me.btnClose.TabIndex = 33
    Me.btnClose.Text = "Cancel"
    Me.btnClose.UseVisualStyleBackColor = True
    '
    'Resizer1
    '
    Me.Resizer1.Enabled = False
    Me.Resizer1.ParentControl = Me
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = Global.A.My.Resources.Resources.warning
    Me.PictureBox1.Location = New System.Drawing.Point(13, 541)
    Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.PictureBox1.TabIndex = 31
    Me.PictureBox1.TabStop = False
    '
    'LinkLabel2
    '
    Me.LinkLabel2.AutoSize = True
    Me.LinkLabel2.Location = New System.Drawing.Point(32, 541)
    Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.LinkLabel2.Name = "LinkLabel2"
    Me.LinkLabel2.Size = New System.Drawing.Size(375, 15)
    Me.LinkLabel2.TabIndex = 30
    Me.LinkLabel2.TabStop = True
    Me.LinkLabel2.Text = "This calculator is located in an alternate menu, and can be opened as a separate w" &
"indow."
    '
    'colName
    '
    Me.colName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.colName.DataPropertyName = "Name"
    Me.colName.HeaderText = "Ingredient"
    Me.colName.Name = "colName"
    Me.colName.ReadOnly = True
    Me.colName.Width = 110
    '
    'colNic
    '
    Me.colNic.DataPropertyName = "Nicotine"
    Me.colNic.HeaderText = "Nic (mg)"
    Me.colNic.Name = "colNic"
    Me.colNic.ReadOnly = True
    Me.colNic.Width = 75
    '
    'colVG
    '
    Me.colVG.DataPropertyName = "VG"
    DataGridViewCellStyle3.Format = "N0"
    DataGridViewCellStyle3.NullValue = Nothing
    Me.colVG.DefaultCellStyle = DataGridViewCellStyle3
    Me.colVG.HeaderText = "VG %"
    Me.colVG.Name = "colVG"
    Me.colVG.ReadOnly = True
    Me.colVG.Width = 60
    '
    'colPG
    '
    Me.colPG.DataPropertyName = "PG"
    DataGridViewCellStyle4.Format = "N0"
    DataGridViewCellStyle4.NullValue = Nothing
    Me.colPG.DefaultCellStyle = DataGridViewCellStyle4
    Me.colPG.HeaderText = "PG %"
    Me.colPG.Name = "colPG"
    Me.colPG.ReadOnly = True
    Me.colPG.Width = 60
    '
    'colVol
    '
    Me.colVol.DataPropertyName = "Volume"
    Me.colVol.HeaderText = "Vol (mL)"
    Me.colVol.Name = "colVol"
    Me.colVol.ReadOnly = True
    Me.colVol.Width = 75
    '
    'QA
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoSize = True
    Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ClientSize = New System.Drawing.Size(462, 595)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.LinkLabel2)
    Me.Controls.Add(Me.btnClose)
    Me.Controls.Add(Me.grpResults)
    Me.Controls.Add(Me.grpChange)
    Me.Controls.Add(Me.grpAddIngredient)
    Me.Controls.Add(Me.grpIngredients)
    Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.KeyPreview = True
    Me.Name = "QA"
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "Quick Add Calculator"
    Me.grpIngredients.ResumeLayout(False)
    CType(Me.dtaGrid, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grpAddIngredient.ResumeLayout(False)
    Me.grpAddIngredient.PerformLayout()
    CType(Me.numVolML, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numVGPct, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numPGPct, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numNicLevel, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grpResults.ResumeLayout(False)
    Me.grpResults.PerformLayout()
    Me.grpChange.ResumeLayout(False)
    Me.grpChange.PerformLayout()
    CType(Me.numDesiredNicMg, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numChgNicBaseMl, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

End Sub
Friend WithEvents grpIngredients As System.Windows.Forms.GroupBox
Friend WithEvents dtaGrid As System.Windows.Forms.DataGridView
Friend WithEvents grpAddIngredient As System.Windows.Forms.GroupBox
Friend WithEvents btnAdd As System.Windows.Forms.Button
Friend WithEvents numVolML As System.Windows.Forms.NumericUpDown
Friend WithEvents lblVolumemL As System.Windows.Forms.Label
Friend WithEvents numVGPct As System.Windows.Forms.NumericUpDown
Friend WithEvents lblVG As System.Windows.Forms.Label
Friend WithEvents lblPG As System.Windows.Forms.Label
Friend WithEvents numPGPct As System.Windows.Forms.NumericUpDown
Friend WithEvents numNicLevel As System.Windows.Forms.NumericUpDown
Friend WithEvents lblNicotineLevel As System.Windows.Forms.Label
Friend WithEvents txtIngName As System.Windows.Forms.TextBox
Friend WithEvents lblIngName As System.Windows.Forms.Label
Friend WithEvents grpResults As System.Windows.Forms.GroupBox
Friend WithEvents grpChange As System.Windows.Forms.GroupBox
Friend WithEvents btnClose As System.Windows.Forms.Button
Friend WithEvents txtVolMl As System.Windows.Forms.TextBox
Friend WithEvents lblVolume As System.Windows.Forms.Label
Friend WithEvents txtVGLevel As System.Windows.Forms.TextBox
Friend WithEvents lblVGResult As System.Windows.Forms.Label
Friend WithEvents txtPGLevel As System.Windows.Forms.TextBox
Friend WithEvents lblPGResult As System.Windows.Forms.Label
Friend WithEvents txtNicLevel As System.Windows.Forms.TextBox
Friend WithEvents lblNicLevel As System.Windows.Forms.Label
Friend WithEvents Label1 As System.Windows.Forms.Label
Friend WithEvents lblNicBaseMlAdd As System.Windows.Forms.Label
Friend WithEvents txtAddPGorVG As System.Windows.Forms.TextBox
Friend WithEvents txtAddNicBaseMl As System.Windows.Forms.TextBox
Friend WithEvents lblAdd As System.Windows.Forms.Label
Friend WithEvents lblArrow As System.Windows.Forms.Label
Friend WithEvents btnCalculate As System.Windows.Forms.Button
Friend WithEvents lblDesiredMgmL As System.Windows.Forms.Label
Friend WithEvents lblNicBaseMgmL As System.Windows.Forms.Label
Friend WithEvents numDesiredNicMg As System.Windows.Forms.NumericUpDown
Friend WithEvents numChgNicBaseMl As System.Windows.Forms.NumericUpDown
Friend WithEvents btnRemove As System.Windows.Forms.Button
Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
Friend WithEvents PictureBox1 As PictureBox
Friend WithEvents LinkLabel2 As LinkLabel
Friend WithEvents colVol As DataGridViewTextBoxColumn
Friend WithEvents colVG As DataGridViewTextBoxColumn
Friend WithEvents colPG As DataGridViewTextBoxColumn
Friend WithEvents colNic As DataGridViewTextBoxColumn
Friend WithEvents colName As DataGridViewTextBoxColumn
End Class
