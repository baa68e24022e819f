<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class YQ
#Region "Windows Form Designer generated code "
	Public Sub New()
		InitializeComponent()
	End Sub
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing Then
				If Not components Is Nothing Then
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
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(YQ))
		Me.OtherChart = New C1.Win.C1Chart.C1Chart
		Me.OKBut = New System.Windows.Forms.Button
		Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
		CType(Me.OtherChart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.OtherChart.Location = New System.Drawing.Point(8, 8)
		Me.OtherChart.Name = "OtherChart"
		Me.OtherChart.PropBag = resources.GetString("OtherChart.PropBag")
		Me.OtherChart.Size = New System.Drawing.Size(560, 360)
		Me.OtherChart.TabIndex = 2
		Me.OKBut.BackColor = System.Drawing.SystemColors.Control
		Me.OKBut.Size = New System.Drawing.Size(73, 25)
		Me.OKBut.Location = New System.Drawing.Point(488, 383)
		Me.OKBut.TabIndex = 1
		Me.OKBut.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OKBut.Name = "OKBut"
		Me.OKBut.Text = "OK"
		Me.Resizer1.ParentControl = Me
		Me.AcceptButton = Me.OKBut
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(574, 419)
		Me.Controls.Add(OKBut)
		Me.Controls.Add(OtherChart)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("YQ.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(176, 181)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "YQ"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "My Super Amazing Graph Form"
		CType(Me.OtherChart, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
	Friend WithEvents OtherChart As C1.Win.C1Chart.C1Chart
	Friend WithEvents OKBut As System.Windows.Forms.Button
	Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
#End Region 
End Class
