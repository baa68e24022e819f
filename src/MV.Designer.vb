<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class MV
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MV))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.baseAVG = New System.Windows.Forms.Label()
        Me.baseBVG = New System.Windows.Forms.Label()
        Me.baseCVG = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.resultmg = New System.Windows.Forms.Label()
        Me.resultml = New System.Windows.Forms.Label()
        Me.resultPG = New System.Windows.Forms.Label()
        Me.resultvg = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.baseAmg = New System.Windows.Forms.NumericUpDown()
        Me.baseBmg = New System.Windows.Forms.NumericUpDown()
        Me.baseCmg = New System.Windows.Forms.NumericUpDown()
        Me.baseCmL = New System.Windows.Forms.NumericUpDown()
        Me.baseBmL = New System.Windows.Forms.NumericUpDown()
        Me.baseAmL = New System.Windows.Forms.NumericUpDown()
        Me.baseCPG = New System.Windows.Forms.NumericUpDown()
        Me.baseBPG = New System.Windows.Forms.NumericUpDown()
        Me.baseAPG = New System.Windows.Forms.NumericUpDown()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baseAmg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baseBmg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baseCmg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baseCmL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baseBmL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baseAmL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baseCPG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baseBPG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baseAPG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 18)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "mg Blend"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 48)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 18)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "mL Flavorant"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 74)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 18)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "mg Nicotine"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 100)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 18)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "mg Acetylpyrazine"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 126)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 18)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "% VG Req"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 152)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 18)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "serving mg Req."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 178)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(151, 18)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "serving mL Flavor Req"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 201)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(158, 18)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Verify % VG of Premix"
        '
        'baseAVG
        '
        Me.baseAVG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baseAVG.Location = New System.Drawing.Point(356, 19)
        Me.baseAVG.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.baseAVG.Name = "baseAVG"
        Me.baseAVG.Size = New System.Drawing.Size(115, 20)
        Me.baseAVG.TabIndex = 15
        Me.baseAVG.Text = "-"
        Me.baseAVG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'baseBVG
        '
        Me.baseBVG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baseBVG.Location = New System.Drawing.Point(356, 45)
        Me.baseBVG.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.baseBVG.Name = "baseBVG"
        Me.baseBVG.Size = New System.Drawing.Size(115, 20)
        Me.baseBVG.TabIndex = 16
        Me.baseBVG.Text = "-"
        Me.baseBVG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'baseCVG
        '
        Me.baseCVG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baseCVG.Location = New System.Drawing.Point(356, 71)
        Me.baseCVG.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.baseCVG.Name = "baseCVG"
        Me.baseCVG.Size = New System.Drawing.Size(115, 20)
        Me.baseCVG.TabIndex = 17
        Me.baseCVG.Text = "-"
        Me.baseCVG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(31, 269)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(246, 25)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Flavorant Recipe Results"
        '
        'GroupBox1
        '
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(27, 258)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1350, 237)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'resultmg
        '
        Me.resultmg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultmg.Location = New System.Drawing.Point(356, 100)
        Me.resultmg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.resultmg.Name = "resultmg"
        Me.resultmg.Size = New System.Drawing.Size(115, 22)
        Me.resultmg.TabIndex = 19
        Me.resultmg.Text = "-"
        Me.resultmg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'resultml
        '
        Me.resultml.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultml.Location = New System.Drawing.Point(356, 127)
        Me.resultml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.resultml.Name = "resultml"
        Me.resultml.Size = New System.Drawing.Size(115, 22)
        Me.resultml.TabIndex = 20
        Me.resultml.Text = "-"
        Me.resultml.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'resultPG
        '
        Me.resultPG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultPG.Location = New System.Drawing.Point(356, 153)
        Me.resultPG.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.resultPG.Name = "resultPG"
        Me.resultPG.Size = New System.Drawing.Size(115, 22)
        Me.resultPG.TabIndex = 21
        Me.resultPG.Text = "-"
        Me.resultPG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'resultvg
        '
        Me.resultvg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultvg.Location = New System.Drawing.Point(356, 201)
        Me.resultvg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.resultvg.Name = "resultvg"
        Me.resultvg.Size = New System.Drawing.Size(115, 22)
        Me.resultvg.TabIndex = 22
        Me.resultvg.Text = "-"
        Me.resultvg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(572, 269)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(147, 46)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Calculate the Output"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(572, 323)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(147, 46)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "Clear the Output"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(572, 377)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(147, 46)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "Transfer to Flavor Adjustment"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(1100, -1)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(175, 36)
        Me.Button4.TabIndex = 29
        Me.Button4.Text = "Troubleshooting"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(135, 501)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(253, 18)
        Me.LinkLabel1.TabIndex = 30
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "How To Use the Add/Remove Function"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.A.My.Resources.Resources.Juice
        Me.PictureBox1.Location = New System.Drawing.Point(1284, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(35)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(107, 103)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'baseAmg
        '
        Me.baseAmg.Location = New System.Drawing.Point(208, 20)
        Me.baseAmg.Margin = New System.Windows.Forms.Padding(4)
        Me.baseAmg.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.baseAmg.Name = "baseAmg"
        Me.baseAmg.Size = New System.Drawing.Size(132, 24)
        Me.baseAmg.TabIndex = 0
        Me.baseAmg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'baseBmg
        '
        Me.baseBmg.Location = New System.Drawing.Point(208, 46)
        Me.baseBmg.Margin = New System.Windows.Forms.Padding(4)
        Me.baseBmg.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.baseBmg.Name = "baseBmg"
        Me.baseBmg.Size = New System.Drawing.Size(132, 24)
        Me.baseBmg.TabIndex = 1
        Me.baseBmg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'baseCmg
        '
        Me.baseCmg.Location = New System.Drawing.Point(208, 72)
        Me.baseCmg.Margin = New System.Windows.Forms.Padding(4)
        Me.baseCmg.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.baseCmg.Name = "baseCmg"
        Me.baseCmg.Size = New System.Drawing.Size(132, 24)
        Me.baseCmg.TabIndex = 2
        Me.baseCmg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'baseCmL
        '
        Me.baseCmL.Location = New System.Drawing.Point(208, 124)
        Me.baseCmL.Margin = New System.Windows.Forms.Padding(4)
        Me.baseCmL.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.baseCmL.Name = "baseCmL"
        Me.baseCmL.Size = New System.Drawing.Size(132, 24)
        Me.baseCmL.TabIndex = 4
        Me.baseCmL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'baseBmL
        '
        Me.baseBmL.Location = New System.Drawing.Point(208, 98)
        Me.baseBmL.Margin = New System.Windows.Forms.Padding(4)
        Me.baseBmL.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.baseBmL.Name = "baseBmL"
        Me.baseBmL.Size = New System.Drawing.Size(132, 24)
        Me.baseBmL.TabIndex = 3
        Me.baseBmL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'baseAmL
        '
        Me.baseAmL.Location = New System.Drawing.Point(208, 150)
        Me.baseAmL.Margin = New System.Windows.Forms.Padding(4)
        Me.baseAmL.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.baseAmL.Name = "baseAmL"
        Me.baseAmL.Size = New System.Drawing.Size(132, 24)
        Me.baseAmL.TabIndex = 5
        Me.baseAmL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'baseCPG
        '
        Me.baseCPG.Location = New System.Drawing.Point(208, 228)
        Me.baseCPG.Margin = New System.Windows.Forms.Padding(4)
        Me.baseCPG.Name = "baseCPG"
        Me.baseCPG.Size = New System.Drawing.Size(132, 24)
        Me.baseCPG.TabIndex = 8
        Me.baseCPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.baseCPG.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'baseBPG
        '
        Me.baseBPG.Location = New System.Drawing.Point(208, 202)
        Me.baseBPG.Margin = New System.Windows.Forms.Padding(4)
        Me.baseBPG.Name = "baseBPG"
        Me.baseBPG.Size = New System.Drawing.Size(132, 24)
        Me.baseBPG.TabIndex = 7
        Me.baseBPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.baseBPG.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'baseAPG
        '
        Me.baseAPG.Location = New System.Drawing.Point(208, 176)
        Me.baseAPG.Margin = New System.Windows.Forms.Padding(4)
        Me.baseAPG.Name = "baseAPG"
        Me.baseAPG.Size = New System.Drawing.Size(132, 24)
        Me.baseAPG.TabIndex = 6
        Me.baseAPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.baseAPG.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Resizer1
        '
        Me.Resizer1.AdjustMinimumSize = True
        Me.Resizer1.Enabled = False
        Me.Resizer1.ContainingControl = Me
        '
        'MV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1389, 525)
        Me.Controls.Add(Me.baseCPG)
        Me.Controls.Add(Me.baseBPG)
        Me.Controls.Add(Me.baseAPG)
        Me.Controls.Add(Me.baseCmL)
        Me.Controls.Add(Me.baseBmL)
        Me.Controls.Add(Me.baseAmL)
        Me.Controls.Add(Me.baseCmg)
        Me.Controls.Add(Me.baseBmg)
        Me.Controls.Add(Me.baseAmg)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.resultvg)
        Me.Controls.Add(Me.resultPG)
        Me.Controls.Add(Me.resultml)
        Me.Controls.Add(Me.resultmg)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.baseCVG)
        Me.Controls.Add(Me.baseBVG)
        Me.Controls.Add(Me.baseAVG)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MV"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Flavor Calculations"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baseAmg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baseBmg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baseCmg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baseCmL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baseBmL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baseAmL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baseCPG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baseBPG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baseAPG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents baseAVG As Label
    Friend WithEvents baseBVG As Label
    Friend WithEvents baseCVG As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents resultmg As Label
    Friend WithEvents resultml As Label
    Friend WithEvents resultPG As Label
    Friend WithEvents resultvg As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents baseAmg As NumericUpDown
    Friend WithEvents baseBmg As NumericUpDown
    Friend WithEvents baseCmg As NumericUpDown
    Friend WithEvents baseCmL As NumericUpDown
    Friend WithEvents baseBmL As NumericUpDown
    Friend WithEvents baseAmL As NumericUpDown
    Friend WithEvents baseCPG As NumericUpDown
    Friend WithEvents baseBPG As NumericUpDown
    Friend WithEvents baseAPG As NumericUpDown
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
End Class
