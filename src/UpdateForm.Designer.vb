<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UpdateForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdateForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnYes = New System.Windows.Forms.Button()
        Me.CurrentVersion = New System.Windows.Forms.Label()
        Me.AvailVersion = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Critical = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.percent = New System.Windows.Forms.ProgressBar()
        Me.txtDown = New System.Windows.Forms.Label()
        Me.downCancel = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Changelog = New A.ChangelogTextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(92, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Update available for Juice"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(37, 40)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 13)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Juice is up to date (v2.0.0)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(110, 71)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Do you all to update?"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(111, 41)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Latest version is v2.1.0"
        '
        'btnYes
        '
        Me.btnYes.Location = New System.Drawing.Point(106, 276)
        Me.btnYes.Margin = New System.Windows.Forms.Padding(2)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(83, 26)
        Me.btnYes.TabIndex = 30
        Me.btnYes.Text = "Yes"
        Me.btnYes.UseVisualStyleBackColor = True
        '
        'CurrentVersion
        '
        Me.CurrentVersion.AutoSize = True
        Me.CurrentVersion.Location = New System.Drawing.Point(79, 30)
        Me.CurrentVersion.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.CurrentVersion.Name = "CurrentVersion"
        Me.CurrentVersion.Size = New System.Drawing.Size(85, 13)
        Me.CurrentVersion.TabIndex = 32
        Me.CurrentVersion.Text = "v0.0.0"
        '
        'AvailVersion
        '
        Me.AvailVersion.AutoSize = True
        Me.AvailVersion.Location = New System.Drawing.Point(80, 75)
        Me.AvailVersion.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.AvailVersion.Name = "AvailVersion"
        Me.AvailVersion.Size = New System.Drawing.Size(75, 13)
        Me.AvailVersion.TabIndex = 33
        Me.AvailVersion.Text = "v0.0.0"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(302, 276)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(83, 26)
        Me.Button2.TabIndex = 34
        Me.Button2.Text = "No"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Critical
        '
        Me.Critical.AutoSize = True
        Me.Critical.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Critical.ForeColor = System.Drawing.Color.Red
        Me.Critical.Location = New System.Drawing.Point(36, 57)
        Me.Critical.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Critical.Name = "Critical"
        Me.Critical.Size = New System.Drawing.Size(247, 13)
        Me.Critical.TabIndex = 36
        Me.Critical.Text = "A new critical update has been found. Update immediately?"
        Me.Critical.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(207, 159)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(140, 13)
        Me.LinkLabel1.TabIndex = 37
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "View changes on the website"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'percent
        '
        Me.percent.Location = New System.Drawing.Point(0, 225)
        Me.percent.Margin = New System.Windows.Forms.Padding(2)
        Me.percent.Name = "percent"
        Me.percent.Size = New System.Drawing.Size(501, 18)
        Me.percent.Step = 1
        Me.percent.TabIndex = 38
        Me.percent.Visible = False
        '
        'txtDown
        '
        Me.txtDown.AutoEllipsis = True
        Me.txtDown.AutoSize = True
        Me.txtDown.Location = New System.Drawing.Point(4, 247)
        Me.txtDown.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.txtDown.MaximumSize = New System.Drawing.Size(490, 0)
        Me.txtDown.Name = "txtDown"
        Me.txtDown.Size = New System.Drawing.Size(321, 13)
        Me.txtDown.TabIndex = 39
        Me.txtDown.Text = "Hold on, Juice is updating. If you cancel, the updating wil be stopped"
        Me.txtDown.Visible = False
        '
        'downCancel
        '
        Me.downCancel.Image = My.Resources.Cancel
        Me.downCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.downCancel.Location = New System.Drawing.Point(205, 276)
        Me.downCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.downCancel.Name = "downCancel"
        Me.downCancel.Size = New System.Drawing.Size(83, 26)
        Me.downCancel.TabIndex = 40
        Me.downCancel.Text = "Cancel"
        Me.downCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.downCancel.UseVisualStyleBackColor = True
        Me.downCancel.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImage = My.Resources.UpdateImage
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(295, 26)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 86)
        Me.PictureBox1.TabIndex = 43
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(301, 71)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(84, 71)
        Me.PictureBox2.TabIndex = 44
        Me.PictureBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 30)
        Me.Label5.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "You have: "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(11, 75)
        Me.Label6.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 13)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "Latest is v2.0"
        '
        'Timer
        '
        Me.Timer.Interval = 1000
        '
        'Changelog
        '
        Me.Changelog.BackColor = System.Drawing.Color.White
        Me.Changelog.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Changelog.Location = New System.Drawing.Point(7, 103)
        Me.Changelog.Margin = New System.Windows.Forms.Padding(1)
        Me.Changelog.Name = "Changelog"
        Me.Changelog.ReadOnly = True
        Me.Changelog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.Changelog.ShortcutsEnabled = False
        Me.Changelog.Size = New System.Drawing.Size(484, 67)
        Me.Changelog.TabIndex = 42
        Me.Changelog.TabStop = False
        Me.Changelog.Text = ""
        '
        'UpdateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(501, 319)
        Me.ControlBox = False
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Changelog)
        Me.Controls.Add(Me.downCancel)
        Me.Controls.Add(Me.txtDown)
        Me.Controls.Add(Me.percent)
        Me.Controls.Add(Me.Critical)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.AvailVersion)
        Me.Controls.Add(Me.CurrentVersion)
        Me.Controls.Add(Me.btnYes)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UpdateForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Software update for Juice"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents btnYes As Button
    Friend WithEvents CurrentVersion As Label
    Friend WithEvents AvailVersion As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Critical As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents percent As ProgressBar
    Friend WithEvents txtDown As Label
    Friend WithEvents downCancel As Button
    Friend WithEvents Changelog As ChangelogTextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Timer As System.Windows.Forms.Timer
End Class
