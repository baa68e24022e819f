' Declares the designer-built form D, its controls and two per-instance flags. The constructor
' builds the controls, and Dispose releases them. Each control field is declared WithEvents, so
' handlers written with Handles clauses stay attached to whatever object the field holds. The WS
' and SS flags are set once for each instance, while it is being constructed, from two XV.W
' values.
Imports ComponentOwl.BetterSplitButton

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class D
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The field initializers for WS and SS run before this body, so both flags are already set
    ''' when InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws, so
        ' the window handle is still released.
        Try
            ' When disposing is False the call comes from finalization, and other managed objects
            ' must not be touched, so the container is skipped.
            If disposing Then
                ' components stays Nothing unless the designer created a container for components
                ' that need disposal, so the check avoids a NullReferenceException.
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

    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a new object to one of them moves
    ''' its Handles-bound event handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents BatchItems As ListView
    Friend WithEvents ColumnHeader0 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Separator1 As LineSeparator
    Friend WithEvents cBulkProd As C1.Win.C1Input.C1Label
    Friend WithEvents cRawMat As C1.Win.C1Input.C1Label
    Friend WithEvents cInProcTesting As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cCostDays As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cDays As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents cQCCost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cOpCost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cProdTime As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents cPackage As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Markup As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label11 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Separator2 As LineSeparator
    Friend WithEvents Button3 As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents PrintStructuredCostReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintWindowAsisToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cTotalOpsCost As C1.Win.C1Input.C1Label
    Friend WithEvents Button4 As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents rMarkupBottle As C1.Win.C1Input.C1Label
    Friend WithEvents rMarkupBatch As C1.Win.C1Input.C1Label
    Friend WithEvents cFinishing As C1.Win.C1Input.C1Label
    Friend WithEvents Label19 As Label
    Friend WithEvents rTotalunits As C1.Win.C1Input.C1Label
    Friend WithEvents Label20 As Label
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Button7 As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents filename As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents cShipCost As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label18 As Label
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
    Friend WithEvents lblMixingSupplyCost As Label
    Friend WithEvents cMixingSupply As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents BetterSplitButtonReporting As ComponentOwl.BetterSplitButton.BetterSplitButton
    Friend WithEvents chkAdjustInventoryOnCalculate As CheckBox
    Friend WithEvents ColumnHeader4 As ColumnHeader

    ''' <summary>
    ''' WS holds a boxed Boolean, not a number: for example, if XV.W(18540) returns 5 it is True,
    ''' and if it returns 0 it is False. It is read only once per form instance, so later changes to
    ''' XV.W do not update it. Because its type is Object, code that uses it is late-bound.
    ''' </summary>
    Public WS As Object = XV.W(18540) <> 0

    ''' <summary>
    ''' SS follows the same rule as WS, reading XV.W(18544) once when the form is constructed.
    ''' </summary>
    Public SS As Object = XV.W(18544) <> 0
End Class
