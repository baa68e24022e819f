' Declares the control fields of the BQ form and the handlers that set it up, filter keys and hand
' focus back when it closes. On load the form fixes its painting styles, binds Enter and Esc to
' two buttons and may switch to inherited scaling. When shown it copies default values from the
' UserPreference form into its own preference fields. It then fills flavor values in one of two
' ways: all twenty into MixCalculator when any of flavors 2 to 20 has a default, otherwise only
' its own single flavor box. Closing the form re-activates MixCalculator, so both forms are read
' and written through their default instances.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class BQ
    Inherits System.Windows.Forms.Form

#Region "member variables"
    Private C As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents so that handlers can attach to its events with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents price100 As C1.Win.C1Input.C1Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents price50 As C1.Win.C1Input.C1Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents price30 As C1.Win.C1Input.C1Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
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
    Friend WithEvents targetVGPct As System.Windows.Forms.TextBox
    Friend WithEvents targetPGPct As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog3 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents lblRounded As System.Windows.Forms.Label
    Friend WithEvents baseNicVG As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents baseNicPG As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BetterSplitButtonPrintSave As ComponentOwl.BetterSplitButton.BetterSplitButton
    Friend WithEvents Resizer1 As Softgroup.NetResize.NetResize
    Friend WithEvents RadioButtonL As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonML As System.Windows.Forms.RadioButton
    Friend WithEvents lblSizeUnits As System.Windows.Forms.Label
#End Region

#Region "Form events and handlers"

    Private Sub PrintLabel_FormClosing(sender As Object, e As FormClosingEventArgs)
        ' Only brings MixCalculator to the front; the close itself is not cancelled or changed.
        MixCalculator.Activate()
    End Sub

    ''' <summary>
    ''' When UserPreference.ShortLabel is set, the Enter key is swallowed before the focused control
    ''' treats it as typed input.
    ''' </summary>
    Private Sub PrintLabel_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        'allow e to be ignored
        If UserPreference.ShortLabel Then
            If e.KeyChar = Chr(13) Then
                ' Replacing Enter (character 13) with the null character stops a text box from
                ' receiving the carriage return; every other key passes through unchanged.
                e.KeyChar = Chr(0)
            End If
        End If
    End Sub

    Private Sub PrintLabel_Load(sender As Object, e As System.EventArgs)
        Me.DoubleBuffered = True
        With Me
#If DEBUG Then
            ' Comment this out so that it is easier to run the Visual Designer.
#Else
            ' These styles apply only to release builds, so debug builds keep the default painting
            ' behaviour. UserPaint is off, so the operating system still draws the controls, and
            ' ResizeRedraw is off, so resizing does not force a full repaint.
            Call SetStyle(ControlStyles.UserPaint, False)
            Call SetStyle(ControlStyles.AllPaintingInWmPaint, True)
            Call SetStyle(ControlStyles.DoubleBuffer, True)
            Call SetStyle(ControlStyles.ResizeRedraw, False)
