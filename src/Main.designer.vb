Imports Softgroup.NetResize

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.grpJuiceInfo = New System.Windows.Forms.GroupBox()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblAmountOfJuiceOnHandmL = New System.Windows.Forms.Label()
        Me.lblPer = New System.Windows.Forms.Label()
        Me.numUsed = New System.Windows.Forms.NumericUpDown()
        Me.numOnHand = New System.Windows.Forms.NumericUpDown()
        Me.grpResults = New System.Windows.Forms.GroupBox()
        Me.lblYourJuiceShouldLast = New System.Windows.Forms.Label()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.lblMonths = New System.Windows.Forms.Label()
        Me.lblWeeks = New System.Windows.Forms.Label()
        Me.lblDays = New System.Windows.Forms.Label()
        Me.lblHours = New System.Windows.Forms.Label()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.grpJuiceInfo.SuspendLayout()
        CType(Me.numUsed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numOnHand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpResults.SuspendLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(13, 53)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(270, 63)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = resources.GetString("lblInfo.Text")
        '
        'grpJuiceInfo
        '
        Me.grpJuiceInfo.Controls.Add(Me.Label1)
        Me.grpJuiceInfo.Controls.Add(Me.numUsed)
        Me.grpJuiceInfo.Controls.Add(Me.numOnHand)
        Me.grpJuiceInfo.Controls.Add(Me.lblPer)
        Me.grpJuiceInfo.Controls.Add(Me.lblAmountOfJuiceOnHandmL)
        Me.grpJuiceInfo.Location = New System.Drawing.Point(13, 119)
        Me.grpJuiceInfo.Name = "grpJuiceInfo"
        Me.grpJuiceInfo.Size = New System.Drawing.Size(269, 170)
        Me.grpJuiceInfo.TabIndex = 1
        Me.grpJuiceInfo.TabStop = False
        Me.grpJuiceInfo.Text = "Juice Information"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(24, 261)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(127, 22)
        Me.btnCalculate.TabIndex = 8
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(157, 261)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 22)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Reset"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(217, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "mL per"
        '
        'lblAmountOfJuiceOnHandmL
        '
        Me.lblAmountOfJuiceOnHandmL.AutoSize = True
        Me.lblAmountOfJuiceOnHandmL.Location = New System.Drawing.Point(7, 25)
        Me.lblAmountOfJuiceOnHandmL.Name = "lblAmountOfJuiceOnHandmL"
        Me.lblAmountOfJuiceOnHandmL.Size = New System.Drawing.Size(133, 13)
        Me.lblAmountOfJuiceOnHandmL.TabIndex = 5
        Me.lblAmountOfJuiceOnHandmL.Text = "Amount of juice on hand in"
        '
        'lblPer
        '
        Me.lblPer.AutoSize = True
        Me.lblPer.Location = New System.Drawing.Point(96, 61)
        Me.lblPer.Name = "lblPer"
        Me.lblPer.Size = New System.Drawing.Size(40, 13)
        Me.lblPer.TabIndex = 4
        Me.lblPer.Text = "per day"
        '
        'numUsed
        '
        Me.numUsed.Location = New System.Drawing.Point(10, 58)
        Me.numUsed.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numUsed.Name = "numUsed"
        Me.numUsed.Size = New System.Drawing.Size(80, 20)
        Me.numUsed.TabIndex = 3
        '
        'numOnHand
        '
        Me.numOnHand.Location = New System.Drawing.Point(145, 22)
        Me.numOnHand.Maximum = New Decimal(New Integer() {15000, 0, 0, 0})
        Me.numOnHand.Name = "numOnHand"
        Me.numOnHand.Size = New System.Drawing.Size(113, 20)
        Me.numOnHand.TabIndex = 0
        '
        'grpResults
        '
        Me.grpResults.Controls.Add(Me.lblMonths)
        Me.grpResults.Controls.Add(Me.lblWeeks)
        Me.grpResults.Controls.Add(Me.lblDays)
        Me.grpResults.Controls.Add(Me.lblHours)
        Me.grpResults.Controls.Add(Me.lblYourJuiceShouldLast)
        Me.grpResults.Location = New System.Drawing.Point(13, 302)
        Me.grpResults.Name = "grpResults"
        Me.grpResults.Size = New System.Drawing.Size(269, 196)
        Me.grpResults.TabIndex = 2
        Me.grpResults.TabStop = False
        Me.grpResults.Text = "Results"
        '
        'lblYourJuiceShouldLast
        '
        Me.lblYourJuiceShouldLast.AutoSize = True
        Me.lblYourJuiceShouldLast.Location = New System.Drawing.Point(8, 22)
        Me.lblYourJuiceShouldLast.Name = "lblYourJuiceShouldLast"
        Me.lblYourJuiceShouldLast.Size = New System.Drawing.Size(249, 34)
        Me.lblYourJuiceShouldLast.TabIndex = 6
        Me.lblYourJuiceShouldLast.Text = "Your juice should last: "
        '
        'PictureBox
        '
        Me.PictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox.Location = New System.Drawing.Point(81, 13)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox.TabIndex = 6
        Me.PictureBox.TabStop = False
        '
        'lblMonths
        '
        Me.lblMonths.Location = New System.Drawing.Point(10, 89)
        Me.lblMonths.Name = "lblMonths"
        Me.lblMonths.Size = New System.Drawing.Size(208, 13)
        Me.lblMonths.TabIndex = 5
        Me.lblMonths.Text = "Round up to next Month for safety margin!"
        '
        'lblWeeks
        '
        Me.lblWeeks.Location = New System.Drawing.Point(10, 112)
        Me.lblWeeks.Name = "lblWeeks"
        Me.lblWeeks.Size = New System.Drawing.Size(53, 13)
        Me.lblWeeks.TabIndex = 4
        Me.lblWeeks.Text = "2.30 days"
        '
        'lblDays
        '
        Me.lblDays.Location = New System.Drawing.Point(10, 135)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(55, 13)
        Me.lblDays.TabIndex = 3
        Me.lblDays.Text = "12.3 days"
        '
        'lblHours
        '
        Me.lblHours.Location = New System.Drawing.Point(10, 158)
        Me.lblHours.Name = "lblHours"
        Me.lblHours.Size = New System.Drawing.Size(53, 13)
        Me.lblHours.TabIndex = 2
        Me.lblHours.Text = "2.30 days"
        '
        'Resizer1
        '
        Me.Resizer1.DockableParentControls = Nothing
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(295, 510)
        Me.Controls.Add(Me.grpResults)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.grpJuiceInfo)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.PictureBox)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Main"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "E-liquid Calculator"
        Me.grpJuiceInfo.ResumeLayout(False)
        Me.grpJuiceInfo.PerformLayout()
        CType(Me.numUsed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOnHand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpResults.ResumeLayout(False)
        Me.grpResults.PerformLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents grpJuiceInfo As System.Windows.Forms.GroupBox
    Friend WithEvents btnCalculate As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents lblAmountOfJuiceOnHandmL As Label
    Friend WithEvents lblPer As Label
    Friend WithEvents numUsed As NumericUpDown
    Friend WithEvents numOnHand As NumericUpDown
    Friend WithEvents grpResults As GroupBox
    Friend WithEvents lblYourJuiceShouldLast As Label
    Friend WithEvents PictureBox As PictureBox
    Friend WithEvents lblMonths As Label
    Friend WithEvents lblWeeks As Label
    Friend WithEvents lblDays As Label
    Friend WithEvents lblHours As Label
    Friend WithEvents Resizer1 As NetResize
End Class
