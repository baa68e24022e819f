<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class [IS]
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
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.cNicL = New C1.Win.C1Input.C1NumericEdit
        Me.cNicMl = New C1.Win.C1Input.C1Label
        Me.cPGMl = New C1.Win.C1Input.C1Label
        Me.cPGL = New C1.Win.C1Input.C1NumericEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.cVGMl = New C1.Win.C1Input.C1Label
        Me.cVGL = New C1.Win.C1Input.C1NumericEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.cPGAMl = New C1.Win.C1Input.C1Label
        Me.cPGAL = New C1.Win.C1Input.C1NumericEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.cFlav1Ml = New C1.Win.C1Input.C1Label
        Me.cFlav1L = New C1.Win.C1Input.C1NumericEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.cFlav2Ml = New C1.Win.C1Input.C1Label
        Me.cFlav2L = New C1.Win.C1Input.C1NumericEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.cFlav3Ml = New C1.Win.C1Input.C1Label
        Me.cFlav3L = New C1.Win.C1Input.C1NumericEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.cFlav4Ml = New C1.Win.C1Input.C1Label
        Me.cFlav4L = New C1.Win.C1Input.C1NumericEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.cFlav5Ml = New C1.Win.C1Input.C1Label
        Me.cFlav5L = New C1.Win.C1Input.C1NumericEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.cFlav6Ml = New C1.Win.C1Input.C1Label
        Me.cFlav6L = New C1.Win.C1Input.C1NumericEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.cFlav7Ml = New C1.Win.C1Input.C1Label
        Me.cFlav7L = New C1.Win.C1Input.C1NumericEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.cFlav8Ml = New C1.Win.C1Input.C1Label
        Me.cFlav8L = New C1.Win.C1Input.C1NumericEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.cFlav9Ml = New C1.Win.C1Input.C1Label
        Me.cFlav9L = New C1.Win.C1Input.C1NumericEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.cFlav10Ml = New C1.Win.C1Input.C1Label
        Me.cFlav10L = New C1.Win.C1Input.C1NumericEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Separator1 = New A.LineSeparator
        Me.cFlav20Ml = New C1.Win.C1Input.C1Label
        Me.cFlav20l = New C1.Win.C1Input.C1NumericEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.cFlav19Ml = New C1.Win.C1Input.C1Label
        Me.cFlav19l = New C1.Win.C1Input.C1NumericEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.cFlav18Ml = New C1.Win.C1Input.C1Label
        Me.cFlav18l = New C1.Win.C1Input.C1NumericEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.cFlav17Ml = New C1.Win.C1Input.C1Label
        Me.cFlav17l = New C1.Win.C1Input.C1NumericEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.cFlav16Ml = New C1.Win.C1Input.C1Label
        Me.cFlav16l = New C1.Win.C1Input.C1NumericEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.cFlav15Ml = New C1.Win.C1Input.C1Label
        Me.cFlav15l = New C1.Win.C1Input.C1NumericEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.cFlav14Ml = New C1.Win.C1Input.C1Label
        Me.cFlav14l = New C1.Win.C1Input.C1NumericEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.cFlav13Ml = New C1.Win.C1Input.C1Label
        Me.cFlav13l = New C1.Win.C1Input.C1NumericEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.cFlav12Ml = New C1.Win.C1Input.C1Label
        Me.cFlav12l = New C1.Win.C1Input.C1NumericEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.cFlav11Ml = New C1.Win.C1Input.C1Label
        Me.cFlav11L = New C1.Win.C1Input.C1NumericEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        CType(Me.cNicL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cNicMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPGMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPGL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cVGMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cVGL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPGAMl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cPGAL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav1Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav1L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav2Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav2L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav3Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav3L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav4Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav4L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav5Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav5L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav6Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav6L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav7Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav7L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav8Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav8L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav9Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav9L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav10Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav10L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav20Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav20l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav19Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav19l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav18Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav18l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav17Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav17l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav16Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav16l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav15Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav15l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav14Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav14l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav13Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav13l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav12Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav12l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav11Ml, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cFlav11L, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Quantity (L)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 34)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Price/Unit (L)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 62)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 17)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Amount (Lekë)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(3, 90)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 25)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Total Amount"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(707, 150)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 30)
        Me.Button1.TabIndex = 47
        Me.Button1.Text = "Reset Quantities"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cNicL
        '
        Me.cNicL.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cNicL.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cNicL.Location = New System.Drawing.Point(111, 3)
        Me.cNicL.Margin = New System.Windows.Forms.Padding(4)
        Me.cNicL.Name = "cNicL"
        Me.cNicL.Size = New System.Drawing.Size(162, 23)
        Me.cNicL.TabIndex = 1
        Me.cNicL.Tag = Nothing
        Me.cNicL.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cNicL.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'cNicMl
        '
        Me.cNicMl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cNicMl.DisplayFormat.Inherit = CType((C1.Win.C1Input.FormatInfoInheritFlags.CustomFormat Or C1.Win.C1Input.FormatInfoInheritFlags.Alignment), C1.Win.C1Input.FormatInfoInheritFlags)
        Me.cNicMl.DisplayFormat.TrimStart = True
        Me.cNicMl.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cNicMl.Location = New System.Drawing.Point(111, 31)
        Me.cNicMl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cNicMl.Name = "cNicMl"
        Me.cNicMl.Size = New System.Drawing.Size(162, 27)
        Me.cNicMl.TabIndex = 2
        Me.cNicMl.Tag = Nothing
        Me.cNicMl.Text = "cNicMl"
        Me.cNicMl.TextDetached = True
        Me.cNicMl.UseMnemonic = False
        Me.cNicMl.Value = "NA"
        '
        'cPGMl
        '
        Me.cPGMl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cPGMl.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cPGMl.Location = New System.Drawing.Point(111, 59)
        Me.cPGMl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cPGMl.Name = "cPGMl"
        Me.cPGMl.Size = New System.Drawing.Size(162, 27)
        Me.cPGMl.TabIndex = 2
        Me.cPGMl.Tag = Nothing
        Me.cPGMl.Text = "cPGMl"
        Me.cPGMl.TextDetached = True
        Me.cPGMl.UseMnemonic = False
        Me.cPGMl.Value = "NA"
        '
        'cPGL
        '
        Me.cPGL.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cPGL.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cPGL.Location = New System.Drawing.Point(111, 87)
        Me.cPGL.Margin = New System.Windows.Forms.Padding(4)
        Me.cPGL.Name = "cPGL"
        Me.cPGL.Size = New System.Drawing.Size(162, 23)
        Me.cPGL.TabIndex = 1
        Me.cPGL.Tag = Nothing
        Me.cPGL.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cPGL.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(314, 6)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 25)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Quantity (L)"
        '
        'cVGMl
        '
        Me.cVGMl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cVGMl.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cVGMl.Location = New System.Drawing.Point(422, 31)
        Me.cVGMl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cVGMl.Name = "cVGMl"
        Me.cVGMl.Size = New System.Drawing.Size(162, 27)
        Me.cVGMl.TabIndex = 2
        Me.cVGMl.Tag = Nothing
        Me.cVGMl.Text = "cVGMl"
        Me.cVGMl.TextDetached = True
        Me.cVGMl.UseMnemonic = False
        Me.cVGMl.Value = "NA"
        '
        'cVGL
        '
        Me.cVGL.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cVGL.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cVGL.Location = New System.Drawing.Point(422, 3)
        Me.cVGL.Margin = New System.Windows.Forms.Padding(4)
        Me.cVGL.Name = "cVGL"
        Me.cVGL.Size = New System.Drawing.Size(162, 23)
        Me.cVGL.TabIndex = 1
        Me.cVGL.Tag = Nothing
        Me.cVGL.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cVGL.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(314, 34)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 25)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Price/Unit (L)"
        '
        'cPGAMl
        '
        Me.cPGAMl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cPGAMl.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cPGAMl.Location = New System.Drawing.Point(422, 59)
        Me.cPGAMl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cPGAMl.Name = "cPGAMl"
        Me.cPGAMl.Size = New System.Drawing.Size(162, 27)
        Me.cPGAMl.TabIndex = 2
        Me.cPGAMl.Tag = Nothing
        Me.cPGAMl.Text = "cPGAMl"
        Me.cPGAMl.TextDetached = True
        Me.cPGAMl.UseMnemonic = False
        Me.cPGAMl.Value = "NA"
        '
        'cPGAL
        '
        Me.cPGAL.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cPGAL.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cPGAL.Location = New System.Drawing.Point(422, 87)
        Me.cPGAL.Margin = New System.Windows.Forms.Padding(4)
        Me.cPGAL.Name = "cPGAL"
        Me.cPGAL.Size = New System.Drawing.Size(162, 23)
        Me.cPGAL.TabIndex = 1
        Me.cPGAL.Tag = Nothing
        Me.cPGAL.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cPGAL.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(625, 6)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 25)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Quantity (L)"
        '
        'cFlav1Ml
        '
        Me.cFlav1Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav1Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav1Ml.Location = New System.Drawing.Point(733, 31)
        Me.cFlav1Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav1Ml.Name = "cFlav1Ml"
        Me.cFlav1Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav1Ml.TabIndex = 2
        Me.cFlav1Ml.Tag = Nothing
        Me.cFlav1Ml.Text = "cFlav1Ml"
        Me.cFlav1Ml.TextDetached = True
        Me.cFlav1Ml.UseMnemonic = False
        Me.cFlav1Ml.Value = "NA"
        '
        'cFlav1L
        '
        Me.cFlav1L.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav1L.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav1L.Location = New System.Drawing.Point(733, 3)
        Me.cFlav1L.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav1L.Name = "cFlav1L"
        Me.cFlav1L.Size = New System.Drawing.Size(162, 23)
        Me.cFlav1L.TabIndex = 1
        Me.cFlav1L.Tag = Nothing
        Me.cFlav1L.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav1L.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.Location = New System.Drawing.Point(625, 34)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 25)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Price/Unit (L)"
        '
        'cFlav2Ml
        '
        Me.cFlav2Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav2Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav2Ml.Location = New System.Drawing.Point(733, 59)
        Me.cFlav2Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav2Ml.Name = "cFlav2Ml"
        Me.cFlav2Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav2Ml.TabIndex = 2
        Me.cFlav2Ml.Tag = Nothing
        Me.cFlav2Ml.Text = "cFlav2Ml"
        Me.cFlav2Ml.TextDetached = True
        Me.cFlav2Ml.UseMnemonic = False
        Me.cFlav2Ml.Value = "NA"
        '
        'cFlav2L
        '
        Me.cFlav2L.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav2L.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav2L.Location = New System.Drawing.Point(733, 87)
        Me.cFlav2L.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav2L.Name = "cFlav2L"
        Me.cFlav2L.Size = New System.Drawing.Size(162, 23)
        Me.cFlav2L.TabIndex = 1
        Me.cFlav2L.Tag = Nothing
        Me.cFlav2L.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav2L.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.Location = New System.Drawing.Point(625, 62)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 25)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Quantity (L)"
        '
        'cFlav3Ml
        '
        Me.cFlav3Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav3Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav3Ml.Location = New System.Drawing.Point(1044, 31)
        Me.cFlav3Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav3Ml.Name = "cFlav3Ml"
        Me.cFlav3Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav3Ml.TabIndex = 2
        Me.cFlav3Ml.Tag = Nothing
        Me.cFlav3Ml.Text = "cFlav3Ml"
        Me.cFlav3Ml.TextDetached = True
        Me.cFlav3Ml.UseMnemonic = False
        Me.cFlav3Ml.Value = "NA"
        '
        'cFlav3L
        '
        Me.cFlav3L.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav3L.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav3L.Location = New System.Drawing.Point(1044, 3)
        Me.cFlav3L.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav3L.Name = "cFlav3L"
        Me.cFlav3L.Size = New System.Drawing.Size(162, 23)
        Me.cFlav3L.TabIndex = 1
        Me.cFlav3L.Tag = Nothing
        Me.cFlav3L.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav3L.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.Location = New System.Drawing.Point(936, 34)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 25)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Price/Unit (L)"
        '
        'cFlav4Ml
        '
        Me.cFlav4Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav4Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav4Ml.Location = New System.Drawing.Point(1044, 59)
        Me.cFlav4Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav4Ml.Name = "cFlav4Ml"
        Me.cFlav4Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav4Ml.TabIndex = 2
        Me.cFlav4Ml.Tag = Nothing
        Me.cFlav4Ml.Text = "cFlav4Ml"
        Me.cFlav4Ml.TextDetached = True
        Me.cFlav4Ml.UseMnemonic = False
        Me.cFlav4Ml.Value = "NA"
        '
        'cFlav4L
        '
        Me.cFlav4L.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav4L.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav4L.Location = New System.Drawing.Point(1044, 87)
        Me.cFlav4L.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav4L.Name = "cFlav4L"
        Me.cFlav4L.Size = New System.Drawing.Size(162, 23)
        Me.cFlav4L.TabIndex = 1
        Me.cFlav4L.Tag = Nothing
        Me.cFlav4L.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav4L.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.Location = New System.Drawing.Point(936, 62)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 25)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Quantity (L)"
        '
        'cFlav5Ml
        '
        Me.cFlav5Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav5Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav5Ml.Location = New System.Drawing.Point(1355, 31)
        Me.cFlav5Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav5Ml.Name = "cFlav5Ml"
        Me.cFlav5Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav5Ml.TabIndex = 2
        Me.cFlav5Ml.Tag = Nothing
        Me.cFlav5Ml.Text = "cFlav5Ml"
        Me.cFlav5Ml.TextDetached = True
        Me.cFlav5Ml.UseMnemonic = False
        Me.cFlav5Ml.Value = "NA"
        '
        'cFlav5L
        '
        Me.cFlav5L.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav5L.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav5L.Location = New System.Drawing.Point(1355, 3)
        Me.cFlav5L.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav5L.Name = "cFlav5L"
        Me.cFlav5L.Size = New System.Drawing.Size(162, 23)
        Me.cFlav5L.TabIndex = 1
        Me.cFlav5L.Tag = Nothing
        Me.cFlav5L.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav5L.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.Location = New System.Drawing.Point(1247, 34)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 25)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Price/Unit (L)"
        '
        'cFlav6Ml
        '
        Me.cFlav6Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav6Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav6Ml.Location = New System.Drawing.Point(1355, 59)
        Me.cFlav6Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav6Ml.Name = "cFlav6Ml"
        Me.cFlav6Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav6Ml.TabIndex = 2
        Me.cFlav6Ml.Tag = Nothing
        Me.cFlav6Ml.Text = "cFlav6Ml"
        Me.cFlav6Ml.TextDetached = True
        Me.cFlav6Ml.UseMnemonic = False
        Me.cFlav6Ml.Value = "NA"
        '
        'cFlav6L
        '
        Me.cFlav6L.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav6L.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav6L.Location = New System.Drawing.Point(1355, 87)
        Me.cFlav6L.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav6L.Name = "cFlav6L"
        Me.cFlav6L.Size = New System.Drawing.Size(162, 23)
        Me.cFlav6L.TabIndex = 1
        Me.cFlav6L.Tag = Nothing
        Me.cFlav6L.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav6L.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.Location = New System.Drawing.Point(1247, 62)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 25)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Quantity (L)"
        '
        'cFlav7Ml
        '
        Me.cFlav7Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav7Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav7Ml.Location = New System.Drawing.Point(1666, 31)
        Me.cFlav7Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav7Ml.Name = "cFlav7Ml"
        Me.cFlav7Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav7Ml.TabIndex = 2
        Me.cFlav7Ml.Tag = Nothing
        Me.cFlav7Ml.Text = "cFlav7Ml"
        Me.cFlav7Ml.TextDetached = True
        Me.cFlav7Ml.UseMnemonic = False
        Me.cFlav7Ml.Value = "NA"
        '
        'cFlav7L
        '
        Me.cFlav7L.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav7L.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav7L.Location = New System.Drawing.Point(1666, 3)
        Me.cFlav7L.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav7L.Name = "cFlav7L"
        Me.cFlav7L.Size = New System.Drawing.Size(162, 23)
        Me.cFlav7L.TabIndex = 1
        Me.cFlav7L.Tag = Nothing
        Me.cFlav7L.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav7L.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.Location = New System.Drawing.Point(1558, 34)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 25)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Price/Unit (L)"
        '
        'cFlav8Ml
        '
        Me.cFlav8Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav8Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav8Ml.Location = New System.Drawing.Point(1666, 59)
        Me.cFlav8Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav8Ml.Name = "cFlav8Ml"
        Me.cFlav8Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav8Ml.TabIndex = 2
        Me.cFlav8Ml.Tag = Nothing
        Me.cFlav8Ml.Text = "cFlav8Ml"
        Me.cFlav8Ml.TextDetached = True
        Me.cFlav8Ml.UseMnemonic = False
        Me.cFlav8Ml.Value = "NA"
        '
        'cFlav8L
        '
        Me.cFlav8L.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav8L.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav8L.Location = New System.Drawing.Point(1666, 87)
        Me.cFlav8L.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav8L.Name = "cFlav8L"
        Me.cFlav8L.Size = New System.Drawing.Size(162, 23)
        Me.cFlav8L.TabIndex = 1
        Me.cFlav8L.Tag = Nothing
        Me.cFlav8L.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav8L.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.Location = New System.Drawing.Point(1558, 62)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 25)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Quantity (L)"
        '
        'cFlav9Ml
        '
        Me.cFlav9Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav9Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav9Ml.Location = New System.Drawing.Point(1977, 31)
        Me.cFlav9Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav9Ml.Name = "cFlav9Ml"
        Me.cFlav9Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav9Ml.TabIndex = 2
        Me.cFlav9Ml.Tag = Nothing
        Me.cFlav9Ml.Text = "cFlav9Ml"
        Me.cFlav9Ml.TextDetached = True
        Me.cFlav9Ml.UseMnemonic = False
        Me.cFlav9Ml.Value = "NA"
        '
        'cFlav9L
        '
        Me.cFlav9L.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav9L.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav9L.Location = New System.Drawing.Point(1977, 3)
        Me.cFlav9L.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav9L.Name = "cFlav9L"
        Me.cFlav9L.Size = New System.Drawing.Size(162, 23)
        Me.cFlav9L.TabIndex = 1
        Me.cFlav9L.Tag = Nothing
        Me.cFlav9L.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav9L.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.Location = New System.Drawing.Point(1869, 34)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 25)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Price/Unit (L)"
        '
        'cFlav10Ml
        '
        Me.cFlav10Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav10Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav10Ml.Location = New System.Drawing.Point(1977, 59)
        Me.cFlav10Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav10Ml.Name = "cFlav10Ml"
        Me.cFlav10Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav10Ml.TabIndex = 2
        Me.cFlav10Ml.Tag = Nothing
        Me.cFlav10Ml.Text = "cFlav10Ml"
        Me.cFlav10Ml.TextDetached = True
        Me.cFlav10Ml.UseMnemonic = False
        Me.cFlav10Ml.Value = "NA"
        '
        'cFlav10L
        '
        Me.cFlav10L.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav10L.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav10L.Location = New System.Drawing.Point(1977, 87)
        Me.cFlav10L.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav10L.Name = "cFlav10L"
        Me.cFlav10L.Size = New System.Drawing.Size(162, 23)
        Me.cFlav10L.TabIndex = 1
        Me.cFlav10L.Tag = Nothing
        Me.cFlav10L.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav10L.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.Location = New System.Drawing.Point(1869, 62)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 25)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Extra Flavors:"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(955, 150)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 30)
        Me.Button2.TabIndex = 179
        Me.Button2.Text = "Reset Quantities"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Separator1
        '
        Me.Separator1.Location = New System.Drawing.Point(3, 115)
        Me.Separator1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Size = New System.Drawing.Size(2143, 24)
        Me.Separator1.TabIndex = 171
        '
        'cFlav20Ml
        '
        Me.cFlav20Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav20Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav20Ml.Location = New System.Drawing.Point(1978, 259)
        Me.cFlav20Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav20Ml.Name = "cFlav20Ml"
        Me.cFlav20Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav20Ml.TabIndex = 183
        Me.cFlav20Ml.Tag = Nothing
        Me.cFlav20Ml.Text = "NA"
        Me.cFlav20Ml.TextDetached = True
        Me.cFlav20Ml.UseMnemonic = False
        Me.cFlav20Ml.Value = "NA"
        '
        'cFlav20l
        '
        Me.cFlav20l.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav20l.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav20l.Location = New System.Drawing.Point(1978, 231)
        Me.cFlav20l.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav20l.Name = "cFlav20l"
        Me.cFlav20l.Size = New System.Drawing.Size(162, 23)
        Me.cFlav20l.TabIndex = 181
        Me.cFlav20l.Tag = Nothing
        Me.cFlav20l.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav20l.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.Location = New System.Drawing.Point(1870, 234)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(93, 25)
        Me.Label18.TabIndex = 182
        Me.Label18.Text = "Price/Unit (L)"
        '
        'cFlav19Ml
        '
        Me.cFlav19Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav19Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav19Ml.Location = New System.Drawing.Point(1667, 259)
        Me.cFlav19Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav19Ml.Name = "cFlav19Ml"
        Me.cFlav19Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav19Ml.TabIndex = 174
        Me.cFlav19Ml.Tag = Nothing
        Me.cFlav19Ml.Text = "NA"
        Me.cFlav19Ml.TextDetached = True
        Me.cFlav19Ml.UseMnemonic = False
        Me.cFlav19Ml.Value = "NA"
        '
        'cFlav19l
        '
        Me.cFlav19l.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav19l.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav19l.Location = New System.Drawing.Point(1667, 231)
        Me.cFlav19l.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav19l.Name = "cFlav19l"
        Me.cFlav19l.Size = New System.Drawing.Size(162, 23)
        Me.cFlav19l.TabIndex = 173
        Me.cFlav19l.Tag = Nothing
        Me.cFlav19l.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav19l.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.Location = New System.Drawing.Point(1559, 234)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 25)
        Me.Label19.TabIndex = 176
        Me.Label19.Text = "Quantity (L)"
        '
        'cFlav18Ml
        '
        Me.cFlav18Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav18Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav18Ml.Location = New System.Drawing.Point(1355, 259)
        Me.cFlav18Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav18Ml.Name = "cFlav18Ml"
        Me.cFlav18Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav18Ml.TabIndex = 165
        Me.cFlav18Ml.Tag = Nothing
        Me.cFlav18Ml.Text = "NA"
        Me.cFlav18Ml.TextDetached = True
        Me.cFlav18Ml.UseMnemonic = False
        Me.cFlav18Ml.Value = "NA"
        '
        'cFlav18l
        '
        Me.cFlav18l.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav18l.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav18l.Location = New System.Drawing.Point(1355, 231)
        Me.cFlav18l.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav18l.Name = "cFlav18l"
        Me.cFlav18l.Size = New System.Drawing.Size(162, 23)
        Me.cFlav18l.TabIndex = 164
        Me.cFlav18l.Tag = Nothing
        Me.cFlav18l.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav18l.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.Location = New System.Drawing.Point(1247, 234)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(93, 25)
        Me.Label20.TabIndex = 167
        Me.Label20.Text = "Price/Unit (L)"
        '
        'cFlav17Ml
        '
        Me.cFlav17Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav17Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav17Ml.Location = New System.Drawing.Point(1044, 259)
        Me.cFlav17Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav17Ml.Name = "cFlav17Ml"
        Me.cFlav17Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav17Ml.TabIndex = 156
        Me.cFlav17Ml.Tag = Nothing
        Me.cFlav17Ml.Text = "NA"
        Me.cFlav17Ml.TextDetached = True
        Me.cFlav17Ml.UseMnemonic = False
        Me.cFlav17Ml.Value = "NA"
        '
        'cFlav17l
        '
        Me.cFlav17l.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav17l.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav17l.Location = New System.Drawing.Point(1044, 231)
        Me.cFlav17l.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav17l.Name = "cFlav17l"
        Me.cFlav17l.Size = New System.Drawing.Size(162, 23)
        Me.cFlav17l.TabIndex = 155
        Me.cFlav17l.Tag = Nothing
        Me.cFlav17l.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav17l.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.Location = New System.Drawing.Point(936, 234)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 25)
        Me.Label21.TabIndex = 158
        Me.Label21.Text = "Quantity (L)"
        '
        'cFlav16Ml
        '
        Me.cFlav16Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav16Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav16Ml.Location = New System.Drawing.Point(733, 259)
        Me.cFlav16Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav16Ml.Name = "cFlav16Ml"
        Me.cFlav16Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav16Ml.TabIndex = 147
        Me.cFlav16Ml.Tag = Nothing
        Me.cFlav16Ml.Text = "NA"
        Me.cFlav16Ml.TextDetached = True
        Me.cFlav16Ml.UseMnemonic = False
        Me.cFlav16Ml.Value = "NA"
        '
        'cFlav16l
        '
        Me.cFlav16l.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav16l.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav16l.Location = New System.Drawing.Point(733, 231)
        Me.cFlav16l.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav16l.Name = "cFlav16l"
        Me.cFlav16l.Size = New System.Drawing.Size(162, 23)
        Me.cFlav16l.TabIndex = 146
        Me.cFlav16l.Tag = Nothing
        Me.cFlav16l.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav16l.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.Location = New System.Drawing.Point(625, 234)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 25)
        Me.Label22.TabIndex = 149
        Me.Label22.Text = "Price/Unit (L)"
        '
        'cFlav15Ml
        '
        Me.cFlav15Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav15Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav15Ml.Location = New System.Drawing.Point(422, 259)
        Me.cFlav15Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav15Ml.Name = "cFlav15Ml"
        Me.cFlav15Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav15Ml.TabIndex = 138
        Me.cFlav15Ml.Tag = Nothing
        Me.cFlav15Ml.Text = "NA"
        Me.cFlav15Ml.TextDetached = True
        Me.cFlav15Ml.UseMnemonic = False
        Me.cFlav15Ml.Value = "NA"
        '
        'cFlav15l
        '
        Me.cFlav15l.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav15l.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav15l.Location = New System.Drawing.Point(422, 231)
        Me.cFlav15l.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav15l.Name = "cFlav15l"
        Me.cFlav15l.Size = New System.Drawing.Size(162, 23)
        Me.cFlav15l.TabIndex = 137
        Me.cFlav15l.Tag = Nothing
        Me.cFlav15l.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav15l.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.Location = New System.Drawing.Point(314, 234)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 25)
        Me.Label23.TabIndex = 140
        Me.Label23.Text = "Quantity (L)"
        '
        'cFlav14Ml
        '
        Me.cFlav14Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav14Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav14Ml.Location = New System.Drawing.Point(111, 259)
        Me.cFlav14Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav14Ml.Name = "cFlav14Ml"
        Me.cFlav14Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav14Ml.TabIndex = 129
        Me.cFlav14Ml.Tag = Nothing
        Me.cFlav14Ml.Text = "NA"
        Me.cFlav14Ml.TextDetached = True
        Me.cFlav14Ml.UseMnemonic = False
        Me.cFlav14Ml.Value = "NA"
        '
        'cFlav14l
        '
        Me.cFlav14l.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav14l.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav14l.Location = New System.Drawing.Point(111, 231)
        Me.cFlav14l.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav14l.Name = "cFlav14l"
        Me.cFlav14l.Size = New System.Drawing.Size(162, 23)
        Me.cFlav14l.TabIndex = 128
        Me.cFlav14l.Tag = Nothing
        Me.cFlav14l.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav14l.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.Location = New System.Drawing.Point(3, 234)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(93, 25)
        Me.Label24.TabIndex = 131
        Me.Label24.Text = "Price/Unit (L)"
        '
        'cFlav13Ml
        '
        Me.cFlav13Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav13Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav13Ml.Location = New System.Drawing.Point(1977, 146)
        Me.cFlav13Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav13Ml.Name = "cFlav13Ml"
        Me.cFlav13Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav13Ml.TabIndex = 138
        Me.cFlav13Ml.Tag = Nothing
        Me.cFlav13Ml.Text = "NA"
        Me.cFlav13Ml.TextDetached = True
        Me.cFlav13Ml.UseMnemonic = False
        Me.cFlav13Ml.Value = "NA"
        '
        'cFlav13l
        '
        Me.cFlav13l.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav13l.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav13l.Location = New System.Drawing.Point(1977, 118)
        Me.cFlav13l.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav13l.Name = "cFlav13l"
        Me.cFlav13l.Size = New System.Drawing.Size(162, 23)
        Me.cFlav13l.TabIndex = 137
        Me.cFlav13l.Tag = Nothing
        Me.cFlav13l.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav13l.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.Location = New System.Drawing.Point(1869, 121)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 25)
        Me.Label25.TabIndex = 140
        Me.Label25.Text = "Quantity (L)"
        '
        'cFlav12Ml
        '
        Me.cFlav12Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav12Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav12Ml.Location = New System.Drawing.Point(1667, 146)
        Me.cFlav12Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav12Ml.Name = "cFlav12Ml"
        Me.cFlav12Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav12Ml.TabIndex = 129
        Me.cFlav12Ml.Tag = Nothing
        Me.cFlav12Ml.Text = "NA"
        Me.cFlav12Ml.TextDetached = True
        Me.cFlav12Ml.UseMnemonic = False
        Me.cFlav12Ml.Value = "NA"
        '
        'cFlav12l
        '
        Me.cFlav12l.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav12l.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav12l.Location = New System.Drawing.Point(1667, 118)
        Me.cFlav12l.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav12l.Name = "cFlav12l"
        Me.cFlav12l.Size = New System.Drawing.Size(162, 23)
        Me.cFlav12l.TabIndex = 128
        Me.cFlav12l.Tag = Nothing
        Me.cFlav12l.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav12l.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label26
        '
        Me.Label26.AutoEllipsis = True
        Me.Label26.Location = New System.Drawing.Point(1559, 121)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(93, 25)
        Me.Label26.TabIndex = 131
        Me.Label26.Text = "Price/Unit (L)"
        '
        'cFlav11Ml
        '
        Me.cFlav11Ml.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cFlav11Ml.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav11Ml.Location = New System.Drawing.Point(1355, 146)
        Me.cFlav11Ml.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.cFlav11Ml.Name = "cFlav11Ml"
        Me.cFlav11Ml.Size = New System.Drawing.Size(162, 27)
        Me.cFlav11Ml.TabIndex = 156
        Me.cFlav11Ml.Tag = Nothing
        Me.cFlav11Ml.Text = "NA"
        Me.cFlav11Ml.TextDetached = True
        Me.cFlav11Ml.UseMnemonic = False
        Me.cFlav11Ml.Value = "NA"
        '
        'cFlav11L
        '
        Me.cFlav11L.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
        Me.cFlav11L.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.cFlav11L.Location = New System.Drawing.Point(1355, 118)
        Me.cFlav11L.Margin = New System.Windows.Forms.Padding(4)
        Me.cFlav11L.Name = "cFlav11L"
        Me.cFlav11L.Size = New System.Drawing.Size(162, 23)
        Me.cFlav11L.TabIndex = 155
        Me.cFlav11L.Tag = Nothing
        Me.cFlav11L.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.cFlav11L.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.Location = New System.Drawing.Point(1247, 121)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 25)
        Me.Label27.TabIndex = 158
        Me.Label27.Text = "Quantity (L)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(1247, 290)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(93, 17)
        Me.Label28.TabIndex = 167
        Me.Label28.Text = "Amount (Lekë)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(936, 290)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 17)
        Me.Label29.TabIndex = 158
        Me.Label29.Text = "Price/Unit (L)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(625, 290)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 17)
        Me.Label30.TabIndex = 149
        Me.Label30.Text = "Quantity (L)"
        '
        'Resizer1
        '
        Me.Resizer1.Enabled = True
        Me.Resizer1.FontResize = True
        Me.Resizer1.KeepAspectRatio = False
        Me.Resizer1.ParentControl = Me
        '
        'IS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(2149, 440)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.cFlav20Ml)
        Me.Controls.Add(Me.cFlav20l)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.cFlav19Ml)
        Me.Controls.Add(Me.cFlav19l)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cFlav18Ml)
        Me.Controls.Add(Me.cFlav18l)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.cFlav17Ml)
        Me.Controls.Add(Me.cFlav17l)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cFlav16Ml)
        Me.Controls.Add(Me.cFlav16l)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cFlav15Ml)
        Me.Controls.Add(Me.cFlav15l)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cFlav14Ml)
        Me.Controls.Add(Me.cFlav14l)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.cFlav13Ml)
        Me.Controls.Add(Me.cFlav13l)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.cFlav12Ml)
        Me.Controls.Add(Me.cFlav12l)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.cFlav11Ml)
        Me.Controls.Add(Me.cFlav11L)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cFlav10Ml)
        Me.Controls.Add(Me.cFlav10L)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.cFlav9Ml)
        Me.Controls.Add(Me.cFlav9L)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cFlav8Ml)
        Me.Controls.Add(Me.cFlav8L)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cFlav7Ml)
        Me.Controls.Add(Me.cFlav7L)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.cFlav6Ml)
        Me.Controls.Add(Me.cFlav6L)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cFlav5Ml)
        Me.Controls.Add(Me.cFlav5L)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cFlav4Ml)
        Me.Controls.Add(Me.cFlav4L)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cFlav3Ml)
        Me.Controls.Add(Me.cFlav3L)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cFlav2Ml)
        Me.Controls.Add(Me.cFlav2L)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cFlav1Ml)
        Me.Controls.Add(Me.cFlav1L)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cPGAMl)
        Me.Controls.Add(Me.cPGAL)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cVGMl)
        Me.Controls.Add(Me.cVGL)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cPGMl)
        Me.Controls.Add(Me.cPGL)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cNicMl)
        Me.Controls.Add(Me.cNicL)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Separator1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 300)
        Me.Name = "IS"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Insert Quantities In Stock"
        CType(Me.cNicL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cNicMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPGMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPGL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cVGMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cVGL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPGAMl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPGAL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav1Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav1L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav2Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav2L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav3Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav3L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav4Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav4L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav5Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav5L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav6Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav6L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav7Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav7L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav8Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav8L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav9Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav9L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav10Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav10L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav20Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav20l, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav19Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav19l, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav18Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav18l, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav17Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav17l, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav16Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav16l, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav15Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav15l, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav14Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav14l, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav13Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav13l, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav12Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav12l, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav11Ml, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cFlav11L, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cNicL As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cNicMl As C1.Win.C1Input.C1Label
    Friend WithEvents cPGMl As C1.Win.C1Input.C1Label
    Friend WithEvents cPGL As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cVGMl As C1.Win.C1Input.C1Label
    Friend WithEvents cVGL As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cPGAMl As C1.Win.C1Input.C1Label
    Friend WithEvents cPGAL As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cFlav1Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav1L As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cFlav2Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav2L As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cFlav3Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav3L As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cFlav4Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav4L As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cFlav5Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav5L As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cFlav6Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav6L As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cFlav7Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav7L As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cFlav8Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav8L As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cFlav9Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav9L As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cFlav10Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav10L As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Separator1 As A.LineSeparator
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cFlav20Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav20l As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cFlav19Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav19l As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cFlav18Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav18l As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cFlav17Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav17l As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cFlav16Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav16l As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cFlav15Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav15l As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cFlav14Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav14l As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cFlav13Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav13l As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cFlav12Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav12l As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cFlav11Ml As C1.Win.C1Input.C1Label
    Friend WithEvents cFlav11L As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
End Class
