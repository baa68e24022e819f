<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WA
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
        Me.chkUserMenus = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblInfoonAmounts = New System.Windows.Forms.Label()
        Me.cboDeductType = New System.Windows.Forms.ComboBox()
        Me.lblWhenDeductingFromInventoryInBatchCostsUseThisColumn = New System.Windows.Forms.Label()
        Me.chkAutoBackup = New System.Windows.Forms.CheckBox()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.txtFileLocation = New System.Windows.Forms.TextBox()
        Me.lblBackupFilesTo = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.btnCopyFiles = New System.Windows.Forms.Button()
        Me.lblInfo2 = New System.Windows.Forms.Label()
        Me.btnSelect2 = New System.Windows.Forms.Button()
        Me.rbtLocalDB = New System.Windows.Forms.RadioButton()
        Me.lbl = New System.Windows.Forms.Label()
        Me.txtDBFiles = New System.Windows.Forms.TextBox()
        Me.lblWARNING = New System.Windows.Forms.Label()
        Me.rbtClient = New System.Windows.Forms.RadioButton()
        Me.rbtMaster = New System.Windows.Forms.RadioButton()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblPasswordInfo = New System.Windows.Forms.Label()
        Me.chkNoLedgers = New System.Windows.Forms.CheckBox()
        Me.chkPrivate = New System.Windows.Forms.CheckBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.InputDialog1 = New DialogExtender.InputDialog(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.VistaFolderBrowserDialog1 = New DialogExtender.VistaFolderBrowserDialog()
        Me.VistaFolderBrowserDialog2 = New DialogExtender.VistaFolderBrowserDialog()
        Me.XtraTabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblSeconds = New System.Windows.Forms.Label()
        Me.numReloadTime = New System.Windows.Forms.NumericUpDown()
        Me.lblReload = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.numReloadTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkUserMenus
        '
        Me.chkUserMenus.AutoSize = True
        Me.chkUserMenus.Location = New System.Drawing.Point(14, 13)
        Me.chkUserMenus.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUserMenus.Name = "chkUserMenus"
        Me.chkUserMenus.Size = New System.Drawing.Size(451, 24)
        Me.chkUserMenus.TabIndex = 3
        Me.chkUserMenus.Text = "Show User Menu Items"
        Me.chkUserMenus.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListView1)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 44)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(915, 330)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Show the User Menu"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.Location = New System.Drawing.Point(8, 24)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(4)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(780, 240)
        Me.ListView1.TabIndex = 3
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Menu Command Name"
        Me.ColumnHeader1.Width = 177
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Show / Hide Menu Item in Menu"
        Me.ColumnHeader2.Width = 174
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Image = Global.A.My.Resources.Resources.settings
        Me.PictureBox1.Location = New System.Drawing.Point(800, 100)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(800, 24)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 28)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(800, 60)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Restore"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 272)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(890, 50)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Select a program and enter its menu name to add it to the User Menu."
        '
        'lblInfoonAmounts
        '
        Me.lblInfoonAmounts.Location = New System.Drawing.Point(22, 134)
        Me.lblInfoonAmounts.Name = "lblInfoonAmounts"
        Me.lblInfoonAmounts.Size = New System.Drawing.Size(900, 144)
        Me.lblInfoonAmounts.TabIndex = 8
        Me.lblInfoonAmounts.Text = "The amounts deducted from inventory for batch costs are taken from the column selected above."
        '
        'cboDeductType
        '
        Me.cboDeductType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeductType.FormattingEnabled = True
        Me.cboDeductType.Items.AddRange(New Object() {"Don't Populate Menu Items", "Default Batch Menu", "Default Inventory Menu"})
        Me.cboDeductType.Location = New System.Drawing.Point(20, 88)
        Me.cboDeductType.Name = "cboDeductType"
        Me.cboDeductType.Size = New System.Drawing.Size(508, 24)
        Me.cboDeductType.TabIndex = 6
        '
        'lblWhenDeductingFromInventoryInBatchCostsUseThisColumn
        '
        Me.lblWhenDeductingFromInventoryInBatchCostsUseThisColumn.Location = New System.Drawing.Point(28, 35)
        Me.lblWhenDeductingFromInventoryInBatchCostsUseThisColumn.Name = "lblWhenDeductingFromInventoryInBatchCostsUseThisColumn"
        Me.lblWhenDeductingFromInventoryInBatchCostsUseThisColumn.Size = New System.Drawing.Size(900, 54)
        Me.lblWhenDeductingFromInventoryInBatchCostsUseThisColumn.TabIndex = 7
        Me.lblWhenDeductingFromInventoryInBatchCostsUseThisColumn.Text = "When Deducting From Inventory in Batch Costs use this Column:"
        '
        'chkAutoBackup
        '
        Me.chkAutoBackup.Location = New System.Drawing.Point(14, 17)
        Me.chkAutoBackup.Name = "chkAutoBackup"
        Me.chkAutoBackup.Size = New System.Drawing.Size(265, 24)
        Me.chkAutoBackup.TabIndex = 8
        Me.chkAutoBackup.Text = "Check to Backup your Data"
        Me.chkAutoBackup.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(673, 155)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(100, 28)
        Me.btnSelect.TabIndex = 12
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'txtFileLocation
        '
        Me.txtFileLocation.Location = New System.Drawing.Point(125, 155)
        Me.txtFileLocation.Multiline = True
        Me.txtFileLocation.Name = "txtFileLocation"
        Me.txtFileLocation.ReadOnly = True
        Me.txtFileLocation.Size = New System.Drawing.Size(539, 22)
        Me.txtFileLocation.TabIndex = 11
        Me.txtFileLocation.Text = "C:\Backup"
        '
        'lblBackupFilesTo
        '
        Me.lblBackupFilesTo.Location = New System.Drawing.Point(19, 159)
        Me.lblBackupFilesTo.Name = "lblBackupFilesTo"
        Me.lblBackupFilesTo.Size = New System.Drawing.Size(111, 17)
        Me.lblBackupFilesTo.TabIndex = 9
        Me.lblBackupFilesTo.Text = "Backup files to:"
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(36, 45)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(777, 95)
        Me.lblInfo.TabIndex = 10
        Me.lblInfo.Text = "To ensure that you have a backup of your data select a location to secure your da" &
    "ta to, It should be on a backup hard drive or USB drive and set it to be checked" &
    "  then automatic backups will be made to this location in the future."
        '
        'btnCopyFiles
        '
        Me.btnCopyFiles.Location = New System.Drawing.Point(800, 16)
        Me.btnCopyFiles.Name = "btnCopyFiles"
        Me.btnCopyFiles.Size = New System.Drawing.Size(131, 44)
        Me.btnCopyFiles.TabIndex = 30
        Me.btnCopyFiles.Text = "Copy Database Files"
        Me.btnCopyFiles.UseVisualStyleBackColor = True
        '
        'lblInfo2
        '
        Me.lblInfo2.Location = New System.Drawing.Point(17, 225)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.Size = New System.Drawing.Size(900, 60)
        Me.lblInfo2.TabIndex = 25
        Me.lblInfo2.Text = "For Client units using a VPN, set the password for the Database as shown below. C" &
    "lient units are only allowed to change the Master database location. It is reco" &
    "mmended that you have as little users on a VPN as possible/practical as to prev" &
    "ent slow down issues."
        '
        'btnSelect2
        '
        Me.btnSelect2.Location = New System.Drawing.Point(690, 18)
        Me.btnSelect2.Name = "btnSelect2"
        Me.btnSelect2.Size = New System.Drawing.Size(100, 28)
        Me.btnSelect2.TabIndex = 24
        Me.btnSelect2.Text = "Select"
        Me.btnSelect2.UseVisualStyleBackColor = True
        '
        'rbtLocalDB
        '
        Me.rbtLocalDB.Checked = True
        Me.rbtLocalDB.Location = New System.Drawing.Point(76, 125)
        Me.rbtLocalDB.Name = "rbtLocalDB"
        Me.rbtLocalDB.Size = New System.Drawing.Size(400, 24)
        Me.rbtLocalDB.TabIndex = 23
        Me.rbtLocalDB.TabStop = True
        Me.rbtLocalDB.Text = "Local Database (mobile or alternate site use)"
        Me.rbtLocalDB.UseVisualStyleBackColor = True
        '
        'lbl
        '
        Me.lbl.Location = New System.Drawing.Point(19, 22)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(140, 17)
        Me.lbl.TabIndex = 21
        Me.lbl.Text = "Database Files at:"
        '
        'txtDBFiles
        '
        Me.txtDBFiles.Location = New System.Drawing.Point(160, 18)
        Me.txtDBFiles.Multiline = True
        Me.txtDBFiles.Name = "txtDBFiles"
        Me.txtDBFiles.ReadOnly = True
        Me.txtDBFiles.Size = New System.Drawing.Size(520, 40)
        Me.txtDBFiles.TabIndex = 22
        '
        'lblWARNING
        '
        Me.lblWARNING.Location = New System.Drawing.Point(19, 160)
        Me.lblWARNING.Name = "lblWARNING"
        Me.lblWARNING.Size = New System.Drawing.Size(900, 60)
        Me.lblWARNING.TabIndex = 18
        Me.lblWARNING.Text = "WARNING"
        '
        'rbtClient
        '
        Me.rbtClient.Location = New System.Drawing.Point(76, 99)
        Me.rbtClient.Name = "rbtClient"
        Me.rbtClient.Size = New System.Drawing.Size(520, 24)
        Me.rbtClient.TabIndex = 19
        Me.rbtClient.Text = "Client Database (Multiple users connected via Network DB or VPN)"
        Me.rbtClient.UseVisualStyleBackColor = True
        '
        'rbtMaster
        '
        Me.rbtMaster.Location = New System.Drawing.Point(76, 73)
        Me.rbtMaster.Name = "rbtMaster"
        Me.rbtMaster.Size = New System.Drawing.Size(225, 24)
        Me.rbtMaster.TabIndex = 20
        Me.rbtMaster.Text = "Master Database (on this PC)"
        Me.rbtMaster.UseVisualStyleBackColor = True
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(210, 95)
        Me.txtPassword.MaxLength = 20
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(268, 22)
        Me.txtPassword.TabIndex = 26
        '
        'lblPasswordInfo
        '
        Me.lblPasswordInfo.Location = New System.Drawing.Point(40, 98)
        Me.lblPasswordInfo.Name = "lblPasswordInfo"
        Me.lblPasswordInfo.Size = New System.Drawing.Size(165, 17)
        Me.lblPasswordInfo.TabIndex = 27
        Me.lblPasswordInfo.Text = "Enable VPN and Set a"
        '
        'chkNoLedgers
        '
        Me.chkNoLedgers.Location = New System.Drawing.Point(22, 20)
        Me.chkNoLedgers.Name = "chkNoLedgers"
        Me.chkNoLedgers.Size = New System.Drawing.Size(900, 40)
        Me.chkNoLedgers.TabIndex = 28
        Me.chkNoLedgers.Text = "Have the system automatically create Inventory Tracking Sheets and BOL ledgers, c" &
    "reate printable reports, start new batches and set Barrels to Used 1st."
        Me.chkNoLedgers.UseVisualStyleBackColor = True
        '
        'chkPrivate
        '
        Me.chkPrivate.Location = New System.Drawing.Point(22, 64)
        Me.chkPrivate.Name = "chkPrivate"
        Me.chkPrivate.Size = New System.Drawing.Size(334, 21)
        Me.chkPrivate.TabIndex = 29
        Me.chkPrivate.Text = "This computer contains private sensitive data"
        Me.chkPrivate.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Programs (*.exe)|*.exe|All Files (*.*)|*.*"
        Me.OpenFileDialog1.Title = "Select a Program"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(860, 434)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 28)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Restore"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Resizer1
        '
        Me.Resizer1.SnapOnMaximize = True
        Me.Resizer1.ShouldResize = False
        Me.Resizer1.SnapOnRestore = True
        Me.Resizer1.ParentControl = Me
        '
        'VistaFolderBrowserDialog1
        '
        Me.VistaFolderBrowserDialog1.Description = "Select the backup folder"
        '
        'VistaFolderBrowserDialog2
        '
        Me.VistaFolderBrowserDialog2.Description = "Select the database folder"
        Me.VistaFolderBrowserDialog2.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'XtraTabControl
        '
        Me.XtraTabControl.Location = New System.Drawing.Point(11, 13)
        Me.XtraTabControl.Name = "XtraTabControl"
        Me.XtraTabControl.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl.Size = New System.Drawing.Size(949, 413)
        Me.XtraTabControl.TabIndex = 31
        Me.XtraTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.chkUserMenus)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(947, 382)
        Me.XtraTabPage1.Text = "User Menus"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.lblInfoonAmounts)
        Me.XtraTabPage2.Controls.Add(Me.lblWhenDeductingFromInventoryInBatchCostsUseThisColumn)
        Me.XtraTabPage2.Controls.Add(Me.cboDeductType)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(947, 382)
        Me.XtraTabPage2.Text = "Batch Costing"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.chkAutoBackup)
        Me.XtraTabPage3.Controls.Add(Me.lblInfo)
        Me.XtraTabPage3.Controls.Add(Me.btnSelect)
        Me.XtraTabPage3.Controls.Add(Me.lblBackupFilesTo)
        Me.XtraTabPage3.Controls.Add(Me.txtFileLocation)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(947, 382)
        Me.XtraTabPage3.Text = "Backup Options"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.lblSeconds)
        Me.XtraTabPage4.Controls.Add(Me.numReloadTime)
        Me.XtraTabPage4.Controls.Add(Me.lblReload)
        Me.XtraTabPage4.Controls.Add(Me.PictureBox2)
        Me.XtraTabPage4.Controls.Add(Me.LinkLabel2)
        Me.XtraTabPage4.Controls.Add(Me.btnCopyFiles)
        Me.XtraTabPage4.Controls.Add(Me.lblInfo2)
        Me.XtraTabPage4.Controls.Add(Me.rbtMaster)
        Me.XtraTabPage4.Controls.Add(Me.btnSelect2)
        Me.XtraTabPage4.Controls.Add(Me.rbtClient)
        Me.XtraTabPage4.Controls.Add(Me.rbtLocalDB)
        Me.XtraTabPage4.Controls.Add(Me.lblWARNING)
        Me.XtraTabPage4.Controls.Add(Me.lbl)
        Me.XtraTabPage4.Controls.Add(Me.txtDBFiles)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(947, 382)
        Me.XtraTabPage4.Text = "| DB Location"
        '
        'lblSeconds
        '
        Me.lblSeconds.AutoSize = True
        Me.lblSeconds.Location = New System.Drawing.Point(440, 297)
        Me.lblSeconds.Name = "lblSeconds"
        Me.lblSeconds.Size = New System.Drawing.Size(185, 17)
        Me.lblSeconds.TabIndex = 36
        Me.lblSeconds.Text = "seconds to reload this app"
        '
        'numReloadTime
        '
        Me.numReloadTime.Location = New System.Drawing.Point(386, 295)
        Me.numReloadTime.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numReloadTime.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numReloadTime.Name = "numReloadTime"
        Me.numReloadTime.Size = New System.Drawing.Size(49, 22)
        Me.numReloadTime.TabIndex = 35
        Me.numReloadTime.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lblReload
        '
        Me.lblReload.AutoSize = True
        Me.lblReload.Location = New System.Drawing.Point(51, 297)
        Me.lblReload.Name = "lblReload"
        Me.lblReload.Size = New System.Drawing.Size(305, 18)
        Me.lblReload.TabIndex = 34
        Me.lblReload.Text = "This program shall reload in no less than"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.A.My.Resources.Resources.info
        Me.PictureBox2.Location = New System.Drawing.Point(20, 325)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(70, 338)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(385, 17)
        Me.LinkLabel2.TabIndex = 33
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Watch a Tutorial on defining your Privacy Settings"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.txtPassword)
        Me.XtraTabPage5.Controls.Add(Me.chkPrivate)
        Me.XtraTabPage5.Controls.Add(Me.lblPasswordInfo)
        Me.XtraTabPage5.Controls.Add(Me.chkNoLedgers)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(947, 382)
        Me.XtraTabPage5.Text = "| Privacy"
        '
        'WA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(973, 472)
        Me.Controls.Add(Me.XtraTabControl)
        Me.Controls.Add(Me.Button3)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(991, 519)
        Me.Name = "WA"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Application Settings and User Functions"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        CType(Me.numReloadTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkUserMenus As CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents InputDialog1 As DialogExtender.InputDialog
    Friend WithEvents Button3 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
    Friend WithEvents cboDeductType As ComboBox
    Friend WithEvents lblWhenDeductingFromInventoryInBatchCostsUseThisColumn As Label
    Friend WithEvents lblInfoonAmounts As Label
    Friend WithEvents chkAutoBackup As CheckBox
    Friend WithEvents btnSelect As Button
    Friend WithEvents txtFileLocation As TextBox
    Friend WithEvents lblBackupFilesTo As Label
    Friend WithEvents lblInfo As Label
    Friend WithEvents VistaFolderBrowserDialog1 As DialogExtender.VistaFolderBrowserDialog
    Friend WithEvents lblWARNING As Label
    Friend WithEvents rbtClient As RadioButton
    Friend WithEvents rbtMaster As RadioButton
    Friend WithEvents lbl As Label
    Friend WithEvents txtDBFiles As TextBox
    Friend WithEvents rbtLocalDB As RadioButton
    Friend WithEvents btnSelect2 As Button
    Friend WithEvents lblInfo2 As Label
    Friend WithEvents txtPassword As TextBox
    Friend WithEvents lblPasswordInfo As Label
    Friend WithEvents chkNoLedgers As CheckBox
    Friend WithEvents chkPrivate As CheckBox
    Friend WithEvents VistaFolderBrowserDialog2 As DialogExtender.VistaFolderBrowserDialog
    Friend WithEvents btnCopyFiles As Button
    Friend WithEvents XtraTabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents lblSeconds As Label
    Friend WithEvents numReloadTime As NumericUpDown
    Friend WithEvents lblReload As Label
End Class
