' The window's layout: the code declares these controls but the source holds no layout for them, so
' this is a plain one, one row per flavour: its percentage, the cost of a bottle and the bottle's size.
Partial Public NotInheritable Class KQ

    ''' <summary>The mode the flavour table is checked in when OK is clicked (read as V.L.KQ.WM).</summary>
    Public WM As Object

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel = New System.Windows.Forms.Panel()
        Me.Flav1Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav1Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav1Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav2Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav2Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav2Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav3Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav3Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav3Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav4Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav4Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav4Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav5Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav5Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav5Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav6Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav6Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav6Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav7Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav7Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav7Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav8Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav8Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav8Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav9Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav9Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav9Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav10Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav10Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav10Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav11Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav11Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav11Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav12Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav12Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav12Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav13Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav13Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav13Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav14Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav14Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav14Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav15Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav15Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav15Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav16Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav16Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav16Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav17Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav17Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav17Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav18Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav18Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav18Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav19Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav19Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav19Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav20Pct = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav20Cost = New C1.Win.C1Input.C1NumericEdit()
        Me.Flav20Size = New C1.Win.C1Input.C1NumericEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 11)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 20)
        Me.Label19.Text = "Flavor 1"
        Me.Panel.Controls.Add(Me.Label19)
        '
        'Flav1Pct
        '
        Me.Flav1Pct.Location = New System.Drawing.Point(80, 8)
        Me.Flav1Pct.Name = "Flav1Pct"
        Me.Flav1Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav1Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav1Pct)
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(148, 11)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 20)
        Me.Label23.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label23)
        '
        'Flav1Cost
        '
        Me.Flav1Cost.Location = New System.Drawing.Point(190, 8)
        Me.Flav1Cost.Name = "Flav1Cost"
        Me.Flav1Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav1Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav1Cost)
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(268, 11)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 20)
        Me.Label27.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label27)
        '
        'Flav1Size
        '
        Me.Flav1Size.Location = New System.Drawing.Point(330, 8)
        Me.Flav1Size.Name = "Flav1Size"
        Me.Flav1Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav1Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav1Size)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 39)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 20)
        Me.Label20.Text = "Flavor 2"
        Me.Panel.Controls.Add(Me.Label20)
        '
        'Flav2Pct
        '
        Me.Flav2Pct.Location = New System.Drawing.Point(80, 36)
        Me.Flav2Pct.Name = "Flav2Pct"
        Me.Flav2Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav2Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav2Pct)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(148, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 20)
        Me.Label1.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label1)
        '
        'Flav2Cost
        '
        Me.Flav2Cost.Location = New System.Drawing.Point(190, 36)
        Me.Flav2Cost.Name = "Flav2Cost"
        Me.Flav2Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav2Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav2Cost)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(268, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label2)
        '
        'Flav2Size
        '
        Me.Flav2Size.Location = New System.Drawing.Point(330, 36)
        Me.Flav2Size.Name = "Flav2Size"
        Me.Flav2Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav2Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav2Size)
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 67)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 20)
        Me.Label21.Text = "Flavor 3"
        Me.Panel.Controls.Add(Me.Label21)
        '
        'Flav3Pct
        '
        Me.Flav3Pct.Location = New System.Drawing.Point(80, 64)
        Me.Flav3Pct.Name = "Flav3Pct"
        Me.Flav3Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav3Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav3Pct)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(148, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label3)
        '
        'Flav3Cost
        '
        Me.Flav3Cost.Location = New System.Drawing.Point(190, 64)
        Me.Flav3Cost.Name = "Flav3Cost"
        Me.Flav3Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav3Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav3Cost)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(268, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 20)
        Me.Label4.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label4)
        '
        'Flav3Size
        '
        Me.Flav3Size.Location = New System.Drawing.Point(330, 64)
        Me.Flav3Size.Name = "Flav3Size"
        Me.Flav3Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav3Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav3Size)
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 95)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(70, 20)
        Me.Label22.Text = "Flavor 4"
        Me.Panel.Controls.Add(Me.Label22)
        '
        'Flav4Pct
        '
        Me.Flav4Pct.Location = New System.Drawing.Point(80, 92)
        Me.Flav4Pct.Name = "Flav4Pct"
        Me.Flav4Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav4Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav4Pct)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(148, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 20)
        Me.Label5.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label5)
        '
        'Flav4Cost
        '
        Me.Flav4Cost.Location = New System.Drawing.Point(190, 92)
        Me.Flav4Cost.Name = "Flav4Cost"
        Me.Flav4Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav4Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav4Cost)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(268, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 20)
        Me.Label6.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label6)
        '
        'Flav4Size
        '
        Me.Flav4Size.Location = New System.Drawing.Point(330, 92)
        Me.Flav4Size.Name = "Flav4Size"
        Me.Flav4Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav4Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav4Size)
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 123)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 20)
        Me.Label24.Text = "Flavor 5"
        Me.Panel.Controls.Add(Me.Label24)
        '
        'Flav5Pct
        '
        Me.Flav5Pct.Location = New System.Drawing.Point(80, 120)
        Me.Flav5Pct.Name = "Flav5Pct"
        Me.Flav5Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav5Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav5Pct)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(148, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 20)
        Me.Label7.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label7)
        '
        'Flav5Cost
        '
        Me.Flav5Cost.Location = New System.Drawing.Point(190, 120)
        Me.Flav5Cost.Name = "Flav5Cost"
        Me.Flav5Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav5Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav5Cost)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(268, 123)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 20)
        Me.Label8.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label8)
        '
        'Flav5Size
        '
        Me.Flav5Size.Location = New System.Drawing.Point(330, 120)
        Me.Flav5Size.Name = "Flav5Size"
        Me.Flav5Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav5Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav5Size)
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 151)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 20)
        Me.Label25.Text = "Flavor 6"
        Me.Panel.Controls.Add(Me.Label25)
        '
        'Flav6Pct
        '
        Me.Flav6Pct.Location = New System.Drawing.Point(80, 148)
        Me.Flav6Pct.Name = "Flav6Pct"
        Me.Flav6Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav6Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav6Pct)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(148, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 20)
        Me.Label9.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label9)
        '
        'Flav6Cost
        '
        Me.Flav6Cost.Location = New System.Drawing.Point(190, 148)
        Me.Flav6Cost.Name = "Flav6Cost"
        Me.Flav6Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav6Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav6Cost)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(268, 151)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 20)
        Me.Label10.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label10)
        '
        'Flav6Size
        '
        Me.Flav6Size.Location = New System.Drawing.Point(330, 148)
        Me.Flav6Size.Name = "Flav6Size"
        Me.Flav6Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav6Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav6Size)
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 179)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(70, 20)
        Me.Label26.Text = "Flavor 7"
        Me.Panel.Controls.Add(Me.Label26)
        '
        'Flav7Pct
        '
        Me.Flav7Pct.Location = New System.Drawing.Point(80, 176)
        Me.Flav7Pct.Name = "Flav7Pct"
        Me.Flav7Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav7Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav7Pct)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(148, 179)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 20)
        Me.Label11.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label11)
        '
        'Flav7Cost
        '
        Me.Flav7Cost.Location = New System.Drawing.Point(190, 176)
        Me.Flav7Cost.Name = "Flav7Cost"
        Me.Flav7Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav7Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav7Cost)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(268, 179)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 20)
        Me.Label12.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label12)
        '
        'Flav7Size
        '
        Me.Flav7Size.Location = New System.Drawing.Point(330, 176)
        Me.Flav7Size.Name = "Flav7Size"
        Me.Flav7Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav7Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav7Size)
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 207)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(70, 20)
        Me.Label28.Text = "Flavor 8"
        Me.Panel.Controls.Add(Me.Label28)
        '
        'Flav8Pct
        '
        Me.Flav8Pct.Location = New System.Drawing.Point(80, 204)
        Me.Flav8Pct.Name = "Flav8Pct"
        Me.Flav8Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav8Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav8Pct)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(148, 207)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 20)
        Me.Label13.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label13)
        '
        'Flav8Cost
        '
        Me.Flav8Cost.Location = New System.Drawing.Point(190, 204)
        Me.Flav8Cost.Name = "Flav8Cost"
        Me.Flav8Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav8Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav8Cost)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(268, 207)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 20)
        Me.Label14.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label14)
        '
        'Flav8Size
        '
        Me.Flav8Size.Location = New System.Drawing.Point(330, 204)
        Me.Flav8Size.Name = "Flav8Size"
        Me.Flav8Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav8Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav8Size)
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 235)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(70, 20)
        Me.Label29.Text = "Flavor 9"
        Me.Panel.Controls.Add(Me.Label29)
        '
        'Flav9Pct
        '
        Me.Flav9Pct.Location = New System.Drawing.Point(80, 232)
        Me.Flav9Pct.Name = "Flav9Pct"
        Me.Flav9Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav9Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav9Pct)
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(148, 235)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 20)
        Me.Label15.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label15)
        '
        'Flav9Cost
        '
        Me.Flav9Cost.Location = New System.Drawing.Point(190, 232)
        Me.Flav9Cost.Name = "Flav9Cost"
        Me.Flav9Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav9Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav9Cost)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(268, 235)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 20)
        Me.Label16.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label16)
        '
        'Flav9Size
        '
        Me.Flav9Size.Location = New System.Drawing.Point(330, 232)
        Me.Flav9Size.Name = "Flav9Size"
        Me.Flav9Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav9Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav9Size)
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 263)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 20)
        Me.Label30.Text = "Flavor 10"
        Me.Panel.Controls.Add(Me.Label30)
        '
        'Flav10Pct
        '
        Me.Flav10Pct.Location = New System.Drawing.Point(80, 260)
        Me.Flav10Pct.Name = "Flav10Pct"
        Me.Flav10Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav10Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav10Pct)
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(148, 263)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 20)
        Me.Label17.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label17)
        '
        'Flav10Cost
        '
        Me.Flav10Cost.Location = New System.Drawing.Point(190, 260)
        Me.Flav10Cost.Name = "Flav10Cost"
        Me.Flav10Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav10Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav10Cost)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(268, 263)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 20)
        Me.Label18.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label18)
        '
        'Flav10Size
        '
        Me.Flav10Size.Location = New System.Drawing.Point(330, 260)
        Me.Flav10Size.Name = "Flav10Size"
        Me.Flav10Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav10Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav10Size)
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 291)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 20)
        Me.Label31.Text = "Flavor 11"
        Me.Panel.Controls.Add(Me.Label31)
        '
        'Flav11Pct
        '
        Me.Flav11Pct.Location = New System.Drawing.Point(80, 288)
        Me.Flav11Pct.Name = "Flav11Pct"
        Me.Flav11Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav11Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav11Pct)
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(148, 291)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 20)
        Me.Label59.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label59)
        '
        'Flav11Cost
        '
        Me.Flav11Cost.Location = New System.Drawing.Point(190, 288)
        Me.Flav11Cost.Name = "Flav11Cost"
        Me.Flav11Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav11Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav11Cost)
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(268, 291)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(60, 20)
        Me.Label60.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label60)
        '
        'Flav11Size
        '
        Me.Flav11Size.Location = New System.Drawing.Point(330, 288)
        Me.Flav11Size.Name = "Flav11Size"
        Me.Flav11Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav11Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav11Size)
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 319)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 20)
        Me.Label32.Text = "Flavor 12"
        Me.Panel.Controls.Add(Me.Label32)
        '
        'Flav12Pct
        '
        Me.Flav12Pct.Location = New System.Drawing.Point(80, 316)
        Me.Flav12Pct.Name = "Flav12Pct"
        Me.Flav12Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav12Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav12Pct)
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(148, 319)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 20)
        Me.Label57.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label57)
        '
        'Flav12Cost
        '
        Me.Flav12Cost.Location = New System.Drawing.Point(190, 316)
        Me.Flav12Cost.Name = "Flav12Cost"
        Me.Flav12Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav12Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav12Cost)
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(268, 319)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(60, 20)
        Me.Label58.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label58)
        '
        'Flav12Size
        '
        Me.Flav12Size.Location = New System.Drawing.Point(330, 316)
        Me.Flav12Size.Name = "Flav12Size"
        Me.Flav12Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav12Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav12Size)
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 347)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(70, 20)
        Me.Label33.Text = "Flavor 13"
        Me.Panel.Controls.Add(Me.Label33)
        '
        'Flav13Pct
        '
        Me.Flav13Pct.Location = New System.Drawing.Point(80, 344)
        Me.Flav13Pct.Name = "Flav13Pct"
        Me.Flav13Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav13Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav13Pct)
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(148, 347)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 20)
        Me.Label55.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label55)
        '
        'Flav13Cost
        '
        Me.Flav13Cost.Location = New System.Drawing.Point(190, 344)
        Me.Flav13Cost.Name = "Flav13Cost"
        Me.Flav13Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav13Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav13Cost)
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(268, 347)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(60, 20)
        Me.Label56.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label56)
        '
        'Flav13Size
        '
        Me.Flav13Size.Location = New System.Drawing.Point(330, 344)
        Me.Flav13Size.Name = "Flav13Size"
        Me.Flav13Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav13Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav13Size)
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 375)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(70, 20)
        Me.Label34.Text = "Flavor 14"
        Me.Panel.Controls.Add(Me.Label34)
        '
        'Flav14Pct
        '
        Me.Flav14Pct.Location = New System.Drawing.Point(80, 372)
        Me.Flav14Pct.Name = "Flav14Pct"
        Me.Flav14Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav14Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav14Pct)
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(148, 375)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(40, 20)
        Me.Label53.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label53)
        '
        'Flav14Cost
        '
        Me.Flav14Cost.Location = New System.Drawing.Point(190, 372)
        Me.Flav14Cost.Name = "Flav14Cost"
        Me.Flav14Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav14Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav14Cost)
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(268, 375)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(60, 20)
        Me.Label54.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label54)
        '
        'Flav14Size
        '
        Me.Flav14Size.Location = New System.Drawing.Point(330, 372)
        Me.Flav14Size.Name = "Flav14Size"
        Me.Flav14Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav14Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav14Size)
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 403)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(70, 20)
        Me.Label35.Text = "Flavor 15"
        Me.Panel.Controls.Add(Me.Label35)
        '
        'Flav15Pct
        '
        Me.Flav15Pct.Location = New System.Drawing.Point(80, 400)
        Me.Flav15Pct.Name = "Flav15Pct"
        Me.Flav15Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav15Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav15Pct)
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(148, 403)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(40, 20)
        Me.Label51.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label51)
        '
        'Flav15Cost
        '
        Me.Flav15Cost.Location = New System.Drawing.Point(190, 400)
        Me.Flav15Cost.Name = "Flav15Cost"
        Me.Flav15Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav15Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav15Cost)
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(268, 403)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(60, 20)
        Me.Label52.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label52)
        '
        'Flav15Size
        '
        Me.Flav15Size.Location = New System.Drawing.Point(330, 400)
        Me.Flav15Size.Name = "Flav15Size"
        Me.Flav15Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav15Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav15Size)
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 431)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(70, 20)
        Me.Label36.Text = "Flavor 16"
        Me.Panel.Controls.Add(Me.Label36)
        '
        'Flav16Pct
        '
        Me.Flav16Pct.Location = New System.Drawing.Point(80, 428)
        Me.Flav16Pct.Name = "Flav16Pct"
        Me.Flav16Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav16Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav16Pct)
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(148, 431)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(40, 20)
        Me.Label49.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label49)
        '
        'Flav16Cost
        '
        Me.Flav16Cost.Location = New System.Drawing.Point(190, 428)
        Me.Flav16Cost.Name = "Flav16Cost"
        Me.Flav16Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav16Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav16Cost)
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(268, 431)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(60, 20)
        Me.Label50.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label50)
        '
        'Flav16Size
        '
        Me.Flav16Size.Location = New System.Drawing.Point(330, 428)
        Me.Flav16Size.Name = "Flav16Size"
        Me.Flav16Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav16Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav16Size)
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 459)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 20)
        Me.Label37.Text = "Flavor 17"
        Me.Panel.Controls.Add(Me.Label37)
        '
        'Flav17Pct
        '
        Me.Flav17Pct.Location = New System.Drawing.Point(80, 456)
        Me.Flav17Pct.Name = "Flav17Pct"
        Me.Flav17Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav17Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav17Pct)
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(148, 459)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(40, 20)
        Me.Label47.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label47)
        '
        'Flav17Cost
        '
        Me.Flav17Cost.Location = New System.Drawing.Point(190, 456)
        Me.Flav17Cost.Name = "Flav17Cost"
        Me.Flav17Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav17Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav17Cost)
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(268, 459)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 20)
        Me.Label48.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label48)
        '
        'Flav17Size
        '
        Me.Flav17Size.Location = New System.Drawing.Point(330, 456)
        Me.Flav17Size.Name = "Flav17Size"
        Me.Flav17Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav17Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav17Size)
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 487)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(70, 20)
        Me.Label38.Text = "Flavor 18"
        Me.Panel.Controls.Add(Me.Label38)
        '
        'Flav18Pct
        '
        Me.Flav18Pct.Location = New System.Drawing.Point(80, 484)
        Me.Flav18Pct.Name = "Flav18Pct"
        Me.Flav18Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav18Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav18Pct)
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(148, 487)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(40, 20)
        Me.Label45.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label45)
        '
        'Flav18Cost
        '
        Me.Flav18Cost.Location = New System.Drawing.Point(190, 484)
        Me.Flav18Cost.Name = "Flav18Cost"
        Me.Flav18Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav18Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav18Cost)
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(268, 487)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(60, 20)
        Me.Label46.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label46)
        '
        'Flav18Size
        '
        Me.Flav18Size.Location = New System.Drawing.Point(330, 484)
        Me.Flav18Size.Name = "Flav18Size"
        Me.Flav18Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav18Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav18Size)
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 515)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(70, 20)
        Me.Label39.Text = "Flavor 19"
        Me.Panel.Controls.Add(Me.Label39)
        '
        'Flav19Pct
        '
        Me.Flav19Pct.Location = New System.Drawing.Point(80, 512)
        Me.Flav19Pct.Name = "Flav19Pct"
        Me.Flav19Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav19Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav19Pct)
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(148, 515)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(40, 20)
        Me.Label43.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label43)
        '
        'Flav19Cost
        '
        Me.Flav19Cost.Location = New System.Drawing.Point(190, 512)
        Me.Flav19Cost.Name = "Flav19Cost"
        Me.Flav19Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav19Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav19Cost)
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(268, 515)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(60, 20)
        Me.Label44.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label44)
        '
        'Flav19Size
        '
        Me.Flav19Size.Location = New System.Drawing.Point(330, 512)
        Me.Flav19Size.Name = "Flav19Size"
        Me.Flav19Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav19Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav19Size)
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 543)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(70, 20)
        Me.Label40.Text = "Flavor 20"
        Me.Panel.Controls.Add(Me.Label40)
        '
        'Flav20Pct
        '
        Me.Flav20Pct.Location = New System.Drawing.Point(80, 540)
        Me.Flav20Pct.Name = "Flav20Pct"
        Me.Flav20Pct.Size = New System.Drawing.Size(60, 20)
        Me.Flav20Pct.Value = 0D
        Me.Panel.Controls.Add(Me.Flav20Pct)
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(148, 543)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(40, 20)
        Me.Label41.Text = "Cost"
        Me.Panel.Controls.Add(Me.Label41)
        '
        'Flav20Cost
        '
        Me.Flav20Cost.Location = New System.Drawing.Point(190, 540)
        Me.Flav20Cost.Name = "Flav20Cost"
        Me.Flav20Cost.Size = New System.Drawing.Size(70, 20)
        Me.Flav20Cost.Value = 0D
        Me.Panel.Controls.Add(Me.Flav20Cost)
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(268, 543)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(60, 20)
        Me.Label42.Text = "Size (ml)"
        Me.Panel.Controls.Add(Me.Label42)
        '
        'Flav20Size
        '
        Me.Flav20Size.Location = New System.Drawing.Point(330, 540)
        Me.Flav20Size.Name = "Flav20Size"
        Me.Flav20Size.Size = New System.Drawing.Size(60, 20)
        Me.Flav20Size.Value = 0D
        Me.Panel.Controls.Add(Me.Flav20Size)
        '
        'Panel
        '
        Me.Panel.AutoScroll = True
        Me.Panel.Location = New System.Drawing.Point(12, 12)
        Me.Panel.Name = "Panel"
        Me.Panel.Size = New System.Drawing.Size(420, 570)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(276, 592)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "OK"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(357, 592)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Cancel"
        '
        'KQ
        '
        Me.ClientSize = New System.Drawing.Size(444, 626)
        Me.Controls.Add(Me.Panel)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KQ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Flavor Costs"
        Me.Panel.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
