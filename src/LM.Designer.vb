<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LM
    Inherits Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LM))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.l1VG = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.l1PG = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.l1Vol = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.l2VG = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.l2PG = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.l2Vol = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.AddThis2 = New System.Windows.Forms.Label()
        Me.AddWhat2 = New System.Windows.Forms.Label()
        Me.AddThis1 = New System.Windows.Forms.Label()
        Me.AddWhat1 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.l1VG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.l1PG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.l1Vol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.l2VG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.l2PG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.l2Vol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox1.Controls.Add(Me.l1VG)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.l1PG)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.l1Vol)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Margin = CType(resources.GetObject("GroupBox1.Margin"), System.Windows.Forms.Padding)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = CType(resources.GetObject("GroupBox1.Padding"), System.Windows.Forms.Padding)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = CType(resources.GetObject("GroupBox1.TabStop"), Boolean)
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        '
        'Label6
        '
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        '
        'Label12
        '
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = CType(resources.GetObject("NumericUpDown2.Location"), System.Drawing.Point)
        Me.NumericUpDown2.Margin = CType(resources.GetObject("NumericUpDown2.Margin"), System.Windows.Forms.Padding)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {CType(resources.GetObject("NumericUpDown2.Maximum"), Integer), CType(resources.GetObject("NumericUpDown2.Maximum1"), Integer), CType(resources.GetObject("NumericUpDown2.Maximum2"), Integer), CType(resources.GetObject("NumericUpDown2.Maximum3"), Integer)})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = CType(resources.GetObject("NumericUpDown2.Size"), System.Drawing.Size)
        Me.NumericUpDown2.TabIndex = CType(resources.GetObject("NumericUpDown2.TabIndex"), Integer)
        Me.NumericUpDown2.TextAlign = CType(resources.GetObject("NumericUpDown2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDown2.ThousandsSeparator = CType(resources.GetObject("NumericUpDown2.ThousandsSeparator"), Boolean)
        Me.NumericUpDown2.Value = CType(resources.GetObject("NumericUpDown2.Value"), Decimal)
        '
        'l1VG
        '
        Me.l1VG.Location = CType(resources.GetObject("l1VG.Location"), System.Drawing.Point)
        Me.l1VG.Margin = CType(resources.GetObject("l1VG.Margin"), System.Windows.Forms.Padding)
        Me.l1VG.Maximum = New Decimal(New Integer() {CType(resources.GetObject("l1VG.Maximum"), Integer), CType(resources.GetObject("l1VG.Maximum1"), Integer), CType(resources.GetObject("l1VG.Maximum2"), Integer), CType(resources.GetObject("l1VG.Maximum3"), Integer)})
        Me.l1VG.Name = "l1VG"
        Me.l1VG.Size = CType(resources.GetObject("l1VG.Size"), System.Drawing.Size)
        Me.l1VG.TabIndex = CType(resources.GetObject("l1VG.TabIndex"), Integer)
        Me.l1VG.TextAlign = CType(resources.GetObject("l1VG.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.l1VG.ThousandsSeparator = CType(resources.GetObject("l1VG.ThousandsSeparator"), Boolean)
        Me.l1VG.Value = CType(resources.GetObject("l1VG.Value"), Decimal)
        '
        'Label13
        '
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        '
        'Label11
        '
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        '
        'Label3
        '
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        '
        'l1PG
        '
        Me.l1PG.Location = CType(resources.GetObject("l1PG.Location"), System.Drawing.Point)
        Me.l1PG.Margin = CType(resources.GetObject("l1PG.Margin"), System.Windows.Forms.Padding)
        Me.l1PG.Maximum = New Decimal(New Integer() {CType(resources.GetObject("l1PG.Maximum"), Integer), CType(resources.GetObject("l1PG.Maximum1"), Integer), CType(resources.GetObject("l1PG.Maximum2"), Integer), CType(resources.GetObject("l1PG.Maximum3"), Integer)})
        Me.l1PG.Name = "l1PG"
        Me.l1PG.Size = CType(resources.GetObject("l1PG.Size"), System.Drawing.Size)
        Me.l1PG.TabIndex = CType(resources.GetObject("l1PG.TabIndex"), Integer)
        Me.l1PG.TextAlign = CType(resources.GetObject("l1PG.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.l1PG.ThousandsSeparator = CType(resources.GetObject("l1PG.ThousandsSeparator"), Boolean)
        Me.l1PG.Value = CType(resources.GetObject("l1PG.Value"), Decimal)
        '
        'Label4
        '
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        '
        'Label1
        '
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        '
        'l1Vol
        '
        Me.l1Vol.Location = CType(resources.GetObject("l1Vol.Location"), System.Drawing.Point)
        Me.l1Vol.Margin = CType(resources.GetObject("l1Vol.Margin"), System.Windows.Forms.Padding)
        Me.l1Vol.Maximum = New Decimal(New Integer() {CType(resources.GetObject("l1Vol.Maximum"), Integer), CType(resources.GetObject("l1Vol.Maximum1"), Integer), CType(resources.GetObject("l1Vol.Maximum2"), Integer), CType(resources.GetObject("l1Vol.Maximum3"), Integer)})
        Me.l1Vol.Name = "l1Vol"
        Me.l1Vol.Size = CType(resources.GetObject("l1Vol.Size"), System.Drawing.Size)
        Me.l1Vol.TabIndex = CType(resources.GetObject("l1Vol.TabIndex"), Integer)
        Me.l1Vol.TextAlign = CType(resources.GetObject("l1Vol.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.l1Vol.ThousandsSeparator = CType(resources.GetObject("l1Vol.ThousandsSeparator"), Boolean)
        Me.l1Vol.Value = CType(resources.GetObject("l1Vol.Value"), Decimal)
        '
        'Label2
        '
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.l2VG)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.l2PG)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.l2Vol)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Margin = CType(resources.GetObject("GroupBox2.Margin"), System.Windows.Forms.Padding)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = CType(resources.GetObject("GroupBox2.Padding"), System.Windows.Forms.Padding)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = CType(resources.GetObject("GroupBox2.TabStop"), Boolean)
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        '
        'Label16
        '
        Me.Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
        Me.Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)
        Me.Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
        Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
        Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = CType(resources.GetObject("NumericUpDown1.Location"), System.Drawing.Point)
        Me.NumericUpDown1.Margin = CType(resources.GetObject("NumericUpDown1.Margin"), System.Windows.Forms.Padding)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {CType(resources.GetObject("NumericUpDown1.Maximum"), Integer), CType(resources.GetObject("NumericUpDown1.Maximum1"), Integer), CType(resources.GetObject("NumericUpDown1.Maximum2"), Integer), CType(resources.GetObject("NumericUpDown1.Maximum3"), Integer)})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = CType(resources.GetObject("NumericUpDown1.Size"), System.Drawing.Size)
        Me.NumericUpDown1.TabIndex = CType(resources.GetObject("NumericUpDown1.TabIndex"), Integer)
        Me.NumericUpDown1.TextAlign = CType(resources.GetObject("NumericUpDown1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NumericUpDown1.ThousandsSeparator = CType(resources.GetObject("NumericUpDown1.ThousandsSeparator"), Boolean)
        Me.NumericUpDown1.Value = CType(resources.GetObject("NumericUpDown1.Value"), Decimal)
        '
        'Label5
        '
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        '
        'Label10
        '
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        '
        'l2VG
        '
        Me.l2VG.Location = CType(resources.GetObject("l2VG.Location"), System.Drawing.Point)
        Me.l2VG.Margin = CType(resources.GetObject("l2VG.Margin"), System.Windows.Forms.Padding)
        Me.l2VG.Maximum = New Decimal(New Integer() {CType(resources.GetObject("l2VG.Maximum"), Integer), CType(resources.GetObject("l2VG.Maximum1"), Integer), CType(resources.GetObject("l2VG.Maximum2"), Integer), CType(resources.GetObject("l2VG.Maximum3"), Integer)})
        Me.l2VG.Name = "l2VG"
        Me.l2VG.Size = CType(resources.GetObject("l2VG.Size"), System.Drawing.Size)
        Me.l2VG.TabIndex = CType(resources.GetObject("l2VG.TabIndex"), Integer)
        Me.l2VG.TextAlign = CType(resources.GetObject("l2VG.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.l2VG.ThousandsSeparator = CType(resources.GetObject("l2VG.ThousandsSeparator"), Boolean)
        Me.l2VG.Value = CType(resources.GetObject("l2VG.Value"), Decimal)
        '
        'Label9
        '
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        '
        'Label8
        '
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        '
        'l2PG
        '
        Me.l2PG.Location = CType(resources.GetObject("l2PG.Location"), System.Drawing.Point)
        Me.l2PG.Margin = CType(resources.GetObject("l2PG.Margin"), System.Windows.Forms.Padding)
        Me.l2PG.Maximum = New Decimal(New Integer() {CType(resources.GetObject("l2PG.Maximum"), Integer), CType(resources.GetObject("l2PG.Maximum1"), Integer), CType(resources.GetObject("l2PG.Maximum2"), Integer), CType(resources.GetObject("l2PG.Maximum3"), Integer)})
        Me.l2PG.Name = "l2PG"
        Me.l2PG.Size = CType(resources.GetObject("l2PG.Size"), System.Drawing.Size)
        Me.l2PG.TabIndex = CType(resources.GetObject("l2PG.TabIndex"), Integer)
        Me.l2PG.TextAlign = CType(resources.GetObject("l2PG.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.l2PG.ThousandsSeparator = CType(resources.GetObject("l2PG.ThousandsSeparator"), Boolean)
        Me.l2PG.Value = CType(resources.GetObject("l2PG.Value"), Decimal)
        '
        'Label7
        '
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        '
        'Label15
        '
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        '
        'l2Vol
        '
        Me.l2Vol.Location = CType(resources.GetObject("l2Vol.Location"), System.Drawing.Point)
        Me.l2Vol.Margin = CType(resources.GetObject("l2Vol.Margin"), System.Windows.Forms.Padding)
        Me.l2Vol.Maximum = New Decimal(New Integer() {CType(resources.GetObject("l2Vol.Maximum"), Integer), CType(resources.GetObject("l2Vol.Maximum1"), Integer), CType(resources.GetObject("l2Vol.Maximum2"), Integer), CType(resources.GetObject("l2Vol.Maximum3"), Integer)})
        Me.l2Vol.Name = "l2Vol"
        Me.l2Vol.Size = CType(resources.GetObject("l2Vol.Size"), System.Drawing.Size)
        Me.l2Vol.TabIndex = CType(resources.GetObject("l2Vol.TabIndex"), Integer)
        Me.l2Vol.TextAlign = CType(resources.GetObject("l2Vol.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.l2Vol.ThousandsSeparator = CType(resources.GetObject("l2Vol.ThousandsSeparator"), Boolean)
        Me.l2Vol.Value = CType(resources.GetObject("l2Vol.Value"), Decimal)
        '
        'Label14
        '
        Me.Label14.Anchor = CType(resources.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = CType(resources.GetObject("Label14.AutoSize"), Boolean)
        Me.Label14.Dock = CType(resources.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
        Me.Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
        Me.Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Me.Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = resources.GetString("Button1.AccessibleDescription")
        Me.Button1.AccessibleName = resources.GetString("Button1.AccessibleName")
        Me.Button1.Anchor = CType(resources.GetObject("Button1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.Dock = CType(resources.GetObject("Button1.Dock"), System.Windows.Forms.DockStyle)
        Me.Button1.FlatStyle = CType(resources.GetObject("Button1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = CType(resources.GetObject("Button1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button1.ImageIndex = CType(resources.GetObject("Button1.ImageIndex"), Integer)
        Me.Button1.ImeMode = CType(resources.GetObject("Button1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button1.Location = CType(resources.GetObject("Button1.Location"), System.Drawing.Point)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = CType(resources.GetObject("Button1.Size"), System.Drawing.Size)
        Me.Button1.TabIndex = CType(resources.GetObject("Button1.TabIndex"), Integer)
        Me.Button1.Text = resources.GetString("Button1.Text")
        Me.Button1.TextAlign = CType(resources.GetObject("Button1.TextAlign"), System.Drawing.ContentAlignment)
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = resources.GetString("Button2.AccessibleDescription")
        Me.Button2.AccessibleName = resources.GetString("Button2.AccessibleName")
        Me.Button2.Anchor = CType(resources.GetObject("Button2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.Dock = CType(resources.GetObject("Button2.Dock"), System.Windows.Forms.DockStyle)
        Me.Button2.FlatStyle = CType(resources.GetObject("Button2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = CType(resources.GetObject("Button2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button2.ImageIndex = CType(resources.GetObject("Button2.ImageIndex"), Integer)
        Me.Button2.ImeMode = CType(resources.GetObject("Button2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button2.Location = CType(resources.GetObject("Button2.Location"), System.Drawing.Point)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = CType(resources.GetObject("Button2.Size"), System.Drawing.Size)
        Me.Button2.TabIndex = CType(resources.GetObject("Button2.TabIndex"), Integer)
        Me.Button2.Text = resources.GetString("Button2.Text")
        Me.Button2.TextAlign = CType(resources.GetObject("Button2.TextAlign"), System.Drawing.ContentAlignment)
        '
        'AddThis2
        '
        Me.AddThis2.Anchor = CType(resources.GetObject("AddThis2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AddThis2.AutoSize = CType(resources.GetObject("AddThis2.AutoSize"), Boolean)
        Me.AddThis2.Dock = CType(resources.GetObject("AddThis2.Dock"), System.Windows.Forms.DockStyle)
        Me.AddThis2.Font = CType(resources.GetObject("AddThis2.Font"), System.Drawing.Font)
        Me.AddThis2.ImageAlign = CType(resources.GetObject("AddThis2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.AddThis2.Location = CType(resources.GetObject("AddThis2.Location"), System.Drawing.Point)
        Me.AddThis2.Name = "AddThis2"
        Me.AddThis2.Size = CType(resources.GetObject("AddThis2.Size"), System.Drawing.Size)
        Me.AddThis2.TabIndex = CType(resources.GetObject("AddThis2.TabIndex"), Integer)
        Me.AddThis2.Text = resources.GetString("AddThis2.Text")
        Me.AddThis2.TextAlign = CType(resources.GetObject("AddThis2.TextAlign"), System.Drawing.ContentAlignment)
        '
        'AddWhat2
        '
        Me.AddWhat2.Anchor = CType(resources.GetObject("AddWhat2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AddWhat2.AutoSize = CType(resources.GetObject("AddWhat2.AutoSize"), Boolean)
        Me.AddWhat2.Dock = CType(resources.GetObject("AddWhat2.Dock"), System.Windows.Forms.DockStyle)
        Me.AddWhat2.Font = CType(resources.GetObject("AddWhat2.Font"), System.Drawing.Font)
        Me.AddWhat2.ImageAlign = CType(resources.GetObject("AddWhat2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.AddWhat2.Location = CType(resources.GetObject("AddWhat2.Location"), System.Drawing.Point)
        Me.AddWhat2.Name = "AddWhat2"
        Me.AddWhat2.Size = CType(resources.GetObject("AddWhat2.Size"), System.Drawing.Size)
        Me.AddWhat2.TabIndex = CType(resources.GetObject("AddWhat2.TabIndex"), Integer)
        Me.AddWhat2.Text = resources.GetString("AddWhat2.Text")
        Me.AddWhat2.TextAlign = CType(resources.GetObject("AddWhat2.TextAlign"), System.Drawing.ContentAlignment)
        '
        'AddThis1
        '
        Me.AddThis1.Anchor = CType(resources.GetObject("AddThis1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AddThis1.AutoSize = CType(resources.GetObject("AddThis1.AutoSize"), Boolean)
        Me.AddThis1.Dock = CType(resources.GetObject("AddThis1.Dock"), System.Windows.Forms.DockStyle)
        Me.AddThis1.Font = CType(resources.GetObject("AddThis1.Font"), System.Drawing.Font)
        Me.AddThis1.ImageAlign = CType(resources.GetObject("AddThis1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.AddThis1.Location = CType(resources.GetObject("AddThis1.Location"), System.Drawing.Point)
        Me.AddThis1.Name = "AddThis1"
        Me.AddThis1.Size = CType(resources.GetObject("AddThis1.Size"), System.Drawing.Size)
        Me.AddThis1.TabIndex = CType(resources.GetObject("AddThis1.TabIndex"), Integer)
        Me.AddThis1.Text = resources.GetString("AddThis1.Text")
        Me.AddThis1.TextAlign = CType(resources.GetObject("AddThis1.TextAlign"), System.Drawing.ContentAlignment)
        '
        'AddWhat1
        '
        Me.AddWhat1.AccessibleName = resources.GetString("AddWhat1.AccessibleName")
        Me.AddWhat1.Anchor = CType(resources.GetObject("AddWhat1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AddWhat1.AutoSize = CType(resources.GetObject("AddWhat1.AutoSize"), Boolean)
        Me.AddWhat1.Dock = CType(resources.GetObject("AddWhat1.Dock"), System.Windows.Forms.DockStyle)
        Me.AddWhat1.Font = CType(resources.GetObject("AddWhat1.Font"), System.Drawing.Font)
        Me.AddWhat1.ImageAlign = CType(resources.GetObject("AddWhat1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.AddWhat1.Location = CType(resources.GetObject("AddWhat1.Location"), System.Drawing.Point)
        Me.AddWhat1.Name = "AddWhat1"
        Me.AddWhat1.Size = CType(resources.GetObject("AddWhat1.Size"), System.Drawing.Size)
        Me.AddWhat1.TabIndex = CType(resources.GetObject("AddWhat1.TabIndex"), Integer)
        Me.AddWhat1.Text = resources.GetString("AddWhat1.Text")
        Me.AddWhat1.TextAlign = CType(resources.GetObject("AddWhat1.TextAlign"), System.Drawing.ContentAlignment)
        '
        'RadioButton1
        '
        Me.RadioButton1.AccessibleName = resources.GetString("RadioButton1.AccessibleName")
        Me.RadioButton1.Anchor = CType(resources.GetObject("RadioButton1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.Appearance = CType(resources.GetObject("RadioButton1.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton1.AutoSize = CType(resources.GetObject("RadioButton1.AutoSize"), Boolean)
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.CheckAlign = CType(resources.GetObject("RadioButton1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Dock = CType(resources.GetObject("RadioButton1.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton1.FlatStyle = CType(resources.GetObject("RadioButton1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton1.Location = CType(resources.GetObject("RadioButton1.Location"), System.Drawing.Point)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = CType(resources.GetObject("RadioButton1.Size"), System.Drawing.Size)
        Me.RadioButton1.TabIndex = CType(resources.GetObject("RadioButton1.TabIndex"), Integer)
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = resources.GetString("RadioButton1.Text")
        Me.RadioButton1.TextAlign = CType(resources.GetObject("RadioButton1.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AccessibleName = resources.GetString("RadioButton2.AccessibleName")
        Me.RadioButton2.Anchor = CType(resources.GetObject("RadioButton2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.Appearance = CType(resources.GetObject("RadioButton2.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton2.AutoSize = CType(resources.GetObject("RadioButton2.AutoSize"), Boolean)
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.CheckAlign = CType(resources.GetObject("RadioButton2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.Dock = CType(resources.GetObject("RadioButton2.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton2.FlatStyle = CType(resources.GetObject("RadioButton2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton2.Location = CType(resources.GetObject("RadioButton2.Location"), System.Drawing.Point)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = CType(resources.GetObject("RadioButton2.Size"), System.Drawing.Size)
        Me.RadioButton2.TabIndex = CType(resources.GetObject("RadioButton2.TabIndex"), Integer)
        Me.RadioButton2.Text = resources.GetString("RadioButton2.Text")
        Me.RadioButton2.TextAlign = CType(resources.GetObject("RadioButton2.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType(resources.GetObject("PictureBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Dock = CType(resources.GetObject("PictureBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox2.Image = Global.A.My.Resources.Resources.btn_help_n
        Me.PictureBox2.Location = CType(resources.GetObject("PictureBox2.Location"), System.Drawing.Point)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = CType(resources.GetObject("PictureBox2.Size"), System.Drawing.Size)
        Me.PictureBox2.TabIndex = CType(resources.GetObject("PictureBox2.TabIndex"), Integer)
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.LinkLabel2.Anchor = CType(resources.GetObject("LinkLabel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel2.AutoSize = CType(resources.GetObject("LinkLabel2.AutoSize"), Boolean)
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Dock = CType(resources.GetObject("LinkLabel2.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabel2.Font = CType(resources.GetObject("LinkLabel2.Font"), System.Drawing.Font)
        Me.LinkLabel2.ImageAlign = CType(resources.GetObject("LinkLabel2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.LinkLabel2.Location = CType(resources.GetObject("LinkLabel2.Location"), System.Drawing.Point)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = CType(resources.GetObject("LinkLabel2.Size"), System.Drawing.Size)
        Me.LinkLabel2.TabIndex = CType(resources.GetObject("LinkLabel2.TabIndex"), Integer)
        Me.LinkLabel2.TabStop = CType(resources.GetObject("LinkLabel2.TabStop"), Boolean)
        Me.LinkLabel2.Text = resources.GetString("LinkLabel2.Text")
        Me.LinkLabel2.TextAlign = CType(resources.GetObject("LinkLabel2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(155, Byte), Integer))
        '
        'Resizer1
        '
        Me.Resizer1.Owner = Me
        '
        'LM
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleDimensions = CType(resources.GetObject("$this.AutoScaleDimensions"), System.Drawing.SizeF)
        Me.AutoScaleMode = CType(resources.GetObject("$this.AutoScaleMode"), System.Windows.Forms.AutoScaleMode)
        Me.AutoSize = CType(resources.GetObject("$this.AutoSize"), Boolean)
        Me.AutoSizeMode = CType(resources.GetObject("$this.AutoSizeMode"), System.Windows.Forms.AutoSizeMode)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.AddThis1)
        Me.Controls.Add(Me.AddWhat1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.AddThis2)
        Me.Controls.Add(Me.AddWhat2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = CType(resources.GetObject("$this.FormBorderStyle"), System.Windows.Forms.FormBorderStyle)
        Me.HelpButton = CType(resources.GetObject("$this.HelpButton"), Boolean)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Name = "LM"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RightToLeftLayout = CType(resources.GetObject("$this.RightToLeftLayout"), Boolean)
        Me.Text = resources.GetString("$this.Text")
        Me.WindowState = CType(resources.GetObject("$this.WindowState"), System.Windows.Forms.FormWindowState)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.l1VG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.l1PG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.l1Vol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.l2VG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.l2PG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.l2Vol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents l1Vol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents l1VG As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents l1PG As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents l2VG As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents l2PG As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents l2Vol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents AddThis1 As System.Windows.Forms.Label
    Friend WithEvents AddWhat1 As System.Windows.Forms.Label
    Friend WithEvents AddThis2 As System.Windows.Forms.Label
    Friend WithEvents AddWhat2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
End Class
