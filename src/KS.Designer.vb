<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KS
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSending = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblSending
        '
        Me.lblSending.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSending.Name = "lblSending"
        Me.lblSending.TabIndex = 0
        Me.lblSending.Text = "Sending the error report, please wait..."
        Me.lblSending.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 70)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblSending)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "KS"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sending"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSending As System.Windows.Forms.Label
End Class
