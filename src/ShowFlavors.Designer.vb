<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ShowFlavors
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ShowFlavors))
        Me.lstFlavors = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.BetterSplitButtonReporting = New ComponentOwl.BetterSplitButton.BetterSplitButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintStructuredCostReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintWindowAsisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintWindowAsIsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblTotalAmount = New System.Windows.Forms.Label()
        Me.lblActualTotal = New System.Windows.Forms.Label()
        Me.numBottleSize = New System.Windows.Forms.NumericUpDown()
        Me.lblBottleSizeInML = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.chkAutosizeColumns = New System.Windows.Forms.CheckBox()
        Me.lblMLL = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.numBottleSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstFlavors
        '
        Me.lstFlavors.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader2})
        Me.lstFlavors.Location = New System.Drawing.Point(0, 0)
        Me.lstFlavors.Name = "lstFlavors"
        Me.lstFlavors.Size = New System.Drawing.Size(752, 457)
        Me.lstFlavors.TabIndex = 43
        Me.lstFlavors.UseCompatibleStateImageBehavior = False
        Me.lstFlavors.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Flavor"
        Me.ColumnHeader1.Width = 300
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Cost Share"
        Me.ColumnHeader5.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Amount"
        Me.ColumnHeader2.Width = 100
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(690, 506)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(59, 23)
        Me.btnClose.TabIndex = 45
        Me.btnClose.Text = "Cancel"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'BetterSplitButtonReporting
        '
        Me.BetterSplitButtonReporting.AutoSize = True
        Me.BetterSplitButtonReporting.ContextMenuStrip = Me.ContextMenuStrip1
        Me.BetterSplitButtonReporting.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BetterSplitButtonReporting.Location = New System.Drawing.Point(91, 507)
        Me.BetterSplitButtonReporting.Name = "BetterSplitButtonReporting"
        Me.BetterSplitButtonReporting.Size = New System.Drawing.Size(152, 23)
        Me.BetterSplitButtonReporting.TabIndex = 46
        Me.BetterSplitButtonReporting.Text = "Print"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintStructuredCostReportToolStripMenuItem, Me.PrintWindowAsisToolStripMenuItem, Me.PrintWindowAsIsToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(218, 70)
        '
        'PrintStructuredCostReportToolStripMenuItem
        '
        Me.PrintStructuredCostReportToolStripMenuItem.Name = "PrintStructuredCostReportToolStripMenuItem"
        Me.PrintStructuredCostReportToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.PrintStructuredCostReportToolStripMenuItem.Text = "Print structured"
        '
        'PrintWindowAsisToolStripMenuItem
        '
        Me.PrintWindowAsisToolStripMenuItem.Name = "PrintWindowAsisToolStripMenuItem"
        Me.PrintWindowAsisToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.PrintWindowAsisToolStripMenuItem.Text = "Print window as is"
        '
        'PrintWindowAsIsToolStripMenuItem1
        '
        Me.PrintWindowAsIsToolStripMenuItem1.Name = "PrintWindowAsIsToolStripMenuItem1"
        Me.PrintWindowAsIsToolStripMenuItem1.Size = New System.Drawing.Size(217, 22)
        Me.PrintWindowAsIsToolStripMenuItem1.Text = "Print window as csv"
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTotalAmount.Location = New System.Drawing.Point(3, 466)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.Size = New System.Drawing.Size(65, 24)
        Me.lblTotalAmount.TabIndex = 49
        Me.lblTotalAmount.Text = "Label1"
        '
        'lblActualTotal
        '
        Me.lblActualTotal.Location = New System.Drawing.Point(3, 492)
        Me.lblActualTotal.Name = "lblActualTotal"
        Me.lblActualTotal.Size = New System.Drawing.Size(65, 24)
        Me.lblActualTotal.TabIndex = 50
        Me.lblActualTotal.Text = "Label2"
        '
        'numBottleSize
        '
        Me.numBottleSize.Location = New System.Drawing.Point(528, 468)
        Me.numBottleSize.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numBottleSize.Name = "numBottleSize"
        Me.numBottleSize.Size = New System.Drawing.Size(44, 20)
        Me.numBottleSize.TabIndex = 47
        '
        'lblBottleSizeInML
        '
        Me.lblBottleSizeInML.Location = New System.Drawing.Point(352, 475)
        Me.lblBottleSizeInML.Name = "lblBottleSizeInML"
        Me.lblBottleSizeInML.Size = New System.Drawing.Size(166, 13)
        Me.lblBottleSizeInML.TabIndex = 48
        Me.lblBottleSizeInML.Text = "Volume of bottles and canisters"
        '
        'Resizer1
        '
        Me.Resizer1.CommonKeys = False
        Me.Resizer1.Enabled = True
        Me.Resizer1.KeepContainerPosition = True
        Me.Resizer1.ParentControl = Me
        '
        'PrintForm1
        '
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'chkAutosizeColumns
        '
        Me.chkAutosizeColumns.AutoSize = True
        Me.chkAutosizeColumns.Location = New System.Drawing.Point(665, 472)
        Me.chkAutosizeColumns.Name = "chkAutosizeColumns"
        Me.chkAutosizeColumns.Size = New System.Drawing.Size(116, 17)
        Me.chkAutosizeColumns.TabIndex = 51
        Me.chkAutosizeColumns.Text = "Siilauto / Breedauto"
        Me.chkAutosizeColumns.UseVisualStyleBackColor = True
        '
        'lblMLL
        '
        Me.lblMLL.AutoSize = True
        Me.lblMLL.Location = New System.Drawing.Point(424, 495)
        Me.lblMLL.Name = "lblMLL"
        Me.lblMLL.Size = New System.Drawing.Size(80, 33)
        Me.lblMLL.TabIndex = 52
        Me.lblMLL.Text = "Hidden. Used to test MessageBox functionality"
        '
        'ShowFlavors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(752, 541)
        Me.Controls.Add(Me.lblMLL)
        Me.Controls.Add(Me.chkAutosizeColumns)
        Me.Controls.Add(Me.lblBottleSizeInML)
        Me.Controls.Add(Me.numBottleSize)
        Me.Controls.Add(Me.lblActualTotal)
        Me.Controls.Add(Me.lblTotalAmount)
        Me.Controls.Add(Me.BetterSplitButtonReporting)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lstFlavors)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MinimizeBox = False
        Me.Name = "ShowFlavors"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "List of flavor amounts"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.numBottleSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lstFlavors As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents btnClose As Button
    Friend WithEvents BetterSplitButtonReporting As ComponentOwl.BetterSplitButton.BetterSplitButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents PrintStructuredCostReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintWindowAsisToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lblTotalAmount As Label
    Friend WithEvents lblActualTotal As Label
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents numBottleSize As NumericUpDown
    Friend WithEvents lblBottleSizeInML As Label
    Friend WithEvents PrintWindowAsIsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents chkAutosizeColumns As CheckBox
    Friend WithEvents lblMLL As Label
End Class
