' A Windows Forms window for mixing liquid recipes: base nicotine, target amount and strength,
' PG/VG ratios, and named flavor rows, with menus for files, printing, export, calculators and
' help. Every control is a WithEvents field, so event handlers in the other part of this partial
' class attach through Handles clauses. Background workers paired with UI timers run checks off
' the UI thread, and their results come back to the window through worker events. Two user32
' imports let the window register and clear a reason text that Windows shows at shutdown. Public
' and Shared fields hold state read and written by code outside these declarations.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Math
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.Threading
Imports DevExpress.XtraReports.UI
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each menu item is its own WithEvents field, so assigning a new instance at run time moves
    ''' any Handles subscriptions to the new object and leaves the old one without handlers.
    ''' </summary>
    Friend WithEvents NewRecipeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveRecipeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveRecipeAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators only draw a divider in their menu; they raise no click handling and hold no
    ''' state.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintReceipeCardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NicotineCombineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlavorPercentageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralTipsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WarningsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A GroupBox is a container, so controls placed inside it move, hide and disable together with
    ''' it.
    ''' </summary>
    Friend WithEvents boxDefaults As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox stores only a string, so any code that computes with it must parse the text; the
    ''' control enforces no numeric format or range, and empty or non-numeric input reaches the
    ''' parser as typed.
    ''' </summary>
    Friend WithEvents baseNicPct As System.Windows.Forms.TextBox

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other target fields this is plain text, so its value means nothing to a calculation
    ''' until parsed.
    ''' </summary>
    Friend WithEvents targetPGA As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' The amount entered here is free text as well; zero or blank input is not stopped by the
    ''' control itself.
    ''' </summary>
    Friend WithEvents targetAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Free text, converted by whatever reads it; the TextBox adds no unit or bounds.
    ''' </summary>
    Friend WithEvents targetNicMg As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' The VG and PG percentages are two independent text boxes, so the control types do nothing to
    ''' keep them summing to 100; any such rule must come from the handlers that read or write them.
    ''' </summary>
    Friend WithEvents targetPctVG As System.Windows.Forms.TextBox
    Friend WithEvents targetPctPG As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Flavor rows share one pattern of fields: a name box, a percentage box, PG and VG percentage
    ''' boxes, and a check box, numbered by row, each reached by its own field rather than through
    ''' an array.
    ''' </summary>
    Friend WithEvents flav1Pct As System.Windows.Forms.TextBox
    Friend WithEvents flav1Name As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Row fields for flavors five to seven follow the same per-row pattern as row one.
    ''' </summary>
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents flav7Pct As System.Windows.Forms.TextBox
    Friend WithEvents flav7Name As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents flav6Pct As System.Windows.Forms.TextBox
    Friend WithEvents flav6Name As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents flav5Pct As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Numbered menu items are separate fields; the number in a name is only part of the
    ''' identifier, so code cannot reach them by index and each needs its own Handles clause or
    ''' AddHandler.
    ''' </summary>
    Friend WithEvents MgToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The ratio items are ordinary menu items too; their captions and click behavior come from the
    ''' designer setup and handlers, not from these declarations.
    ''' </summary>
    Friend WithEvents VG20PGToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem45 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VG40PGToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VG60PGToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VG80PGToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem54 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem55 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem56 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem57 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem58 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem59 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem61 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem62 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem63 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip appears only on controls whose ContextMenuStrip property points at it, or
    ''' where code shows it explicitly.
    ''' </summary>
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MgToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MgToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAdditionalPGVGCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAdditionalNicotineCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The main menu bar. Items whose names end in 1, such as NewRecipeToolStripMenuItem1, are
    ''' distinct objects from the unsuffixed fields declared above, so a handler bound to one does
    ''' not fire when the other is clicked.
    ''' </summary>
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewRecipeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenRecipeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveRecipeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveRecipeAsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintRecipeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsRecipeCardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsSeenOnScreenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsTextListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintBottleLabelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintSetupToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortableDocumentFormatpdfToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommaSeperatedValuescsvToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcelWorkbookxlsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Edit commands are plain menu items; they act on a text box only through handlers that call
    ''' its Undo, Cut, Copy, Paste or SelectAll methods.
    ''' </summary>
    Friend WithEvents UndoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    ''' <summary>
    ''' Per-row PG and VG boxes and the row check box for flavor seven; the check box raises
    ''' CheckedChanged whether the user or code changes its state.
    ''' </summary>
    Friend WithEvents flav7VGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav7PGPct As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CheckedChanged runs when code sets Checked as well as on a click, so a handler that itself
    ''' sets Checked on another box can trigger a chain of events.
    ''' </summary>
    Friend WithEvents flav7Check As System.Windows.Forms.CheckBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents flav6VGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav6PGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav6Check As System.Windows.Forms.CheckBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents flav5VGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav5PGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav5Check As System.Windows.Forms.CheckBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents flav4VGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav4Check As System.Windows.Forms.CheckBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents flav3VGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav3PGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav3Check As System.Windows.Forms.CheckBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents flav2VGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav2PGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav2Check As System.Windows.Forms.CheckBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents flav1VGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav1PGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav1Check As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ShowDialog returns a DialogResult, and FileName holds a chosen path only when that result is
    ''' OK; on Cancel it keeps its earlier value.
    ''' </summary>
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' A PrintDocument raises PrintPage once per page after Print is called; a handler must set
    ''' HasMorePages to True to get another page, otherwise printing stops after the current one.
    ''' </summary>
    Friend WithEvents PrintDocumentGraphical As System.Drawing.Printing.PrintDocument
    Friend WithEvents OnTheInternetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ECFLorannColorCodeChartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ECFTPARecommendedPercentagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConversionTablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RecipesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JuicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EjuicerecipescomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewExportedFileAfterCreationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ECFTestToDetermineNicotinePercentageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlanteOfTheVapesRecipesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Label only displays text; code that needs the shown value back must keep it elsewhere or
    ''' parse Text.
    ''' </summary>
    Friend WithEvents lblFileLabel As System.Windows.Forms.Label
    Friend WithEvents PG70VGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Clicking a LinkLabel raises LinkClicked; it opens nothing by itself.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' The check box state is read by code at calculation time, and toggling it raises
    ''' CheckedChanged, which also fires for programmatic changes.
    ''' </summary>
    Friend WithEvents UsePrecise As System.Windows.Forms.CheckBox
    Friend WithEvents MakeADonationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip5 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents FullToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleResultListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A second, independent PrintDocument: its page settings and PrintPage handler are separate
    ''' from the graphical one, so changes to one do not carry over.
    ''' </summary>
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lblGramsTitle As System.Windows.Forms.Label
    ''' <summary>
    ''' A task dialog component from the C1 library; the captions and buttons shown come from its
    ''' design-time setup.
    ''' </summary>
    Friend WithEvents NewRecipeMsg As C1.Win.C1Win7Pack.C1TaskDialog
    Friend WithEvents ShowBigNotes As System.Windows.Forms.Button
    Friend WithEvents Label74 As System.Windows.Forms.Label
    ''' <summary>
    ''' The totals are shown as label text, so reading them back into numbers needs parsing, and the
    ''' labels do not update on their own when inputs change.
    ''' </summary>
    Friend WithEvents totPct As System.Windows.Forms.Label
    Friend WithEvents totDrops As System.Windows.Forms.Label
    Friend WithEvents totMl As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents OpenRecipeMsg As C1.Win.C1Win7Pack.C1TaskDialog
    Friend WithEvents IncludeGramsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IncludeGramsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' One ToolTip component serves many controls, each registered through SetToolTip with its own
    ''' text.
    ''' </summary>
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents CostOfMixingJuicingCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolboxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CombineNicotineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlavorPercentageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifyExistingJuiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAdditionalFlavoringToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAdditionalNicotineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddAdditionalPGVGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuickCalcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OhmsLawCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherCalculationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindMlOf2DifferentJuicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindPGVGLevelAfterMixing2LiquidsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindAmountOfLiquid2ToAddTo1ToFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NotepadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents flav9VGPct As System.Windows.Forms.TextBox
    Friend WithEvents flav9PGPct As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Three separate hot key components from the LogicNP library, each configured and handled on
    ''' its own.
    ''' </summary>
    Friend WithEvents SystemHotKey As LogicNP.ShellObjects.SystemHotKey
    Friend WithEvents SystemHotKey2 As LogicNP.ShellObjects.SystemHotKey
    Friend WithEvents SystemHotKey3 As LogicNP.ShellObjects.SystemHotKey
    Friend WithEvents NicotineConsumptionAndNeedsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A BackgroundWorker runs DoWork on a thread-pool thread, so that handler must not touch
    ''' controls directly. RunWorkerCompleted and ProgressChanged are raised on the UI thread when
    ''' the worker was started from it, and calling RunWorkerAsync while IsBusy is True throws
    ''' InvalidOperationException.
    ''' </summary>
    Friend WithEvents UpdateChecker As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Same threading rules as the other workers: work in DoWork off the UI thread, and control
    ''' updates in the completion or progress events.
    ''' </summary>
    Friend WithEvents KeyChecker As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnNotesExtraFeatures As System.Windows.Forms.Button
    ''' <summary>
    ''' Context menu with insert commands for text fields; it shows on any control whose
    ''' ContextMenuStrip property points at it.
    ''' </summary>
    Friend WithEvents ContextMenuStripText As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InsertDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertDateTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertRecipeNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SteepingEJuicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Another BackgroundWorker; its DoWork runs off the UI thread, so results reach the window
    ''' through its completion event.
    ''' </summary>
    Friend WithEvents CheckSteepStatus As System.ComponentModel.BackgroundWorker
    Friend WithEvents SuppliersRolodexModuleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutCommercialAddinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Panel groups buttons so they can be shown, hidden or laid out as one unit.
    ''' </summary>
    Friend WithEvents buttonsPanel As System.Windows.Forms.Panel
    Friend WithEvents HighlightCol As System.Windows.Forms.CheckBox
    Friend WithEvents Highlight As System.Windows.Forms.CheckBox
    Friend WithEvents PasswordDialog As DialogExtender.InputDialog
    ''' <summary>
    ''' A C1 super tooltip component, separate from ToolTip2, so text assigned to one does not
    ''' appear through the other.
    ''' </summary>
    Friend WithEvents IngTooltip As C1.Win.C1SuperTooltip.C1SuperTooltip
    ''' <summary>
    ''' A worker for network dataset refresh that follows the same IsBusy and UI-thread rules as the
    ''' other workers.
    ''' </summary>
    Friend WithEvents NetworkUpdateDataset As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread and keeps ticking while Enabled, so a
    ''' Tick handler that starts a worker must check IsBusy or risk an exception when a run is still
    ''' in progress.
    ''' </summary>
    Friend WithEvents NetworkUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents ForceDatabaseReloadFromNetworkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Ticks on the UI thread like the network timer; a long Tick handler blocks the window until
    ''' it returns.
    ''' </summary>
    Friend WithEvents CheckSteepStatusTimer As System.Windows.Forms.Timer

    ''' <summary>
    ''' A third PrintDocument with its own settings and PrintPage handler.
    ''' </summary>
    Friend WithEvents printtest As System.Drawing.Printing.PrintDocument

    Friend WithEvents SpecialCalculatorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Written with the short type name, which resolves through the System.Windows.Forms import at
    ''' the top.
    ''' </summary>
    Friend WithEvents FlavorBaseCalculatorToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' Typed as the base Control class, so it can hold any control, and members of a derived
    ''' control need a cast.
    ''' </summary>
    Private EQA As System.Windows.Forms.Control

    ''' <summary>
    ''' Maps to user32 ShutdownBlockReasonCreate: given a window handle, it sets the text Windows
    ''' shows for this window during shutdown and returns False on failure. The MarshalAs attribute
    ''' sends the string as null-terminated UTF-16, overriding the ANSI default of a plain Declare.
    ''' Registering the text does not itself block shutdown.
    ''' </summary>
    Private Declare Function WNW Lib "user32.dll" Alias "ShutdownBlockReasonCreate" (ByVal C As System.IntPtr,
                                                                                  <MarshalAs(UnmanagedType.LPWStr)> ByVal A As String) As Boolean
    ''' <summary>
    ''' Maps to user32 ShutdownBlockReasonDestroy, which clears the reason text set for the same
    ''' window handle; it returns a Boolean success flag.
    ''' </summary>
    Private Declare Function SNW Lib "user32.dll" Alias "ShutdownBlockReasonDestroy" (ByVal C As System.IntPtr) As Boolean

    ''' <summary>
    ''' Declared As Object, so value types stored here are boxed and member calls on them are
    ''' late-bound unless cast.
    ''' </summary>
    Public XQA, CMA As Object

    ''' <summary>
    ''' Shared, so one value exists for the whole process and is reachable as AM.QMA without a form
    ''' instance.
    ''' </summary>
    Public Shared QMA As String

    ''' <summary>
    ''' Shared Booleans start as False and keep their value across every instance of the form.
    ''' </summary>
    Public Shared OMA As Boolean

    Public Shared IMA As Boolean
    ''' <summary>
    ''' Instance fields start at their defaults (False, Nothing) for each new form object.
    ''' </summary>
    Public FMA As Boolean
    Public YMA As String
    Public DMA As Boolean
    ''' <summary>
    ''' A Shared Object starts as Nothing and is shared by all instances.
    ''' </summary>
    Public Shared HMA As Object

    Public TVA As String



    Public MOA As Boolean

    ''' <summary>
    ''' A Shared Integer starts at 0 for the whole process.
    ''' </summary>
    Public Shared IOA As Integer
    Public Shared YOA As Boolean

    Public KOA As Object
    Public GOA As String

    Public XOA As Boolean
    Public ALA As Object
    Public SLA As Object
    ''' <summary>
    ''' Each name on this line is a separate Object field, and all start as Nothing.
    ''' </summary>
    Public ZLA, OLA, LLA, NLA As Object
    Public Shared ILA As Object
    Public Shared FLA As Boolean
    Public JLA As Boolean
    Public KLA As Boolean

    Public RLA As String
    Public GLA As String

    Public XLA As String
    Public Shared CNA, ANA As String
    ''' <summary>
    ''' A Shared Exception field holds one exception object for the process; none of these shared
    ''' fields has a lock, so writes from worker threads and reads on the UI thread are not
    ''' synchronized by these declarations.
    ''' </summary>
    Public Shared WNA As Exception
    Public Shared SNA As String
    Public QNA As Integer

    Public Shared ZNA As String
    Public ONA As Boolean

    Public JNA As String
    Public GNA As String

    Public OIA As String

    ''' <summary>
    ''' Dim at class level makes the field Private. It is typed as a DYMO label printer interface
    ''' and stays Nothing until assigned.
    ''' </summary>
    Dim LIA As DYMO.Label.Framework.IPrinter
    Dim NIA As Integer
    Public YIA As String

    Public MFA As String
    Public OFA As String
    Public NFA As String
    Public FFA As Integer
    Public YFA As Integer
    Public KFA As Integer
    ''' <summary>
    ''' Long is a 64-bit integer, unlike the 32-bit Integer fields around it.
    ''' </summary>
    Public RFA As Long
    Public GFA As Object


    ''' <summary>
    ''' With no As clause the field is typed Object, which compiles only while Option Strict is Off.
    ''' </summary>
    Private Shared EFA

End Class
