<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Options
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then components.Dispose()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        Me.btnClose = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.optHearts = New System.Windows.Forms.CheckBox()
        Me.optMax = New System.Windows.Forms.CheckBox()
        Me.optNotes = New System.Windows.Forms.CheckBox()
        Me.optUpgrade = New System.Windows.Forms.CheckBox()
        Me.optUpdates = New System.Windows.Forms.CheckBox()
        Me.optTips = New System.Windows.Forms.CheckBox()
        Me.optPrecise = New System.Windows.Forms.CheckBox()
        Me.optNewFile = New System.Windows.Forms.CheckBox()
        Me.optOpenFile = New System.Windows.Forms.CheckBox()
        Me.optAskExit = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.optPaths = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtDeftsLoc = New System.Windows.Forms.TextBox()
        Me.optUseFile = New System.Windows.Forms.RadioButton()
        Me.optDefaults = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.optAssocEJMU = New System.Windows.Forms.CheckBox()
        Me.optAssocEZM = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.optNoNotesPrint = New System.Windows.Forms.CheckBox()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.FontPref = New System.Windows.Forms.Label()
        Me.FontPrefCard = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FontDialog2 = New System.Windows.Forms.FontDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.alwayspp = New System.Windows.Forms.CheckBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.optShowName = New System.Windows.Forms.CheckBox()
        Me.cboTitleBar = New System.Windows.Forms.ComboBox()
        Me.chkAlternate = New System.Windows.Forms.CheckBox()
        Me.lblPrintinfo = New C1.Win.C1SuperTooltip.C1SuperLabel()
        Me.LabelJuiceGrinderMayHaveATestingVersionOfTheProgramAvailableForDownloadTheBetaSoftwreIsPrereleaseSoftware = New System.Windows.Forms.Label()
        Me.btnCheck = New System.Windows.Forms.Button()
        Me.chkWordpad = New System.Windows.Forms.CheckBox()
        Me.chkAutoCalc = New System.Windows.Forms.CheckBox()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkHighDPI = New System.Windows.Forms.CheckBox()
        Me.lblLngInfo = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboLanguage = New System.Windows.Forms.ComboBox()
        Me.lblLanguageFile = New System.Windows.Forms.Label()
        Me.forceDecimal = New System.Windows.Forms.CheckBox()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnChange = New System.Windows.Forms.Button()
        Me.lblQuickSaveRecipeMainWindow = New System.Windows.Forms.Label()
        Me.lblResetMainWindow = New System.Windows.Forms.Label()
        Me.lblCalculateRecipeMainWindow = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.lblQuickSaveHotkey = New System.Windows.Forms.Label()
        Me.lblResetHotkey = New System.Windows.Forms.Label()
        Me.lblCalcHotkey = New System.Windows.Forms.Label()
        Me.chkDisableAllHotkeys = New System.Windows.Forms.CheckBox()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.txtBackupLocation = New System.Windows.Forms.TextBox()
        Me.lblBackupInventoryFileTo = New System.Windows.Forms.Label()
        Me.VistaFolderBrowserDialog1 = New DialogExtender.VistaFolderBrowserDialog()
        Me.chkBackup = New System.Windows.Forms.CheckBox()
        Me.rbDateTime = New System.Windows.Forms.RadioButton()
        Me.rbOverwrite = New System.Windows.Forms.RadioButton()
        Me.ColorEdit = New DevExpress.XtraEditors.ColorEdit()
        Me.chkColor = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.ColorEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.AutoSize = True
        Me.btnClose.Location = New System.Drawing.Point(448, 420)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 30)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = ""
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.HelpIcon
        Me.PictureBox2.Location = New System.Drawing.Point(8, 420)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(44, 428)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(120, 17)
        Me.LinkLabel2.TabIndex = 25
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = ""
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        Me.OpenFileDialog1.Filter = ""
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.OpenFileDialog1.Title = ""
        '
        'chkAutoCalc
        '
        Me.chkAutoCalc.AutoSize = True
        Me.chkAutoCalc.Location = New System.Drawing.Point(280, 116)
        Me.chkAutoCalc.Name = "chkAutoCalc"
        Me.chkAutoCalc.Size = New System.Drawing.Size(160, 21)
        Me.chkAutoCalc.TabIndex = 12
        Me.chkAutoCalc.Text = ""
        Me.chkAutoCalc.UseVisualStyleBackColor = True
        '
        'chkWordpad
        '
        Me.chkWordpad.AutoSize = True
        Me.chkWordpad.Location = New System.Drawing.Point(280, 90)
        Me.chkWordpad.Margin = New System.Windows.Forms.Padding(4)
        Me.chkWordpad.Name = "chkWordpad"
        Me.chkWordpad.Size = New System.Drawing.Size(160, 21)
        Me.chkWordpad.TabIndex = 11
        Me.chkWordpad.Text = ""
        Me.chkWordpad.UseVisualStyleBackColor = True
        '
        'chkAlternate
        '
        Me.chkAlternate.AutoSize = True
        Me.chkAlternate.Location = New System.Drawing.Point(8, 198)
        Me.chkAlternate.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAlternate.Name = "chkAlternate"
        Me.chkAlternate.Size = New System.Drawing.Size(160, 21)
        Me.chkAlternate.TabIndex = 7
        Me.chkAlternate.Text = ""
        Me.chkAlternate.UseVisualStyleBackColor = True
        '
        'cboTitleBar
        '
        Me.cboTitleBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTitleBar.FormattingEnabled = True
        Me.cboTitleBar.Items.AddRange(New Object() {"", "", ""})
        Me.cboTitleBar.Location = New System.Drawing.Point(28, 114)
        Me.cboTitleBar.Margin = New System.Windows.Forms.Padding(4)
        Me.cboTitleBar.Name = "cboTitleBar"
        Me.cboTitleBar.Size = New System.Drawing.Size(220, 25)
        Me.cboTitleBar.TabIndex = 4
        '
        'optShowName
        '
        Me.optShowName.AutoSize = True
        Me.optShowName.Location = New System.Drawing.Point(8, 90)
        Me.optShowName.Margin = New System.Windows.Forms.Padding(4)
        Me.optShowName.Name = "optShowName"
        Me.optShowName.Size = New System.Drawing.Size(160, 21)
        Me.optShowName.TabIndex = 3
        Me.optShowName.Text = ""
        Me.optShowName.UseVisualStyleBackColor = True
        '
        'optTips
        '
        Me.optTips.AutoSize = True
        Me.optTips.Checked = True
        Me.optTips.CheckState = System.Windows.Forms.CheckState.Checked
        Me.optTips.Location = New System.Drawing.Point(280, 12)
        Me.optTips.Margin = New System.Windows.Forms.Padding(4)
        Me.optTips.Name = "optTips"
        Me.optTips.Size = New System.Drawing.Size(160, 21)
        Me.optTips.TabIndex = 8
        Me.optTips.Text = ""
        Me.optTips.UseVisualStyleBackColor = True
        '
        'optUpgrade
        '
        Me.optUpgrade.AutoSize = True
        Me.optUpgrade.Location = New System.Drawing.Point(8, 12)
        Me.optUpgrade.Margin = New System.Windows.Forms.Padding(4)
        Me.optUpgrade.Name = "optUpgrade"
        Me.optUpgrade.Size = New System.Drawing.Size(160, 21)
        Me.optUpgrade.TabIndex = 0
        Me.optUpgrade.Text = ""
        Me.optUpgrade.UseVisualStyleBackColor = True
        '
        'optUpdates
        '
        Me.optUpdates.AutoSize = True
        Me.optUpdates.Location = New System.Drawing.Point(8, 38)
        Me.optUpdates.Margin = New System.Windows.Forms.Padding(4)
        Me.optUpdates.Name = "optUpdates"
        Me.optUpdates.Size = New System.Drawing.Size(160, 21)
        Me.optUpdates.TabIndex = 1
        Me.optUpdates.Text = ""
        Me.optUpdates.UseVisualStyleBackColor = True
        '
        'optPrecise
        '
        Me.optPrecise.AutoSize = True
        Me.optPrecise.Location = New System.Drawing.Point(8, 64)
        Me.optPrecise.Margin = New System.Windows.Forms.Padding(4)
        Me.optPrecise.Name = "optPrecise"
        Me.optPrecise.Size = New System.Drawing.Size(160, 21)
        Me.optPrecise.TabIndex = 2
        Me.optPrecise.Text = ""
        Me.optPrecise.UseVisualStyleBackColor = True
        '
        'optNotes
        '
        Me.optNotes.AutoSize = True
        Me.optNotes.Location = New System.Drawing.Point(8, 146)
        Me.optNotes.Margin = New System.Windows.Forms.Padding(4)
        Me.optNotes.Name = "optNotes"
        Me.optNotes.Size = New System.Drawing.Size(160, 21)
        Me.optNotes.TabIndex = 5
        Me.optNotes.Text = ""
        Me.optNotes.UseVisualStyleBackColor = True
        '
        'optHearts
        '
        Me.optHearts.AutoSize = True
        Me.optHearts.Location = New System.Drawing.Point(8, 172)
        Me.optHearts.Margin = New System.Windows.Forms.Padding(4)
        Me.optHearts.Name = "optHearts"
        Me.optHearts.Size = New System.Drawing.Size(160, 21)
        Me.optHearts.TabIndex = 6
        Me.optHearts.Text = ""
        Me.optHearts.UseCompatibleTextRendering = True
        Me.optHearts.UseVisualStyleBackColor = True
        '
        'optMax
        '
        Me.optMax.AutoSize = True
        Me.optMax.Location = New System.Drawing.Point(280, 38)
        Me.optMax.Margin = New System.Windows.Forms.Padding(4)
        Me.optMax.Name = "optMax"
        Me.optMax.Size = New System.Drawing.Size(160, 21)
        Me.optMax.TabIndex = 9
        Me.optMax.Text = ""
        Me.optMax.UseCompatibleTextRendering = True
        Me.optMax.UseVisualStyleBackColor = True
        '
        'optAskExit
        '
        Me.optAskExit.AutoSize = True
        Me.optAskExit.Location = New System.Drawing.Point(8, 64)
        Me.optAskExit.Margin = New System.Windows.Forms.Padding(4)
        Me.optAskExit.Name = "optAskExit"
        Me.optAskExit.Size = New System.Drawing.Size(160, 21)
        Me.optAskExit.TabIndex = 2
        Me.optAskExit.Text = ""
        Me.optAskExit.UseVisualStyleBackColor = True
        '
        'optOpenFile
        '
        Me.optOpenFile.AutoSize = True
        Me.optOpenFile.Location = New System.Drawing.Point(8, 12)
        Me.optOpenFile.Margin = New System.Windows.Forms.Padding(4)
        Me.optOpenFile.Name = "optOpenFile"
        Me.optOpenFile.Size = New System.Drawing.Size(160, 21)
        Me.optOpenFile.TabIndex = 0
        Me.optOpenFile.Text = ""
        Me.optOpenFile.UseVisualStyleBackColor = True
        '
        'optNewFile
        '
        Me.optNewFile.AutoSize = True
        Me.optNewFile.Location = New System.Drawing.Point(8, 38)
        Me.optNewFile.Margin = New System.Windows.Forms.Padding(4)
        Me.optNewFile.Name = "optNewFile"
        Me.optNewFile.Size = New System.Drawing.Size(160, 21)
        Me.optNewFile.TabIndex = 1
        Me.optNewFile.Text = ""
        Me.optNewFile.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox3.BackgroundImage = My.Resources.InfoIcon
        Me.PictureBox3.Location = New System.Drawing.Point(8, 240)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 30
        Me.PictureBox3.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(48, 240)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(470, 60)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 17)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = ""
        '
        'optPaths
        '
        Me.optPaths.AutoSize = True
        Me.optPaths.Location = New System.Drawing.Point(8, 140)
        Me.optPaths.Margin = New System.Windows.Forms.Padding(4)
        Me.optPaths.Name = "optPaths"
        Me.optPaths.Size = New System.Drawing.Size(160, 21)
        Me.optPaths.TabIndex = 5
        Me.optPaths.Text = ""
        Me.optPaths.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(423, 84)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 28)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = ""
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtDeftsLoc
        '
        Me.txtDeftsLoc.Location = New System.Drawing.Point(28, 86)
        Me.txtDeftsLoc.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDeftsLoc.Name = "txtDeftsLoc"
        Me.txtDeftsLoc.Size = New System.Drawing.Size(388, 25)
        Me.txtDeftsLoc.TabIndex = 3
        '
        'optUseFile
        '
        Me.optUseFile.AutoSize = True
        Me.optUseFile.Location = New System.Drawing.Point(8, 58)
        Me.optUseFile.Margin = New System.Windows.Forms.Padding(4)
        Me.optUseFile.Name = "optUseFile"
        Me.optUseFile.Size = New System.Drawing.Size(160, 21)
        Me.optUseFile.TabIndex = 2
        Me.optUseFile.Text = ""
        Me.optUseFile.UseVisualStyleBackColor = True
        '
        'optDefaults
        '
        Me.optDefaults.AutoSize = True
        Me.optDefaults.Checked = True
        Me.optDefaults.Location = New System.Drawing.Point(8, 32)
        Me.optDefaults.Margin = New System.Windows.Forms.Padding(4)
        Me.optDefaults.Name = "optDefaults"
        Me.optDefaults.Size = New System.Drawing.Size(160, 21)
        Me.optDefaults.TabIndex = 1
        Me.optDefaults.TabStop = True
        Me.optDefaults.Text = ""
        Me.optDefaults.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 118)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 17)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 112)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(510, 80)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = ""
        '
        'optAssocEZM
        '
        Me.optAssocEZM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optAssocEZM.Location = New System.Drawing.Point(4, 62)
        Me.optAssocEZM.Margin = New System.Windows.Forms.Padding(4)
        Me.optAssocEZM.Name = "optAssocEZM"
        Me.optAssocEZM.Size = New System.Drawing.Size(500, 24)
        Me.optAssocEZM.TabIndex = 1
        Me.optAssocEZM.Text = ""
        Me.optAssocEZM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.optAssocEZM.UseVisualStyleBackColor = True
        '
        'optAssocEJMU
        '
        Me.optAssocEJMU.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optAssocEJMU.Location = New System.Drawing.Point(4, 32)
        Me.optAssocEJMU.Margin = New System.Windows.Forms.Padding(4)
        Me.optAssocEJMU.Name = "optAssocEJMU"
        Me.optAssocEJMU.Size = New System.Drawing.Size(500, 24)
        Me.optAssocEJMU.TabIndex = 0
        Me.optAssocEJMU.Text = ""
        Me.optAssocEJMU.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.optAssocEJMU.UseVisualStyleBackColor = True
        '
        'lblPrintinfo
        '
        Me.lblPrintinfo.Location = New System.Drawing.Point(48, 300)
        Me.lblPrintinfo.Margin = New System.Windows.Forms.Padding(4)
        Me.lblPrintinfo.Name = "lblPrintinfo"
        Me.lblPrintinfo.Size = New System.Drawing.Size(470, 60)
        Me.lblPrintinfo.TabIndex = 35
        Me.lblPrintinfo.Text = ""
        Me.lblPrintinfo.UseMnemonic = False
        '
        'alwayspp
        '
        Me.alwayspp.AutoSize = True
        Me.alwayspp.Location = New System.Drawing.Point(8, 12)
        Me.alwayspp.Margin = New System.Windows.Forms.Padding(4)
        Me.alwayspp.Name = "alwayspp"
        Me.alwayspp.Size = New System.Drawing.Size(160, 21)
        Me.alwayspp.TabIndex = 0
        Me.alwayspp.Text = ""
        Me.alwayspp.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.BackgroundImage = My.Resources.InfoIcon
        Me.PictureBox1.Location = New System.Drawing.Point(8, 300)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'FontPrefCard
        '
        Me.FontPrefCard.AutoEllipsis = True
        Me.FontPrefCard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FontPrefCard.Location = New System.Drawing.Point(8, 190)
        Me.FontPrefCard.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FontPrefCard.Name = "FontPrefCard"
        Me.FontPrefCard.Size = New System.Drawing.Size(400, 26)
        Me.FontPrefCard.TabIndex = 6
        Me.FontPrefCard.Text = ""
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(418, 188)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(96, 28)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = ""
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(418, 112)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 28)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = ""
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FontPref
        '
        Me.FontPref.AutoEllipsis = True
        Me.FontPref.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FontPref.Location = New System.Drawing.Point(8, 114)
        Me.FontPref.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FontPref.Name = "FontPref"
        Me.FontPref.Size = New System.Drawing.Size(400, 26)
        Me.FontPref.TabIndex = 3
        Me.FontPref.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 90)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 17)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 166)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 17)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = ""
        '
        'optNoNotesPrint
        '
        Me.optNoNotesPrint.AutoSize = True
        Me.optNoNotesPrint.Location = New System.Drawing.Point(8, 38)
        Me.optNoNotesPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.optNoNotesPrint.Name = "optNoNotesPrint"
        Me.optNoNotesPrint.Size = New System.Drawing.Size(160, 21)
        Me.optNoNotesPrint.TabIndex = 1
        Me.optNoNotesPrint.Text = ""
        Me.optNoNotesPrint.UseVisualStyleBackColor = True
        '
        'LabelJuiceGrinderMayHaveATestingVersionOfTheProgramAvailableForDownloadTheBetaSoftwreIsPrereleaseSoftware
        '
        Me.LabelJuiceGrinderMayHaveATestingVersionOfTheProgramAvailableForDownloadTheBetaSoftwreIsPrereleaseSoftware.Location = New System.Drawing.Point(8, 12)
        Me.LabelJuiceGrinderMayHaveATestingVersionOfTheProgramAvailableForDownloadTheBetaSoftwreIsPrereleaseSoftware.Name = "LabelJuiceGrinderMayHaveATestingVersionOfTheProgramAvailableForDownloadTheBetaSoftwreIsPrereleaseSoftware"
        Me.LabelJuiceGrinderMayHaveATestingVersionOfTheProgramAvailableForDownloadTheBetaSoftwreIsPrereleaseSoftware.Size = New System.Drawing.Size(510, 120)
        Me.LabelJuiceGrinderMayHaveATestingVersionOfTheProgramAvailableForDownloadTheBetaSoftwreIsPrereleaseSoftware.TabIndex = 0
        Me.LabelJuiceGrinderMayHaveATestingVersionOfTheProgramAvailableForDownloadTheBetaSoftwreIsPrereleaseSoftware.Text = resources.GetString("LabelJuiceGrinderMayHaveATestingVersionOfTheProgramAvailableForDownloadTheBetaSoftwreIsPrereleaseSoftware.Text")
        '
        'btnCheck
        '
        Me.btnCheck.Location = New System.Drawing.Point(372, 140)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(146, 30)
        Me.btnCheck.TabIndex = 1
        Me.btnCheck.Text = ""
        Me.btnCheck.UseVisualStyleBackColor = True
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FontDialog1.ShowEffects = False
        '
        'FontDialog2
        '
        Me.FontDialog2.Font = New System.Drawing.Font("", 9.0!)
        Me.FontDialog2.ShowEffects = False
        '
        'XtraTabControl
        '
        Me.XtraTabControl.Location = New System.Drawing.Point(8, 8)
        Me.XtraTabControl.Name = "XtraTabControl"
        Me.XtraTabControl.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl.Size = New System.Drawing.Size(540, 404)
        Me.XtraTabControl.TabIndex = 1
        Me.XtraTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage8, Me.XtraTabPage5, Me.XtraTabPage9, Me.XtraTabPage7})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ColorEdit)
        Me.XtraTabPage1.Controls.Add(Me.chkColor)
        Me.XtraTabPage1.Controls.Add(Me.Label8)
        Me.XtraTabPage1.Controls.Add(Me.chkHighDPI)
        Me.XtraTabPage1.Controls.Add(Me.chkAutoCalc)
        Me.XtraTabPage1.Controls.Add(Me.optTips)
        Me.XtraTabPage1.Controls.Add(Me.chkWordpad)
        Me.XtraTabPage1.Controls.Add(Me.optMax)
        Me.XtraTabPage1.Controls.Add(Me.chkAlternate)
        Me.XtraTabPage1.Controls.Add(Me.optHearts)
        Me.XtraTabPage1.Controls.Add(Me.cboTitleBar)
        Me.XtraTabPage1.Controls.Add(Me.optNotes)
        Me.XtraTabPage1.Controls.Add(Me.optShowName)
        Me.XtraTabPage1.Controls.Add(Me.optPrecise)
        Me.XtraTabPage1.Controls.Add(Me.optUpdates)
        Me.XtraTabPage1.Controls.Add(Me.optUpgrade)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(534, 375)
        Me.XtraTabPage1.Text = ""
        '
        'ColorEdit
        '
        Me.ColorEdit.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit.Location = New System.Drawing.Point(120, 222)
        Me.ColorEdit.Name = "ColorEdit"
        Me.ColorEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit.Properties.ShowSystemColors = False
        Me.ColorEdit.Properties.ShowWebColors = False
        Me.ColorEdit.Size = New System.Drawing.Size(120, 22)
        Me.ColorEdit.TabIndex = 15
        '
        'chkColor
        '
        Me.chkColor.AutoSize = True
        Me.chkColor.Location = New System.Drawing.Point(8, 224)
        Me.chkColor.Name = "chkColor"
        Me.chkColor.Size = New System.Drawing.Size(100, 21)
        Me.chkColor.TabIndex = 14
        Me.chkColor.Text = ""
        Me.chkColor.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 260)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 17)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = ""
        '
        'chkHighDPI
        '
        Me.chkHighDPI.AutoSize = True
        Me.chkHighDPI.Enabled = False
        Me.chkHighDPI.Location = New System.Drawing.Point(280, 64)
        Me.chkHighDPI.Name = "chkHighDPI"
        Me.chkHighDPI.Size = New System.Drawing.Size(160, 21)
        Me.chkHighDPI.TabIndex = 10
        Me.chkHighDPI.Text = ""
        Me.chkHighDPI.UseVisualStyleBackColor = True
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.optAskExit)
        Me.XtraTabPage2.Controls.Add(Me.optNewFile)
        Me.XtraTabPage2.Controls.Add(Me.optOpenFile)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(534, 375)
        Me.XtraTabPage2.Text = ""
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.PictureBox3)
        Me.XtraTabPage3.Controls.Add(Me.Label2)
        Me.XtraTabPage3.Controls.Add(Me.Label6)
        Me.XtraTabPage3.Controls.Add(Me.optDefaults)
        Me.XtraTabPage3.Controls.Add(Me.Label1)
        Me.XtraTabPage3.Controls.Add(Me.optUseFile)
        Me.XtraTabPage3.Controls.Add(Me.optPaths)
        Me.XtraTabPage3.Controls.Add(Me.txtDeftsLoc)
        Me.XtraTabPage3.Controls.Add(Me.Button1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(534, 375)
        Me.XtraTabPage3.Text = ""
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.Label4)
        Me.XtraTabPage4.Controls.Add(Me.optAssocEZM)
        Me.XtraTabPage4.Controls.Add(Me.optAssocEJMU)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(534, 375)
        Me.XtraTabPage4.Text = ""
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.chkDisableAllHotkeys)
        Me.XtraTabPage8.Controls.Add(Me.lblQuickSaveHotkey)
        Me.XtraTabPage8.Controls.Add(Me.lblResetHotkey)
        Me.XtraTabPage8.Controls.Add(Me.lblCalcHotkey)
        Me.XtraTabPage8.Controls.Add(Me.Button5)
        Me.XtraTabPage8.Controls.Add(Me.Button4)
        Me.XtraTabPage8.Controls.Add(Me.btnChange)
        Me.XtraTabPage8.Controls.Add(Me.lblCalculateRecipeMainWindow)
        Me.XtraTabPage8.Controls.Add(Me.lblResetMainWindow)
        Me.XtraTabPage8.Controls.Add(Me.lblQuickSaveRecipeMainWindow)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(534, 375)
        Me.XtraTabPage8.Text = ""
        '
        'chkDisableAllHotkeys
        '
        Me.chkDisableAllHotkeys.AutoSize = True
        Me.chkDisableAllHotkeys.Location = New System.Drawing.Point(4, 10)
        Me.chkDisableAllHotkeys.Name = "chkDisableAllHotkeys"
        Me.chkDisableAllHotkeys.Size = New System.Drawing.Size(160, 21)
        Me.chkDisableAllHotkeys.TabIndex = 0
        Me.chkDisableAllHotkeys.Text = ""
        Me.chkDisableAllHotkeys.UseVisualStyleBackColor = True
        '
        'lblQuickSaveHotkey
        '
        Me.lblQuickSaveHotkey.AutoSize = True
        Me.lblQuickSaveHotkey.Location = New System.Drawing.Point(216, 110)
        Me.lblQuickSaveHotkey.Name = "lblQuickSaveHotkey"
        Me.lblQuickSaveHotkey.Size = New System.Drawing.Size(100, 17)
        Me.lblQuickSaveHotkey.TabIndex = 9
        Me.lblQuickSaveHotkey.Text = ""
        '
        'lblResetHotkey
        '
        Me.lblResetHotkey.AutoSize = True
        Me.lblResetHotkey.Location = New System.Drawing.Point(216, 80)
        Me.lblResetHotkey.Name = "lblResetHotkey"
        Me.lblResetHotkey.Size = New System.Drawing.Size(100, 17)
        Me.lblResetHotkey.TabIndex = 6
        Me.lblResetHotkey.Text = ""
        '
        'lblCalcHotkey
        '
        Me.lblCalcHotkey.AutoSize = True
        Me.lblCalcHotkey.Location = New System.Drawing.Point(216, 50)
        Me.lblCalcHotkey.Name = "lblCalcHotkey"
        Me.lblCalcHotkey.Size = New System.Drawing.Size(100, 17)
        Me.lblCalcHotkey.TabIndex = 3
        Me.lblCalcHotkey.Text = ""
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(418, 104)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(96, 28)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = ""
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(418, 74)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(96, 28)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = ""
        Me.Button4.UseVisualStyleBackColor = True
        '
        'btnChange
        '
        Me.btnChange.Location = New System.Drawing.Point(418, 44)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(96, 28)
        Me.btnChange.TabIndex = 2
        Me.btnChange.Text = ""
        Me.btnChange.UseVisualStyleBackColor = True
        '
        'lblCalculateRecipeMainWindow
        '
        Me.lblCalculateRecipeMainWindow.AutoSize = True
        Me.lblCalculateRecipeMainWindow.Location = New System.Drawing.Point(4, 50)
        Me.lblCalculateRecipeMainWindow.Name = "lblCalculateRecipeMainWindow"
        Me.lblCalculateRecipeMainWindow.Size = New System.Drawing.Size(180, 17)
        Me.lblCalculateRecipeMainWindow.TabIndex = 1
        Me.lblCalculateRecipeMainWindow.Text = ""
        '
        'lblResetMainWindow
        '
        Me.lblResetMainWindow.AutoSize = True
        Me.lblResetMainWindow.Location = New System.Drawing.Point(4, 80)
        Me.lblResetMainWindow.Name = "lblResetMainWindow"
        Me.lblResetMainWindow.Size = New System.Drawing.Size(180, 17)
        Me.lblResetMainWindow.TabIndex = 4
        Me.lblResetMainWindow.Text = ""
        '
        'lblQuickSaveRecipeMainWindow
        '
        Me.lblQuickSaveRecipeMainWindow.AutoSize = True
        Me.lblQuickSaveRecipeMainWindow.Location = New System.Drawing.Point(4, 110)
        Me.lblQuickSaveRecipeMainWindow.Name = "lblQuickSaveRecipeMainWindow"
        Me.lblQuickSaveRecipeMainWindow.Size = New System.Drawing.Size(180, 17)
        Me.lblQuickSaveRecipeMainWindow.TabIndex = 7
        Me.lblQuickSaveRecipeMainWindow.Text = ""
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.PictureBox1)
        Me.XtraTabPage5.Controls.Add(Me.lblPrintinfo)
        Me.XtraTabPage5.Controls.Add(Me.alwayspp)
        Me.XtraTabPage5.Controls.Add(Me.optNoNotesPrint)
        Me.XtraTabPage5.Controls.Add(Me.Label7)
        Me.XtraTabPage5.Controls.Add(Me.FontPrefCard)
        Me.XtraTabPage5.Controls.Add(Me.Button3)
        Me.XtraTabPage5.Controls.Add(Me.Button2)
        Me.XtraTabPage5.Controls.Add(Me.FontPref)
        Me.XtraTabPage5.Controls.Add(Me.Label5)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(534, 375)
        Me.XtraTabPage5.Text = ""
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.rbDateTime)
        Me.XtraTabPage9.Controls.Add(Me.rbOverwrite)
        Me.XtraTabPage9.Controls.Add(Me.chkBackup)
        Me.XtraTabPage9.Controls.Add(Me.btnSelect)
        Me.XtraTabPage9.Controls.Add(Me.txtBackupLocation)
        Me.XtraTabPage9.Controls.Add(Me.lblBackupInventoryFileTo)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(534, 375)
        Me.XtraTabPage9.Text = ""
        '
        'rbDateTime
        '
        Me.rbDateTime.AutoSize = True
        Me.rbDateTime.Location = New System.Drawing.Point(176, 110)
        Me.rbDateTime.Name = "rbDateTime"
        Me.rbDateTime.Size = New System.Drawing.Size(140, 21)
        Me.rbDateTime.TabIndex = 5
        Me.rbDateTime.Text = ""
        Me.rbDateTime.UseVisualStyleBackColor = True
        '
        'rbOverwrite
        '
        Me.rbOverwrite.AutoSize = True
        Me.rbOverwrite.Checked = True
        Me.rbOverwrite.Location = New System.Drawing.Point(8, 110)
        Me.rbOverwrite.Name = "rbOverwrite"
        Me.rbOverwrite.Size = New System.Drawing.Size(140, 21)
        Me.rbOverwrite.TabIndex = 4
        Me.rbOverwrite.TabStop = True
        Me.rbOverwrite.Text = ""
        Me.rbOverwrite.UseVisualStyleBackColor = True
        '
        'chkBackup
        '
        Me.chkBackup.AutoSize = True
        Me.chkBackup.Location = New System.Drawing.Point(4, 8)
        Me.chkBackup.Name = "chkBackup"
        Me.chkBackup.Size = New System.Drawing.Size(160, 21)
        Me.chkBackup.TabIndex = 0
        Me.chkBackup.Text = ""
        Me.chkBackup.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(418, 56)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(96, 28)
        Me.btnSelect.TabIndex = 3
        Me.btnSelect.Text = ""
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'txtBackupLocation
        '
        Me.txtBackupLocation.Location = New System.Drawing.Point(8, 58)
        Me.txtBackupLocation.Multiline = True
        Me.txtBackupLocation.Name = "txtBackupLocation"
        Me.txtBackupLocation.ReadOnly = True
        Me.txtBackupLocation.Size = New System.Drawing.Size(400, 44)
        Me.txtBackupLocation.TabIndex = 2
        Me.txtBackupLocation.Text = ""
        '
        'lblBackupInventoryFileTo
        '
        Me.lblBackupInventoryFileTo.AutoSize = True
        Me.lblBackupInventoryFileTo.Location = New System.Drawing.Point(6, 36)
        Me.lblBackupInventoryFileTo.Name = "lblBackupInventoryFileTo"
        Me.lblBackupInventoryFileTo.Size = New System.Drawing.Size(160, 17)
        Me.lblBackupInventoryFileTo.TabIndex = 1
        Me.lblBackupInventoryFileTo.Text = ""
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.LabelJuiceGrinderMayHaveATestingVersionOfTheProgramAvailableForDownloadTheBetaSoftwreIsPrereleaseSoftware)
        Me.XtraTabPage7.Controls.Add(Me.btnCheck)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(534, 375)
        Me.XtraTabPage7.Text = ""
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(534, 375)
        '
        'forceDecimal
        '
        Me.forceDecimal.AutoSize = True
        Me.forceDecimal.Location = New System.Drawing.Point(10, 167)
        Me.forceDecimal.Margin = New System.Windows.Forms.Padding(4)
        Me.forceDecimal.Name = "forceDecimal"
        Me.forceDecimal.Size = New System.Drawing.Size(160, 21)
        Me.forceDecimal.TabIndex = 69
        Me.forceDecimal.Text = ""
        Me.forceDecimal.UseVisualStyleBackColor = True
        '
        'lblLanguageFile
        '
        Me.lblLanguageFile.AutoSize = True
        Me.lblLanguageFile.Location = New System.Drawing.Point(16, 32)
        Me.lblLanguageFile.Name = "lblLanguageFile"
        Me.lblLanguageFile.Size = New System.Drawing.Size(100, 17)
        Me.lblLanguageFile.TabIndex = 71
        Me.lblLanguageFile.Visible = False
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.FormattingEnabled = True
        Me.cboLanguage.Items.AddRange(New Object() {"", ""})
        Me.cboLanguage.Location = New System.Drawing.Point(160, 54)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(200, 25)
        Me.cboLanguage.TabIndex = 70
        Me.cboLanguage.Visible = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 90)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 40)
        Me.Label3.TabIndex = 72
        Me.Label3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox4.BackgroundImage = My.Resources.InfoIcon
        Me.PictureBox4.Location = New System.Drawing.Point(8, 17)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 74
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'lblLngInfo
        '
        Me.lblLngInfo.AutoSize = True
        Me.lblLngInfo.Location = New System.Drawing.Point(16, 59)
        Me.lblLngInfo.Name = "lblLngInfo"
        Me.lblLngInfo.Size = New System.Drawing.Size(100, 17)
        Me.lblLngInfo.TabIndex = 76
        Me.lblLngInfo.Visible = False
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(556, 462)
        Me.Controls.Add(Me.XtraTabControl)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Options"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.ColorEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage8.ResumeLayout(False)
        Me.XtraTabPage8.PerformLayout()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage5.PerformLayout()
        Me.XtraTabPage9.ResumeLayout(False)
        Me.XtraTabPage9.PerformLayout()
        Me.XtraTabPage7.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents optHearts As System.Windows.Forms.CheckBox
    Friend WithEvents optMax As System.Windows.Forms.CheckBox
    Friend WithEvents optNotes As System.Windows.Forms.CheckBox
    Friend WithEvents optUpgrade As System.Windows.Forms.CheckBox
    Friend WithEvents optUpdates As System.Windows.Forms.CheckBox
    Friend WithEvents optTips As System.Windows.Forms.CheckBox
    Friend WithEvents optPrecise As System.Windows.Forms.CheckBox
    Friend WithEvents optNewFile As System.Windows.Forms.CheckBox
    Friend WithEvents optOpenFile As System.Windows.Forms.CheckBox
    Friend WithEvents optAskExit As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents optPaths As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtDeftsLoc As System.Windows.Forms.TextBox
    Friend WithEvents optUseFile As System.Windows.Forms.RadioButton
    Friend WithEvents optDefaults As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents optAssocEJMU As System.Windows.Forms.CheckBox
    Friend WithEvents optAssocEZM As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents optNoNotesPrint As System.Windows.Forms.CheckBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents FontPref As System.Windows.Forms.Label
    Friend WithEvents FontPrefCard As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents FontDialog2 As System.Windows.Forms.FontDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents alwayspp As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents optShowName As System.Windows.Forms.CheckBox
    Friend WithEvents cboTitleBar As System.Windows.Forms.ComboBox
    Private WithEvents chkAlternate As System.Windows.Forms.CheckBox
    Private WithEvents lblPrintinfo As C1.Win.C1SuperTooltip.C1SuperLabel
    Friend WithEvents LabelJuiceGrinderMayHaveATestingVersionOfTheProgramAvailableForDownloadTheBetaSoftwreIsPrereleaseSoftware As System.Windows.Forms.Label
    Friend WithEvents btnCheck As System.Windows.Forms.Button
    Private WithEvents chkWordpad As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoCalc As System.Windows.Forms.CheckBox
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkHighDPI As System.Windows.Forms.CheckBox
    Friend WithEvents lblLngInfo As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents lblLanguageFile As System.Windows.Forms.Label
    Friend WithEvents forceDecimal As System.Windows.Forms.CheckBox
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage8 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents lblQuickSaveRecipeMainWindow As System.Windows.Forms.Label
    Friend WithEvents lblResetMainWindow As System.Windows.Forms.Label
    Friend WithEvents lblCalculateRecipeMainWindow As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents lblQuickSaveHotkey As System.Windows.Forms.Label
    Friend WithEvents lblResetHotkey As System.Windows.Forms.Label
    Friend WithEvents lblCalcHotkey As System.Windows.Forms.Label
    Friend WithEvents chkDisableAllHotkeys As System.Windows.Forms.CheckBox
    Friend WithEvents XtraTabPage9 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents txtBackupLocation As System.Windows.Forms.TextBox
    Friend WithEvents lblBackupInventoryFileTo As System.Windows.Forms.Label
    Friend WithEvents VistaFolderBrowserDialog1 As DialogExtender.VistaFolderBrowserDialog
    Friend WithEvents chkBackup As System.Windows.Forms.CheckBox
    Friend WithEvents rbDateTime As System.Windows.Forms.RadioButton
    Friend WithEvents rbOverwrite As System.Windows.Forms.RadioButton
    Friend WithEvents ColorEdit As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents chkColor As System.Windows.Forms.CheckBox
End Class
