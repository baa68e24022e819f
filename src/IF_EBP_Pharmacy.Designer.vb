<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IF_EBP_Pharmacy
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IF_EBP_Pharmacy))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.C1Editor1 = New C1.Win.C1Editor.C1Editor()
        CType(Me.C1Editor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.PharmacyButton1
        Me.Button1.Location = New System.Drawing.Point(ConstantTable.GetInt32(18548), ConstantTable.GetInt32(18552))
        Me.Button1.Margin = New System.Windows.Forms.Padding(ConstantTable.GetInt32(18556))
        Me.Button1.Name = StringTable.GetString(9166)
        Me.Button1.Size = New System.Drawing.Size(ConstantTable.GetInt32(18560), ConstantTable.GetInt32(18564))
        Me.Button1.TabIndex = ConstantTable.GetInt32(18568)
        Me.Button1.Text = StringTable.GetString(28929)
        Me.Button1.TextAlign = CType(ConstantTable.GetInt32(18572), System.Drawing.ContentAlignment)
        Me.Button1.TextImageRelation = CType(ConstantTable.GetInt32(18576), System.Windows.Forms.TextImageRelation)
        Me.Button1.UseVisualStyleBackColor = ConstantTable.GetInt32(18580) <> 0
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.PharmacyButton2
        Me.Button2.Location = New System.Drawing.Point(ConstantTable.GetInt32(18584), ConstantTable.GetInt32(18588))
        Me.Button2.Margin = New System.Windows.Forms.Padding(ConstantTable.GetInt32(18592))
        Me.Button2.Name = StringTable.GetString(17498)
        Me.Button2.Size = New System.Drawing.Size(ConstantTable.GetInt32(18596), ConstantTable.GetInt32(18600))
        Me.Button2.TabIndex = ConstantTable.GetInt32(18604)
        Me.Button2.Text = StringTable.GetString(28996)
        Me.Button2.TextAlign = CType(ConstantTable.GetInt32(18608), System.Drawing.ContentAlignment)
        Me.Button2.TextImageRelation = CType(ConstantTable.GetInt32(18612), System.Windows.Forms.TextImageRelation)
        Me.Button2.UseVisualStyleBackColor = ConstantTable.GetInt32(18616) <> 0
        '
        'C1Editor1
        '
        Me.C1Editor1.Font = New System.Drawing.Font(StringTable.GetString(7425), ConstantTable.GetSingle(18620), CType(ConstantTable.GetInt32(18624), System.Drawing.FontStyle), CType(ConstantTable.GetInt32(18628), System.Drawing.GraphicsUnit), CByte(ConstantTable.GetInt32(18632)))
        Me.C1Editor1.Location = New System.Drawing.Point(ConstantTable.GetInt32(18636), ConstantTable.GetInt32(18640))
        Me.C1Editor1.Margin = New System.Windows.Forms.Padding(ConstantTable.GetInt32(18644), ConstantTable.GetInt32(18648), ConstantTable.GetInt32(18652), ConstantTable.GetInt32(18656))
        Me.C1Editor1.MinimumSize = New System.Drawing.Size(ConstantTable.GetInt32(18660), ConstantTable.GetInt32(18664))
        Me.C1Editor1.Name = StringTable.GetString(29039)
        Me.C1Editor1.ReadOnly = ConstantTable.GetInt32(18668) <> 0
        Me.C1Editor1.Size = New System.Drawing.Size(ConstantTable.GetInt32(18672), ConstantTable.GetInt32(18676))
        Me.C1Editor1.TabIndex = ConstantTable.GetInt32(18680)
        Me.C1Editor1.Text = resources.GetString(StringTable.GetString(29058))
        Me.C1Editor1.Xml = resources.GetString(StringTable.GetString(29087))
        '
        'IF_EBP_Pharmacy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(ConstantTable.GetSingle(18684), ConstantTable.GetSingle(18688))
        Me.AutoScaleMode = CType(ConstantTable.GetInt32(18692), System.Windows.Forms.AutoScaleMode)
        Me.AutoSize = ConstantTable.GetInt32(18696) <> 0
        Me.AutoSizeMode = CType(ConstantTable.GetInt32(18700), System.Windows.Forms.AutoSizeMode)
        Me.ClientSize = New System.Drawing.Size(ConstantTable.GetInt32(18704), ConstantTable.GetInt32(18708))
        Me.ControlBox = ConstantTable.GetInt32(18712) <> 0
        Me.Controls.Add(Me.C1Editor1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font(StringTable.GetString(7425), ConstantTable.GetSingle(18716), CType(ConstantTable.GetInt32(18720), System.Drawing.FontStyle), CType(ConstantTable.GetInt32(18724), System.Drawing.GraphicsUnit), CByte(ConstantTable.GetInt32(18728)))
        Me.FormBorderStyle = CType(ConstantTable.GetInt32(18732), System.Windows.Forms.FormBorderStyle)
        Me.Icon = CType(resources.GetObject(StringTable.GetString(29114)), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(ConstantTable.GetInt32(18736))
        Me.Name = StringTable.GetString(29135)
        Me.ShowIcon = ConstantTable.GetInt32(18740) <> 0
        Me.ShowInTaskbar = ConstantTable.GetInt32(18744) <> 0
        Me.StartPosition = CType(ConstantTable.GetInt32(18748), System.Windows.Forms.FormStartPosition)
        Me.Text = StringTable.GetString(29152)
        Me.TopMost = ConstantTable.GetInt32(18752) <> 0
        CType(Me.C1Editor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(ConstantTable.GetInt32(18756) <> 0)

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents C1Editor1 As C1.Win.C1Editor.C1Editor
End Class
