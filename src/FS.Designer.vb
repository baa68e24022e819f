<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FS))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.licData = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.licStatus = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.C1SuperLabel1 = New C1.Win.C1SuperTooltip.C1SuperLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.licUser = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.licExpire = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblFeatures = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Separator1 = New LineSeparator()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.lblMachineID = New System.Windows.Forms.Label()
        Me.txtMachineID = New System.Windows.Forms.TextBox()
        Me.btnCopy = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "License code:"
        '
        'licData
        '
        Me.licData.AcceptsReturn = True
        Me.licData.Location = New System.Drawing.Point(15, 30)
        Me.licData.Margin = New System.Windows.Forms.Padding(3)
        Me.licData.Multiline = True
        Me.licData.Name = "licData"
        Me.licData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.licData.Size = New System.Drawing.Size(490, 120)
        Me.licData.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(319, 412)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 30)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Activate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(415, 412)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 30)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(15, 156)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 28)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Open file..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "License files (*.lic;*.txt)|*.lic;*.txt|All files (*.*)|*.*"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 205)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "License status"
        '
        'licStatus
        '
        Me.licStatus.AutoSize = True
        Me.licStatus.ForeColor = System.Drawing.Color.Red
        Me.licStatus.Location = New System.Drawing.Point(12, 228)
        Me.licStatus.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.licStatus.Name = "licStatus"
        Me.licStatus.Size = New System.Drawing.Size(129, 15)
        Me.licStatus.TabIndex = 7
        Me.licStatus.Text = "No license installed."
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(15, 412)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(110, 30)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "Deactivate"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'C1SuperLabel1
        '
        Me.C1SuperLabel1.Location = New System.Drawing.Point(15, 372)
        Me.C1SuperLabel1.Margin = New System.Windows.Forms.Padding(3)
        Me.C1SuperLabel1.Name = "C1SuperLabel1"
        Me.C1SuperLabel1.Size = New System.Drawing.Size(490, 32)
        Me.C1SuperLabel1.TabIndex = 18
        Me.C1SuperLabel1.Text = resources.GetString("C1SuperLabel1.Text")
        Me.C1SuperLabel1.UseMnemonic = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.LicenseKey
        Me.PictureBox1.Location = New System.Drawing.Point(441, 205)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 256)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Licensed to:"
        '
        'licUser
        '
        Me.licUser.Location = New System.Drawing.Point(110, 253)
        Me.licUser.Margin = New System.Windows.Forms.Padding(3)
        Me.licUser.Name = "licUser"
        Me.licUser.ReadOnly = True
        Me.licUser.Size = New System.Drawing.Size(325, 23)
        Me.licUser.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 286)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 15)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Expires:"
        '
        'licExpire
        '
        Me.licExpire.AutoSize = True
        Me.licExpire.ForeColor = System.Drawing.Color.Navy
        Me.licExpire.Location = New System.Drawing.Point(110, 286)
        Me.licExpire.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.licExpire.Name = "licExpire"
        Me.licExpire.Size = New System.Drawing.Size(12, 15)
        Me.licExpire.TabIndex = 12
        Me.licExpire.Text = "-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 311)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 15)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Features:"
        '
        'lblFeatures
        '
        Me.lblFeatures.AutoSize = True
        Me.lblFeatures.Location = New System.Drawing.Point(110, 311)
        Me.lblFeatures.Name = "lblFeatures"
        Me.lblFeatures.Size = New System.Drawing.Size(0, 15)
        Me.lblFeatures.TabIndex = 14
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(227, 156)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 28)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Clear"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Separator1
        '
        Me.Separator1.Horizontal = True
        Me.Separator1.Location = New System.Drawing.Point(15, 194)
        Me.Separator1.Margin = New System.Windows.Forms.Padding(3)
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Size = New System.Drawing.Size(490, 2)
        Me.Separator1.TabIndex = 5
        '
        'Button6
        '
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button6.Location = New System.Drawing.Point(121, 156)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 28)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "Paste"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'lblMachineID
        '
        Me.lblMachineID.AutoSize = True
        Me.lblMachineID.Location = New System.Drawing.Point(12, 342)
        Me.lblMachineID.Name = "lblMachineID"
        Me.lblMachineID.Size = New System.Drawing.Size(71, 15)
        Me.lblMachineID.TabIndex = 15
        Me.lblMachineID.Text = "Machine ID:"
        '
        'txtMachineID
        '
        Me.txtMachineID.Location = New System.Drawing.Point(110, 339)
        Me.txtMachineID.Name = "txtMachineID"
        Me.txtMachineID.ReadOnly = True
        Me.txtMachineID.Size = New System.Drawing.Size(360, 23)
        Me.txtMachineID.TabIndex = 16
        Me.txtMachineID.Text = "Unavailable"
        '
        'btnCopy
        '
        Me.btnCopy.BackgroundImage = My.Resources.Resources.Copy
        Me.btnCopy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCopy.Location = New System.Drawing.Point(477, 337)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(28, 27)
        Me.btnCopy.TabIndex = 17
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'FS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = False
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(520, 455)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.txtMachineID)
        Me.Controls.Add(Me.lblMachineID)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Separator1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.lblFeatures)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.licExpire)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.licUser)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.C1SuperLabel1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.licStatus)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.licData)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FS"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "License"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents licData As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Label3 As Label
    Friend WithEvents licStatus As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents C1SuperLabel1 As C1.Win.C1SuperTooltip.C1SuperLabel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents licUser As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents licExpire As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lblFeatures As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Separator1 As LineSeparator
    Friend WithEvents Button6 As Button
    Friend WithEvents lblMachineID As Label
    Friend WithEvents txtMachineID As TextBox
    Friend WithEvents btnCopy As Button
End Class