#End If
            ' Enter clicks Button1 and Esc clicks Button4 anywhere on the form.
            .AcceptButton = .Button1
            .CancelButton = .Button4
            ' With Inherit, the form takes its scaling from its parent, and SetDefaultFont is then
            ' applied to the whole form.
            If UserPreference.FormInheritAutoScale Then
                .AutoScaleMode = Windows.Forms.AutoScaleMode.Inherit
                Call SetDefaultFont(Me)
            End If
        End With
    End Sub

    Private Sub PrintLabel_Shown(sender As Object, e As EventArgs)
        ' Both the text boxes and the numeric fields are filled from UserPreference text boxes
        ' each time the form is shown, so any edits made on this form are overwritten on the next
        ' showing. numPreference1 reads the same source as txtPreference1, and numPreference2
        ' reads txtDefault7.
        Me.txtPreference1.Text = UserPreference.txtDefault1.Text
        Me.txtPreference2.Text = UserPreference.txtDefault2.Text
        Me.txtPreference3.Text = UserPreference.txtDefault3.Text
        Me.txtPreference4.Text = UserPreference.txtDefault4.Text
        Me.txtPreference5.Text = UserPreference.txtDefault5.Text
        Me.txtPreference6.Text = UserPreference.txtDefault6.Text
        Me.numPreference1.Text = UserPreference.txtDefault1.Text
        Me.numPreference2.Text = UserPreference.txtDefault7.Text

        ' Or, not OrElse, is used, so all nineteen comparisons run. Flavor 1 is left out of the
        ' test, so the multi-flavor path is taken only when at least one of flavors 2 to 20 has a
        ' default.
        If UserPreference.txtDefaultFlavor2.Text <> "" Or
            UserPreference.txtDefaultFlavor3.Text <> "" Or
            UserPreference.txtDefaultFlavor4.Text <> "" Or
            UserPreference.txtDefaultFlavor5.Text <> "" Or
            UserPreference.txtDefaultFlavor6.Text <> "" Or
            UserPreference.txtDefaultFlavor7.Text <> "" Or
            UserPreference.txtDefaultFlavor8.Text <> "" Or
            UserPreference.txtDefaultFlavor9.Text <> "" Or
            UserPreference.txtDefaultFlavor10.Text <> "" Or
            UserPreference.txtDefaultFlavor11.Text <> "" Or
            UserPreference.txtDefaultFlavor12.Text <> "" Or
            UserPreference.txtDefaultFlavor13.Text <> "" Or
            UserPreference.txtDefaultFlavor14.Text <> "" Or
            UserPreference.txtDefaultFlavor15.Text <> "" Or
            UserPreference.txtDefaultFlavor16.Text <> "" Or
            UserPreference.txtDefaultFlavor17.Text <> "" Or
            UserPreference.txtDefaultFlavor18.Text <> "" Or
            UserPreference.txtDefaultFlavor19.Text <> "" Or
            UserPreference.txtDefaultFlavor20.Text <> "" Then
            ' In the multi-flavor case the single flavor label, percentage box, check box and
            ' picture on this form are hidden, and the values go to MixCalculator instead.
            Me.lblFlavor.Visible = False
            Me.lblFlavorPct.Visible = False
            Me.txtFlavorPct.Visible = False
            Me.chkFlavor.Visible = False
            Me.picFlavor.Visible = False
            ' Val parses the leading number in the text and returns 0 for an empty or non-numeric
            ' string. The percentage is then turned into a fraction; for example, "12.5" gives
            ' 12.5 / 100 = 0.125, and "" gives 0.
            MixCalculator.numFlavor1.Value = Val(UserPreference.txtDefaultFlavor1.Text) / 100
            MixCalculator.numFlavor2.Value = Val(UserPreference.txtDefaultFlavor2.Text) / 100
            MixCalculator.numFlavor3.Value = Val(UserPreference.txtDefaultFlavor3.Text) / 100
            MixCalculator.numFlavor4.Value = Val(UserPreference.txtDefaultFlavor4.Text) / 100
            MixCalculator.numFlavor5.Value = Val(UserPreference.txtDefaultFlavor5.Text) / 100
            MixCalculator.numFlavor6.Value = Val(UserPreference.txtDefaultFlavor6.Text) / 100
            MixCalculator.numFlavor7.Value = Val(UserPreference.txtDefaultFlavor7.Text) / 100
            MixCalculator.numFlavor8.Value = Val(UserPreference.txtDefaultFlavor8.Text) / 100
            MixCalculator.numFlavor9.Value = Val(UserPreference.txtDefaultFlavor9.Text) / 100
            MixCalculator.numFlavor10.Value = Val(UserPreference.txtDefaultFlavor10.Text) / 100
            MixCalculator.numFlavor11.Value = Val(UserPreference.txtDefaultFlavor11.Text) / 100
            MixCalculator.numFlavor12.Value = Val(UserPreference.txtDefaultFlavor12.Text) / 100
            MixCalculator.numFlavor13.Value = Val(UserPreference.txtDefaultFlavor13.Text) / 100
            MixCalculator.numFlavor14.Value = Val(UserPreference.txtDefaultFlavor14.Text) / 100
            MixCalculator.numFlavor15.Value = Val(UserPreference.txtDefaultFlavor15.Text) / 100
            MixCalculator.numFlavor16.Value = Val(UserPreference.txtDefaultFlavor16.Text) / 100
            MixCalculator.numFlavor17.Value = Val(UserPreference.txtDefaultFlavor17.Text) / 100
            MixCalculator.numFlavor18.Value = Val(UserPreference.txtDefaultFlavor18.Text) / 100
            MixCalculator.numFlavor19.Value = Val(UserPreference.txtDefaultFlavor19.Text) / 100
            MixCalculator.numFlavor20.Value = Val(UserPreference.txtDefaultFlavor20.Text) / 100
        Else
            ' Only flavor 1 is shown here, as a number normalised through Val: "7.50" becomes 7.5
            ' and is shown as "7.5", and an empty default shows "0".
            Me.txtFlavorPct.Text = CStr(Val(UserPreference.txtDefaultFlavor1.Text))
        End If
    End Sub

#End Region

End Class
