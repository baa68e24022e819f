<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IW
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IW))
        Me.grpRateOfConsumption = New System.Windows.Forms.GroupBox()
        Me.cboUsageRate = New System.Windows.Forms.ComboBox()
        Me.lblPer = New System.Windows.Forms.Label()
        Me.lblNicotineLevelOfJuiceinMg = New System.Windows.Forms.Label()
        Me.lblJuiceOnHandinMG = New System.Windows.Forms.Label()
        Me.lblJuiceVapedinML = New System.Windows.Forms.Label()
        Me.numJuiceNicLevel = New System.Windows.Forms.NumericUpDown()
        Me.numOnHand = New System.Windows.Forms.NumericUpDown()
        Me.numVapingRate = New System.Windows.Forms.NumericUpDown()
        Me.grpResults = New System.Windows.Forms.GroupBox()
        Me.btnInsertFromInventory = New System.Windows.Forms.Button()
        Me.labelYears = New System.Windows.Forms.Label()
        Me.labelMonths = New System.Windows.Forms.Label()
        Me.labelWeeks = New System.Windows.Forms.Label()
        Me.labelDays = New System.Windows.Forms.Label()
        Me.lblItShouldLast = New System.Windows.Forms.Label()
        Me.cboInvType = New System.Windows.Forms.ComboBox()
        Me.numNiconHand = New System.Windows.Forms.NumericUpDown()
        Me.lblNicotineOnHandOrPurchasing = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpForecasting = New System.Windows.Forms.GroupBox()
        Me.lblLNeeded = New System.Windows.Forms.Label()
        Me.lblMLNeeded = New System.Windows.Forms.Label()
        Me.lblYouWillNeed = New System.Windows.Forms.Label()
        Me.cboToLast = New System.Windows.Forms.ComboBox()
        Me.numToLast = New System.Windows.Forms.NumericUpDown()
        Me.lblToLast = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.HelpLbl = New System.Windows.Forms.LinkLabel()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Separator1 = New A.LineSeparator()
        Me.grpRateOfConsumption.SuspendLayout()
        CType(Me.numJuiceNicLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numOnHand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVapingRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpResults.SuspendLayout()
        CType(Me.numNiconHand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpForecasting.SuspendLayout()
        CType(Me.numToLast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpRateOfConsumption
        '
        Me.grpRateOfConsumption.Controls.Add(Me.cboUsageRate)
        Me.grpRateOfConsumption.Controls.Add(Me.lblPer)
        Me.grpRateOfConsumption.Controls.Add(Me.lblNicotineLevelOfJuiceinMg)
        Me.grpRateOfConsumption.Controls.Add(Me.lblJuiceOnHandinMG)
        Me.grpRateOfConsumption.Controls.Add(Me.lblJuiceVapedinML)
        Me.grpRateOfConsumption.Controls.Add(Me.numJuiceNicLevel)
        Me.grpRateOfConsumption.Controls.Add(Me.numOnHand)
        Me.grpRateOfConsumption.Controls.Add(Me.numVapingRate)
        Me.grpRateOfConsumption.Location = New System.Drawing.Point(12, 164)
        Me.grpRateOfConsumption.Name = "grpRateOfConsumption"
        Me.grpRateOfConsumption.Size = New System.Drawing.Size(303, 119)
        Me.grpRateOfConsumption.TabIndex = 11
        Me.grpRateOfConsumption.TabStop = False
        Me.grpRateOfConsumption.Text = "Rate of Consumption (juice consumed)"
        '
        'cboUsageRate
        '
        Me.cboUsageRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUsageRate.FormattingEnabled = True
        Me.cboUsageRate.Items.AddRange(New Object() {"ml/day", "ml/week"})
        Me.cboUsageRate.Location = New System.Drawing.Point(127, 18)
        Me.cboUsageRate.Name = "cboUsageRate"
        Me.cboUsageRate.Size = New System.Drawing.Size(79, 21)
        Me.cboUsageRate.TabIndex = 4
        '
        'lblPer
        '
        Me.lblPer.AutoSize = True
        Me.lblPer.Location = New System.Drawing.Point(86, 21)
        Me.lblPer.Name = "lblPer"
        Me.lblPer.Size = New System.Drawing.Size(29, 13)
        Me.lblPer.TabIndex = 7
        Me.lblPer.Text = "ml/"
        '
        'lblNicotineLevelOfJuiceinMg
        '
        Me.lblNicotineLevelOfJuiceinMg.AutoSize = True
        Me.lblNicotineLevelOfJuiceinMg.Location = New System.Drawing.Point(86, 46)
        Me.lblNicotineLevelOfJuiceinMg.Name = "lblNicotineLevelOfJuiceinMg"
        Me.lblNicotineLevelOfJuiceinMg.Size = New System.Drawing.Size(40, 13)
        Me.lblNicotineLevelOfJuiceinMg.TabIndex = 8
        Me.lblNicotineLevelOfJuiceinMg.Text = "mg/ml."
        '
        'lblJuiceOnHandinMG
        '
        Me.lblJuiceOnHandinMG.AutoSize = True
        Me.lblJuiceOnHandinMG.Location = New System.Drawing.Point(86, 98)
        Me.lblJuiceOnHandinMG.Name = "lblJuiceOnHandinMG"
        Me.lblJuiceOnHandinMG.Size = New System.Drawing.Size(26, 13)
        Me.lblJuiceOnHandinMG.TabIndex = 7
        Me.lblJuiceOnHandinMG.Text = "mg."
        '
        'lblJuiceVapedinML
        '
        Me.lblJuiceVapedinML.AutoSize = True
        Me.lblJuiceVapedinML.Location = New System.Drawing.Point(86, 72)
        Me.lblJuiceVapedinML.Name = "lblJuiceVapedinML"
        Me.lblJuiceVapedinML.Size = New System.Drawing.Size(29, 13)
        Me.lblJuiceVapedinML.TabIndex = 7
        Me.lblJuiceVapedinML.Text = "mg/"
        '
        'numJuiceNicLevel
        '
        Me.numJuiceNicLevel.Location = New System.Drawing.Point(11, 41)
        Me.numJuiceNicLevel.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.numJuiceNicLevel.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numJuiceNicLevel.Name = "numJuiceNicLevel"
        Me.numJuiceNicLevel.Size = New System.Drawing.Size(69, 20)
        Me.numJuiceNicLevel.TabIndex = 3
        Me.numJuiceNicLevel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numOnHand
        '
        Me.numOnHand.Location = New System.Drawing.Point(11, 93)
        Me.numOnHand.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.numOnHand.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numOnHand.Name = "numOnHand"
        Me.numOnHand.Size = New System.Drawing.Size(69, 20)
        Me.numOnHand.TabIndex = 5
        Me.numOnHand.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numVapingRate
        '
        Me.numVapingRate.Location = New System.Drawing.Point(11, 19)
        Me.numVapingRate.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.numVapingRate.Name = "numVapingRate"
        Me.numVapingRate.Size = New System.Drawing.Size(69, 20)
        Me.numVapingRate.TabIndex = 2
        Me.numVapingRate.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'grpResults
        '
        Me.grpResults.Controls.Add(Me.btnInsertFromInventory)
        Me.grpResults.Controls.Add(Me.labelYears)
        Me.grpResults.Controls.Add(Me.labelMonths)
        Me.grpResults.Controls.Add(Me.labelWeeks)
        Me.grpResults.Controls.Add(Me.labelDays)
        Me.grpResults.Controls.Add(Me.lblItShouldLast)
        Me.grpResults.Controls.Add(Me.cboInvType)
        Me.grpResults.Controls.Add(Me.numNiconHand)
        Me.grpResults.Controls.Add(Me.lblNicotineOnHandOrPurchasing)
        Me.grpResults.Location = New System.Drawing.Point(12, 289)
        Me.grpResults.Name = "grpResults"
        Me.grpResults.Size = New System.Drawing.Size(303, 209)
        Me.grpResults.TabIndex = 12
        Me.grpResults.TabStop = False
        Me.grpResults.Text = "Results"
        '
        'btnInsertFromInventory
        '
        Me.btnInsertFromInventory.Image = Global.A.My.Resources.Resources.inventory
        Me.btnInsertFromInventory.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnInsertFromInventory.Location = New System.Drawing.Point(97, 40)
        Me.btnInsertFromInventory.Name = "btnInsertFromInventory"
        Me.btnInsertFromInventory.Size = New System.Drawing.Size(100, 23)
        Me.btnInsertFromInventory.TabIndex = 19
        Me.btnInsertFromInventory.Text = "Inventory"
        Me.btnInsertFromInventory.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInsertFromInventory.UseVisualStyleBackColor = True
        Me.btnInsertFromInventory.Visible = False
        '
        'labelYears
        '
        Me.labelYears.Location = New System.Drawing.Point(223, 193)
        Me.labelYears.Name = "labelYears"
        Me.labelYears.Size = New System.Drawing.Size(75, 13)
        Me.labelYears.TabIndex = 15
        Me.labelYears.Text = "Years"
        '
        'labelMonths
        '
        Me.labelMonths.Location = New System.Drawing.Point(223, 121)
        Me.labelMonths.Name = "labelMonths"
        Me.labelMonths.Size = New System.Drawing.Size(75, 13)
        Me.labelMonths.TabIndex = 14
        Me.labelMonths.Text = "Months"
        '
        'labelWeeks
        '
        Me.labelWeeks.Location = New System.Drawing.Point(223, 145)
        Me.labelWeeks.Name = "labelWeeks"
        Me.labelWeeks.Size = New System.Drawing.Size(75, 13)
        Me.labelWeeks.TabIndex = 16
        Me.labelWeeks.Text = "Weeks"
        '
        'labelDays
        '
        Me.labelDays.Location = New System.Drawing.Point(223, 169)
        Me.labelDays.Name = "labelDays"
        Me.labelDays.Size = New System.Drawing.Size(75, 13)
        Me.labelDays.TabIndex = 16
        Me.labelDays.Text = "Days"
        '
        'lblItShouldLast
        '
        Me.lblItShouldLast.AutoSize = True
        Me.lblItShouldLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItShouldLast.Location = New System.Drawing.Point(8, 122)
        Me.lblItShouldLast.Name = "lblItShouldLast"
        Me.lblItShouldLast.Size = New System.Drawing.Size(183, 13)
        Me.lblItShouldLast.TabIndex = 10
        Me.lblItShouldLast.Text = "At your current rate of vaping, it will last:"
        '
        'cboInvType
        '
        Me.cboInvType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInvType.FormattingEnabled = True
        Me.cboInvType.Items.AddRange(New Object() {"Vials (ml)", "Juice (liter)"})
        Me.cboInvType.Location = New System.Drawing.Point(89, 97)
        Me.cboInvType.Name = "cboInvType"
        Me.cboInvType.Size = New System.Drawing.Size(149, 21)
        Me.cboInvType.TabIndex = 6
        '
        'numNiconHand
        '
        Me.numNiconHand.Location = New System.Drawing.Point(11, 41)
        Me.numNiconHand.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.numNiconHand.Name = "numNiconHand"
        Me.numNiconHand.Size = New System.Drawing.Size(80, 20)
        Me.numNiconHand.TabIndex = 7
        '
        'lblNicotineOnHandOrPurchasing
        '
        Me.lblNicotineOnHandOrPurchasing.AutoSize = True
        Me.lblNicotineOnHandOrPurchasing.Location = New System.Drawing.Point(8, 22)
        Me.lblNicotineOnHandOrPurchasing.Name = "lblNicotineOnHandOrPurchasing"
        Me.lblNicotineOnHandOrPurchasing.Size = New System.Drawing.Size(286, 13)
        Me.lblNicotineOnHandOrPurchasing.TabIndex = 7
        Me.lblNicotineOnHandOrPurchasing.Text = "Enter the amount of nicotine you are currently vaping for:"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(12, 636)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 11
        Me.btnCalculate.Text = "&Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(240, 636)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpForecasting
        '
        Me.grpForecasting.Controls.Add(Me.lblLNeeded)
        Me.grpForecasting.Controls.Add(Me.lblMLNeeded)
        Me.grpForecasting.Controls.Add(Me.lblYouWillNeed)
        Me.grpForecasting.Controls.Add(Me.cboToLast)
        Me.grpForecasting.Controls.Add(Me.numToLast)
        Me.grpForecasting.Controls.Add(Me.lblToLast)
        Me.grpForecasting.Location = New System.Drawing.Point(12, 504)
        Me.grpForecasting.Name = "grpForecasting"
        Me.grpForecasting.Size = New System.Drawing.Size(303, 117)
        Me.grpForecasting.TabIndex = 13
        Me.grpForecasting.TabStop = False
        Me.grpForecasting.Text = "Forecasting"
        '
        'lblLNeeded
        '
        Me.lblLNeeded.Location = New System.Drawing.Point(8, 94)
        Me.lblLNeeded.Name = "lblLNeeded"
        Me.lblLNeeded.Size = New System.Drawing.Size(211, 13)
        Me.lblLNeeded.TabIndex = 10
        Me.lblLNeeded.Text = "45 Days will last you approximately (Months):"
        '
        'lblMLNeeded
        '
        Me.lblMLNeeded.Location = New System.Drawing.Point(8, 72)
        Me.lblMLNeeded.Name = "lblMLNeeded"
        Me.lblMLNeeded.Size = New System.Drawing.Size(211, 13)
        Me.lblMLNeeded.TabIndex = 10
        Me.lblMLNeeded.Text = "45 Days will last you approximately (Days):"
        '
        'lblYouWillNeed
        '
        Me.lblYouWillNeed.AutoSize = True
        Me.lblYouWillNeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYouWillNeed.Location = New System.Drawing.Point(8, 50)
        Me.lblYouWillNeed.Name = "lblYouWillNeed"
        Me.lblYouWillNeed.Size = New System.Drawing.Size(276, 13)
        Me.lblYouWillNeed.TabIndex = 9
        Me.lblYouWillNeed.Text = "To last for the amount of time below, you will need this many:"
        '
        'cboToLast
        '
        Me.cboToLast.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboToLast.FormattingEnabled = True
        Me.cboToLast.Items.AddRange(New Object() {"Days", "Weeks", "Months", "Years"})
        Me.cboToLast.Location = New System.Drawing.Point(154, 19)
        Me.cboToLast.Name = "cboToLast"
        Me.cboToLast.Size = New System.Drawing.Size(84, 21)
        Me.cboToLast.TabIndex = 3
        '
        'numToLast
        '
        Me.numToLast.Location = New System.Drawing.Point(82, 19)
        Me.numToLast.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.numToLast.Name = "numToLast"
        Me.numToLast.Size = New System.Drawing.Size(66, 20)
        Me.numToLast.TabIndex = 2
        '
        'lblToLast
        '
        Me.lblToLast.AutoSize = True
        Me.lblToLast.Location = New System.Drawing.Point(8, 22)
        Me.lblToLast.Name = "lblToLast"
        Me.lblToLast.Size = New System.Drawing.Size(71, 13)
        Me.lblToLast.TabIndex = 1
        Me.lblToLast.Text = "I need it to last: "
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(12, 667)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(58, 13)
        Me.lblInfo.TabIndex = 14
        Me.lblInfo.Text = resources.GetString("lblInfo.Text")
        '
        'HelpLbl
        '
        Me.HelpLbl.Image = Global.A.My.Resources.Resources.help
        Me.HelpLbl.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpLbl.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.HelpLbl.Location = New System.Drawing.Point(215, 662)
        Me.HelpLbl.Name = "HelpLbl"
        Me.HelpLbl.Size = New System.Drawing.Size(100, 20)
        Me.HelpLbl.TabIndex = 15
        Me.HelpLbl.TabStop = True
        Me.HelpLbl.Text = "Calculator Help"
        Me.HelpLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Resizer1
        '
        Me.Resizer1.Enabled = True
        Me.Resizer1.LockAspectRatio = False
        Me.Resizer1.ParentControl = Me
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.A.My.Resources.Resources.juice
        Me.PictureBox1.Location = New System.Drawing.Point(12, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(303, 163)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'Separator1
        '
        Me.Separator1.Location = New System.Drawing.Point(12, 622)
        Me.Separator1.Margin = New System.Windows.Forms.Padding(0)
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Size = New System.Drawing.Size(303, 10)
        Me.Separator1.TabIndex = 21
        '
        'round_calculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 690)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.HelpLbl)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.grpForecasting)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.grpResults)
        Me.Controls.Add(Me.Separator1)
        Me.Controls.Add(Me.grpRateOfConsumption)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "round_calculator"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Round 5 Time Calculator"
        Me.grpRateOfConsumption.ResumeLayout(False)
        Me.grpRateOfConsumption.PerformLayout()
        CType(Me.numJuiceNicLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOnHand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVapingRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpResults.ResumeLayout(False)
        Me.grpResults.PerformLayout()
        CType(Me.numNiconHand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpForecasting.ResumeLayout(False)
        Me.grpForecasting.PerformLayout()
        CType(Me.numToLast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpRateOfConsumption As System.Windows.Forms.GroupBox
    Friend WithEvents numVapingRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents numJuiceNicLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents numOnHand As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNicotineLevelOfJuiceinMg As System.Windows.Forms.Label
    Friend WithEvents lblJuiceOnHandinMG As System.Windows.Forms.Label
    Friend WithEvents lblJuiceVapedinML As System.Windows.Forms.Label
    Friend WithEvents Separator1 As A.LineSeparator
    Friend WithEvents cboUsageRate As System.Windows.Forms.ComboBox
    Friend WithEvents lblPer As System.Windows.Forms.Label
    Friend WithEvents grpResults As System.Windows.Forms.GroupBox
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents numNiconHand As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNicotineOnHandOrPurchasing As System.Windows.Forms.Label
    Friend WithEvents grpForecasting As System.Windows.Forms.GroupBox
    Friend WithEvents labelDays As System.Windows.Forms.Label
    Friend WithEvents lblItShouldLast As System.Windows.Forms.Label
    Friend WithEvents cboInvType As System.Windows.Forms.ComboBox
    Friend WithEvents labelWeeks As System.Windows.Forms.Label
    Friend WithEvents labelYears As System.Windows.Forms.Label
    Friend WithEvents labelMonths As System.Windows.Forms.Label
    Friend WithEvents lblLNeeded As System.Windows.Forms.Label
    Friend WithEvents lblMLNeeded As System.Windows.Forms.Label
    Friend WithEvents lblYouWillNeed As System.Windows.Forms.Label
    Friend WithEvents cboToLast As System.Windows.Forms.ComboBox
    Friend WithEvents numToLast As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblToLast As System.Windows.Forms.Label
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents HelpLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
    Friend WithEvents btnInsertFromInventory As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
