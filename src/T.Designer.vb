<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class T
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(T))
        Me.titleGroupBox = New System.Windows.Forms.GroupBox()
        Me.InformationHeaderPictureBox = New System.Windows.Forms.PictureBox()
        Me.InformationHeaderLabel = New System.Windows.Forms.Label()
        Me.EmailAddressTextBox = New System.Windows.Forms.TextBox()
        Me.EmailAddressLabel = New System.Windows.Forms.Label()
        Me.ExpandButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.SendReportButton = New System.Windows.Forms.Button()
        Me.ErrorContentsBox = New System.Windows.Forms.TextBox()
        Me.ErrorContentsLabel = New System.Windows.Forms.Label()
        Me.bw1 = New System.ComponentModel.BackgroundWorker()
        Me.C1SuperLabel1 = New C1.Win.C1SuperTooltip.C1SuperLabel()
        Me.chkRestart = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblBaseError = New System.Windows.Forms.Label()
        Me.chkNonCrit = New System.Windows.Forms.CheckBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.Separator1 = New LineSeparator()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.titleGroupBox.SuspendLayout()
        CType(Me.InformationHeaderPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'titleGroupBox
        '
        Me.titleGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.titleGroupBox.Controls.Add(Me.InformationHeaderPictureBox)
        Me.titleGroupBox.Controls.Add(Me.InformationHeaderLabel)
        Me.titleGroupBox.Location = New System.Drawing.Point(11, 0)
        Me.titleGroupBox.Margin = New System.Windows.Forms.Padding(0)
        Me.titleGroupBox.Name = "titleGroupBox"
        Me.titleGroupBox.Padding = New System.Windows.Forms.Padding(0)
        Me.titleGroupBox.Size = New System.Drawing.Size(344, 42)
        Me.titleGroupBox.TabIndex = 6
        Me.titleGroupBox.TabStop = False
        '
        'InformationHeaderPictureBox
        '
        Me.InformationHeaderPictureBox.BackgroundImage = Global.A.My.Resources.Resources.Red_X__16x16_
        Me.InformationHeaderPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.InformationHeaderPictureBox.Location = New System.Drawing.Point(6, 12)
        Me.InformationHeaderPictureBox.Margin = New System.Windows.Forms.Padding(0)
        Me.InformationHeaderPictureBox.Name = "InformationHeaderPictureBox"
        Me.InformationHeaderPictureBox.Size = New System.Drawing.Size(21, 21)
        Me.InformationHeaderPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.InformationHeaderPictureBox.TabIndex = 1
        Me.InformationHeaderPictureBox.TabStop = False
        '
        'InformationHeaderLabel
        '
        Me.InformationHeaderLabel.Font = New System.Drawing.Font("Segoe UI", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InformationHeaderLabel.Location = New System.Drawing.Point(33, 12)
        Me.InformationHeaderLabel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 0)
        Me.InformationHeaderLabel.Name = "InformationHeaderLabel"
        Me.InformationHeaderLabel.Size = New System.Drawing.Size(167, 19)
        Me.InformationHeaderLabel.TabIndex = 0
        Me.InformationHeaderLabel.Text = "About the Code"
        '
        'EmailAddressTextBox
        '
        Me.EmailAddressTextBox.Location = New System.Drawing.Point(98, 282)
        Me.EmailAddressTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.EmailAddressTextBox.MaxLength = 100
        Me.EmailAddressTextBox.Name = "EmailAddressTextBox"
        Me.EmailAddressTextBox.Size = New System.Drawing.Size(204, 20)
        Me.EmailAddressTextBox.TabIndex = 5
        '
        'EmailAddressLabel
        '
        Me.EmailAddressLabel.AutoSize = True
        Me.EmailAddressLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailAddressLabel.Location = New System.Drawing.Point(15, 284)
        Me.EmailAddressLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EmailAddressLabel.Name = "EmailAddressLabel"
        Me.EmailAddressLabel.Size = New System.Drawing.Size(80, 15)
        Me.EmailAddressLabel.TabIndex = 45
        Me.EmailAddressLabel.Text = "Your Email"
        '
        'ExpandButton
        '
        Me.ExpandButton.Location = New System.Drawing.Point(115, 138)
        Me.ExpandButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ExpandButton.Name = "ExpandButton"
        Me.ExpandButton.Size = New System.Drawing.Size(64, 23)
        Me.ExpandButton.TabIndex = 0
        Me.ExpandButton.Text = "Show"
        '
        'ExitButton
        '
        Me.ExitButton.CausesValidation = False
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ExitButton.Location = New System.Drawing.Point(16, 329)
        Me.ExitButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(148, 40)
        Me.ExitButton.TabIndex = 2
        Me.ExitButton.Text = "Just Go back to Juice Blaster"
        '
        'SendReportButton
        '
        Me.SendReportButton.Location = New System.Drawing.Point(182, 329)
        Me.SendReportButton.Margin = New System.Windows.Forms.Padding(2)
        Me.SendReportButton.Name = "SendReportButton"
        Me.SendReportButton.Size = New System.Drawing.Size(80, 40)
        Me.SendReportButton.TabIndex = 6
        Me.SendReportButton.Text = "Send Report"
        '
        'ErrorContentsBox
        '
        Me.ErrorContentsBox.Location = New System.Drawing.Point(16, 138)
        Me.ErrorContentsBox.Margin = New System.Windows.Forms.Padding(2)
        Me.ErrorContentsBox.Multiline = True
        Me.ErrorContentsBox.Name = "ErrorContentsBox"
        Me.ErrorContentsBox.ReadOnly = True
        Me.ErrorContentsBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ErrorContentsBox.Size = New System.Drawing.Size(311, 137)
        Me.ErrorContentsBox.TabIndex = 0
        Me.ErrorContentsBox.Text = ""
        '
        'ErrorContentsLabel
        '
        Me.ErrorContentsLabel.AutoSize = True
        Me.ErrorContentsLabel.Location = New System.Drawing.Point(16, 116)
        Me.ErrorContentsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ErrorContentsLabel.Name = "ErrorContentsLabel"
        Me.ErrorContentsLabel.Size = New System.Drawing.Size(170, 15)
        Me.ErrorContentsLabel.TabIndex = 46
        Me.ErrorContentsLabel.Text = "Detailed Error Contents"
        '
        'C1SuperLabel1
        '
        Me.C1SuperLabel1.Location = New System.Drawing.Point(14, 44)
        Me.C1SuperLabel1.Margin = New System.Windows.Forms.Padding(2)
        Me.C1SuperLabel1.Name = "C1SuperLabel1"
        Me.C1SuperLabel1.Size = New System.Drawing.Size(343, 69)
        Me.C1SuperLabel1.TabIndex = 146
        Me.C1SuperLabel1.Text = resources.GetString("C1SuperLabel1.Text")
        Me.C1SuperLabel1.UseMnemonic = False
        '
        'chkRestart
        '
        Me.chkRestart.AutoSize = True
        Me.chkRestart.Checked = True
        Me.chkRestart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRestart.Location = New System.Drawing.Point(29, 380)
        Me.chkRestart.Margin = New System.Windows.Forms.Padding(2)
        Me.chkRestart.Name = "chkRestart"
        Me.chkRestart.Size = New System.Drawing.Size(263, 17)
        Me.chkRestart.TabIndex = 147
        Me.chkRestart.Text = "Restart Juice Blaster after Sending Error Report"
        Me.chkRestart.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(346, 33)
        Me.Label2.TabIndex = 148
        Me.Label2.Text = "Critical initialization error has occured and Juice Blaster cannot connect to the" &
    " database"
        '
        'lblBaseError
        '
        Me.lblBaseError.AutoEllipsis = True
        Me.lblBaseError.Location = New System.Drawing.Point(13, 8)
        Me.lblBaseError.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBaseError.Name = "lblBaseError"
        Me.lblBaseError.Size = New System.Drawing.Size(346, 24)
        Me.lblBaseError.TabIndex = 149
        Me.lblBaseError.Text = ""
        '
        'chkNonCrit
        '
        Me.chkNonCrit.AutoSize = True
        Me.chkNonCrit.Location = New System.Drawing.Point(232, 116)
        Me.chkNonCrit.Margin = New System.Windows.Forms.Padding(2)
        Me.chkNonCrit.Name = "chkNonCrit"
        Me.chkNonCrit.Size = New System.Drawing.Size(92, 17)
        Me.chkNonCrit.TabIndex = 152
        Me.chkNonCrit.Text = "Non Critical"
        Me.chkNonCrit.UseVisualStyleBackColor = True
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(13, 298)
        Me.DescriptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(155, 15)
        Me.DescriptionLabel.TabIndex = 151
        Me.DescriptionLabel.Text = "Please Provide a Description:"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.AcceptsReturn = True
        Me.DescriptionTextBox.Location = New System.Drawing.Point(180, 295)
        Me.DescriptionTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.DescriptionTextBox.MaxLength = 2000
        Me.DescriptionTextBox.Multiline = True
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescriptionTextBox.Size = New System.Drawing.Size(147, 20)
        Me.DescriptionTextBox.TabIndex = 5
        '
        'Separator1
        '
        Me.Separator1.Location = New System.Drawing.Point(12, 263)
        Me.Separator1.Margin = New System.Windows.Forms.Padding(2)
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Size = New System.Drawing.Size(345, 12)
        Me.Separator1.TabIndex = 150
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(267, 329)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(60, 40)
        Me.btnClose.TabIndex = 153
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Visible = False
        '
        'T
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(375, 406)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Separator1)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.ExpandButton)
        Me.Controls.Add(Me.SendReportButton)
        Me.Controls.Add(Me.chkNonCrit)
        Me.Controls.Add(Me.lblBaseError)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkRestart)
        Me.Controls.Add(Me.C1SuperLabel1)
        Me.Controls.Add(Me.titleGroupBox)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Me.EmailAddressTextBox)
        Me.Controls.Add(Me.EmailAddressLabel)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.ErrorContentsBox)
        Me.Controls.Add(Me.ErrorContentsLabel)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "T"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JuiceNG Exception Handling"
        Me.TopMost = True
        Me.titleGroupBox.ResumeLayout(False)
        CType(Me.InformationHeaderPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents titleGroupBox As System.Windows.Forms.GroupBox
    Private WithEvents InformationHeaderPictureBox As System.Windows.Forms.PictureBox
    Private WithEvents InformationHeaderLabel As System.Windows.Forms.Label
    Private WithEvents EmailAddressTextBox As System.Windows.Forms.TextBox
    Private WithEvents EmailAddressLabel As System.Windows.Forms.Label
    Private WithEvents ExpandButton As System.Windows.Forms.Button
    Private WithEvents ExitButton As System.Windows.Forms.Button
    Private WithEvents SendReportButton As System.Windows.Forms.Button
    Private WithEvents ErrorContentsBox As System.Windows.Forms.TextBox
    Private WithEvents ErrorContentsLabel As System.Windows.Forms.Label
    Friend WithEvents bw1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents C1SuperLabel1 As C1.Win.C1SuperTooltip.C1SuperLabel
    Friend WithEvents chkRestart As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents lblBaseError As Label
    Friend WithEvents chkNonCrit As CheckBox
    Friend WithEvents Separator1 As LineSeparator
    Private WithEvents DescriptionLabel As Label
    Private WithEvents DescriptionTextBox As TextBox
    Friend WithEvents btnClose As Button
End Class
