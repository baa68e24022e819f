' Declares the designer-side half of the BQ form: each control or component the form uses is held
' in a Friend WithEvents field, a few loose Object fields carry extra state, and two of them are
' filled from the string table whenever an instance is built. Construction runs those field
' initializers first and then InitializeComponent, which builds and wires the controls. Disposal
' releases the components container before handing off to the base form.
Imports C1.Win.C1Chart
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Drawing.Printing


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class BQ
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class bind to these controls with Handles clauses, and
    ''' assigning a new object to a field moves those handlers to the new instance automatically.
    ''' </summary>
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents price100 As C1.Win.C1Input.C1Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents price50 As C1.Win.C1Input.C1Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents price30 As C1.Win.C1Input.C1Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' Three printing objects sit side by side: a form-image printer, a PrintDocument and a preview
    ''' dialog, which can show whichever PrintDocument is assigned to it.
    ''' </summary>
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents MultBut As System.Windows.Forms.Button
    Friend WithEvents UseMultiple As System.Windows.Forms.CheckBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents PrintAsTextListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PGASize As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents PGACost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents rPGAPerMl As C1.Win.C1Input.C1Label
    Friend WithEvents rPGACost As C1.Win.C1Input.C1Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents SaveChartAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents rNicCost As C1.Win.C1Input.C1Label
    Friend WithEvents targetVGPct As TextBox
    Friend WithEvents targetPGPct As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog3 As SaveFileDialog
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents lblRounded As System.Windows.Forms.Label
    Friend WithEvents baseNicVG As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents baseNicPG As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BetterSplitButtonPrintSave As ComponentOwl.BetterSplitButton.BetterSplitButton
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
    Friend WithEvents RadioButtonL As RadioButton
    Friend WithEvents RadioButtonML As RadioButton
    Friend WithEvents lblSizeUnits As System.Windows.Forms.Label

    ''' <summary>
    ''' These four fields have no initializer, so each starts as Nothing; because they are typed
    ''' Object, member access on them is late-bound and resolved only at run time.
    ''' </summary>
    Public _close As Object
    Public _share As Object
    Public _Ctrl As Object
    Public _option As Object
    ''' <summary>
    ''' Both values are read from the string table with fixed arguments and are assigned on every
    ''' construction. Field initializers run before the body of Sub New, so the table is read before
    ''' InitializeComponent and every control field is still Nothing at that point.
    ''' </summary>
    Public _field As Object = StringTable.GetString(94288)
    Public _domain As Object = StringTable.GetString(94292)

    ''' <summary>
    ''' Code added here must come after InitializeComponent, because every control field is still
    ''' Nothing until that call runs.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures MyBase.Dispose still runs if disposing the container throws, so the
        ' base form's handle and resources are released either way.
        Try
            ' When disposing is False the call comes from finalization and managed objects must
            ' not be touched; components can also be Nothing when no container was created.
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
