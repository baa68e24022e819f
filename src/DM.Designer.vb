<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DM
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
        Me.lblRecipeName = New System.Windows.Forms.Label()
        Me.btnGetNameFromRecipeFile = New System.Windows.Forms.Button()
        Me.lblMixedOn = New System.Windows.Forms.Label()
        Me.DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.lblDaysToSteep = New System.Windows.Forms.Label()
        Me.numDaysToSteep = New System.Windows.Forms.NumericUpDown()
        Me.txtRecipeName = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.numDaysToSteep, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblRecipeName
        '
        Me.lblRecipeName.AllowDrop = True
        Me.lblRecipeName.Enabled = False
        Me.lblRecipeName.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(0), 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecipeName.Location = New System.Drawing.Point(16, 38)
        Me.lblRecipeName.Name = "lblRecipeName"
        Me.lblRecipeName.Size = New System.Drawing.Size(376, 18)
        Me.lblRecipeName.TabIndex = 104
        Me.lblRecipeName.Text = "Recipe Name"
        Me.lblRecipeName.Visible = False
        '
        'btnGetNameFromRecipeFile
        '
        Me.btnGetNameFromRecipeFile.AutoEllipsis = True
        Me.btnGetNameFromRecipeFile.BackColor = System.Drawing.Color.Transparent
        Me.btnGetNameFromRecipeFile.Enabled = False
        Me.btnGetNameFromRecipeFile.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(0), 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetNameFromRecipeFile.ForeColor = System.Drawing.Color.Black
        Me.btnGetNameFromRecipeFile.Image = My.Resources.Resources.OpenFile
        Me.btnGetNameFromRecipeFile.Location = New System.Drawing.Point(16, 73)
        Me.btnGetNameFromRecipeFile.Name = "btnGetNameFromRecipeFile"
        Me.btnGetNameFromRecipeFile.Size = New System.Drawing.Size(168, 26)
        Me.btnGetNameFromRecipeFile.TabIndex = 73
        Me.btnGetNameFromRecipeFile.Text = "Get Name From Recipe"
        Me.btnGetNameFromRecipeFile.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnGetNameFromRecipeFile.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnGetNameFromRecipeFile.UseVisualStyleBackColor = False
        '
        'lblMixedOn
        '
        Me.lblMixedOn.AllowDrop = True
        Me.lblMixedOn.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(0), 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMixedOn.Location = New System.Drawing.Point(16, 174)
        Me.lblMixedOn.Name = "lblMixedOn"
        Me.lblMixedOn.Size = New System.Drawing.Size(72, 26)
        Me.lblMixedOn.TabIndex = 106
        Me.lblMixedOn.Text = "Mix Date:"
        '
        'DateTimePicker
        '
        Me.DateTimePicker.CalendarTitleBackColor = System.Drawing.Color.SteelBlue
        Me.DateTimePicker.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(0), 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker.Location = New System.Drawing.Point(107, 174)
        Me.DateTimePicker.Name = "DateTimePicker"
        Me.DateTimePicker.Size = New System.Drawing.Size(288, 23)
        Me.DateTimePicker.TabIndex = 105
        Me.DateTimePicker.Value = New Date(2011, 11, 14, 13, 38, 26, 343)
        '
        'lblDaysToSteep
        '
        Me.lblDaysToSteep.AllowDrop = True
        Me.lblDaysToSteep.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(0), 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaysToSteep.Location = New System.Drawing.Point(16, 280)
        Me.lblDaysToSteep.Name = "lblDaysToSteep"
        Me.lblDaysToSteep.Size = New System.Drawing.Size(152, 26)
        Me.lblDaysToSteep.TabIndex = 107
        Me.lblDaysToSteep.Text = "Days To Steep:"
        '
        'numDaysToSteep
        '
        Me.numDaysToSteep.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(0), 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDaysToSteep.Location = New System.Drawing.Point(171, 276)
        Me.numDaysToSteep.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.numDaysToSteep.Name = "numDaysToSteep"
        Me.numDaysToSteep.Size = New System.Drawing.Size(61, 23)
        Me.numDaysToSteep.TabIndex = 102
        Me.numDaysToSteep.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'txtRecipeName
        '
        Me.txtRecipeName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRecipeName.Enabled = False
        Me.txtRecipeName.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(0), 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecipeName.Location = New System.Drawing.Point(16, 114)
        Me.txtRecipeName.MaxLength = 50
        Me.txtRecipeName.Name = "txtRecipeName"
        Me.txtRecipeName.ShortcutsEnabled = False
        Me.txtRecipeName.Size = New System.Drawing.Size(376, 24)
        Me.txtRecipeName.TabIndex = 103
        '
        'Button1
        '
        Me.Button1.AutoEllipsis = True
        Me.Button1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(0), 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.Paste
        Me.Button1.Location = New System.Drawing.Point(219, 73)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(173, 26)
        Me.Button1.TabIndex = 108
        Me.Button1.Text = "Paste Formula"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.AutoEllipsis = True
        Me.btnOK.BackColor = System.Drawing.Color.Gainsboro
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOK.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(0), 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(316, 308)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(76, 66)
        Me.btnOK.TabIndex = 108
        Me.btnOK.Text = "Accept"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "openFileDialog1"
        Me.OpenFileDialog.Filter = "XML Files (*.xml)|*.xml"
        '
        'btnCancel
        '
        Me.btnCancel.AutoEllipsis = True
        Me.btnCancel.BackColor = System.Drawing.Color.Gainsboro
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(0), 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(230, 308)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(78, 66)
        Me.btnCancel.TabIndex = 109
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'DM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtRecipeName)
        Me.Controls.Add(Me.numDaysToSteep)
        Me.Controls.Add(Me.lblDaysToSteep)
        Me.Controls.Add(Me.DateTimePicker)
        Me.Controls.Add(Me.lblMixedOn)
        Me.Controls.Add(Me.btnGetNameFromRecipeFile)
        Me.Controls.Add(Me.lblRecipeName)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font(Global.Microsoft.VisualBasic.ChrW(0), 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DM"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Size = New System.Drawing.Size(409, 377)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Batch"
        CType(Me.numDaysToSteep, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblRecipeName As System.Windows.Forms.Label
    Friend WithEvents btnGetNameFromRecipeFile As System.Windows.Forms.Button
    Friend WithEvents lblMixedOn As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDaysToSteep As System.Windows.Forms.Label
    Friend WithEvents numDaysToSteep As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtRecipeName As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
