<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FootprintUserControl
	''' <summary> 
	''' Required designer variable.
	''' </summary>
	Private components As System.ComponentModel.IContainer

	''' <summary> 
	''' Clean up any resources being used.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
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

	' InitializeComponent is required for the Windows Form Designer.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.SuspendLayout()
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
		Me.Margin = New System.Windows.Forms.Padding(4)
		Me.Name = "FootprintUserControl"
		Me.Size = New System.Drawing.Size(150, 2)
		Me.TabStop = False
		Me.ResumeLayout(False)
	End Sub

End Class
