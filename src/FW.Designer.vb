<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FW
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
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.TextLine4 = New System.Windows.Forms.RadioButton()
        Me.TextLineNone = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextLine3 = New System.Windows.Forms.RadioButton()
        Me.TextLine2 = New System.Windows.Forms.RadioButton()
        Me.TextLine1 = New System.Windows.Forms.RadioButton()
        Me.TextLineText = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.NumCopies = New System.Windows.Forms.NumericUpDown()
        Me.lblCopies = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PrintLabelBtn = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RecLine4 = New System.Windows.Forms.RadioButton()
        Me.RecLineNone = New System.Windows.Forms.RadioButton()
        Me.RecLine3 = New System.Windows.Forms.RadioButton()
        Me.RecLine2 = New System.Windows.Forms.RadioButton()
        Me.RecLine1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PGVGLine4 = New System.Windows.Forms.RadioButton()
        Me.PGVGAddLabel = New System.Windows.Forms.CheckBox()
        Me.PGVGLineNone = New System.Windows.Forms.RadioButton()
        Me.PGVGLine3 = New System.Windows.Forms.RadioButton()
        Me.PGVGLine2 = New System.Windows.Forms.RadioButton()
        Me.PGVGLine1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DateLine4 = New System.Windows.Forms.RadioButton()
        Me.IncludeTime = New System.Windows.Forms.CheckBox()
        Me.DateLineNone = New System.Windows.Forms.RadioButton()
        Me.DateLine3 = New System.Windows.Forms.RadioButton()
        Me.DateLine2 = New System.Windows.Forms.RadioButton()
        Me.DateLine1 = New System.Windows.Forms.RadioButton()
        Me.FileNameEdit = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelWriterCmb = New System.Windows.Forms.ListBox()
        Me.TrayCmb = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumCopies, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(-1, -1)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(159, 119)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 412
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(220, 9)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(320, 20)
        Me.LinkLabel2.TabIndex = 456
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Juice Inspectors Label Printer"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'TextLine4
        '
        Me.TextLine4.AutoSize = True
        Me.TextLine4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLine4.Location = New System.Drawing.Point(8, 106)
        Me.TextLine4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextLine4.Name = "TextLine4"
        Me.TextLine4.Size = New System.Drawing.Size(86, 21)
        Me.TextLine4.TabIndex = 443
        Me.TextLine4.Text = "Y"
        Me.TextLine4.UseVisualStyleBackColor = True
        '
        'TextLineNone
        '
        Me.TextLineNone.AutoSize = True
        Me.TextLineNone.Checked = True
        Me.TextLineNone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLineNone.Location = New System.Drawing.Point(8, 8)
        Me.TextLineNone.Margin = New System.Windows.Forms.Padding(2)
        Me.TextLineNone.Name = "TextLineNone"
        Me.TextLineNone.Size = New System.Drawing.Size(81, 21)
        Me.TextLineNone.TabIndex = 403
        Me.TextLineNone.TabStop = True
        Me.TextLineNone.Text = "None"
        Me.TextLineNone.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextLine4)
        Me.GroupBox6.Controls.Add(Me.TextLineNone)
        Me.GroupBox6.Controls.Add(Me.TextLine3)
        Me.GroupBox6.Controls.Add(Me.TextLine2)
        Me.GroupBox6.Controls.Add(Me.TextLine1)
        Me.GroupBox6.Controls.Add(Me.TextLineText)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(520, 133)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(304, 200)
        Me.GroupBox6.TabIndex = 461
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Text Under Data"
        '
        'TextLine3
        '
        Me.TextLine3.AutoSize = True
        Me.TextLine3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLine3.Location = New System.Drawing.Point(7, 78)
        Me.TextLine3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextLine3.Name = "TextLine3"
        Me.TextLine3.Size = New System.Drawing.Size(287, 21)
        Me.TextLine3.TabIndex = 402
        Me.TextLine3.Text = "Actual Long Text"
        Me.TextLine3.UseVisualStyleBackColor = True
        '
        'TextLine2
        '
        Me.TextLine2.AutoSize = True
        Me.TextLine2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLine2.Location = New System.Drawing.Point(7, 57)
        Me.TextLine2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextLine2.Name = "TextLine2"
        Me.TextLine2.Size = New System.Drawing.Size(287, 21)
        Me.TextLine2.TabIndex = 401
        Me.TextLine2.Text = "Added Text"
        Me.TextLine2.UseVisualStyleBackColor = True
        '
        'TextLine1
        '
        Me.TextLine1.AutoSize = True
        Me.TextLine1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLine1.Location = New System.Drawing.Point(7, 34)
        Me.TextLine1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextLine1.Name = "TextLine1"
        Me.TextLine1.Size = New System.Drawing.Size(281, 21)
        Me.TextLine1.TabIndex = 400
        Me.TextLine1.Text = "Last Name"
        Me.TextLine1.UseVisualStyleBackColor = True
        '
        'TextLineText
        '
        Me.TextLineText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextLineText.Location = New System.Drawing.Point(24, 130)
        Me.TextLineText.Margin = New System.Windows.Forms.Padding(2)
        Me.TextLineText.Name = "TextLineText"
        Me.TextLineText.Size = New System.Drawing.Size(239, 20)
        Me.TextLineText.TabIndex = 449
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Dymo Label Files (*.label)|*.label"
        Me.OpenFileDialog1.Title = "Dymo Files"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.A.My.Resources.Resources.Reports
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(720, 5)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(104, 110)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 476
        Me.PictureBox1.TabStop = False
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(4, 4)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 25)
        Me.Button4.TabIndex = 437
        Me.Button4.Text = "Cancel"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(85, 610)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 13)
        Me.Label6.TabIndex = 489
        Me.Label6.Text = "Printer Name:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.NumCopies)
        Me.GroupBox5.Controls.Add(Me.lblCopies)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(6, 83)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(307, 501)
        Me.GroupBox5.TabIndex = 468
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Label Setup"
        '
        'NumCopies
        '
        Me.NumCopies.Location = New System.Drawing.Point(155, 18)
        Me.NumCopies.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumCopies.Name = "NumCopies"
        Me.NumCopies.Size = New System.Drawing.Size(44, 21)
        Me.NumCopies.TabIndex = 504
        Me.NumCopies.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblCopies
        '
        Me.lblCopies.AutoSize = True
        Me.lblCopies.Location = New System.Drawing.Point(55, 18)
        Me.lblCopies.Name = "lblCopies"
        Me.lblCopies.Size = New System.Drawing.Size(93, 21)
        Me.lblCopies.TabIndex = 503
        Me.lblCopies.Text = "# Copies:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(120, 576)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 10)
        Me.Label1.TabIndex = 509
        Me.Label1.Text = "Tray:"
        '
        'PrintLabelBtn
        '
        Me.PrintLabelBtn.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintLabelBtn.Location = New System.Drawing.Point(526, 628)
        Me.PrintLabelBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.PrintLabelBtn.Name = "PrintLabelBtn"
        Me.PrintLabelBtn.Size = New System.Drawing.Size(235, 41)
        Me.PrintLabelBtn.TabIndex = 505
        Me.PrintLabelBtn.Text = "        Print Label(s)"
        Me.PrintLabelBtn.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RecLine4)
        Me.GroupBox2.Controls.Add(Me.RecLineNone)
        Me.GroupBox2.Controls.Add(Me.RecLine3)
        Me.GroupBox2.Controls.Add(Me.RecLine2)
        Me.GroupBox2.Controls.Add(Me.RecLine1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(320, 450)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(186, 133)
        Me.GroupBox2.TabIndex = 476
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Recorder Line"
        '
        'RecLine4
        '
        Me.RecLine4.AutoSize = True
        Me.RecLine4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecLine4.Location = New System.Drawing.Point(19, 106)
        Me.RecLine4.Margin = New System.Windows.Forms.Padding(2)
        Me.RecLine4.Name = "RecLine4"
        Me.RecLine4.Size = New System.Drawing.Size(125, 21)
        Me.RecLine4.TabIndex = 461
        Me.RecLine4.Text = "Y"
        Me.RecLine4.UseVisualStyleBackColor = True
        '
        'RecLineNone
        '
        Me.RecLineNone.AutoSize = True
        Me.RecLineNone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecLineNone.Location = New System.Drawing.Point(19, 8)
        Me.RecLineNone.Margin = New System.Windows.Forms.Padding(2)
        Me.RecLineNone.Name = "RecLineNone"
        Me.RecLineNone.Size = New System.Drawing.Size(126, 21)
        Me.RecLineNone.TabIndex = 459
        Me.RecLineNone.Text = "None"
        Me.RecLineNone.UseVisualStyleBackColor = True
        '
        'RecLine3
        '
        Me.RecLine3.AutoSize = True
        Me.RecLine3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecLine3.Location = New System.Drawing.Point(19, 78)
        Me.RecLine3.Margin = New System.Windows.Forms.Padding(2)
        Me.RecLine3.Name = "RecLine3"
        Me.RecLine3.Size = New System.Drawing.Size(126, 21)
        Me.RecLine3.TabIndex = 459
        Me.RecLine3.Text = "Actual Long Text"
        Me.RecLine3.UseVisualStyleBackColor = True
        '
        'RecLine2
        '
        Me.RecLine2.AutoSize = True
        Me.RecLine2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecLine2.Location = New System.Drawing.Point(19, 53)
        Me.RecLine2.Margin = New System.Windows.Forms.Padding(2)
        Me.RecLine2.Name = "RecLine2"
        Me.RecLine2.Size = New System.Drawing.Size(126, 21)
        Me.RecLine2.TabIndex = 459
        Me.RecLine2.Text = "Added Text"
        Me.RecLine2.UseVisualStyleBackColor = True
        '
        'RecLine1
        '
        Me.RecLine1.AutoSize = True
        Me.RecLine1.Checked = True
        Me.RecLine1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecLine1.Location = New System.Drawing.Point(19, 29)
        Me.RecLine1.Margin = New System.Windows.Forms.Padding(2)
        Me.RecLine1.Name = "RecLine1"
        Me.RecLine1.Size = New System.Drawing.Size(126, 21)
        Me.RecLine1.TabIndex = 459
        Me.RecLine1.TabStop = True
        Me.RecLine1.Text = "Last Name"
        Me.RecLine1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PGVGLine4)
        Me.GroupBox3.Controls.Add(Me.PGVGAddLabel)
        Me.GroupBox3.Controls.Add(Me.PGVGLineNone)
        Me.GroupBox3.Controls.Add(Me.PGVGLine3)
        Me.GroupBox3.Controls.Add(Me.PGVGLine2)
        Me.GroupBox3.Controls.Add(Me.PGVGLine1)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(318, 160)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(186, 160)
        Me.GroupBox3.TabIndex = 480
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PGVG Line"
        '
        'PGVGLine4
        '
        Me.PGVGLine4.AutoSize = True
        Me.PGVGLine4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGVGLine4.Location = New System.Drawing.Point(19, 100)
        Me.PGVGLine4.Margin = New System.Windows.Forms.Padding(2)
        Me.PGVGLine4.Name = "PGVGLine4"
        Me.PGVGLine4.Size = New System.Drawing.Size(126, 21)
        Me.PGVGLine4.TabIndex = 459
        Me.PGVGLine4.Text = "Y"
        Me.PGVGLine4.UseVisualStyleBackColor = True
        '
        'PGVGAddLabel
        '
        Me.PGVGAddLabel.AutoSize = True
        Me.PGVGAddLabel.Checked = True
        Me.PGVGAddLabel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PGVGAddLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGVGAddLabel.Location = New System.Drawing.Point(19, 122)
        Me.PGVGAddLabel.Margin = New System.Windows.Forms.Padding(2)
        Me.PGVGAddLabel.Name = "PGVGAddLabel"
        Me.PGVGAddLabel.Size = New System.Drawing.Size(67, 22)
        Me.PGVGAddLabel.TabIndex = 460
        Me.PGVGAddLabel.Text = "Add"
        Me.PGVGAddLabel.UseVisualStyleBackColor = False
        '
        'PGVGLineNone
        '
        Me.PGVGLineNone.AutoSize = True
        Me.PGVGLineNone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGVGLineNone.Location = New System.Drawing.Point(19, 12)
        Me.PGVGLineNone.Margin = New System.Windows.Forms.Padding(2)
        Me.PGVGLineNone.Name = "PGVGLineNone"
        Me.PGVGLineNone.Size = New System.Drawing.Size(126, 21)
        Me.PGVGLineNone.TabIndex = 459
        Me.PGVGLineNone.Text = "None"
        Me.PGVGLineNone.UseVisualStyleBackColor = True
        '
        'PGVGLine3
        '
        Me.PGVGLine3.AutoSize = True
        Me.PGVGLine3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGVGLine3.Location = New System.Drawing.Point(19, 78)
        Me.PGVGLine3.Margin = New System.Windows.Forms.Padding(2)
        Me.PGVGLine3.Name = "PGVGLine3"
        Me.PGVGLine3.Size = New System.Drawing.Size(126, 21)
        Me.PGVGLine3.TabIndex = 459
        Me.PGVGLine3.Text = "Actual Long Text"
        Me.PGVGLine3.UseVisualStyleBackColor = True
        '
        'PGVGLine2
        '
        Me.PGVGLine2.AutoSize = True
        Me.PGVGLine2.Checked = True
        Me.PGVGLine2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGVGLine2.Location = New System.Drawing.Point(19, 56)
        Me.PGVGLine2.Margin = New System.Windows.Forms.Padding(2)
        Me.PGVGLine2.Name = "PGVGLine2"
        Me.PGVGLine2.Size = New System.Drawing.Size(126, 21)
        Me.PGVGLine2.TabIndex = 459
        Me.PGVGLine2.TabStop = True
        Me.PGVGLine2.Text = "Added Text"
        Me.PGVGLine2.UseVisualStyleBackColor = True
        '
        'PGVGLine1
        '
        Me.PGVGLine1.AutoSize = True
        Me.PGVGLine1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGVGLine1.Location = New System.Drawing.Point(19, 34)
        Me.PGVGLine1.Margin = New System.Windows.Forms.Padding(2)
        Me.PGVGLine1.Name = "PGVGLine1"
        Me.PGVGLine1.Size = New System.Drawing.Size(126, 21)
        Me.PGVGLine1.TabIndex = 459
        Me.PGVGLine1.Text = "Last Name"
        Me.PGVGLine1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DateLine4)
        Me.GroupBox4.Controls.Add(Me.IncludeTime)
        Me.GroupBox4.Controls.Add(Me.DateLineNone)
        Me.GroupBox4.Controls.Add(Me.DateLine3)
        Me.GroupBox4.Controls.Add(Me.DateLine2)
        Me.GroupBox4.Controls.Add(Me.DateLine1)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(318, 324)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(186, 124)
        Me.GroupBox4.TabIndex = 479
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Date"
        '
        'DateLine4
        '
        Me.DateLine4.AutoSize = True
        Me.DateLine4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLine4.Location = New System.Drawing.Point(19, 98)
        Me.DateLine4.Margin = New System.Windows.Forms.Padding(2)
        Me.DateLine4.Name = "DateLine4"
        Me.DateLine4.Size = New System.Drawing.Size(126, 21)
        Me.DateLine4.TabIndex = 462
        Me.DateLine4.Text = "Y"
        Me.DateLine4.UseVisualStyleBackColor = True
        '
        'IncludeTime
        '
        Me.IncludeTime.AutoSize = True
        Me.IncludeTime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncludeTime.Location = New System.Drawing.Point(19, 78)
        Me.IncludeTime.Margin = New System.Windows.Forms.Padding(2)
        Me.IncludeTime.Name = "IncludeTime"
        Me.IncludeTime.Size = New System.Drawing.Size(150, 17)
        Me.IncludeTime.TabIndex = 461
        Me.IncludeTime.Text = "Add Time"
        Me.IncludeTime.UseVisualStyleBackColor = False
        '
        'DateLineNone
        '
        Me.DateLineNone.AutoSize = True
        Me.DateLineNone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLineNone.Location = New System.Drawing.Point(19, 12)
        Me.DateLineNone.Margin = New System.Windows.Forms.Padding(2)
        Me.DateLineNone.Name = "DateLineNone"
        Me.DateLineNone.Size = New System.Drawing.Size(126, 21)
        Me.DateLineNone.TabIndex = 459
        Me.DateLineNone.Text = "None"
        Me.DateLineNone.UseVisualStyleBackColor = True
        '
        'DateLine3
        '
        Me.DateLine3.AutoSize = True
        Me.DateLine3.Checked = True
        Me.DateLine3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLine3.Location = New System.Drawing.Point(19, 58)
        Me.DateLine3.Margin = New System.Windows.Forms.Padding(2)
        Me.DateLine3.Name = "DateLine3"
        Me.DateLine3.Size = New System.Drawing.Size(126, 21)
        Me.DateLine3.TabIndex = 459
        Me.DateLine3.TabStop = True
        Me.DateLine3.Text = "Actual Long Text"
        Me.DateLine3.UseVisualStyleBackColor = True
        '
        'DateLine2
        '
        Me.DateLine2.AutoSize = True
        Me.DateLine2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLine2.Location = New System.Drawing.Point(19, 37)
        Me.DateLine2.Margin = New System.Windows.Forms.Padding(2)
        Me.DateLine2.Name = "DateLine2"
        Me.DateLine2.Size = New System.Drawing.Size(126, 21)
        Me.DateLine2.TabIndex = 459
        Me.DateLine2.Text = "Added Text"
        Me.DateLine2.UseVisualStyleBackColor = True
        '
        'DateLine1
        '
        Me.DateLine1.AutoSize = True
        Me.DateLine1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLine1.Location = New System.Drawing.Point(19, 15)
        Me.DateLine1.Margin = New System.Windows.Forms.Padding(2)
        Me.DateLine1.Name = "DateLine1"
        Me.DateLine1.Size = New System.Drawing.Size(126, 21)
        Me.DateLine1.TabIndex = 459
        Me.DateLine1.Text = "Last Name"
        Me.DateLine1.UseVisualStyleBackColor = True
        '
        'FileNameEdit
        '
        Me.FileNameEdit.Location = New System.Drawing.Point(24, 81)
        Me.FileNameEdit.Multiline = True
        Me.FileNameEdit.Name = "FileNameEdit"
        Me.FileNameEdit.ReadOnly = True
        Me.FileNameEdit.ShortcutsEnabled = False
        Me.FileNameEdit.Size = New System.Drawing.Size(238, 20)
        Me.FileNameEdit.TabIndex = 439
        Me.FileNameEdit.Text = ""
        Me.FileNameEdit.WordWrap = False
        '
        'Button7
        '
        Me.Button7.AutoSize = True
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(264, 26)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(35, 26)
        Me.Button7.TabIndex = 441
        Me.Button7.Text = "Browse..."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(107, 31)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 457
        Me.Label5.Text = "Label Template:"
        '
        'LabelWriterCmb
        '
        Me.LabelWriterCmb.FormattingEnabled = True
        Me.LabelWriterCmb.ItemHeight = 16
        Me.LabelWriterCmb.Location = New System.Drawing.Point(183, 607)
        Me.LabelWriterCmb.Name = "LabelWriterCmb"
        Me.LabelWriterCmb.Size = New System.Drawing.Size(104, 17)
        Me.LabelWriterCmb.TabIndex = 489
        '
        'TrayCmb
        '
        Me.TrayCmb.Enabled = False
        Me.TrayCmb.FormattingEnabled = True
        Me.TrayCmb.ItemHeight = 16
        Me.TrayCmb.Location = New System.Drawing.Point(41, 576)
        Me.TrayCmb.Name = "TrayCmb"
        Me.TrayCmb.Size = New System.Drawing.Size(78, 17)
        Me.TrayCmb.TabIndex = 508
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(691, 631)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(38, 33)
        Me.Button1.TabIndex = 514
        Me.Button1.Text = "Preview"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Resizer1
        '
        Me.Resizer1.Enabled = True
        Me.Resizer1.FixedAspectRatio = False
        Me.Resizer1.ParentControl = Me
        '
        'FW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(922, 676)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TrayCmb)
        Me.Controls.Add(Me.LabelWriterCmb)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.FileNameEdit)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PrintLabelBtn)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FW"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Label Writer"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NumCopies, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents TextLine4 As System.Windows.Forms.RadioButton
    Friend WithEvents TextLineNone As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextLine3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextLine2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextLine1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextLineText As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents NumCopies As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCopies As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintLabelBtn As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RecLine4 As System.Windows.Forms.RadioButton
    Friend WithEvents RecLineNone As System.Windows.Forms.RadioButton
    Friend WithEvents RecLine3 As System.Windows.Forms.RadioButton
    Friend WithEvents RecLine2 As System.Windows.Forms.RadioButton
    Friend WithEvents RecLine1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PGVGLine4 As System.Windows.Forms.RadioButton
    Friend WithEvents PGVGAddLabel As System.Windows.Forms.CheckBox
    Friend WithEvents PGVGLineNone As System.Windows.Forms.RadioButton
    Friend WithEvents PGVGLine3 As System.Windows.Forms.RadioButton
    Friend WithEvents PGVGLine2 As System.Windows.Forms.RadioButton
    Friend WithEvents PGVGLine1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DateLine4 As System.Windows.Forms.RadioButton
    Friend WithEvents IncludeTime As System.Windows.Forms.CheckBox
    Friend WithEvents DateLineNone As System.Windows.Forms.RadioButton
    Friend WithEvents DateLine3 As System.Windows.Forms.RadioButton
    Friend WithEvents DateLine2 As System.Windows.Forms.RadioButton
    Friend WithEvents DateLine1 As System.Windows.Forms.RadioButton
    Friend WithEvents FileNameEdit As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelWriterCmb As System.Windows.Forms.ListBox
    Friend WithEvents TrayCmb As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
End Class
