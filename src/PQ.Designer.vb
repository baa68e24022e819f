<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PQ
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


    'The components variable is required by the Windows Form Designer.
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button13 = New System.Windows.Forms.Button()
        Me.txtBold = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.NotesInsImg = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BigNotes = New System.Windows.Forms.RichTextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ColorEdit1 = New DevExpress.XtraEditors.ColorEdit()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenNotesImg = New System.Windows.Forms.OpenFileDialog()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.ContextMenuStripText = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InsertDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertDateTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertRecipeNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnNotesExtraFeatures = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.ColorEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripText.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowSelection = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'Button13
        '
        Me.Button13.AutoSize = True
        Me.Button13.BackgroundImage = My.Resources.Italic
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button13.Location = New System.Drawing.Point(135, 0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(27, 27)
        Me.Button13.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Button13, "Italic")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'txtBold
        '
        Me.txtBold.AutoSize = True
        Me.txtBold.BackgroundImage = My.Resources.Bold
        Me.txtBold.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.txtBold.Location = New System.Drawing.Point(0, 0)
        Me.txtBold.Name = "txtBold"
        Me.txtBold.Size = New System.Drawing.Size(27, 27)
        Me.txtBold.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtBold, "Bold")
        Me.txtBold.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.AutoSize = True
        Me.Button12.BackgroundImage = My.Resources.Lock
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button12.Location = New System.Drawing.Point(162, 0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(27, 27)
        Me.Button12.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Button12, "Read Only")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.BackgroundImage = My.Resources.Print
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button2.Location = New System.Drawing.Point(54, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(27, 27)
        Me.Button2.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button2, "Print")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.AutoSize = True
        Me.Button14.BackgroundImage = My.Resources.Strikeout
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button14.Location = New System.Drawing.Point(108, 0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(27, 27)
        Me.Button14.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Button14, "Strikeout")
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.AutoSize = True
        Me.Button16.BackgroundImage = My.Resources.Font
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button16.Location = New System.Drawing.Point(324, 0)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(27, 27)
        Me.Button16.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Button16, "Font")
        Me.Button16.UseVisualStyleBackColor = True
        '
        'NotesInsImg
        '
        Me.NotesInsImg.AutoSize = True
        Me.NotesInsImg.BackgroundImage = My.Resources.InsertImage
        Me.NotesInsImg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NotesInsImg.Location = New System.Drawing.Point(243, 0)
        Me.NotesInsImg.Name = "NotesInsImg"
        Me.NotesInsImg.Size = New System.Drawing.Size(80, 27)
        Me.NotesInsImg.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.NotesInsImg, "Insert Image")
        Me.NotesInsImg.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BigNotes, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(632, 355)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'BigNotes
        '
        Me.BigNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BigNotes.Location = New System.Drawing.Point(0, 27)
        Me.BigNotes.Name = "BigNotes"
        Me.BigNotes.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.BigNotes.Size = New System.Drawing.Size(632, 328)
        Me.BigNotes.TabIndex = 0
        Me.BigNotes.Text = ""
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.ColumnCount = 15
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.txtBold, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button12, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button2, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button13, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button14, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button4, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button3, 13, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.NotesInsImg, 9, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button16, 12, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ColorEdit1, 8, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnNotesExtraFeatures, 3, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(345, 27)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.Image = My.Resources.Save
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(189, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(27, 27)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Save Notes to File"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = "Cancel"
        Me.Button3.AccessibleName = "Cancel"
        Me.Button3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button3.AutoSize = True
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Image = My.Resources.Cancel
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(351, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(27, 27)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "Cancel"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = "Save and Close"
        Me.Button1.AccessibleName = "Save and Close"
        Me.Button1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button1.AutoSize = True
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Ok
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(27, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(27, 27)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Save && Close"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ColorEdit1
        '
        Me.ColorEdit1.EditValue = System.Drawing.Color.Empty
        Me.ColorEdit1.Location = New System.Drawing.Point(216, 0)
        Me.ColorEdit1.Name = "ColorEdit1"
        Me.ColorEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorEdit1.Properties.ShowSystemColors = False
        Me.ColorEdit1.Size = New System.Drawing.Size(27, 20)
        Me.ColorEdit1.TabIndex = 3
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem, Me.ResetToDefaultsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(168, 48)
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'ResetToDefaultsToolStripMenuItem
        '
        Me.ResetToDefaultsToolStripMenuItem.Name = "ResetToDefaultsToolStripMenuItem"
        Me.ResetToDefaultsToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ResetToDefaultsToolStripMenuItem.Text = "Reset to Defaults"
        '
        'OpenNotesImg
        '
        Me.OpenNotesImg.Multiselect = True
        Me.OpenNotesImg.RestoreDirectory = True
        '
        'Resizer1
        '
        Me.Resizer1.Enabled = True
        Me.Resizer1.IncludeFonts = True
        Me.Resizer1.ParentControl = Me
        '
        'ContextMenuStripText
        '
        Me.ContextMenuStripText.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStripText.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertDateToolStripMenuItem, Me.InsertTimeToolStripMenuItem, Me.InsertDateTimeToolStripMenuItem, Me.InsertRecipeNameToolStripMenuItem})
        Me.ContextMenuStripText.Name = "NotesText"
        Me.ContextMenuStripText.Size = New System.Drawing.Size(169, 92)
        '
        'InsertDateToolStripMenuItem
        '
        Me.InsertDateToolStripMenuItem.Name = "InsertDateToolStripMenuItem"
        Me.InsertDateToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.InsertDateToolStripMenuItem.Text = "Insert Date"
        '
        'InsertTimeToolStripMenuItem
        '
        Me.InsertTimeToolStripMenuItem.Name = "InsertTimeToolStripMenuItem"
        Me.InsertTimeToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.InsertTimeToolStripMenuItem.Text = "Insert Time"
        '
        'InsertDateTimeToolStripMenuItem
        '
        Me.InsertDateTimeToolStripMenuItem.Name = "InsertDateTimeToolStripMenuItem"
        Me.InsertDateTimeToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.InsertDateTimeToolStripMenuItem.Text = "Insert Date & Time"
        '
        'InsertRecipeNameToolStripMenuItem
        '
        Me.InsertRecipeNameToolStripMenuItem.Name = "InsertRecipeNameToolStripMenuItem"
        Me.InsertRecipeNameToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.InsertRecipeNameToolStripMenuItem.Text = "Insert Recipe Name"
        '
        'btnNotesExtraFeatures
        '
        Me.btnNotesExtraFeatures.BackgroundImage = My.Resources.More
        Me.btnNotesExtraFeatures.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnNotesExtraFeatures.ContextMenuStrip = Me.ContextMenuStripText
        Me.btnNotesExtraFeatures.Location = New System.Drawing.Point(81, 0)
        Me.btnNotesExtraFeatures.Name = "btnNotesExtraFeatures"
        Me.btnNotesExtraFeatures.Size = New System.Drawing.Size(27, 27)
        Me.btnNotesExtraFeatures.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btnNotesExtraFeatures, "More Features")
        Me.btnNotesExtraFeatures.UseVisualStyleBackColor = True
        '
        'PQ
        '
        Me.AccessibleDescription = "Notes Editor"
        Me.AccessibleName = "Notes Editor"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(632, 355)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(400, 200)
        Me.Name = "PQ"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Large Notes"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.ColorEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripText.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FontDialog1 As FontDialog
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents BigNotes As RichTextBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents txtBold As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents FontToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ResetToDefaultsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button4 As Button
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents ColorEdit1 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents NotesInsImg As Button
    Friend WithEvents OpenNotesImg As OpenFileDialog
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
    Friend WithEvents ContextMenuStripText As ContextMenuStrip
    Friend WithEvents InsertDateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InsertTimeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InsertDateTimeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InsertRecipeNameToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btnNotesExtraFeatures As Button
End Class
