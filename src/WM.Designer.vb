<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WM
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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AddThis = New System.Windows.Forms.Label()
        Me.AddWhat = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DesiredNicMg = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Nic2 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ExistingSizeMl = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Nic1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.AddThisG = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        CType(Me.DesiredNicMg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExistingSizeMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(447, 142)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(139, 41)
        Me.Button2.TabIndex = 36
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(25, 142)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(403, 41)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AddThis
        '
        Me.AddThis.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddThis.Location = New System.Drawing.Point(20, 452)
        Me.AddThis.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AddThis.Name = "AddThis"
        Me.AddThis.Size = New System.Drawing.Size(82, 34)
        Me.AddThis.TabIndex = 100
        Me.AddThis.Text = "LABEL"
        Me.AddThis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AddWhat
        '
        Me.AddWhat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddWhat.Location = New System.Drawing.Point(130, 452)
        Me.AddWhat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AddWhat.Name = "AddWhat"
        Me.AddWhat.Size = New System.Drawing.Size(82, 34)
        Me.AddWhat.TabIndex = 99
        Me.AddWhat.Text = "LABEL"
        Me.AddWhat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(31, 92)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 17)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Desired Nic (mg/g)"
        '
        'DesiredNicMg
        '
        Me.DesiredNicMg.Location = New System.Drawing.Point(165, 89)
        Me.DesiredNicMg.Margin = New System.Windows.Forms.Padding(4)
        Me.DesiredNicMg.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.DesiredNicMg.Name = "DesiredNicMg"
        Me.DesiredNicMg.Size = New System.Drawing.Size(152, 22)
        Me.DesiredNicMg.TabIndex = 50
        Me.DesiredNicMg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DesiredNicMg.Value = New Decimal(New Integer() {36, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(355, 92)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 17)
        Me.Label8.TabIndex = 53
        Me.Label8.Text = "mg"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 522)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 17)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "Label5"
        '
        'Nic2
        '
        Me.Nic2.Location = New System.Drawing.Point(165, 373)
        Me.Nic2.Margin = New System.Windows.Forms.Padding(4)
        Me.Nic2.Name = "Nic2"
        Me.Nic2.Size = New System.Drawing.Size(152, 22)
        Me.Nic2.TabIndex = 95
        Me.Nic2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Nic2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(355, 376)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 17)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = "mg"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(133, 433)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 17)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "Label3"
        '
        'ExistingSizeMl
        '
        Me.ExistingSizeMl.Location = New System.Drawing.Point(196, 457)
        Me.ExistingSizeMl.Margin = New System.Windows.Forms.Padding(4)
        Me.ExistingSizeMl.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ExistingSizeMl.Name = "ExistingSizeMl"
        Me.ExistingSizeMl.Size = New System.Drawing.Size(120, 22)
        Me.ExistingSizeMl.TabIndex = 47
        Me.ExistingSizeMl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ExistingSizeMl.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(31, 458)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 17)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "Existing Size (ml)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 376)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 17)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Second Nic (mg/g)"
        '
        'Nic1
        '
        Me.Nic1.Location = New System.Drawing.Point(196, 10)
        Me.Nic1.Margin = New System.Windows.Forms.Padding(4)
        Me.Nic1.Name = "Nic1"
        Me.Nic1.Size = New System.Drawing.Size(152, 22)
        Me.Nic1.TabIndex = 44
        Me.Nic1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Nic1.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 528)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 17)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Label1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(31, 10)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(129, 17)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "First Nic (mg/g)"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown2.Location = New System.Drawing.Point(196, 543)
        Me.NumericUpDown2.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(351, 22)
        Me.NumericUpDown2.TabIndex = 42
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(31, 543)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(131, 17)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "Amount to Make (g)"
        '
        'AddThisG
        '
        Me.AddThisG.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddThisG.Location = New System.Drawing.Point(20, 493)
        Me.AddThisG.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AddThisG.Name = "AddThisG"
        Me.AddThisG.Size = New System.Drawing.Size(82, 34)
        Me.AddThisG.TabIndex = 101
        Me.AddThisG.Text = "LABEL"
        Me.AddThisG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.A.My.Resources.Resources.mainlogo
        Me.PictureBox2.Location = New System.Drawing.Point(359, 4)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(227, 130)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 145
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(0, 586)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(587, 17)
        Me.LinkLabel2.TabIndex = 218
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Juice Grinder v3.0 Rev 47108 ©2017 Contoso Software"
        '
        'Resizer1
        '
        Me.Resizer1.HandleControl = Nothing
        Me.Resizer1.MinimumSize = New System.Drawing.Size(1012, 752)
        Me.Resizer1.ParentForm = Me
        '
        'WM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(588, 603)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.AddThisG)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AddThis)
        Me.Controls.Add(Me.AddWhat)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DesiredNicMg)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Nic2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ExistingSizeMl)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Nic1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WM"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mixing Calculator"
        CType(Me.DesiredNicMg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExistingSizeMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents AddThis As Label
    Friend WithEvents AddWhat As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents DesiredNicMg As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Nic2 As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ExistingSizeMl As NumericUpDown
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Nic1 As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents Label13 As Label
    Friend WithEvents AddThisG As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
End Class
