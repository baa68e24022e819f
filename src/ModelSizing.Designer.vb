<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ModelSizing
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ExistingMl = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CurrentPct = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DesiredPct = New System.Windows.Forms.NumericUpDown()
        Me.AddWhat = New System.Windows.Forms.Label()
        Me.AddThis = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.AddThisG = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        CType(Me.ExistingMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentPct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesiredPct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExistingMl
        '
        Me.ExistingMl.Location = New System.Drawing.Point(332, 43)
        Me.ExistingMl.Margin = New System.Windows.Forms.Padding(2)
        Me.ExistingMl.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ExistingMl.Name = "ExistingMl"
        Me.ExistingMl.Size = New System.Drawing.Size(94, 21)
        Me.ExistingMl.TabIndex = 0
        Me.ExistingMl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ExistingMl.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(205, 19)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Current Pct (abv)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(7, 42)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Existing oil, in mL"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(7, 66)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Desired pct (abv)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 160)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CurrentPct
        '
        Me.CurrentPct.Location = New System.Drawing.Point(332, 15)
        Me.CurrentPct.Margin = New System.Windows.Forms.Padding(2)
        Me.CurrentPct.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.CurrentPct.Name = "CurrentPct"
        Me.CurrentPct.Size = New System.Drawing.Size(94, 21)
        Me.CurrentPct.TabIndex = 1
        Me.CurrentPct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CurrentPct.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(5, 138)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 15)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Add this much "
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(7, 184)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(411, 63)
        Me.Label7.TabIndex = 10
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DesiredPct
        '
        Me.DesiredPct.Location = New System.Drawing.Point(332, 66)
        Me.DesiredPct.Margin = New System.Windows.Forms.Padding(2)
        Me.DesiredPct.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.DesiredPct.Name = "DesiredPct"
        Me.DesiredPct.Size = New System.Drawing.Size(94, 21)
        Me.DesiredPct.TabIndex = 1
        Me.DesiredPct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DesiredPct.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'AddWhat
        '
        Me.AddWhat.Font = New System.Drawing.Font("MS Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddWhat.Location = New System.Drawing.Point(136, 18)
        Me.AddWhat.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AddWhat.Name = "AddWhat"
        Me.AddWhat.Size = New System.Drawing.Size(39, 15)
        Me.AddWhat.TabIndex = 9
        Me.AddWhat.Text = "mL"
        Me.AddWhat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AddThis
        '
        Me.AddThis.Font = New System.Drawing.Font("MS Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddThis.Location = New System.Drawing.Point(118, 159)
        Me.AddThis.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AddThis.Name = "AddThis"
        Me.AddThis.Size = New System.Drawing.Size(178, 15)
        Me.AddThis.TabIndex = 6
        Me.AddThis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(127, 95)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 29)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(7, 95)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 29)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Home"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(11, 17)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 15)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Total Gallons"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Location = New System.Drawing.Point(126, 135)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(92, 21)
        Me.NumericUpDown1.TabIndex = 12
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'AddThisG
        '
        Me.AddThisG.Font = New System.Drawing.Font("MS Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddThisG.Location = New System.Drawing.Point(222, 136)
        Me.AddThisG.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AddThisG.Name = "AddThisG"
        Me.AddThisG.Size = New System.Drawing.Size(38, 15)
        Me.AddThisG.TabIndex = 9
        Me.AddThisG.Text = "gal"
        Me.AddThisG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(-1, 18)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(131, 15)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Desired mL of new oil "
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.A.My.Resources.Resources.ModelSizing
        Me.PictureBox2.Location = New System.Drawing.Point(7, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(411, 92)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(316, 182)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(102, 71)
        Me.LinkLabel2.TabIndex = 13
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Learn more at www.vendor.example"
        '
        'Resizer1
        '
        Me.Resizer1.TopParent = Me
        '
        'ModelSizing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(450, 523)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.AddThisG)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AddThis)
        Me.Controls.Add(Me.AddWhat)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DesiredPct)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CurrentPct)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ExistingMl)
        Me.Controls.Add(Me.PictureBox2)
        Me.Font = New System.Drawing.Font("MS Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ModelSizing"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create a Grinder"
        CType(Me.ExistingMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentPct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesiredPct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ExistingMl As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents CurrentPct As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents DesiredPct As NumericUpDown
    Friend WithEvents AddWhat As Label
    Friend WithEvents AddThis As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents AddThisG As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
End Class
