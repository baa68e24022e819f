<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OQ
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.OrgVG = New System.Windows.Forms.NumericUpDown()
        Me.OrgPG = New System.Windows.Forms.NumericUpDown()
        Me.OrgMl = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TargetVG = New System.Windows.Forms.NumericUpDown()
        Me.TargetPG = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AddThis = New System.Windows.Forms.Label()
        Me.AddWhat = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AddThisG = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.OrgVG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrgPG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrgMl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TargetVG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TargetPG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.OrgVG)
        Me.GroupBox1.Controls.Add(Me.OrgPG)
        Me.GroupBox1.Controls.Add(Me.OrgMl)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 420)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(160, 140)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'OrgVG
        '
        Me.OrgVG.Location = New System.Drawing.Point(68, 46)
        Me.OrgVG.Margin = New System.Windows.Forms.Padding(4)
        Me.OrgVG.Name = "OrgVG"
        Me.OrgVG.Size = New System.Drawing.Size(79, 30)
        Me.OrgVG.TabIndex = 12
        Me.OrgVG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OrgVG.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'OrgPG
        '
        Me.OrgPG.Location = New System.Drawing.Point(68, 78)
        Me.OrgPG.Margin = New System.Windows.Forms.Padding(4)
        Me.OrgPG.Name = "OrgPG"
        Me.OrgPG.Size = New System.Drawing.Size(79, 30)
        Me.OrgPG.TabIndex = 13
        Me.OrgPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OrgPG.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'OrgMl
        '
        Me.OrgMl.Location = New System.Drawing.Point(68, 14)
        Me.OrgMl.Margin = New System.Windows.Forms.Padding(4)
        Me.OrgMl.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.OrgMl.Name = "OrgMl"
        Me.OrgMl.Size = New System.Drawing.Size(79, 30)
        Me.OrgMl.TabIndex = 14
        Me.OrgMl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OrgMl.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 84)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 20)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "PG"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 84)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 15)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "PG"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(17, 52)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "VG"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(90, 114)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "To:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(22, 114)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 18)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Add:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(23, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 18)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Mix:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TargetVG)
        Me.GroupBox3.Controls.Add(Me.TargetPG)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(172, 420)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(160, 140)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ""
        '
        'TargetVG
        '
        Me.TargetVG.Location = New System.Drawing.Point(68, 46)
        Me.TargetVG.Margin = New System.Windows.Forms.Padding(4)
        Me.TargetVG.Name = "TargetVG"
        Me.TargetVG.Size = New System.Drawing.Size(79, 30)
        Me.TargetVG.TabIndex = 16
        Me.TargetVG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TargetVG.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'TargetPG
        '
        Me.TargetPG.Location = New System.Drawing.Point(68, 80)
        Me.TargetPG.Margin = New System.Windows.Forms.Padding(4)
        Me.TargetPG.Name = "TargetPG"
        Me.TargetPG.Size = New System.Drawing.Size(79, 30)
        Me.TargetPG.TabIndex = 17
        Me.TargetPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TargetPG.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 50)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 24)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "VG"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 84)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 24)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "PG"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(22, 20)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 20)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "To:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(22, 110)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 19)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Add:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(89, 376)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(115, 34)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(243, 376)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 33)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AddThis
        '
        Me.AddThis.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddThis.Location = New System.Drawing.Point(68, 24)
        Me.AddThis.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AddThis.Name = "AddThis"
        Me.AddThis.Size = New System.Drawing.Size(228, 25)
        Me.AddThis.TabIndex = 10
        Me.AddThis.Text = "Chocolate"
        Me.AddThis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AddWhat
        '
        Me.AddWhat.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddWhat.Location = New System.Drawing.Point(68, 65)
        Me.AddWhat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AddWhat.Name = "AddWhat"
        Me.AddWhat.Size = New System.Drawing.Size(228, 35)
        Me.AddWhat.TabIndex = 11
        Me.AddWhat.Text = "VG"
        Me.AddWhat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 241)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 25)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Make:"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Location = New System.Drawing.Point(68, 253)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(200, 30)
        Me.NumericUpDown1.TabIndex = 19
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(237, 257)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 18)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "grams"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AddThisG
        '
        Me.AddThisG.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddThisG.Location = New System.Drawing.Point(69, 180)
        Me.AddThisG.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AddThisG.Name = "AddThisG"
        Me.AddThisG.Size = New System.Drawing.Size(166, 37)
        Me.AddThisG.TabIndex = 21
        Me.AddThisG.Text = "2111"
        Me.AddThisG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.A.My.Resources.Resources.jg_logo
        Me.PictureBox2.Location = New System.Drawing.Point(327, 28)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(35, 31)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 22
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(318, 326)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(73, 24)
        Me.LinkLabel2.TabIndex = 23
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "(?)"
        '
        'Resizer1
        '
        Me.Resizer1.Enabled = True
        Me.Resizer1.FixedAspectRatio = False
        Me.Resizer1.ParentControl = Me
        '
        'OQ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(334, 411)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.AddThisG)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AddThis)
        Me.Controls.Add(Me.AddWhat)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OQ"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dilution"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.OrgVG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrgPG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrgMl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.TargetVG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TargetPG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AddThis As System.Windows.Forms.Label
    Friend WithEvents AddWhat As System.Windows.Forms.Label
    Friend WithEvents OrgVG As System.Windows.Forms.NumericUpDown
    Friend WithEvents OrgPG As System.Windows.Forms.NumericUpDown
    Friend WithEvents OrgMl As System.Windows.Forms.NumericUpDown
    Friend WithEvents TargetVG As System.Windows.Forms.NumericUpDown
    Friend WithEvents TargetPG As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents AddThisG As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
End Class
