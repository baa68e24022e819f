<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class HS
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cCost = New C1.Win.C1Input.C1NumericEdit()
        Me.cUsedDay = New C1.Win.C1Input.C1NumericEdit()
        Me.cBotSize = New C1.Win.C1Input.C1NumericEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Separator1 = New A.LineSeparator()
        Me.rWeek = New C1.Win.C1Input.C1Label()
        Me.rMonth = New C1.Win.C1Input.C1Label()
        Me.rYear = New C1.Win.C1Input.C1Label()
        Me.cWeekRet = New C1.Win.C1Input.C1Label()
        Me.cMonthRet = New C1.Win.C1Input.C1Label()
        Me.cYearRet = New C1.Win.C1Input.C1Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.rDay = New C1.Win.C1Input.C1Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Separator2 = New A.LineSeparator()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.rcPerDay = New C1.Win.C1Input.C1NumericEdit()
        Me.rcDay = New C1.Win.C1Input.C1Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.rcYear = New C1.Win.C1Input.C1Label()
        Me.rcMonth = New C1.Win.C1Input.C1Label()
        Me.rcWeek = New C1.Win.C1Input.C1Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Separator3 = New A.LineSeparator()
        Me.rcPackCost = New C1.Win.C1Input.C1NumericEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.rcSavings = New C1.Win.C1Input.C1Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        CType(Me.cCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cUsedDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cBotSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cWeekRet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cMonthRet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cYearRet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcPerDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcWeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcPackCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rcSavings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 250)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 20)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "# of Bottles"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Enabled = False
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 348)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 20)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Bottle 0z"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Enabled = False
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 441)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 20)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Cost of AlvoTia"
        '
        'cCost
        '
        Me.cCost.DisplayFormat.CustomFormat = "c2"
        Me.cCost.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cCost.ErrorInfo.ShowErrorMessage = False
        Me.cCost.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.cCost.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.cCost.Location = New System.Drawing.Point(12, 460)
        Me.cCost.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.cCost.Name = "cCost"
        Me.cCost.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.cCost.Size = New System.Drawing.Size(221, 49)
        Me.cCost.TabIndex = 30
        Me.cCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cCost.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.cCost.VisualStyle = C1.Win.C1Input.VisualStyle.Custom
        '
        'cUsedDay
        '
        Me.cUsedDay.DisplayFormat.CustomFormat = "c2"
        Me.cUsedDay.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cUsedDay.ErrorInfo.ShowErrorMessage = False
        Me.cUsedDay.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.cUsedDay.Location = New System.Drawing.Point(12, 367)
        Me.cUsedDay.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.cUsedDay.Name = "cUsedDay"
        Me.cUsedDay.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.cUsedDay.Size = New System.Drawing.Size(221, 49)
        Me.cUsedDay.TabIndex = 29
        Me.cUsedDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cUsedDay.Value = New Decimal(New Integer() {50, 0, 0, 131072})
        Me.cUsedDay.VisualStyle = C1.Win.C1Input.VisualStyle.Custom
        '
        'cBotSize
        '
        Me.cBotSize.DisplayFormat.CustomFormat = "g"
        Me.cBotSize.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cBotSize.ErrorInfo.ShowErrorMessage = False
        Me.cBotSize.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.cBotSize.Location = New System.Drawing.Point(12, 274)
        Me.cBotSize.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.cBotSize.Name = "cBotSize"
        Me.cBotSize.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.cBotSize.Size = New System.Drawing.Size(221, 49)
        Me.cBotSize.TabIndex = 28
        Me.cBotSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cBotSize.Value = New Decimal(New Integer() {128, 0, 0, 0})
        Me.cBotSize.VisualStyle = C1.Win.C1Input.VisualStyle.Custom
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(3, 185)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label5.Size = New System.Drawing.Size(242, 29)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Bottle Info"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Enabled = False
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(415, 638)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 25)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "A year"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(415, 592)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 25)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "A month"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(415, 546)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 25)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "A week"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(415, 500)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 25)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "A day"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(13, 681)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(468, 72)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 22
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.LinkColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(640, 40)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(121, 34)
        Me.LinkLabel2.TabIndex = 21
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Glossary"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(111, 23)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(179, 55)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "Go back"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(403, 23)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(223, 55)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Calculate"
        '
        'Separator1
        '
        Me.Separator1.BackColor = System.Drawing.Color.LightGray
        Me.Separator1.Location = New System.Drawing.Point(404, 294)
        Me.Separator1.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Size = New System.Drawing.Size(2, 469)
        Me.Separator1.TabIndex = 37
        '
        'rWeek
        '
        Me.rWeek.AutoSize = True
        Me.rWeek.BackColor = System.Drawing.Color.LightGray
        Me.rWeek.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.rWeek.ForeColor = System.Drawing.Color.Black
        Me.rWeek.Location = New System.Drawing.Point(660, 540)
        Me.rWeek.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.rWeek.Name = "rWeek"
        Me.rWeek.Size = New System.Drawing.Size(26, 27)
        Me.rWeek.TabIndex = 52
        Me.rWeek.Text = "$0"
        '
        'rMonth
        '
        Me.rMonth.AutoSize = True
        Me.rMonth.BackColor = System.Drawing.Color.LightGray
        Me.rMonth.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.rMonth.ForeColor = System.Drawing.Color.Black
        Me.rMonth.Location = New System.Drawing.Point(660, 586)
        Me.rMonth.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.rMonth.Name = "rMonth"
        Me.rMonth.Size = New System.Drawing.Size(26, 27)
        Me.rMonth.TabIndex = 51
        Me.rMonth.Text = "$0"
        '
        'rYear
        '
        Me.rYear.AutoSize = True
        Me.rYear.BackColor = System.Drawing.Color.LightGray
        Me.rYear.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.rYear.ForeColor = System.Drawing.Color.Black
        Me.rYear.Location = New System.Drawing.Point(660, 632)
        Me.rYear.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.rYear.Name = "rYear"
        Me.rYear.Size = New System.Drawing.Size(26, 27)
        Me.rYear.TabIndex = 50
        Me.rYear.Text = "$0"
        '
        'cWeekRet
        '
        Me.cWeekRet.AutoSize = True
        Me.cWeekRet.BackColor = System.Drawing.Color.LightGray
        Me.cWeekRet.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.cWeekRet.ForeColor = System.Drawing.Color.Black
        Me.cWeekRet.Location = New System.Drawing.Point(515, 540)
        Me.cWeekRet.Margin = New System.Windows.Forms.Padding(4, 8, 4, 8)
        Me.cWeekRet.Name = "cWeekRet"
        Me.cWeekRet.Size = New System.Drawing.Size(26, 27)
        Me.cWeekRet.TabIndex = 49
        Me.cWeekRet.Text = "$0"
        '
        'cMonthRet
        '
        Me.cMonthRet.AutoSize = True
        Me.cMonthRet.BackColor = System.Drawing.Color.LightGray
        Me.cMonthRet.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.cMonthRet.ForeColor = System.Drawing.Color.Black
        Me.cMonthRet.Location = New System.Drawing.Point(515, 586)
        Me.cMonthRet.Margin = New System.Windows.Forms.Padding(4, 8, 4, 8)
        Me.cMonthRet.Name = "cMonthRet"
        Me.cMonthRet.Size = New System.Drawing.Size(26, 27)
        Me.cMonthRet.TabIndex = 48
        Me.cMonthRet.Text = "$0"
        '
        'cYearRet
        '
        Me.cYearRet.AutoSize = True
        Me.cYearRet.BackColor = System.Drawing.Color.LightGray
        Me.cYearRet.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.cYearRet.ForeColor = System.Drawing.Color.Black
        Me.cYearRet.Location = New System.Drawing.Point(515, 632)
        Me.cYearRet.Margin = New System.Windows.Forms.Padding(4, 8, 4, 8)
        Me.cYearRet.Name = "cYearRet"
        Me.cYearRet.Size = New System.Drawing.Size(26, 27)
        Me.cYearRet.TabIndex = 47
        Me.cYearRet.Text = "$0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Enabled = False
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(878, 625)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 13)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "x"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Enabled = False
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(1016, 540)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 13)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "="
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Enabled = False
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(1016, 582)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 13)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "="
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Enabled = False
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(1016, 623)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 13)
        Me.Label12.TabIndex = 43
        Me.Label12.Text = "="
        '
        'rDay
        '
        Me.rDay.AutoSize = True
        Me.rDay.BackColor = System.Drawing.Color.LightGray
        Me.rDay.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.rDay.ForeColor = System.Drawing.Color.Black
        Me.rDay.Location = New System.Drawing.Point(660, 494)
        Me.rDay.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.rDay.Name = "rDay"
        Me.rDay.Size = New System.Drawing.Size(26, 27)
        Me.rDay.TabIndex = 42
        Me.rDay.Text = "$0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Enabled = False
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(878, 581)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "x"
        '
        'Separator2
        '
        Me.Separator2.BackColor = System.Drawing.Color.LightGray
        Me.Separator2.Location = New System.Drawing.Point(841, 294)
        Me.Separator2.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Separator2.Name = "Separator2"
        Me.Separator2.Size = New System.Drawing.Size(2, 469)
        Me.Separator2.TabIndex = 53
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Enabled = False
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(7, 592)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(177, 25)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "# of Cups you use"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Enabled = False
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(14, 734)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(211, 33)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "Your VelvaBex Biodegradable+ Custom Logo Packaging Cost Per Unit. (call for exact" &
    " quote)"
        '
        'rcPerDay
        '
        Me.rcPerDay.DisplayFormat.CustomFormat = "g"
        Me.rcPerDay.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.rcPerDay.ErrorInfo.ShowErrorMessage = False
        Me.rcPerDay.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.rcPerDay.Location = New System.Drawing.Point(12, 651)
        Me.rcPerDay.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.rcPerDay.Name = "rcPerDay"
        Me.rcPerDay.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.rcPerDay.Size = New System.Drawing.Size(221, 49)
        Me.rcPerDay.TabIndex = 56
        Me.rcPerDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rcPerDay.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.rcPerDay.VisualStyle = C1.Win.C1Input.VisualStyle.Custom
        '
        'rcDay
        '
        Me.rcDay.AutoSize = True
        Me.rcDay.BackColor = System.Drawing.Color.LightGray
        Me.rcDay.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.rcDay.ForeColor = System.Drawing.Color.Black
        Me.rcDay.Location = New System.Drawing.Point(909, 494)
        Me.rcDay.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.rcDay.Name = "rcDay"
        Me.rcDay.Size = New System.Drawing.Size(26, 27)
        Me.rcDay.TabIndex = 57
        Me.rcDay.Text = "$0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Enabled = False
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(14, 627)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(171, 20)
        Me.Label16.TabIndex = 58
        Me.Label16.Text = "VelvaBex Per Cup Piece"
        '
        'rcYear
        '
        Me.rcYear.AutoSize = True
        Me.rcYear.BackColor = System.Drawing.Color.LightGray
        Me.rcYear.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.rcYear.ForeColor = System.Drawing.Color.Black
        Me.rcYear.Location = New System.Drawing.Point(909, 632)
        Me.rcYear.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.rcYear.Name = "rcYear"
        Me.rcYear.Size = New System.Drawing.Size(26, 27)
        Me.rcYear.TabIndex = 62
        Me.rcYear.Text = "$0"
        '
        'rcMonth
        '
        Me.rcMonth.AutoSize = True
        Me.rcMonth.BackColor = System.Drawing.Color.LightGray
        Me.rcMonth.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.rcMonth.ForeColor = System.Drawing.Color.Black
        Me.rcMonth.Location = New System.Drawing.Point(909, 586)
        Me.rcMonth.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.rcMonth.Name = "rcMonth"
        Me.rcMonth.Size = New System.Drawing.Size(26, 27)
        Me.rcMonth.TabIndex = 61
        Me.rcMonth.Text = "$0"
        '
        'rcWeek
        '
        Me.rcWeek.AutoSize = True
        Me.rcWeek.BackColor = System.Drawing.Color.LightGray
        Me.rcWeek.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.rcWeek.ForeColor = System.Drawing.Color.Black
        Me.rcWeek.Location = New System.Drawing.Point(909, 540)
        Me.rcWeek.Margin = New System.Windows.Forms.Padding(4, 8, 10, 8)
        Me.rcWeek.Name = "rcWeek"
        Me.rcWeek.Size = New System.Drawing.Size(26, 27)
        Me.rcWeek.TabIndex = 60
        Me.rcWeek.Text = "$0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(348, 74)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(0, 16)
        Me.Label20.TabIndex = 63
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Enabled = False
        Me.Label21.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.Label21.Location = New System.Drawing.Point(799, 624)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 33)
        Me.Label21.TabIndex = 64
        Me.Label21.Text = "="
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Enabled = False
        Me.Label22.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.Label22.Location = New System.Drawing.Point(799, 531)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 33)
        Me.Label22.TabIndex = 65
        Me.Label22.Text = "="
        '
        'Separator3
        '
        Me.Separator3.BackColor = System.Drawing.Color.LightGray
        Me.Separator3.Location = New System.Drawing.Point(1082, 294)
        Me.Separator3.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Separator3.Name = "Separator3"
        Me.Separator3.Size = New System.Drawing.Size(2, 469)
        Me.Separator3.TabIndex = 66
        '
        'rcPackCost
        '
        Me.rcPackCost.DisplayFormat.CustomFormat = "c2"
        Me.rcPackCost.DisplayFormat.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.rcPackCost.ErrorInfo.ShowErrorMessage = False
        Me.rcPackCost.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.rcPackCost.FormatType = C1.Win.C1Input.FormatTypeEnum.Currency
        Me.rcPackCost.Location = New System.Drawing.Point(13, 747)
        Me.rcPackCost.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.rcPackCost.Name = "rcPackCost"
        Me.rcPackCost.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        Me.rcPackCost.Size = New System.Drawing.Size(221, 49)
        Me.rcPackCost.TabIndex = 67
        Me.rcPackCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rcPackCost.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.rcPackCost.VisualStyle = C1.Win.C1Input.VisualStyle.Custom
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Enabled = False
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(16, 833)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(165, 20)
        Me.Label17.TabIndex = 68
        Me.Label17.Text = "Per Month Shipping Costs."
        '
        'rcSavings
        '
        Me.rcSavings.AutoSize = True
        Me.rcSavings.Font = New System.Drawing.Font("Trebuchet MS", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
        Me.rcSavings.ForeColor = System.Drawing.Color.Green
        Me.rcSavings.Location = New System.Drawing.Point(1157, 575)
        Me.rcSavings.Margin = New System.Windows.Forms.Padding(4, 15, 4, 15)
        Me.rcSavings.Name = "rcSavings"
        Me.rcSavings.Size = New System.Drawing.Size(0, 51)
        Me.rcSavings.TabIndex = 69
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(179, 104)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(447, 133)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 72
        Me.PictureBox1.TabStop = False
        '
        'Resizer1
        '
        Me.Resizer1.TargetControl = Me
        '
        'HS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(922, 902)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.rcSavings)
        Me.Controls.Add(Me.Separator2)
        Me.Controls.Add(Me.rcPackCost)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Separator3)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.rcYear)
        Me.Controls.Add(Me.rcMonth)
        Me.Controls.Add(Me.rcWeek)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.rcDay)
        Me.Controls.Add(Me.rcPerDay)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.rWeek)
        Me.Controls.Add(Me.rMonth)
        Me.Controls.Add(Me.rYear)
        Me.Controls.Add(Me.cWeekRet)
        Me.Controls.Add(Me.cMonthRet)
        Me.Controls.Add(Me.cYearRet)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.rDay)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Separator1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cCost)
        Me.Controls.Add(Me.cUsedDay)
        Me.Controls.Add(Me.cBotSize)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 7, 4, 7)
        Me.MinimumSize = New System.Drawing.Size(775, 902)
        Me.Name = "HS"
        Me.Padding = New System.Windows.Forms.Padding(4, 0, 4, 7)
        Me.Text = "Calculations"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        CType(Me.cCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cUsedDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cBotSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cWeekRet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cMonthRet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cYearRet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcPerDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcWeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcPackCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rcSavings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents cCost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cUsedDay As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cBotSize As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Separator1 As LineSeparator
    Friend WithEvents rWeek As C1.Win.C1Input.C1Label
    Friend WithEvents rMonth As C1.Win.C1Input.C1Label
    Friend WithEvents rYear As C1.Win.C1Input.C1Label
    Friend WithEvents cWeekRet As C1.Win.C1Input.C1Label
    Friend WithEvents cMonthRet As C1.Win.C1Input.C1Label
    Friend WithEvents cYearRet As C1.Win.C1Input.C1Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents rDay As C1.Win.C1Input.C1Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Separator2 As LineSeparator
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents rcPerDay As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents rcDay As C1.Win.C1Input.C1Label
    Friend WithEvents Label16 As Label
    Friend WithEvents rcYear As C1.Win.C1Input.C1Label
    Friend WithEvents rcMonth As C1.Win.C1Input.C1Label
    Friend WithEvents rcWeek As C1.Win.C1Input.C1Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Separator3 As LineSeparator
    Friend WithEvents rcPackCost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label17 As Label
    Friend WithEvents rcSavings As C1.Win.C1Input.C1Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
End Class
