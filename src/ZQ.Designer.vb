<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZQ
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ExistingNicMg = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ExistingSizeMl = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ExistingBaseMg = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DesiredNicMg = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AddThis = New System.Windows.Forms.Label()
        Me.AddWhat = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AddThisG = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        CType(Me.ExistingNicMg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExistingSizeMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExistingBaseMg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesiredNicMg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Existing Nic Mg/Ml:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExistingNicMg
        '
        Me.ExistingNicMg.Location = New System.Drawing.Point(165, 4)
        Me.ExistingNicMg.Margin = New System.Windows.Forms.Padding(0)
        Me.ExistingNicMg.Name = "ExistingNicMg"
        Me.ExistingNicMg.Size = New System.Drawing.Size(175, 27)
        Me.ExistingNicMg.TabIndex = 1
        Me.ExistingNicMg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ExistingNicMg.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(4, 37)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 30)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Existing Size (Ml):"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(4, 71)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 30)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "existing base Mg:"
        '
        'ExistingSizeMl
        '
        Me.ExistingSizeMl.Location = New System.Drawing.Point(165, 37)
        Me.ExistingSizeMl.Margin = New System.Windows.Forms.Padding(0)
        Me.ExistingSizeMl.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ExistingSizeMl.Name = "ExistingSizeMl"
        Me.ExistingSizeMl.Size = New System.Drawing.Size(175, 27)
        Me.ExistingSizeMl.TabIndex = 3
        Me.ExistingSizeMl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ExistingSizeMl.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 194)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 30)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Add this Mg/Ml:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(4, 127)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(159, 33)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Existing Size (Ml):"
        '
        'ExistingBaseMg
        '
        Me.ExistingBaseMg.Location = New System.Drawing.Point(165, 70)
        Me.ExistingBaseMg.Margin = New System.Windows.Forms.Padding(0)
        Me.ExistingBaseMg.Name = "ExistingBaseMg"
        Me.ExistingBaseMg.Size = New System.Drawing.Size(175, 27)
        Me.ExistingBaseMg.TabIndex = 5
        Me.ExistingBaseMg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ExistingBaseMg.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(5, 313)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 30)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Mg/10 Puffs:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(5, 280)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(159, 30)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Existing Size (Ml):"
        '
        'DesiredNicMg
        '
        Me.DesiredNicMg.Location = New System.Drawing.Point(165, 127)
        Me.DesiredNicMg.Margin = New System.Windows.Forms.Padding(0)
        Me.DesiredNicMg.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.DesiredNicMg.Name = "DesiredNicMg"
        Me.DesiredNicMg.Size = New System.Drawing.Size(174, 27)
        Me.DesiredNicMg.TabIndex = 6
        Me.DesiredNicMg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DesiredNicMg.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(4, 159)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(159, 33)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Current Doasage"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AddThis
        '
        Me.AddThis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddThis.Location = New System.Drawing.Point(165, 194)
        Me.AddThis.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AddThis.Name = "AddThis"
        Me.AddThis.Size = New System.Drawing.Size(174, 30)
        Me.AddThis.TabIndex = 10
        Me.AddThis.Text = "Label9"
        Me.AddThis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AddWhat
        '
        Me.AddWhat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddWhat.Location = New System.Drawing.Point(165, 159)
        Me.AddWhat.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AddWhat.Name = "AddWhat"
        Me.AddWhat.Size = New System.Drawing.Size(174, 33)
        Me.AddWhat.TabIndex = 13
        Me.AddWhat.Text = "Amount to Add to Base:"
        Me.AddWhat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 478)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(154, 25)
        Me.Button2.TabIndex = 102
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(198, 478)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(142, 25)
        Me.Button1.TabIndex = 101
        Me.Button1.Text = "Recalculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AddThisG
        '
        Me.AddThisG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddThisG.Location = New System.Drawing.Point(166, 225)
        Me.AddThisG.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AddThisG.Name = "AddThisG"
        Me.AddThisG.Size = New System.Drawing.Size(174, 33)
        Me.AddThisG.TabIndex = 103
        Me.AddThisG.Text = "0.00mg"
        Me.AddThisG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(5, 401)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(159, 30)
        Me.Label10.TabIndex = 104
        Me.Label10.Text = "Size Type:"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Location = New System.Drawing.Point(165, 369)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(174, 27)
        Me.NumericUpDown1.TabIndex = 105
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(5, 369)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(159, 30)
        Me.Label11.TabIndex = 106
        Me.Label11.Text = "Exist. mg Per 10 Puf:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.A.My.Resources.Resources.Zopiclone_650w
        Me.PictureBox2.Location = New System.Drawing.Point(7, 4)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(333, 125)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 178
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(7, 435)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(332, 17)
        Me.LinkLabel2.TabIndex = 200
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Tutorial: How to use the Liquid Tab Dose calculator"
        '
        'Resizer1
        '
        Me.Resizer1.Enabled = True
        Me.Resizer1.FontResize = True
        Me.Resizer1.ParentControl = Me
        '
        'ZQ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(346, 507)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.AddThisG)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AddThis)
        Me.Controls.Add(Me.AddWhat)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DesiredNicMg)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ExistingBaseMg)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ExistingSizeMl)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ExistingNicMg)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ZQ"
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Liquid Tab Dosage"
        CType(Me.ExistingNicMg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExistingSizeMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExistingBaseMg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesiredNicMg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents ExistingNicMg As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ExistingSizeMl As NumericUpDown
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ExistingBaseMg As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents DesiredNicMg As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents AddThis As Label
    Friend WithEvents AddWhat As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents AddThisG As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label11 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
End Class
