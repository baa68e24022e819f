Partial Public NotInheritable Class AM

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim WindowMenu As System.Windows.Forms.ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NewRecipeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveRecipeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveRecipeAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintReceipeCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NicotineCombineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlavorPercentageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneralTipsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WarningsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.boxDefaults = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.baseNicPct = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.targetPGA = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.targetAmount = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.targetNicMg = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.targetPctVG = New System.Windows.Forms.TextBox()
        Me.targetPctPG = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.flav1Pct = New System.Windows.Forms.TextBox()
        Me.flav1Name = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.flav7Pct = New System.Windows.Forms.TextBox()
        Me.flav7Name = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.flav6Pct = New System.Windows.Forms.TextBox()
        Me.flav6Name = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.flav5Pct = New System.Windows.Forms.TextBox()
        Me.MgToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VG20PGToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VG40PGToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VG60PGToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VG80PGToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MgToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAdditionalPGVGCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAdditionalNicotineCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewRecipeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenRecipeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveRecipeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveRecipeAsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintRecipeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsRecipeCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsSeenOnScreenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsTextListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintBottleLabelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintSetupToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortableDocumentFormatpdfToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommaSeperatedValuescsvToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcelWorkbookxlsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.flav7VGPct = New System.Windows.Forms.TextBox()
        Me.flav7PGPct = New System.Windows.Forms.TextBox()
        Me.flav7Check = New System.Windows.Forms.CheckBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.flav6VGPct = New System.Windows.Forms.TextBox()
        Me.flav6PGPct = New System.Windows.Forms.TextBox()
        Me.flav6Check = New System.Windows.Forms.CheckBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.flav5VGPct = New System.Windows.Forms.TextBox()
        Me.flav5PGPct = New System.Windows.Forms.TextBox()
        Me.flav5Check = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.flav4VGPct = New System.Windows.Forms.TextBox()
        Me.flav4Check = New System.Windows.Forms.CheckBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.flav3VGPct = New System.Windows.Forms.TextBox()
        Me.flav3PGPct = New System.Windows.Forms.TextBox()
        Me.flav3Check = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.flav2VGPct = New System.Windows.Forms.TextBox()
        Me.flav2PGPct = New System.Windows.Forms.TextBox()
        Me.flav2Check = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.flav1VGPct = New System.Windows.Forms.TextBox()
        Me.flav1PGPct = New System.Windows.Forms.TextBox()
        Me.flav1Check = New System.Windows.Forms.CheckBox()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDocumentGraphical = New System.Drawing.Printing.PrintDocument()
        Me.OnTheInternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ECFLorannColorCodeChartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ECFTPARecommendedPercentagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConversionTablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripSeparator()
        Me.RecipesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JuicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EjuicerecipescomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewExportedFileAfterCreationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ECFTestToDetermineNicotinePercentageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlanteOfTheVapesRecipesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblFileLabel = New System.Windows.Forms.Label()
        Me.PG70VGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.UsePrecise = New System.Windows.Forms.CheckBox()
        Me.MakeADonationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripSeparator()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.FullToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimpleResultListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.lblGramsTitle = New System.Windows.Forms.Label()
        Me.NewRecipeMsg = New C1.Win.C1Win7Pack.C1TaskDialog()
        Me.ShowBigNotes = New System.Windows.Forms.Button()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.totPct = New System.Windows.Forms.Label()
        Me.totDrops = New System.Windows.Forms.Label()
        Me.totMl = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.OpenRecipeMsg = New C1.Win.C1Win7Pack.C1TaskDialog()
        Me.IncludeGramsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripSeparator()
        Me.IncludeGramsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button10 = New System.Windows.Forms.Button()
        Me.CostOfMixingJuicingCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolboxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CombineNicotineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlavorPercentageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyExistingJuiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAdditionalFlavoringToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAdditionalNicotineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAdditionalPGVGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuickCalcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OhmsLawCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherCalculationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindMlOf2DifferentJuicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindPGVGLevelAfterMixing2LiquidsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindAmountOfLiquid2ToAddTo1ToFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripSeparator()
        Me.NotepadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.flav9VGPct = New System.Windows.Forms.TextBox()
        Me.flav9PGPct = New System.Windows.Forms.TextBox()
        Me.SystemHotKey = New LogicNP.ShellObjects.SystemHotKey()
        Me.SystemHotKey2 = New LogicNP.ShellObjects.SystemHotKey()
        Me.SystemHotKey3 = New LogicNP.ShellObjects.SystemHotKey()
        Me.NicotineConsumptionAndNeedsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateChecker = New System.ComponentModel.BackgroundWorker()
        Me.KeyChecker = New System.ComponentModel.BackgroundWorker()
        Me.btnNotesExtraFeatures = New System.Windows.Forms.Button()
        Me.ContextMenuStripText = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InsertDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertDateTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertRecipeNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteepingEJuicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckSteepStatus = New System.ComponentModel.BackgroundWorker()
        Me.SuppliersRolodexModuleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutCommercialAddinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.buttonsPanel = New System.Windows.Forms.Panel()
        Me.HighlightCol = New System.Windows.Forms.CheckBox()
        Me.Highlight = New System.Windows.Forms.CheckBox()
        Me.PasswordDialog = New DialogExtender.InputDialog(Me.components)
        Me.IngTooltip = New C1.Win.C1SuperTooltip.C1SuperTooltip()
        Me.NetworkUpdateDataset = New System.ComponentModel.BackgroundWorker()
        Me.NetworkUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ForceDatabaseReloadFromNetworkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckSteepStatusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.printtest = New System.Drawing.Printing.PrintDocument()
        Me.SpecialCalculatorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlavorBaseCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenRecipeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.flav5Name = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.flav4Pct = New System.Windows.Forms.TextBox()
        Me.flav4Name = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.flav3Pct = New System.Windows.Forms.TextBox()
        Me.flav3Name = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.flav2Pct = New System.Windows.Forms.TextBox()
        Me.flav2Name = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.lblIngTitle = New System.Windows.Forms.Label()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PG50VG60mgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PG50VG48mgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PG50VGToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PG100MG100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PG100NIC24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.flav9Name = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.flav8VGPct = New System.Windows.Forms.TextBox()
        Me.rFlav1ml = New System.Windows.Forms.Label()
        Me.MgToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MLToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MLToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MLToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MLToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MLToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MLToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MLToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PGToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PG20VGToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PG30VGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PG40VGToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PG60VGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PG80VGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PG90VGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowTooltipsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GraphicalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsSeenOnScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommaSeperatedValuescsvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftExcelWorkbookxlsxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LcompSheetForWindows95ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.VapingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoilWattageCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VapingCostByMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsNotepadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PortableDocumentFormatpdfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblPctTotal = New System.Windows.Forms.Label()
        Me.lblDropsTitle = New System.Windows.Forms.Label()
        Me.lblMlTitle = New System.Windows.Forms.Label()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecipeFromERecipesWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecipeFrom99JuicesWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsSimpleTextListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintJuiceBottleLabelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExistingJuiceToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddAdditionalFlavorCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.flav9Check = New System.Windows.Forms.CheckBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.flav9Pct = New System.Windows.Forms.TextBox()
        Me.flav8PGPct = New System.Windows.Forms.TextBox()
        Me.flav8Check = New System.Windows.Forms.CheckBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.flav8Pct = New System.Windows.Forms.TextBox()
        Me.flav8Name = New System.Windows.Forms.TextBox()
        Me.ExitSaveMsg = New C1.Win.C1Win7Pack.C1TaskDialog()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.flav10Check = New System.Windows.Forms.CheckBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.flav10PGPct = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.flav10Pct = New System.Windows.Forms.TextBox()
        Me.flav10Name = New System.Windows.Forms.TextBox()
        Me.flav10VGPct = New System.Windows.Forms.TextBox()
        Me.totG = New System.Windows.Forms.Label()
        Me.ProgramOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PACKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertOlderJuiceGrinderFilesToNewFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MassConvertEJuiceMeUpFilesToJuiceGrinderFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Excel2007WorkbookxlsxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenDocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormattedXMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoilVoltageWattageSafeVapingRangesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NicotineExplainedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripSeparator()
        Me.PortableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportExportSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyRecipeFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecentFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripSeparator()
        Me.C1SuperErrorProvider1 = New C1.Win.C1SuperTooltip.C1SuperErrorProvider()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip()
        Me.rFlav10G = New System.Windows.Forms.Label()
        Me.rFlav10Pct = New System.Windows.Forms.Label()
        Me.rFlav10Drops = New System.Windows.Forms.Label()
        Me.rFlav10Ml = New System.Windows.Forms.Label()
        Me.lblFlav10 = New System.Windows.Forms.Label()
        Me.rFlav9G = New System.Windows.Forms.Label()
        Me.rFlav9Pct = New System.Windows.Forms.Label()
        Me.rFlav9Drops = New System.Windows.Forms.Label()
        Me.rFlav9Ml = New System.Windows.Forms.Label()
        Me.lblFlav9 = New System.Windows.Forms.Label()
        Me.rFlav8G = New System.Windows.Forms.Label()
        Me.rFlav8Pct = New System.Windows.Forms.Label()
        Me.rFlav8Drops = New System.Windows.Forms.Label()
        Me.rFlav8Ml = New System.Windows.Forms.Label()
        Me.lblFlav8 = New System.Windows.Forms.Label()
        Me.rFlav7G = New System.Windows.Forms.Label()
        Me.rFlav7Pct = New System.Windows.Forms.Label()
        Me.rFlav7Drops = New System.Windows.Forms.Label()
        Me.rFlav7Ml = New System.Windows.Forms.Label()
        Me.lblFlav7 = New System.Windows.Forms.Label()
        Me.rFlav6G = New System.Windows.Forms.Label()
        Me.rFlav6Pct = New System.Windows.Forms.Label()
        Me.rFlav6Drops = New System.Windows.Forms.Label()
        Me.rFlav6Ml = New System.Windows.Forms.Label()
        Me.lblFlav6 = New System.Windows.Forms.Label()
        Me.rFlav5G = New System.Windows.Forms.Label()
        Me.rFlav5Pct = New System.Windows.Forms.Label()
        Me.rFlav5Drops = New System.Windows.Forms.Label()
        Me.rFlav5Ml = New System.Windows.Forms.Label()
        Me.lblFlav5 = New System.Windows.Forms.Label()
        Me.rFlav4G = New System.Windows.Forms.Label()
        Me.rFlav4Pct = New System.Windows.Forms.Label()
        Me.rFlav4Drops = New System.Windows.Forms.Label()
        Me.rFlav4Ml = New System.Windows.Forms.Label()
        Me.lblFlav4 = New System.Windows.Forms.Label()
        Me.rFlav3G = New System.Windows.Forms.Label()
        Me.rFlav3Pct = New System.Windows.Forms.Label()
        Me.rFlav3Drops = New System.Windows.Forms.Label()
        Me.rFlav3Ml = New System.Windows.Forms.Label()
        Me.lblFlav3 = New System.Windows.Forms.Label()
        Me.rFlav2G = New System.Windows.Forms.Label()
        Me.rFlav2Pct = New System.Windows.Forms.Label()
        Me.rFlav2Drops = New System.Windows.Forms.Label()
        Me.rFlav2Ml = New System.Windows.Forms.Label()
        Me.lblFlav2 = New System.Windows.Forms.Label()
        Me.rFlav1G = New System.Windows.Forms.Label()
        Me.rFlav1Pct = New System.Windows.Forms.Label()
        Me.rFlav1Drops = New System.Windows.Forms.Label()
        Me.lblFlav1 = New System.Windows.Forms.Label()
        Me.rPGAG = New System.Windows.Forms.Label()
        Me.rPGAPct = New System.Windows.Forms.Label()
        Me.rPGADrops = New System.Windows.Forms.Label()
        Me.rPGAml = New System.Windows.Forms.Label()
        Me.rVGG = New System.Windows.Forms.Label()
        Me.rVGPct = New System.Windows.Forms.Label()
        Me.rVGDrops = New System.Windows.Forms.Label()
        Me.rVGMl = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.rPGG = New System.Windows.Forms.Label()
        Me.rPGPct = New System.Windows.Forms.Label()
        Me.rPGDrops = New System.Windows.Forms.Label()
        Me.rPGMl = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.rNicG = New System.Windows.Forms.Label()
        Me.rNicPct = New System.Windows.Forms.Label()
        Me.rNicDrops = New System.Windows.Forms.Label()
        Me.rNicMl = New System.Windows.Forms.Label()
        Me.baseNicVG = New System.Windows.Forms.TextBox()
        Me.baseNicPG = New System.Windows.Forms.TextBox()
        Me.ECFGettingStartedMixingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SuppliesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OneStopDIYShopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ECigExpressToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WizardLabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripSeparator()
        Me.CompressBackupRecipesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtBold = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.FileInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.ImportRecipeDataFromWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip6 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TheFlavorApprenticeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LorannOilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenDefaultsDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveDefaultsDialog = New System.Windows.Forms.SaveFileDialog()
        Me.FindFlavorsInRecipesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CommercialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculateBatchCostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecipeCardWithIngreidentUsageChartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.flav4PGPct = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip7 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VapingCostOverTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KanthalWireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.rFilename = New System.Windows.Forms.Label()
        Me.ResetWindowSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsRecipeCardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip8 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchLogbookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MgToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Notes = New System.Windows.Forms.RichTextBox()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CommercialFeaturesInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.FormsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesLogbookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchTestingSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThrowExceptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IngredientsTrackingSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripSeparator()
        Me.RecalculateAfterOpeningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripSeparator()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.RestoreBackupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearErrorReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesLogbookLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.comsep = New System.Windows.Forms.ToolStripSeparator()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForumFormattedCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BBCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CombineFlavorsFromAnotherRecipeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripSeparator()
        Me.Separator2 = New Global.A.LineSeparator()
        Me.ingres = New System.Windows.Forms.Label()
        Me.Separator1 = New Global.A.LineSeparator()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.rFlav11G = New System.Windows.Forms.Label()
        Me.rFlav11Pct = New System.Windows.Forms.Label()
        Me.rFlav11Drops = New System.Windows.Forms.Label()
        Me.rFlav11Ml = New System.Windows.Forms.Label()
        Me.lblFlav20 = New System.Windows.Forms.Label()
        Me.lblFlav19 = New System.Windows.Forms.Label()
        Me.lblFlav18 = New System.Windows.Forms.Label()
        Me.lblFlav17 = New System.Windows.Forms.Label()
        Me.lblFlav16 = New System.Windows.Forms.Label()
        Me.lblFlav15 = New System.Windows.Forms.Label()
        Me.lblFlav14 = New System.Windows.Forms.Label()
        Me.lblFlav13 = New System.Windows.Forms.Label()
        Me.lblFlav12 = New System.Windows.Forms.Label()
        Me.lblFlav11 = New System.Windows.Forms.Label()
        Me.Separator3 = New Global.A.LineSeparator()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.flav20Name = New System.Windows.Forms.TextBox()
        Me.flav19Name = New System.Windows.Forms.TextBox()
        Me.flav18Name = New System.Windows.Forms.TextBox()
        Me.flav17Name = New System.Windows.Forms.TextBox()
        Me.flav16Name = New System.Windows.Forms.TextBox()
        Me.flav15Name = New System.Windows.Forms.TextBox()
        Me.flav14Name = New System.Windows.Forms.TextBox()
        Me.flav13Name = New System.Windows.Forms.TextBox()
        Me.flav12Name = New System.Windows.Forms.TextBox()
        Me.flav11Name = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.flav20Check = New System.Windows.Forms.CheckBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.flav20PGPct = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.flav20Pct = New System.Windows.Forms.TextBox()
        Me.flav20VGPct = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.flav19Check = New System.Windows.Forms.CheckBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.flav19PGPct = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.flav19Pct = New System.Windows.Forms.TextBox()
        Me.flav19VGPct = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.flav18Check = New System.Windows.Forms.CheckBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.flav18PGPct = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.flav18Pct = New System.Windows.Forms.TextBox()
        Me.flav18VGPct = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.flav17Check = New System.Windows.Forms.CheckBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.flav17PGPct = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.flav17Pct = New System.Windows.Forms.TextBox()
        Me.flav17VGPct = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.flav16Check = New System.Windows.Forms.CheckBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.flav16PGPct = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.flav16Pct = New System.Windows.Forms.TextBox()
        Me.flav16VGPct = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.flav15Check = New System.Windows.Forms.CheckBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.flav15PGPct = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.flav15Pct = New System.Windows.Forms.TextBox()
        Me.flav15VGPct = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.flav14Check = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.flav14PGPct = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.flav14Pct = New System.Windows.Forms.TextBox()
        Me.flav14VGPct = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.flav13Check = New System.Windows.Forms.CheckBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.flav13PGPct = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.flav13Pct = New System.Windows.Forms.TextBox()
        Me.flav13VGPct = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.flav12Check = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.flav12PGPct = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.flav12Pct = New System.Windows.Forms.TextBox()
        Me.flav12VGPct = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.flav11Check = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.flav11PGPct = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.flav11Pct = New System.Windows.Forms.TextBox()
        Me.flav11VGPct = New System.Windows.Forms.TextBox()
        Me.rFlav20G = New System.Windows.Forms.Label()
        Me.rFlav20Pct = New System.Windows.Forms.Label()
        Me.rFlav20Drops = New System.Windows.Forms.Label()
        Me.rFlav20Ml = New System.Windows.Forms.Label()
        Me.rFlav19G = New System.Windows.Forms.Label()
        Me.rFlav19Pct = New System.Windows.Forms.Label()
        Me.rFlav19Drops = New System.Windows.Forms.Label()
        Me.rFlav19Ml = New System.Windows.Forms.Label()
        Me.rFlav18G = New System.Windows.Forms.Label()
        Me.rFlav18Pct = New System.Windows.Forms.Label()
        Me.rFlav18Drops = New System.Windows.Forms.Label()
        Me.rFlav18Ml = New System.Windows.Forms.Label()
        Me.rFlav17G = New System.Windows.Forms.Label()
        Me.rFlav17Pct = New System.Windows.Forms.Label()
        Me.rFlav17Drops = New System.Windows.Forms.Label()
        Me.rFlav17Ml = New System.Windows.Forms.Label()
        Me.rFlav16G = New System.Windows.Forms.Label()
        Me.rFlav16Pct = New System.Windows.Forms.Label()
        Me.rFlav16Drops = New System.Windows.Forms.Label()
        Me.rFlav16Ml = New System.Windows.Forms.Label()
        Me.rFlav15G = New System.Windows.Forms.Label()
        Me.rFlav15Pct = New System.Windows.Forms.Label()
        Me.rFlav15Drops = New System.Windows.Forms.Label()
        Me.rFlav15Ml = New System.Windows.Forms.Label()
        Me.rFlav14G = New System.Windows.Forms.Label()
        Me.rFlav14Pct = New System.Windows.Forms.Label()
        Me.rFlav14Drops = New System.Windows.Forms.Label()
        Me.rFlav14Ml = New System.Windows.Forms.Label()
        Me.rFlav13G = New System.Windows.Forms.Label()
        Me.rFlav13Pct = New System.Windows.Forms.Label()
        Me.rFlav13Drops = New System.Windows.Forms.Label()
        Me.rFlav13Ml = New System.Windows.Forms.Label()
        Me.rFlav12G = New System.Windows.Forms.Label()
        Me.rFlav12Pct = New System.Windows.Forms.Label()
        Me.rFlav12Drops = New System.Windows.Forms.Label()
        Me.rFlav12Ml = New System.Windows.Forms.Label()
        Me.rIngDrops = New System.Windows.Forms.Label()
        Me.rIngPct = New System.Windows.Forms.Label()
        Me.rIngG = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtRecName = New System.Windows.Forms.TextBox()
        Me.JuiceRating = New ShaperRater.Rater()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripSeparator()
        Me.MassConvertOldVersionJuiceGrinderFilesToCurrentFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsPlainTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.ColorEdit1 = New DevExpress.XtraEditors.ColorEdit()
        Me.HelpLbl = New System.Windows.Forms.LinkLabel()
        Me.ContextMenuStrip9 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MLToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DropsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintItemsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip10 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Resizer1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintPreviewDialog3 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintPreviewDialog4 = New System.Windows.Forms.PrintPreviewDialog()
        Me.NotesInsImg = New System.Windows.Forms.Button()
        Me.OpenNotesImg = New System.Windows.Forms.OpenFileDialog()
        Me.AsRecipeCardWithIngredientFlavoringChartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewDialog5 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintPreviewDialog6 = New System.Windows.Forms.PrintPreviewDialog()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.InventoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IngredientsInventoryTableAdapter1 = New JuiceGrinder.InvDBDatasetTableAdapters.IngredientsInventoryTableAdapter()
        Me.InvDBDataset1 = New JuiceGrinder.InvDBDataset()
        Me.btnF8 = New System.Windows.Forms.Button()
        Me.btnF7 = New System.Windows.Forms.Button()
        Me.btnF6 = New System.Windows.Forms.Button()
        Me.btnF5 = New System.Windows.Forms.Button()
        Me.btnF4 = New System.Windows.Forms.Button()
        Me.btnF3 = New System.Windows.Forms.Button()
        Me.btnF2 = New System.Windows.Forms.Button()
        Me.btnF1 = New System.Windows.Forms.Button()
        Me.btnF20 = New System.Windows.Forms.Button()
        Me.btnF19 = New System.Windows.Forms.Button()
        Me.btnF18 = New System.Windows.Forms.Button()
        Me.btnF17 = New System.Windows.Forms.Button()
        Me.btnF16 = New System.Windows.Forms.Button()
        Me.btnF15 = New System.Windows.Forms.Button()
        Me.btnF14 = New System.Windows.Forms.Button()
        Me.btnF13 = New System.Windows.Forms.Button()
        Me.btnF12 = New System.Windows.Forms.Button()
        Me.btnF11 = New System.Windows.Forms.Button()
        Me.btnF10 = New System.Windows.Forms.Button()
        Me.btnF9 = New System.Windows.Forms.Button()
        Me.AddonRegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetTrialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetDeactivationRecordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShoppingListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendFeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextFiletxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog3 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDymoBottleLabelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.rIngMl = New System.Windows.Forms.Label()
        Me.SplitGlobalDefaults = New ComponentOwl.BetterSplitButton.BetterSplitButton()
        Me.chkAutoInv = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblNicotine = New System.Windows.Forms.Label()
        Me.DetermineNicotineAndPGVGLevelsAfterMixingSeveralLiquidsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VapingConsumptionCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        WindowMenu.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.ContextMenuStrip4.SuspendLayout()
        Me.ContextMenuStrip5.SuspendLayout()
        Me.ContextMenuStrip6.SuspendLayout()
        Me.ContextMenuStrip7.SuspendLayout()
        Me.ContextMenuStrip8.SuspendLayout()
        Me.ContextMenuStrip9.SuspendLayout()
        Me.ContextMenuStrip10.SuspendLayout()
        Me.ContextMenuStripText.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.boxDefaults.SuspendLayout()
        Me.buttonsPanel.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvDBDataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.ToolboxToolStripMenuItem, Me.CommercialToolStripMenuItem, Me.InfoToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip.TabIndex = 0
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewRecipeToolStripMenuItem, Me.OpenRecipeToolStripMenuItem, Me.RecentFilesToolStripMenuItem, Me.SaveRecipeToolStripMenuItem, Me.SaveRecipeAsToolStripMenuItem, Me.FileInfoToolStripMenuItem, Me.ToolStripMenuItem1, Me.ImportToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ConvertToolStripMenuItem, Me.ToolStripMenuItem2, Me.PrintReceipeCardToolStripMenuItem, Me.PrintBottleLabelToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.ToolStripMenuItem33, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewRecipeToolStripMenuItem
        '
        Me.NewRecipeToolStripMenuItem.Name = "NewRecipeToolStripMenuItem"
        Me.NewRecipeToolStripMenuItem.Text = "New Recipe"
        '
        'OpenRecipeToolStripMenuItem
        '
        Me.OpenRecipeToolStripMenuItem.Name = "OpenRecipeToolStripMenuItem"
        Me.OpenRecipeToolStripMenuItem.Text = "Open Recipe"
        '
        'RecentFilesToolStripMenuItem
        '
        Me.RecentFilesToolStripMenuItem.Name = "RecentFilesToolStripMenuItem"
        Me.RecentFilesToolStripMenuItem.Text = "Recent Files"
        '
        'SaveRecipeToolStripMenuItem
        '
        Me.SaveRecipeToolStripMenuItem.Name = "SaveRecipeToolStripMenuItem"
        Me.SaveRecipeToolStripMenuItem.Text = "Save Recipe"
        '
        'SaveRecipeAsToolStripMenuItem
        '
        Me.SaveRecipeAsToolStripMenuItem.Name = "SaveRecipeAsToolStripMenuItem"
        Me.SaveRecipeAsToolStripMenuItem.Text = "Save Recipe As"
        '
        'FileInfoToolStripMenuItem
        '
        Me.FileInfoToolStripMenuItem.Name = "FileInfoToolStripMenuItem"
        Me.FileInfoToolStripMenuItem.Text = "File Info"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RecipeFromERecipesWebToolStripMenuItem, Me.RecipeFrom99JuicesWebToolStripMenuItem, Me.ImportRecipeDataFromWebToolStripMenuItem, Me.ToolStripSeparator6, Me.CombineFlavorsFromAnotherRecipeToolStripMenuItem})
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Text = "Import"
        '
        'RecipeFromERecipesWebToolStripMenuItem
        '
        Me.RecipeFromERecipesWebToolStripMenuItem.Name = "RecipeFromERecipesWebToolStripMenuItem"
        Me.RecipeFromERecipesWebToolStripMenuItem.Text = "Recipe From E Recipes Web"
        '
        'RecipeFrom99JuicesWebToolStripMenuItem
        '
        Me.RecipeFrom99JuicesWebToolStripMenuItem.Name = "RecipeFrom99JuicesWebToolStripMenuItem"
        Me.RecipeFrom99JuicesWebToolStripMenuItem.Text = "Recipe From 99 Juices Web"
        '
        'ImportRecipeDataFromWebToolStripMenuItem
        '
        Me.ImportRecipeDataFromWebToolStripMenuItem.Name = "ImportRecipeDataFromWebToolStripMenuItem"
        Me.ImportRecipeDataFromWebToolStripMenuItem.Text = "Import Recipe Data From Web"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'CombineFlavorsFromAnotherRecipeToolStripMenuItem
        '
        Me.CombineFlavorsFromAnotherRecipeToolStripMenuItem.Name = "CombineFlavorsFromAnotherRecipeToolStripMenuItem"
        Me.CombineFlavorsFromAnotherRecipeToolStripMenuItem.Text = "Combine Flavors From Another Recipe"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PortableDocumentFormatpdfToolStripMenuItem, Me.CommaSeperatedValuescsvToolStripMenuItem, Me.MicrosoftExcelWorkbookxlsxToolStripMenuItem, Me.Excel2007WorkbookxlsxToolStripMenuItem, Me.LcompSheetForWindows95ToolStripMenuItem, Me.OpenDocToolStripMenuItem, Me.FormattedXMLToolStripMenuItem, Me.TextFiletxtToolStripMenuItem, Me.ToolStripMenuItem20, Me.ViewExportedFileAfterCreationToolStripMenuItem})
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Text = "Export"
        '
        'PortableDocumentFormatpdfToolStripMenuItem
        '
        Me.PortableDocumentFormatpdfToolStripMenuItem.Name = "PortableDocumentFormatpdfToolStripMenuItem"
        Me.PortableDocumentFormatpdfToolStripMenuItem.Text = "Portable Document Format (pdf)"
        '
        'CommaSeperatedValuescsvToolStripMenuItem
        '
        Me.CommaSeperatedValuescsvToolStripMenuItem.Name = "CommaSeperatedValuescsvToolStripMenuItem"
        Me.CommaSeperatedValuescsvToolStripMenuItem.Text = "Comma Seperated Values (csv)"
        '
        'MicrosoftExcelWorkbookxlsxToolStripMenuItem
        '
        Me.MicrosoftExcelWorkbookxlsxToolStripMenuItem.Name = "MicrosoftExcelWorkbookxlsxToolStripMenuItem"
        Me.MicrosoftExcelWorkbookxlsxToolStripMenuItem.Text = "Microsoft Excel Workbook (xlsx)"
        '
        'Excel2007WorkbookxlsxToolStripMenuItem
        '
        Me.Excel2007WorkbookxlsxToolStripMenuItem.Name = "Excel2007WorkbookxlsxToolStripMenuItem"
        Me.Excel2007WorkbookxlsxToolStripMenuItem.Text = "Excel 2007 Workbook (xlsx)"
        '
        'LcompSheetForWindows95ToolStripMenuItem
        '
        Me.LcompSheetForWindows95ToolStripMenuItem.Name = "LcompSheetForWindows95ToolStripMenuItem"
        Me.LcompSheetForWindows95ToolStripMenuItem.Text = "Lcomp Sheet For Windows 95"
        '
        'OpenDocToolStripMenuItem
        '
        Me.OpenDocToolStripMenuItem.Name = "OpenDocToolStripMenuItem"
        Me.OpenDocToolStripMenuItem.Text = "Open Doc"
        '
        'FormattedXMLToolStripMenuItem
        '
        Me.FormattedXMLToolStripMenuItem.Name = "FormattedXMLToolStripMenuItem"
        Me.FormattedXMLToolStripMenuItem.Text = "Formatted XML"
        '
        'TextFiletxtToolStripMenuItem
        '
        Me.TextFiletxtToolStripMenuItem.Name = "TextFiletxtToolStripMenuItem"
        Me.TextFiletxtToolStripMenuItem.Text = "Text File (txt)"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        '
        'ViewExportedFileAfterCreationToolStripMenuItem
        '
        Me.ViewExportedFileAfterCreationToolStripMenuItem.Name = "ViewExportedFileAfterCreationToolStripMenuItem"
        Me.ViewExportedFileAfterCreationToolStripMenuItem.Text = "View Exported File After Creation"
        '
        'ConvertToolStripMenuItem
        '
        Me.ConvertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConvertOlderJuiceGrinderFilesToNewFormatToolStripMenuItem, Me.MassConvertEJuiceMeUpFilesToJuiceGrinderFormatToolStripMenuItem, Me.MassConvertOldVersionJuiceGrinderFilesToCurrentFormatToolStripMenuItem})
        Me.ConvertToolStripMenuItem.Name = "ConvertToolStripMenuItem"
        Me.ConvertToolStripMenuItem.Text = "Convert"
        '
        'ConvertOlderJuiceGrinderFilesToNewFormatToolStripMenuItem
        '
        Me.ConvertOlderJuiceGrinderFilesToNewFormatToolStripMenuItem.Name = "ConvertOlderJuiceGrinderFilesToNewFormatToolStripMenuItem"
        Me.ConvertOlderJuiceGrinderFilesToNewFormatToolStripMenuItem.Text = "Convert Older Recipe Files To New Format"
        '
        'MassConvertEJuiceMeUpFilesToJuiceGrinderFormatToolStripMenuItem
        '
        Me.MassConvertEJuiceMeUpFilesToJuiceGrinderFormatToolStripMenuItem.Name = "MassConvertEJuiceMeUpFilesToJuiceGrinderFormatToolStripMenuItem"
        Me.MassConvertEJuiceMeUpFilesToJuiceGrinderFormatToolStripMenuItem.Text = "Mass Convert eJuiceMeUp Files To Recipe Files"
        '
        'MassConvertOldVersionJuiceGrinderFilesToCurrentFormatToolStripMenuItem
        '
        Me.MassConvertOldVersionJuiceGrinderFilesToCurrentFormatToolStripMenuItem.Name = "MassConvertOldVersionJuiceGrinderFilesToCurrentFormatToolStripMenuItem"
        Me.MassConvertOldVersionJuiceGrinderFilesToCurrentFormatToolStripMenuItem.Text = "Mass Convert Old Version Recipe Files To Current Format"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'PrintReceipeCardToolStripMenuItem
        '
        Me.PrintReceipeCardToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GraphicalToolStripMenuItem, Me.AsSeenOnScreenToolStripMenuItem, Me.AsSimpleTextListToolStripMenuItem, Me.AsRecipeCardToolStripMenuItem1, Me.RecipeCardWithIngreidentUsageChartToolStripMenuItem, Me.AsRecipeCardWithIngredientFlavoringChartToolStripMenuItem, Me.ToolStripMenuItem31, Me.IncludeGramsToolStripMenuItem})
        Me.PrintReceipeCardToolStripMenuItem.Name = "PrintReceipeCardToolStripMenuItem"
        Me.PrintReceipeCardToolStripMenuItem.Text = "Print Receipe Card"
        '
        'GraphicalToolStripMenuItem
        '
        Me.GraphicalToolStripMenuItem.Name = "GraphicalToolStripMenuItem"
        Me.GraphicalToolStripMenuItem.Text = "Graphical"
        '
        'AsSeenOnScreenToolStripMenuItem
        '
        Me.AsSeenOnScreenToolStripMenuItem.Name = "AsSeenOnScreenToolStripMenuItem"
        Me.AsSeenOnScreenToolStripMenuItem.Text = "As Seen On Screen"
        '
        'AsSimpleTextListToolStripMenuItem
        '
        Me.AsSimpleTextListToolStripMenuItem.Name = "AsSimpleTextListToolStripMenuItem"
        Me.AsSimpleTextListToolStripMenuItem.Text = "As Simple Text List"
        '
        'AsRecipeCardToolStripMenuItem1
        '
        Me.AsRecipeCardToolStripMenuItem1.Name = "AsRecipeCardToolStripMenuItem1"
        Me.AsRecipeCardToolStripMenuItem1.Text = "As Recipe Card"
        '
        'RecipeCardWithIngreidentUsageChartToolStripMenuItem
        '
        Me.RecipeCardWithIngreidentUsageChartToolStripMenuItem.Name = "RecipeCardWithIngreidentUsageChartToolStripMenuItem"
        Me.RecipeCardWithIngreidentUsageChartToolStripMenuItem.Text = "Recipe Card With Ingreident Usage Chart"
        '
        'AsRecipeCardWithIngredientFlavoringChartToolStripMenuItem
        '
        Me.AsRecipeCardWithIngredientFlavoringChartToolStripMenuItem.Name = "AsRecipeCardWithIngredientFlavoringChartToolStripMenuItem"
        Me.AsRecipeCardWithIngredientFlavoringChartToolStripMenuItem.Text = "As Recipe Card With Ingredient Flavoring Chart"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        '
        'IncludeGramsToolStripMenuItem
        '
        Me.IncludeGramsToolStripMenuItem.Name = "IncludeGramsToolStripMenuItem"
        Me.IncludeGramsToolStripMenuItem.Text = "Include Grams"
        '
        'PrintBottleLabelToolStripMenuItem
        '
        Me.PrintBottleLabelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintJuiceBottleLabelToolStripMenuItem, Me.PrintDymoBottleLabelToolStripMenuItem})
        Me.PrintBottleLabelToolStripMenuItem.Name = "PrintBottleLabelToolStripMenuItem"
        Me.PrintBottleLabelToolStripMenuItem.Text = "Print Bottle Label"
        '
        'PrintJuiceBottleLabelToolStripMenuItem
        '
        Me.PrintJuiceBottleLabelToolStripMenuItem.Name = "PrintJuiceBottleLabelToolStripMenuItem"
        Me.PrintJuiceBottleLabelToolStripMenuItem.Text = "Print Juice Bottle Label"
        '
        'PrintDymoBottleLabelToolStripMenuItem
        '
        Me.PrintDymoBottleLabelToolStripMenuItem.Name = "PrintDymoBottleLabelToolStripMenuItem"
        Me.PrintDymoBottleLabelToolStripMenuItem.Text = "Print Dymo Bottle Label"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.Text = "Print Setup"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator3, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripMenuItem6, Me.SelectAllToolStripMenuItem, Me.ClearToolStripMenuItem, Me.ToolStripMenuItem42, Me.ForumFormattedCopyToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.Text = "Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.Text = "Redo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Text = "Clear"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        '
        'ForumFormattedCopyToolStripMenuItem
        '
        Me.ForumFormattedCopyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BBCodeToolStripMenuItem, Me.RedditToolStripMenuItem, Me.HTMLToolStripMenuItem, Me.ToolStripMenuItem43, Me.AsPlainTextToolStripMenuItem})
        Me.ForumFormattedCopyToolStripMenuItem.Name = "ForumFormattedCopyToolStripMenuItem"
        Me.ForumFormattedCopyToolStripMenuItem.Text = "Forum Formatted Copy"
        '
        'BBCodeToolStripMenuItem
        '
        Me.BBCodeToolStripMenuItem.Name = "BBCodeToolStripMenuItem"
        Me.BBCodeToolStripMenuItem.Text = "BB Code"
        '
        'RedditToolStripMenuItem
        '
        Me.RedditToolStripMenuItem.Name = "RedditToolStripMenuItem"
        Me.RedditToolStripMenuItem.Text = "Reddit"
        '
        'HTMLToolStripMenuItem
        '
        Me.HTMLToolStripMenuItem.Name = "HTMLToolStripMenuItem"
        Me.HTMLToolStripMenuItem.Text = "HTML"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        '
        'AsPlainTextToolStripMenuItem
        '
        Me.AsPlainTextToolStripMenuItem.Name = "AsPlainTextToolStripMenuItem"
        Me.AsPlainTextToolStripMenuItem.Text = "As Plain Text"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NicotineCombineToolStripMenuItem, Me.FlavorPercentageToolStripMenuItem, Me.ToolStripMenuItem3, Me.ExistingJuiceToolsToolStripMenuItem, Me.FindFlavorsInRecipesToolStripMenuItem, Me.ToolStripSeparator7, Me.CalculatorToolStripMenuItem, Me.WindowsNotepadToolStripMenuItem, Me.ToolStripMenuItem22, Me.OptionsToolStripMenuItem, Me.ProgramOptionsToolStripMenuItem, Me.PACKToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'NicotineCombineToolStripMenuItem
        '
        Me.NicotineCombineToolStripMenuItem.Name = "NicotineCombineToolStripMenuItem"
        Me.NicotineCombineToolStripMenuItem.Text = "Nicotine Combine"
        '
        'FlavorPercentageToolStripMenuItem
        '
        Me.FlavorPercentageToolStripMenuItem.Name = "FlavorPercentageToolStripMenuItem"
        Me.FlavorPercentageToolStripMenuItem.Text = "Flavor Percentage"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        '
        'ExistingJuiceToolsToolStripMenuItem
        '
        Me.ExistingJuiceToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAdditionalFlavorCalculatorToolStripMenuItem, Me.AddAdditionalPGVGCalculatorToolStripMenuItem, Me.AddAdditionalNicotineCalculatorToolStripMenuItem})
        Me.ExistingJuiceToolsToolStripMenuItem.Name = "ExistingJuiceToolsToolStripMenuItem"
        Me.ExistingJuiceToolsToolStripMenuItem.Text = "Existing Juice Tools"
        '
        'AddAdditionalFlavorCalculatorToolStripMenuItem
        '
        Me.AddAdditionalFlavorCalculatorToolStripMenuItem.Name = "AddAdditionalFlavorCalculatorToolStripMenuItem"
        Me.AddAdditionalFlavorCalculatorToolStripMenuItem.Text = "Add Additional Flavor Calculator"
        '
        'AddAdditionalPGVGCalculatorToolStripMenuItem
        '
        Me.AddAdditionalPGVGCalculatorToolStripMenuItem.Name = "AddAdditionalPGVGCalculatorToolStripMenuItem"
        Me.AddAdditionalPGVGCalculatorToolStripMenuItem.Text = "Add Additional PG/VG Calculator"
        '
        'AddAdditionalNicotineCalculatorToolStripMenuItem
        '
        Me.AddAdditionalNicotineCalculatorToolStripMenuItem.Name = "AddAdditionalNicotineCalculatorToolStripMenuItem"
        Me.AddAdditionalNicotineCalculatorToolStripMenuItem.Text = "Add Additional Nicotine Calculator"
        '
        'FindFlavorsInRecipesToolStripMenuItem
        '
        Me.FindFlavorsInRecipesToolStripMenuItem.Name = "FindFlavorsInRecipesToolStripMenuItem"
        Me.FindFlavorsInRecipesToolStripMenuItem.Text = "Find Flavors In Recipes"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'CalculatorToolStripMenuItem
        '
        Me.CalculatorToolStripMenuItem.Name = "CalculatorToolStripMenuItem"
        Me.CalculatorToolStripMenuItem.Text = "Calculator"
        '
        'WindowsNotepadToolStripMenuItem
        '
        Me.WindowsNotepadToolStripMenuItem.Name = "WindowsNotepadToolStripMenuItem"
        Me.WindowsNotepadToolStripMenuItem.Text = "Windows Notepad"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowTooltipsToolStripMenuItem, Me.RecalculateAfterOpeningToolStripMenuItem, Me.ResetWindowSizeToolStripMenuItem, Me.ToolStripMenuItem40, Me.PortableToolStripMenuItem, Me.ImportExportSettingsToolStripMenuItem, Me.ToolStripMenuItem41, Me.CopyRecipeFilesToolStripMenuItem, Me.CompressBackupRecipesToolStripMenuItem, Me.RestoreBackupsToolStripMenuItem, Me.ToolStripMenuItem34, Me.ClearErrorReportsToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ShowTooltipsToolStripMenuItem
        '
        Me.ShowTooltipsToolStripMenuItem.Name = "ShowTooltipsToolStripMenuItem"
        Me.ShowTooltipsToolStripMenuItem.Text = "Show Tooltips"
        '
        'RecalculateAfterOpeningToolStripMenuItem
        '
        Me.RecalculateAfterOpeningToolStripMenuItem.Name = "RecalculateAfterOpeningToolStripMenuItem"
        Me.RecalculateAfterOpeningToolStripMenuItem.Text = "Recalculate After Opening"
        '
        'ResetWindowSizeToolStripMenuItem
        '
        Me.ResetWindowSizeToolStripMenuItem.Name = "ResetWindowSizeToolStripMenuItem"
        Me.ResetWindowSizeToolStripMenuItem.Text = "Reset Window Size"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        '
        'PortableToolStripMenuItem
        '
        Me.PortableToolStripMenuItem.Name = "PortableToolStripMenuItem"
        Me.PortableToolStripMenuItem.Text = "Portable"
        '
        'ImportExportSettingsToolStripMenuItem
        '
        Me.ImportExportSettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportToolStripMenuItem1, Me.ExportSettingsToolStripMenuItem})
        Me.ImportExportSettingsToolStripMenuItem.Name = "ImportExportSettingsToolStripMenuItem"
        Me.ImportExportSettingsToolStripMenuItem.Text = "Import/Export Settings"
        '
        'ImportToolStripMenuItem1
        '
        Me.ImportToolStripMenuItem1.Name = "ImportToolStripMenuItem1"
        Me.ImportToolStripMenuItem1.Text = "Import"
        '
        'ExportSettingsToolStripMenuItem
        '
        Me.ExportSettingsToolStripMenuItem.Name = "ExportSettingsToolStripMenuItem"
        Me.ExportSettingsToolStripMenuItem.Text = "Export Settings"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        '
        'CopyRecipeFilesToolStripMenuItem
        '
        Me.CopyRecipeFilesToolStripMenuItem.Name = "CopyRecipeFilesToolStripMenuItem"
        Me.CopyRecipeFilesToolStripMenuItem.Text = "Copy Recipe Files"
        '
        'CompressBackupRecipesToolStripMenuItem
        '
        Me.CompressBackupRecipesToolStripMenuItem.Name = "CompressBackupRecipesToolStripMenuItem"
        Me.CompressBackupRecipesToolStripMenuItem.Text = "Compress Backup Recipes"
        '
        'RestoreBackupsToolStripMenuItem
        '
        Me.RestoreBackupsToolStripMenuItem.Name = "RestoreBackupsToolStripMenuItem"
        Me.RestoreBackupsToolStripMenuItem.Text = "Restore Backups"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        '
        'ClearErrorReportsToolStripMenuItem
        '
        Me.ClearErrorReportsToolStripMenuItem.Name = "ClearErrorReportsToolStripMenuItem"
        Me.ClearErrorReportsToolStripMenuItem.Text = "Clear Error Reports"
        '
        'ProgramOptionsToolStripMenuItem
        '
        Me.ProgramOptionsToolStripMenuItem.Name = "ProgramOptionsToolStripMenuItem"
        Me.ProgramOptionsToolStripMenuItem.Text = "Program Options"
        '
        'PACKToolStripMenuItem
        '
        Me.PACKToolStripMenuItem.Enabled = False
        Me.PACKToolStripMenuItem.Name = "PACKToolStripMenuItem"
        Me.PACKToolStripMenuItem.Text = "Pack Layout"
        '
        'ToolboxToolStripMenuItem
        '
        Me.ToolboxToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CombineNicotineToolStripMenuItem, Me.FlavorPercentageToolStripMenuItem1, Me.ModifyExistingJuiceToolStripMenuItem, Me.ToolStripMenuItem17, Me.QuickCalcToolStripMenuItem, Me.OhmsLawCalculatorToolStripMenuItem, Me.OtherCalculationsToolStripMenuItem, Me.SpecialCalculatorsToolStripMenuItem, Me.VapingToolStripMenuItem, Me.ToolStripMenuItem32, Me.NotepadToolStripMenuItem, Me.CalculatorToolStripMenuItem1})
        Me.ToolboxToolStripMenuItem.Name = "ToolboxToolStripMenuItem"
        Me.ToolboxToolStripMenuItem.Text = "Tool&box"
        '
        'CombineNicotineToolStripMenuItem
        '
        Me.CombineNicotineToolStripMenuItem.Name = "CombineNicotineToolStripMenuItem"
        Me.CombineNicotineToolStripMenuItem.Text = "Combine Nicotine"
        '
        'FlavorPercentageToolStripMenuItem1
        '
        Me.FlavorPercentageToolStripMenuItem1.Name = "FlavorPercentageToolStripMenuItem1"
        Me.FlavorPercentageToolStripMenuItem1.Text = "Flavor Percentage"
        '
        'ModifyExistingJuiceToolStripMenuItem
        '
        Me.ModifyExistingJuiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAdditionalFlavoringToolStripMenuItem, Me.AddAdditionalNicotineToolStripMenuItem, Me.AddAdditionalPGVGToolStripMenuItem})
        Me.ModifyExistingJuiceToolStripMenuItem.Name = "ModifyExistingJuiceToolStripMenuItem"
        Me.ModifyExistingJuiceToolStripMenuItem.Text = "Modify Existing Juice"
        '
        'AddAdditionalFlavoringToolStripMenuItem
        '
        Me.AddAdditionalFlavoringToolStripMenuItem.Name = "AddAdditionalFlavoringToolStripMenuItem"
        Me.AddAdditionalFlavoringToolStripMenuItem.Text = "Add Additional Flavoring"
        '
        'AddAdditionalNicotineToolStripMenuItem
        '
        Me.AddAdditionalNicotineToolStripMenuItem.Name = "AddAdditionalNicotineToolStripMenuItem"
        Me.AddAdditionalNicotineToolStripMenuItem.Text = "Add Additional Nicotine"
        '
        'AddAdditionalPGVGToolStripMenuItem
        '
        Me.AddAdditionalPGVGToolStripMenuItem.Name = "AddAdditionalPGVGToolStripMenuItem"
        Me.AddAdditionalPGVGToolStripMenuItem.Text = "Add Additional PG/VG"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        '
        'QuickCalcToolStripMenuItem
        '
        Me.QuickCalcToolStripMenuItem.Name = "QuickCalcToolStripMenuItem"
        Me.QuickCalcToolStripMenuItem.Text = "Quick Calc"
        '
        'OhmsLawCalculatorToolStripMenuItem
        '
        Me.OhmsLawCalculatorToolStripMenuItem.Name = "OhmsLawCalculatorToolStripMenuItem"
        Me.OhmsLawCalculatorToolStripMenuItem.Text = "Ohms Law Calculator"
        '
        'OtherCalculationsToolStripMenuItem
        '
        Me.OtherCalculationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FindMlOf2DifferentJuicesToolStripMenuItem, Me.FindPGVGLevelAfterMixing2LiquidsToolStripMenuItem, Me.FindAmountOfLiquid2ToAddTo1ToFToolStripMenuItem})
        Me.OtherCalculationsToolStripMenuItem.Name = "OtherCalculationsToolStripMenuItem"
        Me.OtherCalculationsToolStripMenuItem.Text = "Other Calculations"
        '
        'FindMlOf2DifferentJuicesToolStripMenuItem
        '
        Me.FindMlOf2DifferentJuicesToolStripMenuItem.Name = "FindMlOf2DifferentJuicesToolStripMenuItem"
        Me.FindMlOf2DifferentJuicesToolStripMenuItem.Text = "Find Ml Of 2 Different Juices"
        '
        'FindPGVGLevelAfterMixing2LiquidsToolStripMenuItem
        '
        Me.FindPGVGLevelAfterMixing2LiquidsToolStripMenuItem.Name = "FindPGVGLevelAfterMixing2LiquidsToolStripMenuItem"
        Me.FindPGVGLevelAfterMixing2LiquidsToolStripMenuItem.Text = "Find PG/VG Level After Mixing 2 Liquids"
        '
        'FindAmountOfLiquid2ToAddTo1ToFToolStripMenuItem
        '
        Me.FindAmountOfLiquid2ToAddTo1ToFToolStripMenuItem.Name = "FindAmountOfLiquid2ToAddTo1ToFToolStripMenuItem"
        Me.FindAmountOfLiquid2ToAddTo1ToFToolStripMenuItem.Text = "Find Amount Of Liquid 2 To Add To 1"
        '
        'SpecialCalculatorsToolStripMenuItem
        '
        Me.SpecialCalculatorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FlavorBaseCalculatorToolStripMenuItem, Me.DetermineNicotineAndPGVGLevelsAfterMixingSeveralLiquidsToolStripMenuItem, Me.NicotineConsumptionAndNeedsToolStripMenuItem, Me.CostOfMixingJuicingCalculatorToolStripMenuItem})
        Me.SpecialCalculatorsToolStripMenuItem.Name = "SpecialCalculatorsToolStripMenuItem"
        Me.SpecialCalculatorsToolStripMenuItem.Text = "Special Calculators"
        '
        'FlavorBaseCalculatorToolStripMenuItem
        '
        Me.FlavorBaseCalculatorToolStripMenuItem.Name = "FlavorBaseCalculatorToolStripMenuItem"
        Me.FlavorBaseCalculatorToolStripMenuItem.Text = "Flavor Base Calculator"
        '
        'DetermineNicotineAndPGVGLevelsAfterMixingSeveralLiquidsToolStripMenuItem
        '
        Me.DetermineNicotineAndPGVGLevelsAfterMixingSeveralLiquidsToolStripMenuItem.Name = "DetermineNicotineAndPGVGLevelsAfterMixingSeveralLiquidsToolStripMenuItem"
        Me.DetermineNicotineAndPGVGLevelsAfterMixingSeveralLiquidsToolStripMenuItem.Text = "Determine Nicotine And PG/VG Levels After Mixing Several Liquids"
        '
        'NicotineConsumptionAndNeedsToolStripMenuItem
        '
        Me.NicotineConsumptionAndNeedsToolStripMenuItem.Name = "NicotineConsumptionAndNeedsToolStripMenuItem"
        Me.NicotineConsumptionAndNeedsToolStripMenuItem.Text = "Nicotine Consumption And Needs"
        '
        'CostOfMixingJuicingCalculatorToolStripMenuItem
        '
        Me.CostOfMixingJuicingCalculatorToolStripMenuItem.Name = "CostOfMixingJuicingCalculatorToolStripMenuItem"
        Me.CostOfMixingJuicingCalculatorToolStripMenuItem.Text = "Cost Of Mixing/Juicing Calculator"
        '
        'VapingToolStripMenuItem
        '
        Me.VapingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoilWattageCalculatorToolStripMenuItem, Me.KanthalWireToolStripMenuItem, Me.ToolStripMenuItem5, Me.VapingCostByMLToolStripMenuItem, Me.VapingCostOverTimeToolStripMenuItem, Me.VapingConsumptionCalculatorToolStripMenuItem})
        Me.VapingToolStripMenuItem.Name = "VapingToolStripMenuItem"
        Me.VapingToolStripMenuItem.Text = "Vaping"
        '
        'CoilWattageCalculatorToolStripMenuItem
        '
        Me.CoilWattageCalculatorToolStripMenuItem.Name = "CoilWattageCalculatorToolStripMenuItem"
        Me.CoilWattageCalculatorToolStripMenuItem.Text = "Coil Wattage Calculator"
        '
        'KanthalWireToolStripMenuItem
        '
        Me.KanthalWireToolStripMenuItem.Name = "KanthalWireToolStripMenuItem"
        Me.KanthalWireToolStripMenuItem.Text = "Kanthal Wire"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        '
        'VapingCostByMLToolStripMenuItem
        '
        Me.VapingCostByMLToolStripMenuItem.Name = "VapingCostByMLToolStripMenuItem"
        Me.VapingCostByMLToolStripMenuItem.Text = "Vaping Cost By ML"
        '
        'VapingCostOverTimeToolStripMenuItem
        '
        Me.VapingCostOverTimeToolStripMenuItem.Name = "VapingCostOverTimeToolStripMenuItem"
        Me.VapingCostOverTimeToolStripMenuItem.Text = "Vaping Cost Over Time"
        '
        'VapingConsumptionCalculatorToolStripMenuItem
        '
        Me.VapingConsumptionCalculatorToolStripMenuItem.Name = "VapingConsumptionCalculatorToolStripMenuItem"
        Me.VapingConsumptionCalculatorToolStripMenuItem.Text = "Vaping Consumption Calculator"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        '
        'NotepadToolStripMenuItem
        '
        Me.NotepadToolStripMenuItem.Name = "NotepadToolStripMenuItem"
        Me.NotepadToolStripMenuItem.Text = "Notepad"
        '
        'CalculatorToolStripMenuItem1
        '
        Me.CalculatorToolStripMenuItem1.Name = "CalculatorToolStripMenuItem1"
        Me.CalculatorToolStripMenuItem1.Text = "Calculator"
        '
        'CommercialToolStripMenuItem
        '
        Me.CommercialToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InventoryToolStripMenuItem1, Me.ShoppingListToolStripMenuItem, Me.ToolStripSeparator9, Me.BatchLogbookToolStripMenuItem, Me.SalesLogbookToolStripMenuItem, Me.SalesLogbookLedgerToolStripMenuItem, Me.ToolStripSeparator8, Me.BatchSizeToolStripMenuItem, Me.CalculateBatchCostToolStripMenuItem, Me.SteepingEJuicesToolStripMenuItem, Me.SuppliersRolodexModuleToolStripMenuItem, Me.FormsToolStripMenuItem, Me.ToolStripSeparator10, Me.ForceDatabaseReloadFromNetworkToolStripMenuItem, Me.ToolStripMenuItem46, Me.AddonRegistrationToolStripMenuItem, Me.CommercialFeaturesInfoToolStripMenuItem, Me.comsep, Me.AboutCommercialAddinToolStripMenuItem})
        Me.CommercialToolStripMenuItem.Name = "CommercialToolStripMenuItem"
        Me.CommercialToolStripMenuItem.Text = "&Commercial"
        '
        'InventoryToolStripMenuItem1
        '
        Me.InventoryToolStripMenuItem1.Name = "InventoryToolStripMenuItem1"
        Me.InventoryToolStripMenuItem1.Text = "Inventory"
        '
        'ShoppingListToolStripMenuItem
        '
        Me.ShoppingListToolStripMenuItem.Name = "ShoppingListToolStripMenuItem"
        Me.ShoppingListToolStripMenuItem.Text = "Shopping List"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        'BatchLogbookToolStripMenuItem
        '
        Me.BatchLogbookToolStripMenuItem.Name = "BatchLogbookToolStripMenuItem"
        Me.BatchLogbookToolStripMenuItem.Text = "Batch Logbook"
        '
        'SalesLogbookToolStripMenuItem
        '
        Me.SalesLogbookToolStripMenuItem.Name = "SalesLogbookToolStripMenuItem"
        Me.SalesLogbookToolStripMenuItem.Text = "Sales Logbook"
        '
        'SalesLogbookLedgerToolStripMenuItem
        '
        Me.SalesLogbookLedgerToolStripMenuItem.Name = "SalesLogbookLedgerToolStripMenuItem"
        Me.SalesLogbookLedgerToolStripMenuItem.Text = "Sales Logbook Ledger"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'BatchSizeToolStripMenuItem
        '
        Me.BatchSizeToolStripMenuItem.Name = "BatchSizeToolStripMenuItem"
        Me.BatchSizeToolStripMenuItem.Text = "Batch Size"
        '
        'CalculateBatchCostToolStripMenuItem
        '
        Me.CalculateBatchCostToolStripMenuItem.Name = "CalculateBatchCostToolStripMenuItem"
        Me.CalculateBatchCostToolStripMenuItem.Text = "Calculate Batch Cost"
        '
        'SteepingEJuicesToolStripMenuItem
        '
        Me.SteepingEJuicesToolStripMenuItem.Name = "SteepingEJuicesToolStripMenuItem"
        Me.SteepingEJuicesToolStripMenuItem.Text = "Steeping E-Juices"
        '
        'SuppliersRolodexModuleToolStripMenuItem
        '
        Me.SuppliersRolodexModuleToolStripMenuItem.Name = "SuppliersRolodexModuleToolStripMenuItem"
        Me.SuppliersRolodexModuleToolStripMenuItem.Text = "Suppliers Rolodex Module"
        '
        'FormsToolStripMenuItem
        '
        Me.FormsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BatchTestingSheetToolStripMenuItem, Me.IngredientsTrackingSheetToolStripMenuItem})
        Me.FormsToolStripMenuItem.Name = "FormsToolStripMenuItem"
        Me.FormsToolStripMenuItem.Text = "Forms"
        '
        'BatchTestingSheetToolStripMenuItem
        '
        Me.BatchTestingSheetToolStripMenuItem.Name = "BatchTestingSheetToolStripMenuItem"
        Me.BatchTestingSheetToolStripMenuItem.Text = "Batch Testing Sheet"
        '
        'IngredientsTrackingSheetToolStripMenuItem
        '
        Me.IngredientsTrackingSheetToolStripMenuItem.Name = "IngredientsTrackingSheetToolStripMenuItem"
        Me.IngredientsTrackingSheetToolStripMenuItem.Text = "Ingredients Tracking Sheet"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        '
        'ForceDatabaseReloadFromNetworkToolStripMenuItem
        '
        Me.ForceDatabaseReloadFromNetworkToolStripMenuItem.Name = "ForceDatabaseReloadFromNetworkToolStripMenuItem"
        Me.ForceDatabaseReloadFromNetworkToolStripMenuItem.Text = "Force Database Reload From Network"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        '
        'AddonRegistrationToolStripMenuItem
        '
        Me.AddonRegistrationToolStripMenuItem.Name = "AddonRegistrationToolStripMenuItem"
        Me.AddonRegistrationToolStripMenuItem.Text = "Addon Registration"
        '
        'CommercialFeaturesInfoToolStripMenuItem
        '
        Me.CommercialFeaturesInfoToolStripMenuItem.Name = "CommercialFeaturesInfoToolStripMenuItem"
        Me.CommercialFeaturesInfoToolStripMenuItem.Text = "Commercial Features Info"
        '
        'comsep
        '
        Me.comsep.Name = "comsep"
        '
        'AboutCommercialAddinToolStripMenuItem
        '
        Me.AboutCommercialAddinToolStripMenuItem.Name = "AboutCommercialAddinToolStripMenuItem"
        Me.AboutCommercialAddinToolStripMenuItem.Text = "About Commercial Addin"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneralTipsToolStripMenuItem, Me.WarningsToolStripMenuItem, Me.NicotineExplainedToolStripMenuItem, Me.ECFGettingStartedMixingToolStripMenuItem, Me.ECFTestToDetermineNicotinePercentageToolStripMenuItem, Me.CoilVoltageWattageSafeVapingRangesToolStripMenuItem, Me.ConversionTablesToolStripMenuItem, Me.ToolStripSeparator5, Me.OnTheInternetToolStripMenuItem})
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Text = "&Info"
        '
        'GeneralTipsToolStripMenuItem
        '
        Me.GeneralTipsToolStripMenuItem.Name = "GeneralTipsToolStripMenuItem"
        Me.GeneralTipsToolStripMenuItem.Text = "General Tips"
        '
        'WarningsToolStripMenuItem
        '
        Me.WarningsToolStripMenuItem.Name = "WarningsToolStripMenuItem"
        Me.WarningsToolStripMenuItem.Text = "Warnings"
        '
        'NicotineExplainedToolStripMenuItem
        '
        Me.NicotineExplainedToolStripMenuItem.Name = "NicotineExplainedToolStripMenuItem"
        Me.NicotineExplainedToolStripMenuItem.Text = "Nicotine Explained"
        '
        'ECFGettingStartedMixingToolStripMenuItem
        '
        Me.ECFGettingStartedMixingToolStripMenuItem.Name = "ECFGettingStartedMixingToolStripMenuItem"
        Me.ECFGettingStartedMixingToolStripMenuItem.Text = "ECF Getting Started Mixing"
        '
        'ECFTestToDetermineNicotinePercentageToolStripMenuItem
        '
        Me.ECFTestToDetermineNicotinePercentageToolStripMenuItem.Name = "ECFTestToDetermineNicotinePercentageToolStripMenuItem"
        Me.ECFTestToDetermineNicotinePercentageToolStripMenuItem.Text = "ECF Test To Determine Nicotine Percentage"
        '
        'CoilVoltageWattageSafeVapingRangesToolStripMenuItem
        '
        Me.CoilVoltageWattageSafeVapingRangesToolStripMenuItem.Name = "CoilVoltageWattageSafeVapingRangesToolStripMenuItem"
        Me.CoilVoltageWattageSafeVapingRangesToolStripMenuItem.Text = "Coil Voltage Wattage Safe Vaping Ranges"
        '
        'ConversionTablesToolStripMenuItem
        '
        Me.ConversionTablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ECFLorannColorCodeChartToolStripMenuItem, Me.ECFTPARecommendedPercentagesToolStripMenuItem})
        Me.ConversionTablesToolStripMenuItem.Name = "ConversionTablesToolStripMenuItem"
        Me.ConversionTablesToolStripMenuItem.Text = "Conversion Tables"
        '
        'ECFLorannColorCodeChartToolStripMenuItem
        '
        Me.ECFLorannColorCodeChartToolStripMenuItem.Name = "ECFLorannColorCodeChartToolStripMenuItem"
        Me.ECFLorannColorCodeChartToolStripMenuItem.Text = "ECF Lorann Color Code Chart"
        '
        'ECFTPARecommendedPercentagesToolStripMenuItem
        '
        Me.ECFTPARecommendedPercentagesToolStripMenuItem.Name = "ECFTPARecommendedPercentagesToolStripMenuItem"
        Me.ECFTPARecommendedPercentagesToolStripMenuItem.Text = "ECFTPA Recommended Percentages"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'OnTheInternetToolStripMenuItem
        '
        Me.OnTheInternetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RecipesToolStripMenuItem, Me.SuppliesToolStripMenuItem, Me.ToolStripMenuItem19, Me.ForumsToolStripMenuItem})
        Me.OnTheInternetToolStripMenuItem.Name = "OnTheInternetToolStripMenuItem"
        Me.OnTheInternetToolStripMenuItem.Text = "On The Internet"
        '
        'RecipesToolStripMenuItem
        '
        Me.RecipesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JuicesToolStripMenuItem, Me.EjuicerecipescomToolStripMenuItem, Me.PlanteOfTheVapesRecipesToolStripMenuItem})
        Me.RecipesToolStripMenuItem.Name = "RecipesToolStripMenuItem"
        Me.RecipesToolStripMenuItem.Text = "Recipes"
        '
        'JuicesToolStripMenuItem
        '
        Me.JuicesToolStripMenuItem.Name = "JuicesToolStripMenuItem"
        Me.JuicesToolStripMenuItem.Text = "Juices"
        '
        'EjuicerecipescomToolStripMenuItem
        '
        Me.EjuicerecipescomToolStripMenuItem.Name = "EjuicerecipescomToolStripMenuItem"
        Me.EjuicerecipescomToolStripMenuItem.Text = "Ejuicerecipes.com"
        '
        'PlanteOfTheVapesRecipesToolStripMenuItem
        '
        Me.PlanteOfTheVapesRecipesToolStripMenuItem.Name = "PlanteOfTheVapesRecipesToolStripMenuItem"
        Me.PlanteOfTheVapesRecipesToolStripMenuItem.Text = "Plante Of The Vapes Recipes"
        '
        'SuppliesToolStripMenuItem
        '
        Me.SuppliesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OneStopDIYShopToolStripMenuItem, Me.ECigExpressToolStripMenuItem, Me.WizardLabsToolStripMenuItem, Me.TheFlavorApprenticeToolStripMenuItem, Me.LorannOilsToolStripMenuItem})
        Me.SuppliesToolStripMenuItem.Name = "SuppliesToolStripMenuItem"
        Me.SuppliesToolStripMenuItem.Text = "Supplies"
        '
        'OneStopDIYShopToolStripMenuItem
        '
        Me.OneStopDIYShopToolStripMenuItem.Name = "OneStopDIYShopToolStripMenuItem"
        Me.OneStopDIYShopToolStripMenuItem.Text = "One Stop DIY Shop"
        '
        'ECigExpressToolStripMenuItem
        '
        Me.ECigExpressToolStripMenuItem.Name = "ECigExpressToolStripMenuItem"
        Me.ECigExpressToolStripMenuItem.Text = "E-Cig Express"
        '
        'WizardLabsToolStripMenuItem
        '
        Me.WizardLabsToolStripMenuItem.Name = "WizardLabsToolStripMenuItem"
        Me.WizardLabsToolStripMenuItem.Text = "Wizard Labs"
        '
        'TheFlavorApprenticeToolStripMenuItem
        '
        Me.TheFlavorApprenticeToolStripMenuItem.Name = "TheFlavorApprenticeToolStripMenuItem"
        Me.TheFlavorApprenticeToolStripMenuItem.Text = "The Flavor Apprentice"
        '
        'LorannOilsToolStripMenuItem
        '
        Me.LorannOilsToolStripMenuItem.Name = "LorannOilsToolStripMenuItem"
        Me.LorannOilsToolStripMenuItem.Text = "Lorann Oils"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        '
        'ForumsToolStripMenuItem
        '
        Me.ForumsToolStripMenuItem.Name = "ForumsToolStripMenuItem"
        Me.ForumsToolStripMenuItem.Text = "Forums"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.ToolStripMenuItem4, Me.CheckForUpdatesToolStripMenuItem, Me.SendFeedbackToolStripMenuItem, Me.MakeADonationToolStripMenuItem, Me.ToolStripMenuItem21, Me.DebugToolStripMenuItem, Me.ToolStripMenuItem18, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check For Updates"
        '
        'SendFeedbackToolStripMenuItem
        '
        Me.SendFeedbackToolStripMenuItem.Name = "SendFeedbackToolStripMenuItem"
        Me.SendFeedbackToolStripMenuItem.Text = "Send Feedback"
        '
        'MakeADonationToolStripMenuItem
        '
        Me.MakeADonationToolStripMenuItem.Name = "MakeADonationToolStripMenuItem"
        Me.MakeADonationToolStripMenuItem.Text = "Make A Donation"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        '
        'DebugToolStripMenuItem
        '
        Me.DebugToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThrowExceptionToolStripMenuItem, Me.ResetTrialToolStripMenuItem, Me.ResetDeactivationRecordToolStripMenuItem})
        Me.DebugToolStripMenuItem.Name = "DebugToolStripMenuItem"
        Me.DebugToolStripMenuItem.Text = "Debug"
        '
        'ThrowExceptionToolStripMenuItem
        '
        Me.ThrowExceptionToolStripMenuItem.Name = "ThrowExceptionToolStripMenuItem"
        Me.ThrowExceptionToolStripMenuItem.Text = "Throw Exception"
        '
        'ResetTrialToolStripMenuItem
        '
        Me.ResetTrialToolStripMenuItem.Name = "ResetTrialToolStripMenuItem"
        Me.ResetTrialToolStripMenuItem.Text = "Reset Trial"
        '
        'ResetDeactivationRecordToolStripMenuItem
        '
        Me.ResetDeactivationRecordToolStripMenuItem.Name = "ResetDeactivationRecordToolStripMenuItem"
        Me.ResetDeactivationRecordToolStripMenuItem.Text = "Reset Deactivation Record"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'WindowMenu
        '
        ' The second set of the same commands (names ending in 1, 2 and 3) is the window's own
        ' right-click menu.
        WindowMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem1, Me.InfoToolStripMenuItem1, Me.HelpToolStripMenuItem2})
        WindowMenu.Name = "WindowMenu"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewRecipeToolStripMenuItem1, Me.OpenRecipeToolStripMenuItem1, Me.SaveRecipeToolStripMenuItem1, Me.SaveRecipeAsToolStripMenuItem1, Me.ToolStripMenuItem7, Me.PrintRecipeToolStripMenuItem, Me.PrintSetupToolStripMenuItem1, Me.ExportToolStripMenuItem1, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'NewRecipeToolStripMenuItem1
        '
        Me.NewRecipeToolStripMenuItem1.Name = "NewRecipeToolStripMenuItem1"
        Me.NewRecipeToolStripMenuItem1.Text = "New Recipe"
        '
        'OpenRecipeToolStripMenuItem1
        '
        Me.OpenRecipeToolStripMenuItem1.Name = "OpenRecipeToolStripMenuItem1"
        Me.OpenRecipeToolStripMenuItem1.Text = "Open Recipe"
        '
        'SaveRecipeToolStripMenuItem1
        '
        Me.SaveRecipeToolStripMenuItem1.Name = "SaveRecipeToolStripMenuItem1"
        Me.SaveRecipeToolStripMenuItem1.Text = "Save Recipe"
        '
        'SaveRecipeAsToolStripMenuItem1
        '
        Me.SaveRecipeAsToolStripMenuItem1.Name = "SaveRecipeAsToolStripMenuItem1"
        Me.SaveRecipeAsToolStripMenuItem1.Text = "Save Recipe As"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        '
        'PrintRecipeToolStripMenuItem
        '
        Me.PrintRecipeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AsRecipeCardToolStripMenuItem, Me.AsSeenOnScreenToolStripMenuItem1, Me.AsTextListToolStripMenuItem, Me.ToolStripMenuItem13, Me.IncludeGramsToolStripMenuItem1})
        Me.PrintRecipeToolStripMenuItem.Name = "PrintRecipeToolStripMenuItem"
        Me.PrintRecipeToolStripMenuItem.Text = "Print Recipe"
        '
        'AsRecipeCardToolStripMenuItem
        '
        Me.AsRecipeCardToolStripMenuItem.Name = "AsRecipeCardToolStripMenuItem"
        Me.AsRecipeCardToolStripMenuItem.Text = "As Recipe Card"
        '
        'AsSeenOnScreenToolStripMenuItem1
        '
        Me.AsSeenOnScreenToolStripMenuItem1.Name = "AsSeenOnScreenToolStripMenuItem1"
        Me.AsSeenOnScreenToolStripMenuItem1.Text = "As Seen On Screen"
        '
        'AsTextListToolStripMenuItem
        '
        Me.AsTextListToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FullToolStripMenuItem, Me.SimpleResultListToolStripMenuItem})
        Me.AsTextListToolStripMenuItem.Name = "AsTextListToolStripMenuItem"
        Me.AsTextListToolStripMenuItem.Text = "As Text List"
        '
        'FullToolStripMenuItem
        '
        Me.FullToolStripMenuItem.Name = "FullToolStripMenuItem"
        Me.FullToolStripMenuItem.Text = "Full"
        '
        'SimpleResultListToolStripMenuItem
        '
        Me.SimpleResultListToolStripMenuItem.Name = "SimpleResultListToolStripMenuItem"
        Me.SimpleResultListToolStripMenuItem.Text = "Simple Result List"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        '
        'IncludeGramsToolStripMenuItem1
        '
        Me.IncludeGramsToolStripMenuItem1.Name = "IncludeGramsToolStripMenuItem1"
        Me.IncludeGramsToolStripMenuItem1.Text = "Include Grams"
        '
        'PrintSetupToolStripMenuItem1
        '
        Me.PrintSetupToolStripMenuItem1.Name = "PrintSetupToolStripMenuItem1"
        Me.PrintSetupToolStripMenuItem1.Text = "Print Setup"
        '
        'ExportToolStripMenuItem1
        '
        Me.ExportToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PortableDocumentFormatpdfToolStripMenuItem1, Me.CommaSeperatedValuescsvToolStripMenuItem1, Me.ExcelWorkbookxlsToolStripMenuItem})
        Me.ExportToolStripMenuItem1.Name = "ExportToolStripMenuItem1"
        Me.ExportToolStripMenuItem1.Text = "Export"
        '
        'PortableDocumentFormatpdfToolStripMenuItem1
        '
        Me.PortableDocumentFormatpdfToolStripMenuItem1.Name = "PortableDocumentFormatpdfToolStripMenuItem1"
        Me.PortableDocumentFormatpdfToolStripMenuItem1.Text = "Portable Document Format (pdf)"
        '
        'CommaSeperatedValuescsvToolStripMenuItem1
        '
        Me.CommaSeperatedValuescsvToolStripMenuItem1.Name = "CommaSeperatedValuescsvToolStripMenuItem1"
        Me.CommaSeperatedValuescsvToolStripMenuItem1.Text = "Comma Seperated Values (csv)"
        '
        'ExcelWorkbookxlsToolStripMenuItem
        '
        Me.ExcelWorkbookxlsToolStripMenuItem.Name = "ExcelWorkbookxlsToolStripMenuItem"
        Me.ExcelWorkbookxlsToolStripMenuItem.Text = "Excel Workbook (xls)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem1, Me.ToolStripMenuItem14, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.ToolStripMenuItem15, Me.ClearToolStripMenuItem1, Me.SelectAllToolStripMenuItem1})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Text = "Edit"
        '
        'UndoToolStripMenuItem1
        '
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.Text = "Undo"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        '
        'ClearToolStripMenuItem1
        '
        Me.ClearToolStripMenuItem1.Name = "ClearToolStripMenuItem1"
        Me.ClearToolStripMenuItem1.Text = "Clear"
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Text = "Select All"
        '
        'InfoToolStripMenuItem1
        '
        Me.InfoToolStripMenuItem1.Name = "InfoToolStripMenuItem1"
        Me.InfoToolStripMenuItem1.Text = "Info"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem3, Me.CheckForUpdatesToolStripMenuItem1, Me.ToolStripMenuItem16, Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Text = "Help"
        '
        'HelpToolStripMenuItem3
        '
        Me.HelpToolStripMenuItem3.Name = "HelpToolStripMenuItem3"
        Me.HelpToolStripMenuItem3.Text = "Help"
        '
        'CheckForUpdatesToolStripMenuItem1
        '
        Me.CheckForUpdatesToolStripMenuItem1.Name = "CheckForUpdatesToolStripMenuItem1"
        Me.CheckForUpdatesToolStripMenuItem1.Text = "Check For Updates"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PG100MG100, Me.PG50VGToolStripMenuItem1, Me.VGToolStripMenuItem, Me.VG20PGToolStripMenuItem1, Me.VG40PGToolStripMenuItem1, Me.VG60PGToolStripMenuItem1, Me.VG80PGToolStripMenuItem1, Me.PG100NIC24, Me.ToolStripSeparator1, Me.ToolStripMenuItem9, Me.ToolStripMenuItem8})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'PG100MG100
        '
        Me.PG100MG100.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MgToolStripMenuItem, Me.MgToolStripMenuItem1, Me.MgToolStripMenuItem2, Me.MgToolStripMenuItem3, Me.MgToolStripMenuItem12, Me.MgToolStripMenuItem13})
        Me.PG100MG100.Name = "PG100MG100"
        Me.PG100MG100.Text = "PG 100 MG 100"
        '
        'MgToolStripMenuItem
        '
        Me.MgToolStripMenuItem.Name = "MgToolStripMenuItem"
        Me.MgToolStripMenuItem.Text = "MgToolStripMenuItem"
        '
        'MgToolStripMenuItem1
        '
        Me.MgToolStripMenuItem1.Name = "MgToolStripMenuItem1"
        Me.MgToolStripMenuItem1.Text = "MgToolStripMenuItem1"
        '
        'MgToolStripMenuItem2
        '
        Me.MgToolStripMenuItem2.Name = "MgToolStripMenuItem2"
        Me.MgToolStripMenuItem2.Text = "MgToolStripMenuItem2"
        '
        'MgToolStripMenuItem3
        '
        Me.MgToolStripMenuItem3.Name = "MgToolStripMenuItem3"
        Me.MgToolStripMenuItem3.Text = "MgToolStripMenuItem3"
        '
        'MgToolStripMenuItem12
        '
        Me.MgToolStripMenuItem12.Name = "MgToolStripMenuItem12"
        Me.MgToolStripMenuItem12.Text = "MgToolStripMenuItem12"
        '
        'MgToolStripMenuItem13
        '
        Me.MgToolStripMenuItem13.Name = "MgToolStripMenuItem13"
        Me.MgToolStripMenuItem13.Text = "MgToolStripMenuItem13"
        '
        'PG50VGToolStripMenuItem1
        '
        Me.PG50VGToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PG50VG60mgToolStripMenuItem, Me.PG50VG48mgToolStripMenuItem, Me.MgToolStripMenuItem14, Me.MgToolStripMenuItem15, Me.MgToolStripMenuItem25, Me.MgToolStripMenuItem26, Me.MgToolStripMenuItem27})
        Me.PG50VGToolStripMenuItem1.Name = "PG50VGToolStripMenuItem1"
        Me.PG50VGToolStripMenuItem1.Text = "PG 50 VG"
        '
        'PG50VG60mgToolStripMenuItem
        '
        Me.PG50VG60mgToolStripMenuItem.Name = "PG50VG60mgToolStripMenuItem"
        Me.PG50VG60mgToolStripMenuItem.Text = "PG 50 VG 60 mg"
        '
        'PG50VG48mgToolStripMenuItem
        '
        Me.PG50VG48mgToolStripMenuItem.Name = "PG50VG48mgToolStripMenuItem"
        Me.PG50VG48mgToolStripMenuItem.Text = "PG 50 VG 48 mg"
        '
        'MgToolStripMenuItem14
        '
        Me.MgToolStripMenuItem14.Name = "MgToolStripMenuItem14"
        Me.MgToolStripMenuItem14.Text = "MgToolStripMenuItem14"
        '
        'MgToolStripMenuItem15
        '
        Me.MgToolStripMenuItem15.Name = "MgToolStripMenuItem15"
        Me.MgToolStripMenuItem15.Text = "MgToolStripMenuItem15"
        '
        'MgToolStripMenuItem25
        '
        Me.MgToolStripMenuItem25.Name = "MgToolStripMenuItem25"
        Me.MgToolStripMenuItem25.Text = "MgToolStripMenuItem25"
        '
        'MgToolStripMenuItem26
        '
        Me.MgToolStripMenuItem26.Name = "MgToolStripMenuItem26"
        Me.MgToolStripMenuItem26.Text = "MgToolStripMenuItem26"
        '
        'MgToolStripMenuItem27
        '
        Me.MgToolStripMenuItem27.Name = "MgToolStripMenuItem27"
        Me.MgToolStripMenuItem27.Text = "MgToolStripMenuItem27"
        '
        'VGToolStripMenuItem
        '
        Me.VGToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MgToolStripMenuItem29, Me.MgToolStripMenuItem30, Me.MgToolStripMenuItem31, Me.MgToolStripMenuItem32, Me.MgToolStripMenuItem33})
        Me.VGToolStripMenuItem.Name = "VGToolStripMenuItem"
        Me.VGToolStripMenuItem.Text = "VG"
        '
        'MgToolStripMenuItem29
        '
        Me.MgToolStripMenuItem29.Name = "MgToolStripMenuItem29"
        Me.MgToolStripMenuItem29.Text = "MgToolStripMenuItem29"
        '
        'MgToolStripMenuItem30
        '
        Me.MgToolStripMenuItem30.Name = "MgToolStripMenuItem30"
        Me.MgToolStripMenuItem30.Text = "MgToolStripMenuItem30"
        '
        'MgToolStripMenuItem31
        '
        Me.MgToolStripMenuItem31.Name = "MgToolStripMenuItem31"
        Me.MgToolStripMenuItem31.Text = "MgToolStripMenuItem31"
        '
        'MgToolStripMenuItem32
        '
        Me.MgToolStripMenuItem32.Name = "MgToolStripMenuItem32"
        Me.MgToolStripMenuItem32.Text = "MgToolStripMenuItem32"
        '
        'MgToolStripMenuItem33
        '
        Me.MgToolStripMenuItem33.Name = "MgToolStripMenuItem33"
        Me.MgToolStripMenuItem33.Text = "MgToolStripMenuItem33"
        '
        'VG20PGToolStripMenuItem1
        '
        Me.VG20PGToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MgToolStripMenuItem16, Me.MgToolStripMenuItem17, Me.MgToolStripMenuItem18, Me.MgToolStripMenuItem19, Me.MgToolStripMenuItem20, Me.MgToolStripMenuItem21, Me.MgToolStripMenuItem22, Me.MgToolStripMenuItem23})
        Me.VG20PGToolStripMenuItem1.Name = "VG20PGToolStripMenuItem1"
        Me.VG20PGToolStripMenuItem1.Text = "VG 20 PG"
        '
        'MgToolStripMenuItem16
        '
        Me.MgToolStripMenuItem16.Name = "MgToolStripMenuItem16"
        Me.MgToolStripMenuItem16.Text = "MgToolStripMenuItem16"
        '
        'MgToolStripMenuItem17
        '
        Me.MgToolStripMenuItem17.Name = "MgToolStripMenuItem17"
        Me.MgToolStripMenuItem17.Text = "MgToolStripMenuItem17"
        '
        'MgToolStripMenuItem18
        '
        Me.MgToolStripMenuItem18.Name = "MgToolStripMenuItem18"
        Me.MgToolStripMenuItem18.Text = "MgToolStripMenuItem18"
        '
        'MgToolStripMenuItem19
        '
        Me.MgToolStripMenuItem19.Name = "MgToolStripMenuItem19"
        Me.MgToolStripMenuItem19.Text = "MgToolStripMenuItem19"
        '
        'MgToolStripMenuItem20
        '
        Me.MgToolStripMenuItem20.Name = "MgToolStripMenuItem20"
        Me.MgToolStripMenuItem20.Text = "MgToolStripMenuItem20"
        '
        'MgToolStripMenuItem21
        '
        Me.MgToolStripMenuItem21.Name = "MgToolStripMenuItem21"
        Me.MgToolStripMenuItem21.Text = "MgToolStripMenuItem21"
        '
        'MgToolStripMenuItem22
        '
        Me.MgToolStripMenuItem22.Name = "MgToolStripMenuItem22"
        Me.MgToolStripMenuItem22.Text = "MgToolStripMenuItem22"
        '
        'MgToolStripMenuItem23
        '
        Me.MgToolStripMenuItem23.Name = "MgToolStripMenuItem23"
        Me.MgToolStripMenuItem23.Text = "MgToolStripMenuItem23"
        '
        'VG40PGToolStripMenuItem1
        '
        Me.VG40PGToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MgToolStripMenuItem44, Me.MgToolStripMenuItem45, Me.MgToolStripMenuItem46})
        Me.VG40PGToolStripMenuItem1.Name = "VG40PGToolStripMenuItem1"
        Me.VG40PGToolStripMenuItem1.Text = "VG 40 PG"
        '
        'MgToolStripMenuItem44
        '
        Me.MgToolStripMenuItem44.Name = "MgToolStripMenuItem44"
        Me.MgToolStripMenuItem44.Text = "MgToolStripMenuItem44"
        '
        'MgToolStripMenuItem45
        '
        Me.MgToolStripMenuItem45.Name = "MgToolStripMenuItem45"
        Me.MgToolStripMenuItem45.Text = "MgToolStripMenuItem45"
        '
        'MgToolStripMenuItem46
        '
        Me.MgToolStripMenuItem46.Name = "MgToolStripMenuItem46"
        Me.MgToolStripMenuItem46.Text = "MgToolStripMenuItem46"
        '
        'VG60PGToolStripMenuItem1
        '
        Me.VG60PGToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MgToolStripMenuItem47, Me.MgToolStripMenuItem48, Me.MgToolStripMenuItem49, Me.MgToolStripMenuItem54, Me.MgToolStripMenuItem55, Me.MgToolStripMenuItem56, Me.MgToolStripMenuItem57, Me.MgToolStripMenuItem58})
        Me.VG60PGToolStripMenuItem1.Name = "VG60PGToolStripMenuItem1"
        Me.VG60PGToolStripMenuItem1.Text = "VG 60 PG"
        '
        'MgToolStripMenuItem47
        '
        Me.MgToolStripMenuItem47.Name = "MgToolStripMenuItem47"
        Me.MgToolStripMenuItem47.Text = "MgToolStripMenuItem47"
        '
        'MgToolStripMenuItem48
        '
        Me.MgToolStripMenuItem48.Name = "MgToolStripMenuItem48"
        Me.MgToolStripMenuItem48.Text = "MgToolStripMenuItem48"
        '
        'MgToolStripMenuItem49
        '
        Me.MgToolStripMenuItem49.Name = "MgToolStripMenuItem49"
        Me.MgToolStripMenuItem49.Text = "MgToolStripMenuItem49"
        '
        'MgToolStripMenuItem54
        '
        Me.MgToolStripMenuItem54.Name = "MgToolStripMenuItem54"
        Me.MgToolStripMenuItem54.Text = "MgToolStripMenuItem54"
        '
        'MgToolStripMenuItem55
        '
        Me.MgToolStripMenuItem55.Name = "MgToolStripMenuItem55"
        Me.MgToolStripMenuItem55.Text = "MgToolStripMenuItem55"
        '
        'MgToolStripMenuItem56
        '
        Me.MgToolStripMenuItem56.Name = "MgToolStripMenuItem56"
        Me.MgToolStripMenuItem56.Text = "MgToolStripMenuItem56"
        '
        'MgToolStripMenuItem57
        '
        Me.MgToolStripMenuItem57.Name = "MgToolStripMenuItem57"
        Me.MgToolStripMenuItem57.Text = "MgToolStripMenuItem57"
        '
        'MgToolStripMenuItem58
        '
        Me.MgToolStripMenuItem58.Name = "MgToolStripMenuItem58"
        Me.MgToolStripMenuItem58.Text = "MgToolStripMenuItem58"
        '
        'VG80PGToolStripMenuItem1
        '
        Me.VG80PGToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MgToolStripMenuItem50, Me.MgToolStripMenuItem51, Me.MgToolStripMenuItem52, Me.MgToolStripMenuItem59, Me.MgToolStripMenuItem60, Me.MgToolStripMenuItem61, Me.MgToolStripMenuItem62, Me.MgToolStripMenuItem63})
        Me.VG80PGToolStripMenuItem1.Name = "VG80PGToolStripMenuItem1"
        Me.VG80PGToolStripMenuItem1.Text = "VG 80 PG"
        '
        'MgToolStripMenuItem50
        '
        Me.MgToolStripMenuItem50.Name = "MgToolStripMenuItem50"
        Me.MgToolStripMenuItem50.Text = "MgToolStripMenuItem50"
        '
        'MgToolStripMenuItem51
        '
        Me.MgToolStripMenuItem51.Name = "MgToolStripMenuItem51"
        Me.MgToolStripMenuItem51.Text = "MgToolStripMenuItem51"
        '
        'MgToolStripMenuItem52
        '
        Me.MgToolStripMenuItem52.Name = "MgToolStripMenuItem52"
        Me.MgToolStripMenuItem52.Text = "MgToolStripMenuItem52"
        '
        'MgToolStripMenuItem59
        '
        Me.MgToolStripMenuItem59.Name = "MgToolStripMenuItem59"
        Me.MgToolStripMenuItem59.Text = "MgToolStripMenuItem59"
        '
        'MgToolStripMenuItem60
        '
        Me.MgToolStripMenuItem60.Name = "MgToolStripMenuItem60"
        Me.MgToolStripMenuItem60.Text = "MgToolStripMenuItem60"
        '
        'MgToolStripMenuItem61
        '
        Me.MgToolStripMenuItem61.Name = "MgToolStripMenuItem61"
        Me.MgToolStripMenuItem61.Text = "MgToolStripMenuItem61"
        '
        'MgToolStripMenuItem62
        '
        Me.MgToolStripMenuItem62.Name = "MgToolStripMenuItem62"
        Me.MgToolStripMenuItem62.Text = "MgToolStripMenuItem62"
        '
        'MgToolStripMenuItem63
        '
        Me.MgToolStripMenuItem63.Name = "MgToolStripMenuItem63"
        Me.MgToolStripMenuItem63.Text = "MgToolStripMenuItem63"
        '
        'PG100NIC24
        '
        Me.PG100NIC24.Name = "PG100NIC24"
        Me.PG100NIC24.Text = "PG 100 NIC 24"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MgToolStripMenuItem34, Me.MgToolStripMenuItem35, Me.MgToolStripMenuItem36, Me.MgToolStripMenuItem37})
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Text = "ToolStripMenuItem9"
        '
        'MgToolStripMenuItem34
        '
        Me.MgToolStripMenuItem34.Name = "MgToolStripMenuItem34"
        Me.MgToolStripMenuItem34.Text = "MgToolStripMenuItem34"
        '
        'MgToolStripMenuItem35
        '
        Me.MgToolStripMenuItem35.Name = "MgToolStripMenuItem35"
        Me.MgToolStripMenuItem35.Text = "MgToolStripMenuItem35"
        '
        'MgToolStripMenuItem36
        '
        Me.MgToolStripMenuItem36.Name = "MgToolStripMenuItem36"
        Me.MgToolStripMenuItem36.Text = "MgToolStripMenuItem36"
        '
        'MgToolStripMenuItem37
        '
        Me.MgToolStripMenuItem37.Name = "MgToolStripMenuItem37"
        Me.MgToolStripMenuItem37.Text = "MgToolStripMenuItem37"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MgToolStripMenuItem38, Me.MgToolStripMenuItem39, Me.MgToolStripMenuItem40, Me.MgToolStripMenuItem41, Me.MgToolStripMenuItem42, Me.MgToolStripMenuItem43})
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "ToolStripMenuItem8"
        '
        'MgToolStripMenuItem38
        '
        Me.MgToolStripMenuItem38.Name = "MgToolStripMenuItem38"
        Me.MgToolStripMenuItem38.Text = "MgToolStripMenuItem38"
        '
        'MgToolStripMenuItem39
        '
        Me.MgToolStripMenuItem39.Name = "MgToolStripMenuItem39"
        Me.MgToolStripMenuItem39.Text = "MgToolStripMenuItem39"
        '
        'MgToolStripMenuItem40
        '
        Me.MgToolStripMenuItem40.Name = "MgToolStripMenuItem40"
        Me.MgToolStripMenuItem40.Text = "MgToolStripMenuItem40"
        '
        'MgToolStripMenuItem41
        '
        Me.MgToolStripMenuItem41.Name = "MgToolStripMenuItem41"
        Me.MgToolStripMenuItem41.Text = "MgToolStripMenuItem41"
        '
        'MgToolStripMenuItem42
        '
        Me.MgToolStripMenuItem42.Name = "MgToolStripMenuItem42"
        Me.MgToolStripMenuItem42.Text = "MgToolStripMenuItem42"
        '
        'MgToolStripMenuItem43
        '
        Me.MgToolStripMenuItem43.Name = "MgToolStripMenuItem43"
        Me.MgToolStripMenuItem43.Text = "MgToolStripMenuItem43"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MgToolStripMenuItem4, Me.MgToolStripMenuItem5, Me.MgToolStripMenuItem6, Me.MgToolStripMenuItem7, Me.MgToolStripMenuItem8, Me.MgToolStripMenuItem9, Me.MgToolStripMenuItem10, Me.MgToolStripMenuItem53})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        '
        'MgToolStripMenuItem4
        '
        Me.MgToolStripMenuItem4.Name = "MgToolStripMenuItem4"
        Me.MgToolStripMenuItem4.Text = "MgToolStripMenuItem4"
        '
        'MgToolStripMenuItem5
        '
        Me.MgToolStripMenuItem5.Name = "MgToolStripMenuItem5"
        Me.MgToolStripMenuItem5.Text = "MgToolStripMenuItem5"
        '
        'MgToolStripMenuItem6
        '
        Me.MgToolStripMenuItem6.Name = "MgToolStripMenuItem6"
        Me.MgToolStripMenuItem6.Text = "MgToolStripMenuItem6"
        '
        'MgToolStripMenuItem7
        '
        Me.MgToolStripMenuItem7.Name = "MgToolStripMenuItem7"
        Me.MgToolStripMenuItem7.Text = "MgToolStripMenuItem7"
        '
        'MgToolStripMenuItem8
        '
        Me.MgToolStripMenuItem8.Name = "MgToolStripMenuItem8"
        Me.MgToolStripMenuItem8.Text = "MgToolStripMenuItem8"
        '
        'MgToolStripMenuItem9
        '
        Me.MgToolStripMenuItem9.Name = "MgToolStripMenuItem9"
        Me.MgToolStripMenuItem9.Text = "MgToolStripMenuItem9"
        '
        'MgToolStripMenuItem10
        '
        Me.MgToolStripMenuItem10.Name = "MgToolStripMenuItem10"
        Me.MgToolStripMenuItem10.Text = "MgToolStripMenuItem10"
        '
        'MgToolStripMenuItem53
        '
        Me.MgToolStripMenuItem53.Name = "MgToolStripMenuItem53"
        Me.MgToolStripMenuItem53.Text = "MgToolStripMenuItem53"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MLToolStripMenuItem13, Me.MLToolStripMenuItem14, Me.MLToolStripMenuItem15, Me.MLToolStripMenuItem16, Me.MLToolStripMenuItem17, Me.MLToolStripMenuItem18, Me.MLToolStripMenuItem19})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        '
        'MLToolStripMenuItem13
        '
        Me.MLToolStripMenuItem13.Name = "MLToolStripMenuItem13"
        Me.MLToolStripMenuItem13.Text = "MLToolStripMenuItem13"
        '
        'MLToolStripMenuItem14
        '
        Me.MLToolStripMenuItem14.Name = "MLToolStripMenuItem14"
        Me.MLToolStripMenuItem14.Text = "MLToolStripMenuItem14"
        '
        'MLToolStripMenuItem15
        '
        Me.MLToolStripMenuItem15.Name = "MLToolStripMenuItem15"
        Me.MLToolStripMenuItem15.Text = "MLToolStripMenuItem15"
        '
        'MLToolStripMenuItem16
        '
        Me.MLToolStripMenuItem16.Name = "MLToolStripMenuItem16"
        Me.MLToolStripMenuItem16.Text = "MLToolStripMenuItem16"
        '
        'MLToolStripMenuItem17
        '
        Me.MLToolStripMenuItem17.Name = "MLToolStripMenuItem17"
        Me.MLToolStripMenuItem17.Text = "MLToolStripMenuItem17"
        '
        'MLToolStripMenuItem18
        '
        Me.MLToolStripMenuItem18.Name = "MLToolStripMenuItem18"
        Me.MLToolStripMenuItem18.Text = "MLToolStripMenuItem18"
        '
        'MLToolStripMenuItem19
        '
        Me.MLToolStripMenuItem19.Name = "MLToolStripMenuItem19"
        Me.MLToolStripMenuItem19.Text = "MLToolStripMenuItem19"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PGToolStripMenuItem1, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripSeparator2, Me.ToolStripMenuItem12, Me.PG20VGToolStripMenuItem1, Me.PG30VGToolStripMenuItem, Me.PG40VGToolStripMenuItem1, Me.PG60VGToolStripMenuItem, Me.PG70VGToolStripMenuItem, Me.PG80VGToolStripMenuItem, Me.PG90VGToolStripMenuItem})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip4"
        '
        'PGToolStripMenuItem1
        '
        Me.PGToolStripMenuItem1.Name = "PGToolStripMenuItem1"
        Me.PGToolStripMenuItem1.Text = "PG"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Text = "ToolStripMenuItem10"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Text = "ToolStripMenuItem11"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Text = "ToolStripMenuItem12"
        '
        'PG20VGToolStripMenuItem1
        '
        Me.PG20VGToolStripMenuItem1.Name = "PG20VGToolStripMenuItem1"
        Me.PG20VGToolStripMenuItem1.Text = "PG 20 VG"
        '
        'PG30VGToolStripMenuItem
        '
        Me.PG30VGToolStripMenuItem.Name = "PG30VGToolStripMenuItem"
        Me.PG30VGToolStripMenuItem.Text = "PG 30 VG"
        '
        'PG40VGToolStripMenuItem1
        '
        Me.PG40VGToolStripMenuItem1.Name = "PG40VGToolStripMenuItem1"
        Me.PG40VGToolStripMenuItem1.Text = "PG 40 VG"
        '
        'PG60VGToolStripMenuItem
        '
        Me.PG60VGToolStripMenuItem.Name = "PG60VGToolStripMenuItem"
        Me.PG60VGToolStripMenuItem.Text = "PG 60 VG"
        '
        'PG70VGToolStripMenuItem
        '
        Me.PG70VGToolStripMenuItem.Name = "PG70VGToolStripMenuItem"
        Me.PG70VGToolStripMenuItem.Text = "PG 70 VG"
        '
        'PG80VGToolStripMenuItem
        '
        Me.PG80VGToolStripMenuItem.Name = "PG80VGToolStripMenuItem"
        Me.PG80VGToolStripMenuItem.Text = "PG 80 VG"
        '
        'PG90VGToolStripMenuItem
        '
        Me.PG90VGToolStripMenuItem.Name = "PG90VGToolStripMenuItem"
        Me.PG90VGToolStripMenuItem.Text = "PG 90 VG"
        '
        'ContextMenuStrip5
        '
        Me.ContextMenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.MLToolStripMenuItem})
        Me.ContextMenuStrip5.Name = "ContextMenuStrip5"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Text = "ToolStripMenuItem23"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Text = "ToolStripMenuItem24"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Text = "ToolStripMenuItem25"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Text = "ToolStripMenuItem26"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Text = "ToolStripMenuItem27"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Text = "ToolStripMenuItem28"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Text = "ToolStripMenuItem29"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Text = "ToolStripMenuItem30"
        '
        'MLToolStripMenuItem
        '
        Me.MLToolStripMenuItem.Name = "MLToolStripMenuItem"
        Me.MLToolStripMenuItem.Text = "MLToolStripMenuItem"
        '
        'ContextMenuStrip6
        '
        Me.ContextMenuStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem, Me.ResetToDefaultsToolStripMenuItem})
        Me.ContextMenuStrip6.Name = "ContextMenuStrip6"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'ResetToDefaultsToolStripMenuItem
        '
        Me.ResetToDefaultsToolStripMenuItem.Name = "ResetToDefaultsToolStripMenuItem"
        Me.ResetToDefaultsToolStripMenuItem.Text = "Reset To Defaults"
        '
        'ContextMenuStrip7
        '
        Me.ContextMenuStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.ToolStripMenuItem37, Me.SelectAllToolStripMenuItem2})
        Me.ContextMenuStrip7.Name = "ContextMenuStrip7"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Text = "ToolStripMenuItem35"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Text = "ToolStripMenuItem36"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Text = "ToolStripMenuItem37"
        '
        'SelectAllToolStripMenuItem2
        '
        Me.SelectAllToolStripMenuItem2.Name = "SelectAllToolStripMenuItem2"
        Me.SelectAllToolStripMenuItem2.Text = "Select All"
        '
        'ContextMenuStrip8
        '
        Me.ContextMenuStrip8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenDefaultsToolStripMenuItem, Me.SaveAsDefaultsToolStripMenuItem, Me.ToolStripMenuItem38, Me.HelpToolStripMenuItem4})
        Me.ContextMenuStrip8.Name = "ContextMenuStrip8"
        '
        'OpenDefaultsToolStripMenuItem
        '
        Me.OpenDefaultsToolStripMenuItem.Name = "OpenDefaultsToolStripMenuItem"
        Me.OpenDefaultsToolStripMenuItem.Text = "Open Defaults"
        '
        'SaveAsDefaultsToolStripMenuItem
        '
        Me.SaveAsDefaultsToolStripMenuItem.Name = "SaveAsDefaultsToolStripMenuItem"
        Me.SaveAsDefaultsToolStripMenuItem.Text = "Save As Defaults"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        '
        'HelpToolStripMenuItem4
        '
        Me.HelpToolStripMenuItem4.Name = "HelpToolStripMenuItem4"
        Me.HelpToolStripMenuItem4.Text = "Help"
        '
        'ContextMenuStrip9
        '
        Me.ContextMenuStrip9.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MLToolStripMenuItem1, Me.GToolStripMenuItem, Me.DropsToolStripMenuItem, Me.ToolStripMenuItem44, Me.NoneToolStripMenuItem, Me.ToolStripMenuItem45, Me.PrintItemsToolStripMenuItem1})
        Me.ContextMenuStrip9.Name = "ContextMenuStrip9"
        '
        'MLToolStripMenuItem1
        '
        Me.MLToolStripMenuItem1.Name = "MLToolStripMenuItem1"
        Me.MLToolStripMenuItem1.Text = "ml"
        '
        'GToolStripMenuItem
        '
        Me.GToolStripMenuItem.Name = "GToolStripMenuItem"
        Me.GToolStripMenuItem.Text = "g"
        '
        'DropsToolStripMenuItem
        '
        Me.DropsToolStripMenuItem.Name = "DropsToolStripMenuItem"
        Me.DropsToolStripMenuItem.Text = "Drops"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        '
        'NoneToolStripMenuItem
        '
        Me.NoneToolStripMenuItem.Name = "NoneToolStripMenuItem"
        Me.NoneToolStripMenuItem.Text = "None"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        '
        'PrintItemsToolStripMenuItem1
        '
        Me.PrintItemsToolStripMenuItem1.Name = "PrintItemsToolStripMenuItem1"
        Me.PrintItemsToolStripMenuItem1.Text = "Print Items"
        '
        'ContextMenuStrip10
        '
        Me.ContextMenuStrip10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem2})
        Me.ContextMenuStrip10.Name = "ContextMenuStrip10"
        '
        'CopyToolStripMenuItem2
        '
        Me.CopyToolStripMenuItem2.Name = "CopyToolStripMenuItem2"
        Me.CopyToolStripMenuItem2.Text = "Copy"
        '
        'ContextMenuStripText
        '
        Me.ContextMenuStripText.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertDateToolStripMenuItem, Me.InsertTimeToolStripMenuItem, Me.InsertDateTimeToolStripMenuItem, Me.InsertRecipeNameToolStripMenuItem, Me.ToolStripMenuItem39, Me.ClearToolStripMenuItem2})
        Me.ContextMenuStripText.Name = "ContextMenuStripText"
        '
        'InsertDateToolStripMenuItem
        '
        Me.InsertDateToolStripMenuItem.Name = "InsertDateToolStripMenuItem"
        Me.InsertDateToolStripMenuItem.Text = "Insert Date"
        '
        'InsertTimeToolStripMenuItem
        '
        Me.InsertTimeToolStripMenuItem.Name = "InsertTimeToolStripMenuItem"
        Me.InsertTimeToolStripMenuItem.Text = "Insert Time"
        '
        'InsertDateTimeToolStripMenuItem
        '
        Me.InsertDateTimeToolStripMenuItem.Name = "InsertDateTimeToolStripMenuItem"
        Me.InsertDateTimeToolStripMenuItem.Text = "Insert Date Time"
        '
        'InsertRecipeNameToolStripMenuItem
        '
        Me.InsertRecipeNameToolStripMenuItem.Name = "InsertRecipeNameToolStripMenuItem"
        Me.InsertRecipeNameToolStripMenuItem.Text = "Insert Recipe Name"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        '
        'ClearToolStripMenuItem2
        '
        Me.ClearToolStripMenuItem2.Name = "ClearToolStripMenuItem2"
        Me.ClearToolStripMenuItem2.Text = "Clear"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.boxDefaults)
        Me.Panel1.Controls.Add(Me.buttonsPanel)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1264, 837)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtRecName)
        Me.GroupBox1.Controls.Add(Me.JuiceRating)
        Me.GroupBox1.Controls.Add(Me.lblFileLabel)
        Me.GroupBox1.Controls.Add(Me.rFilename)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1236, 50)
        Me.GroupBox1.Text = "Recipe"
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'txtRecName
        '
        Me.txtRecName.Location = New System.Drawing.Point(8, 19)
        Me.txtRecName.Name = "txtRecName"
        Me.txtRecName.Size = New System.Drawing.Size(330, 20)
        Me.txtRecName.TabIndex = 0
        '
        'JuiceRating
        '
        Me.JuiceRating.Location = New System.Drawing.Point(346, 17)
        Me.JuiceRating.Name = "JuiceRating"
        Me.JuiceRating.Size = New System.Drawing.Size(110, 24)
        Me.JuiceRating.TabIndex = 1
        '
        'lblFileLabel
        '
        Me.lblFileLabel.Location = New System.Drawing.Point(470, 22)
        Me.lblFileLabel.AutoSize = False
        Me.lblFileLabel.Name = "lblFileLabel"
        Me.lblFileLabel.Size = New System.Drawing.Size(40, 16)
        Me.lblFileLabel.Text = "File:"
        Me.lblFileLabel.TabIndex = 2
        '
        'rFilename
        '
        Me.rFilename.Location = New System.Drawing.Point(512, 22)
        Me.rFilename.AutoSize = False
        Me.rFilename.Name = "rFilename"
        Me.rFilename.Size = New System.Drawing.Size(560, 16)
        Me.rFilename.Text = ""
        Me.rFilename.TabIndex = 3
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(1080, 22)
        Me.LinkLabel1.AutoSize = False
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(140, 16)
        Me.LinkLabel1.Text = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Separator3)
        Me.GroupBox2.Controls.Add(Me.flav1Name)
        Me.GroupBox2.Controls.Add(Me.btnF1)
        Me.GroupBox2.Controls.Add(Me.flav1Pct)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.flav1PGPct)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.flav1VGPct)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.flav1Check)
        Me.GroupBox2.Controls.Add(Me.flav2Name)
        Me.GroupBox2.Controls.Add(Me.btnF2)
        Me.GroupBox2.Controls.Add(Me.flav2Pct)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.flav2PGPct)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.flav2VGPct)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.flav2Check)
        Me.GroupBox2.Controls.Add(Me.flav3Name)
        Me.GroupBox2.Controls.Add(Me.btnF3)
        Me.GroupBox2.Controls.Add(Me.flav3Pct)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.flav3PGPct)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.flav3VGPct)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.flav3Check)
        Me.GroupBox2.Controls.Add(Me.flav4Name)
        Me.GroupBox2.Controls.Add(Me.btnF4)
        Me.GroupBox2.Controls.Add(Me.flav4Pct)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.flav4PGPct)
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.flav4VGPct)
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.flav4Check)
        Me.GroupBox2.Controls.Add(Me.flav5Name)
        Me.GroupBox2.Controls.Add(Me.btnF5)
        Me.GroupBox2.Controls.Add(Me.flav5Pct)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.flav5PGPct)
        Me.GroupBox2.Controls.Add(Me.Label62)
        Me.GroupBox2.Controls.Add(Me.flav5VGPct)
        Me.GroupBox2.Controls.Add(Me.Label63)
        Me.GroupBox2.Controls.Add(Me.flav5Check)
        Me.GroupBox2.Controls.Add(Me.flav6Name)
        Me.GroupBox2.Controls.Add(Me.btnF6)
        Me.GroupBox2.Controls.Add(Me.flav6Pct)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.flav6PGPct)
        Me.GroupBox2.Controls.Add(Me.Label66)
        Me.GroupBox2.Controls.Add(Me.flav6VGPct)
        Me.GroupBox2.Controls.Add(Me.Label67)
        Me.GroupBox2.Controls.Add(Me.flav6Check)
        Me.GroupBox2.Controls.Add(Me.flav7Name)
        Me.GroupBox2.Controls.Add(Me.btnF7)
        Me.GroupBox2.Controls.Add(Me.flav7Pct)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.flav7PGPct)
        Me.GroupBox2.Controls.Add(Me.Label70)
        Me.GroupBox2.Controls.Add(Me.flav7VGPct)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.flav7Check)
        Me.GroupBox2.Controls.Add(Me.flav8Name)
        Me.GroupBox2.Controls.Add(Me.btnF8)
        Me.GroupBox2.Controls.Add(Me.flav8Pct)
        Me.GroupBox2.Controls.Add(Me.Label84)
        Me.GroupBox2.Controls.Add(Me.flav8PGPct)
        Me.GroupBox2.Controls.Add(Me.Label80)
        Me.GroupBox2.Controls.Add(Me.flav8VGPct)
        Me.GroupBox2.Controls.Add(Me.Label81)
        Me.GroupBox2.Controls.Add(Me.flav8Check)
        Me.GroupBox2.Controls.Add(Me.flav9Name)
        Me.GroupBox2.Controls.Add(Me.btnF9)
        Me.GroupBox2.Controls.Add(Me.flav9Pct)
        Me.GroupBox2.Controls.Add(Me.Label90)
        Me.GroupBox2.Controls.Add(Me.flav9PGPct)
        Me.GroupBox2.Controls.Add(Me.Label86)
        Me.GroupBox2.Controls.Add(Me.flav9VGPct)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.flav9Check)
        Me.GroupBox2.Controls.Add(Me.flav10Name)
        Me.GroupBox2.Controls.Add(Me.btnF10)
        Me.GroupBox2.Controls.Add(Me.flav10Pct)
        Me.GroupBox2.Controls.Add(Me.Label95)
        Me.GroupBox2.Controls.Add(Me.flav10PGPct)
        Me.GroupBox2.Controls.Add(Me.Label92)
        Me.GroupBox2.Controls.Add(Me.flav10VGPct)
        Me.GroupBox2.Controls.Add(Me.Label97)
        Me.GroupBox2.Controls.Add(Me.flav10Check)
        Me.GroupBox2.Controls.Add(Me.flav11Name)
        Me.GroupBox2.Controls.Add(Me.btnF11)
        Me.GroupBox2.Controls.Add(Me.flav11Pct)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.flav11PGPct)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.flav11VGPct)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.flav11Check)
        Me.GroupBox2.Controls.Add(Me.flav12Name)
        Me.GroupBox2.Controls.Add(Me.btnF12)
        Me.GroupBox2.Controls.Add(Me.flav12Pct)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.flav12PGPct)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.flav12VGPct)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.flav12Check)
        Me.GroupBox2.Controls.Add(Me.flav13Name)
        Me.GroupBox2.Controls.Add(Me.btnF13)
        Me.GroupBox2.Controls.Add(Me.flav13Pct)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.flav13PGPct)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.flav13VGPct)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.flav13Check)
        Me.GroupBox2.Controls.Add(Me.flav14Name)
        Me.GroupBox2.Controls.Add(Me.btnF14)
        Me.GroupBox2.Controls.Add(Me.flav14Pct)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.flav14PGPct)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.flav14VGPct)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.flav14Check)
        Me.GroupBox2.Controls.Add(Me.flav15Name)
        Me.GroupBox2.Controls.Add(Me.btnF15)
        Me.GroupBox2.Controls.Add(Me.flav15Pct)
        Me.GroupBox2.Controls.Add(Me.Label64)
        Me.GroupBox2.Controls.Add(Me.flav15PGPct)
        Me.GroupBox2.Controls.Add(Me.Label61)
        Me.GroupBox2.Controls.Add(Me.flav15VGPct)
        Me.GroupBox2.Controls.Add(Me.Label60)
        Me.GroupBox2.Controls.Add(Me.flav15Check)
        Me.GroupBox2.Controls.Add(Me.flav16Name)
        Me.GroupBox2.Controls.Add(Me.btnF16)
        Me.GroupBox2.Controls.Add(Me.flav16Pct)
        Me.GroupBox2.Controls.Add(Me.Label69)
        Me.GroupBox2.Controls.Add(Me.flav16PGPct)
        Me.GroupBox2.Controls.Add(Me.Label68)
        Me.GroupBox2.Controls.Add(Me.flav16VGPct)
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Controls.Add(Me.flav16Check)
        Me.GroupBox2.Controls.Add(Me.flav17Name)
        Me.GroupBox2.Controls.Add(Me.btnF17)
        Me.GroupBox2.Controls.Add(Me.flav17Pct)
        Me.GroupBox2.Controls.Add(Me.Label82)
        Me.GroupBox2.Controls.Add(Me.flav17PGPct)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.flav17VGPct)
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Controls.Add(Me.flav17Check)
        Me.GroupBox2.Controls.Add(Me.flav18Name)
        Me.GroupBox2.Controls.Add(Me.btnF18)
        Me.GroupBox2.Controls.Add(Me.flav18Pct)
        Me.GroupBox2.Controls.Add(Me.Label88)
        Me.GroupBox2.Controls.Add(Me.flav18PGPct)
        Me.GroupBox2.Controls.Add(Me.Label85)
        Me.GroupBox2.Controls.Add(Me.flav18VGPct)
        Me.GroupBox2.Controls.Add(Me.Label83)
        Me.GroupBox2.Controls.Add(Me.flav18Check)
        Me.GroupBox2.Controls.Add(Me.flav19Name)
        Me.GroupBox2.Controls.Add(Me.btnF19)
        Me.GroupBox2.Controls.Add(Me.flav19Pct)
        Me.GroupBox2.Controls.Add(Me.Label93)
        Me.GroupBox2.Controls.Add(Me.flav19PGPct)
        Me.GroupBox2.Controls.Add(Me.Label91)
        Me.GroupBox2.Controls.Add(Me.flav19VGPct)
        Me.GroupBox2.Controls.Add(Me.Label89)
        Me.GroupBox2.Controls.Add(Me.flav19Check)
        Me.GroupBox2.Controls.Add(Me.flav20Name)
        Me.GroupBox2.Controls.Add(Me.btnF20)
        Me.GroupBox2.Controls.Add(Me.flav20Pct)
        Me.GroupBox2.Controls.Add(Me.Label98)
        Me.GroupBox2.Controls.Add(Me.flav20PGPct)
        Me.GroupBox2.Controls.Add(Me.Label96)
        Me.GroupBox2.Controls.Add(Me.flav20VGPct)
        Me.GroupBox2.Controls.Add(Me.Label94)
        Me.GroupBox2.Controls.Add(Me.flav20Check)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 58)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(470, 528)
        Me.GroupBox2.Text = "Flavors"
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 14)
        Me.Label13.AutoSize = False
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 16)
        Me.Label13.Text = "Flavor"
        Me.Label13.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(220, 14)
        Me.Label21.AutoSize = False
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 16)
        Me.Label21.Text = "%"
        Me.Label21.TabIndex = 1
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(290, 14)
        Me.Label35.AutoSize = False
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 16)
        Me.Label35.Text = "PG %"
        Me.Label35.TabIndex = 2
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(362, 14)
        Me.Label37.AutoSize = False
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(60, 16)
        Me.Label37.Text = "VG %"
        Me.Label37.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(428, 14)
        Me.Label14.AutoSize = False
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 16)
        Me.Label14.Text = "Check"
        Me.Label14.TabIndex = 4
        '
        'Separator3
        '
        Me.Separator3.Location = New System.Drawing.Point(8, 31)
        Me.Separator3.Name = "Separator3"
        Me.Separator3.Size = New System.Drawing.Size(454, 6)
        Me.Separator3.TabIndex = 5
        Me.Separator3.Orientation = Global.A.LineSeparator.LineOrientation.Horizontal
        '
        'flav1Name
        '
        Me.flav1Name.Location = New System.Drawing.Point(8, 40)
        Me.flav1Name.Name = "flav1Name"
        Me.flav1Name.Size = New System.Drawing.Size(180, 20)
        Me.flav1Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav1Name.TabIndex = 6
        '
        'btnF1
        '
        Me.btnF1.Location = New System.Drawing.Point(190, 39)
        Me.btnF1.Name = "btnF1"
        Me.btnF1.Size = New System.Drawing.Size(28, 22)
        Me.btnF1.Text = "F1"
        Me.btnF1.TabIndex = 7
        Me.btnF1.UseVisualStyleBackColor = True
        '
        'flav1Pct
        '
        Me.flav1Pct.Location = New System.Drawing.Point(220, 40)
        Me.flav1Pct.Name = "flav1Pct"
        Me.flav1Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav1Pct.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(268, 43)
        Me.Label15.AutoSize = False
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 16)
        Me.Label15.Text = "%"
        Me.Label15.TabIndex = 9
        '
        'flav1PGPct
        '
        Me.flav1PGPct.Location = New System.Drawing.Point(290, 40)
        Me.flav1PGPct.Name = "flav1PGPct"
        Me.flav1PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav1PGPct.TabIndex = 10
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(334, 43)
        Me.Label47.AutoSize = False
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(26, 16)
        Me.Label47.Text = "PG"
        Me.Label47.TabIndex = 11
        '
        'flav1VGPct
        '
        Me.flav1VGPct.Location = New System.Drawing.Point(362, 40)
        Me.flav1VGPct.Name = "flav1VGPct"
        Me.flav1VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav1VGPct.TabIndex = 12
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(406, 43)
        Me.Label49.AutoSize = False
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(26, 16)
        Me.Label49.Text = "VG"
        Me.Label49.TabIndex = 13
        '
        'flav1Check
        '
        Me.flav1Check.Location = New System.Drawing.Point(436, 42)
        Me.flav1Check.Name = "flav1Check"
        Me.flav1Check.Size = New System.Drawing.Size(16, 16)
        Me.flav1Check.TabIndex = 14
        Me.flav1Check.UseVisualStyleBackColor = True
        '
        'flav2Name
        '
        Me.flav2Name.Location = New System.Drawing.Point(8, 64)
        Me.flav2Name.Name = "flav2Name"
        Me.flav2Name.Size = New System.Drawing.Size(180, 20)
        Me.flav2Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav2Name.TabIndex = 15
        '
        'btnF2
        '
        Me.btnF2.Location = New System.Drawing.Point(190, 63)
        Me.btnF2.Name = "btnF2"
        Me.btnF2.Size = New System.Drawing.Size(28, 22)
        Me.btnF2.Text = "F2"
        Me.btnF2.TabIndex = 16
        Me.btnF2.UseVisualStyleBackColor = True
        '
        'flav2Pct
        '
        Me.flav2Pct.Location = New System.Drawing.Point(220, 64)
        Me.flav2Pct.Name = "flav2Pct"
        Me.flav2Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav2Pct.TabIndex = 17
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(268, 67)
        Me.Label20.AutoSize = False
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(20, 16)
        Me.Label20.Text = "%"
        Me.Label20.TabIndex = 18
        '
        'flav2PGPct
        '
        Me.flav2PGPct.Location = New System.Drawing.Point(290, 64)
        Me.flav2PGPct.Name = "flav2PGPct"
        Me.flav2PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav2PGPct.TabIndex = 19
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(334, 67)
        Me.Label50.AutoSize = False
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(26, 16)
        Me.Label50.Text = "PG"
        Me.Label50.TabIndex = 20
        '
        'flav2VGPct
        '
        Me.flav2VGPct.Location = New System.Drawing.Point(362, 64)
        Me.flav2VGPct.Name = "flav2VGPct"
        Me.flav2VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav2VGPct.TabIndex = 21
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(406, 67)
        Me.Label51.AutoSize = False
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(26, 16)
        Me.Label51.Text = "VG"
        Me.Label51.TabIndex = 22
        '
        'flav2Check
        '
        Me.flav2Check.Location = New System.Drawing.Point(436, 66)
        Me.flav2Check.Name = "flav2Check"
        Me.flav2Check.Size = New System.Drawing.Size(16, 16)
        Me.flav2Check.TabIndex = 23
        Me.flav2Check.UseVisualStyleBackColor = True
        '
        'flav3Name
        '
        Me.flav3Name.Location = New System.Drawing.Point(8, 88)
        Me.flav3Name.Name = "flav3Name"
        Me.flav3Name.Size = New System.Drawing.Size(180, 20)
        Me.flav3Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav3Name.TabIndex = 24
        '
        'btnF3
        '
        Me.btnF3.Location = New System.Drawing.Point(190, 87)
        Me.btnF3.Name = "btnF3"
        Me.btnF3.Size = New System.Drawing.Size(28, 22)
        Me.btnF3.Text = "F3"
        Me.btnF3.TabIndex = 25
        Me.btnF3.UseVisualStyleBackColor = True
        '
        'flav3Pct
        '
        Me.flav3Pct.Location = New System.Drawing.Point(220, 88)
        Me.flav3Pct.Name = "flav3Pct"
        Me.flav3Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav3Pct.TabIndex = 26
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(268, 91)
        Me.Label22.AutoSize = False
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 16)
        Me.Label22.Text = "%"
        Me.Label22.TabIndex = 27
        '
        'flav3PGPct
        '
        Me.flav3PGPct.Location = New System.Drawing.Point(290, 88)
        Me.flav3PGPct.Name = "flav3PGPct"
        Me.flav3PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav3PGPct.TabIndex = 28
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(334, 91)
        Me.Label54.AutoSize = False
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(26, 16)
        Me.Label54.Text = "PG"
        Me.Label54.TabIndex = 29
        '
        'flav3VGPct
        '
        Me.flav3VGPct.Location = New System.Drawing.Point(362, 88)
        Me.flav3VGPct.Name = "flav3VGPct"
        Me.flav3VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav3VGPct.TabIndex = 30
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(406, 91)
        Me.Label55.AutoSize = False
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(26, 16)
        Me.Label55.Text = "VG"
        Me.Label55.TabIndex = 31
        '
        'flav3Check
        '
        Me.flav3Check.Location = New System.Drawing.Point(436, 90)
        Me.flav3Check.Name = "flav3Check"
        Me.flav3Check.Size = New System.Drawing.Size(16, 16)
        Me.flav3Check.TabIndex = 32
        Me.flav3Check.UseVisualStyleBackColor = True
        '
        'flav4Name
        '
        Me.flav4Name.Location = New System.Drawing.Point(8, 112)
        Me.flav4Name.Name = "flav4Name"
        Me.flav4Name.Size = New System.Drawing.Size(180, 20)
        Me.flav4Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav4Name.TabIndex = 33
        '
        'btnF4
        '
        Me.btnF4.Location = New System.Drawing.Point(190, 111)
        Me.btnF4.Name = "btnF4"
        Me.btnF4.Size = New System.Drawing.Size(28, 22)
        Me.btnF4.Text = "F4"
        Me.btnF4.TabIndex = 34
        Me.btnF4.UseVisualStyleBackColor = True
        '
        'flav4Pct
        '
        Me.flav4Pct.Location = New System.Drawing.Point(220, 112)
        Me.flav4Pct.Name = "flav4Pct"
        Me.flav4Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav4Pct.TabIndex = 35
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(268, 115)
        Me.Label24.AutoSize = False
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 16)
        Me.Label24.Text = "%"
        Me.Label24.TabIndex = 36
        '
        'flav4PGPct
        '
        Me.flav4PGPct.Location = New System.Drawing.Point(290, 112)
        Me.flav4PGPct.Name = "flav4PGPct"
        Me.flav4PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav4PGPct.TabIndex = 37
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(334, 115)
        Me.Label58.AutoSize = False
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(26, 16)
        Me.Label58.Text = "PG"
        Me.Label58.TabIndex = 38
        '
        'flav4VGPct
        '
        Me.flav4VGPct.Location = New System.Drawing.Point(362, 112)
        Me.flav4VGPct.Name = "flav4VGPct"
        Me.flav4VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav4VGPct.TabIndex = 39
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(406, 115)
        Me.Label59.AutoSize = False
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(26, 16)
        Me.Label59.Text = "VG"
        Me.Label59.TabIndex = 40
        '
        'flav4Check
        '
        Me.flav4Check.Location = New System.Drawing.Point(436, 114)
        Me.flav4Check.Name = "flav4Check"
        Me.flav4Check.Size = New System.Drawing.Size(16, 16)
        Me.flav4Check.TabIndex = 41
        Me.flav4Check.UseVisualStyleBackColor = True
        '
        'flav5Name
        '
        Me.flav5Name.Location = New System.Drawing.Point(8, 136)
        Me.flav5Name.Name = "flav5Name"
        Me.flav5Name.Size = New System.Drawing.Size(180, 20)
        Me.flav5Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav5Name.TabIndex = 42
        '
        'btnF5
        '
        Me.btnF5.Location = New System.Drawing.Point(190, 135)
        Me.btnF5.Name = "btnF5"
        Me.btnF5.Size = New System.Drawing.Size(28, 22)
        Me.btnF5.Text = "F5"
        Me.btnF5.TabIndex = 43
        Me.btnF5.UseVisualStyleBackColor = True
        '
        'flav5Pct
        '
        Me.flav5Pct.Location = New System.Drawing.Point(220, 136)
        Me.flav5Pct.Name = "flav5Pct"
        Me.flav5Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav5Pct.TabIndex = 44
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(268, 139)
        Me.Label26.AutoSize = False
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 16)
        Me.Label26.Text = "%"
        Me.Label26.TabIndex = 45
        '
        'flav5PGPct
        '
        Me.flav5PGPct.Location = New System.Drawing.Point(290, 136)
        Me.flav5PGPct.Name = "flav5PGPct"
        Me.flav5PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav5PGPct.TabIndex = 46
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(334, 139)
        Me.Label62.AutoSize = False
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(26, 16)
        Me.Label62.Text = "PG"
        Me.Label62.TabIndex = 47
        '
        'flav5VGPct
        '
        Me.flav5VGPct.Location = New System.Drawing.Point(362, 136)
        Me.flav5VGPct.Name = "flav5VGPct"
        Me.flav5VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav5VGPct.TabIndex = 48
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(406, 139)
        Me.Label63.AutoSize = False
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(26, 16)
        Me.Label63.Text = "VG"
        Me.Label63.TabIndex = 49
        '
        'flav5Check
        '
        Me.flav5Check.Location = New System.Drawing.Point(436, 138)
        Me.flav5Check.Name = "flav5Check"
        Me.flav5Check.Size = New System.Drawing.Size(16, 16)
        Me.flav5Check.TabIndex = 50
        Me.flav5Check.UseVisualStyleBackColor = True
        '
        'flav6Name
        '
        Me.flav6Name.Location = New System.Drawing.Point(8, 160)
        Me.flav6Name.Name = "flav6Name"
        Me.flav6Name.Size = New System.Drawing.Size(180, 20)
        Me.flav6Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav6Name.TabIndex = 51
        '
        'btnF6
        '
        Me.btnF6.Location = New System.Drawing.Point(190, 159)
        Me.btnF6.Name = "btnF6"
        Me.btnF6.Size = New System.Drawing.Size(28, 22)
        Me.btnF6.Text = "F6"
        Me.btnF6.TabIndex = 52
        Me.btnF6.UseVisualStyleBackColor = True
        '
        'flav6Pct
        '
        Me.flav6Pct.Location = New System.Drawing.Point(220, 160)
        Me.flav6Pct.Name = "flav6Pct"
        Me.flav6Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav6Pct.TabIndex = 53
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(268, 163)
        Me.Label28.AutoSize = False
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 16)
        Me.Label28.Text = "%"
        Me.Label28.TabIndex = 54
        '
        'flav6PGPct
        '
        Me.flav6PGPct.Location = New System.Drawing.Point(290, 160)
        Me.flav6PGPct.Name = "flav6PGPct"
        Me.flav6PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav6PGPct.TabIndex = 55
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(334, 163)
        Me.Label66.AutoSize = False
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(26, 16)
        Me.Label66.Text = "PG"
        Me.Label66.TabIndex = 56
        '
        'flav6VGPct
        '
        Me.flav6VGPct.Location = New System.Drawing.Point(362, 160)
        Me.flav6VGPct.Name = "flav6VGPct"
        Me.flav6VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav6VGPct.TabIndex = 57
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(406, 163)
        Me.Label67.AutoSize = False
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(26, 16)
        Me.Label67.Text = "VG"
        Me.Label67.TabIndex = 58
        '
        'flav6Check
        '
        Me.flav6Check.Location = New System.Drawing.Point(436, 162)
        Me.flav6Check.Name = "flav6Check"
        Me.flav6Check.Size = New System.Drawing.Size(16, 16)
        Me.flav6Check.TabIndex = 59
        Me.flav6Check.UseVisualStyleBackColor = True
        '
        'flav7Name
        '
        Me.flav7Name.Location = New System.Drawing.Point(8, 184)
        Me.flav7Name.Name = "flav7Name"
        Me.flav7Name.Size = New System.Drawing.Size(180, 20)
        Me.flav7Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav7Name.TabIndex = 60
        '
        'btnF7
        '
        Me.btnF7.Location = New System.Drawing.Point(190, 183)
        Me.btnF7.Name = "btnF7"
        Me.btnF7.Size = New System.Drawing.Size(28, 22)
        Me.btnF7.Text = "F7"
        Me.btnF7.TabIndex = 61
        Me.btnF7.UseVisualStyleBackColor = True
        '
        'flav7Pct
        '
        Me.flav7Pct.Location = New System.Drawing.Point(220, 184)
        Me.flav7Pct.Name = "flav7Pct"
        Me.flav7Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav7Pct.TabIndex = 62
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(268, 187)
        Me.Label30.AutoSize = False
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 16)
        Me.Label30.Text = "%"
        Me.Label30.TabIndex = 63
        '
        'flav7PGPct
        '
        Me.flav7PGPct.Location = New System.Drawing.Point(290, 184)
        Me.flav7PGPct.Name = "flav7PGPct"
        Me.flav7PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav7PGPct.TabIndex = 64
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(334, 187)
        Me.Label70.AutoSize = False
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(26, 16)
        Me.Label70.Text = "PG"
        Me.Label70.TabIndex = 65
        '
        'flav7VGPct
        '
        Me.flav7VGPct.Location = New System.Drawing.Point(362, 184)
        Me.flav7VGPct.Name = "flav7VGPct"
        Me.flav7VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav7VGPct.TabIndex = 66
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(406, 187)
        Me.Label71.AutoSize = False
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(26, 16)
        Me.Label71.Text = "VG"
        Me.Label71.TabIndex = 67
        '
        'flav7Check
        '
        Me.flav7Check.Location = New System.Drawing.Point(436, 186)
        Me.flav7Check.Name = "flav7Check"
        Me.flav7Check.Size = New System.Drawing.Size(16, 16)
        Me.flav7Check.TabIndex = 68
        Me.flav7Check.UseVisualStyleBackColor = True
        '
        'flav8Name
        '
        Me.flav8Name.Location = New System.Drawing.Point(8, 208)
        Me.flav8Name.Name = "flav8Name"
        Me.flav8Name.Size = New System.Drawing.Size(180, 20)
        Me.flav8Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav8Name.TabIndex = 69
        '
        'btnF8
        '
        Me.btnF8.Location = New System.Drawing.Point(190, 207)
        Me.btnF8.Name = "btnF8"
        Me.btnF8.Size = New System.Drawing.Size(28, 22)
        Me.btnF8.Text = "F8"
        Me.btnF8.TabIndex = 70
        Me.btnF8.UseVisualStyleBackColor = True
        '
        'flav8Pct
        '
        Me.flav8Pct.Location = New System.Drawing.Point(220, 208)
        Me.flav8Pct.Name = "flav8Pct"
        Me.flav8Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav8Pct.TabIndex = 71
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(268, 211)
        Me.Label84.AutoSize = False
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(20, 16)
        Me.Label84.Text = "%"
        Me.Label84.TabIndex = 72
        '
        'flav8PGPct
        '
        Me.flav8PGPct.Location = New System.Drawing.Point(290, 208)
        Me.flav8PGPct.Name = "flav8PGPct"
        Me.flav8PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav8PGPct.TabIndex = 73
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(334, 211)
        Me.Label80.AutoSize = False
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(26, 16)
        Me.Label80.Text = "PG"
        Me.Label80.TabIndex = 74
        '
        'flav8VGPct
        '
        Me.flav8VGPct.Location = New System.Drawing.Point(362, 208)
        Me.flav8VGPct.Name = "flav8VGPct"
        Me.flav8VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav8VGPct.TabIndex = 75
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(406, 211)
        Me.Label81.AutoSize = False
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(26, 16)
        Me.Label81.Text = "VG"
        Me.Label81.TabIndex = 76
        '
        'flav8Check
        '
        Me.flav8Check.Location = New System.Drawing.Point(436, 210)
        Me.flav8Check.Name = "flav8Check"
        Me.flav8Check.Size = New System.Drawing.Size(16, 16)
        Me.flav8Check.TabIndex = 77
        Me.flav8Check.UseVisualStyleBackColor = True
        '
        'flav9Name
        '
        Me.flav9Name.Location = New System.Drawing.Point(8, 232)
        Me.flav9Name.Name = "flav9Name"
        Me.flav9Name.Size = New System.Drawing.Size(180, 20)
        Me.flav9Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav9Name.TabIndex = 78
        '
        'btnF9
        '
        Me.btnF9.Location = New System.Drawing.Point(190, 231)
        Me.btnF9.Name = "btnF9"
        Me.btnF9.Size = New System.Drawing.Size(28, 22)
        Me.btnF9.Text = "F9"
        Me.btnF9.TabIndex = 79
        Me.btnF9.UseVisualStyleBackColor = True
        '
        'flav9Pct
        '
        Me.flav9Pct.Location = New System.Drawing.Point(220, 232)
        Me.flav9Pct.Name = "flav9Pct"
        Me.flav9Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav9Pct.TabIndex = 80
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(268, 235)
        Me.Label90.AutoSize = False
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(20, 16)
        Me.Label90.Text = "%"
        Me.Label90.TabIndex = 81
        '
        'flav9PGPct
        '
        Me.flav9PGPct.Location = New System.Drawing.Point(290, 232)
        Me.flav9PGPct.Name = "flav9PGPct"
        Me.flav9PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav9PGPct.TabIndex = 82
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(334, 235)
        Me.Label86.AutoSize = False
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(26, 16)
        Me.Label86.Text = "PG"
        Me.Label86.TabIndex = 83
        '
        'flav9VGPct
        '
        Me.flav9VGPct.Location = New System.Drawing.Point(362, 232)
        Me.flav9VGPct.Name = "flav9VGPct"
        Me.flav9VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav9VGPct.TabIndex = 84
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(406, 235)
        Me.Label87.AutoSize = False
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(26, 16)
        Me.Label87.Text = "VG"
        Me.Label87.TabIndex = 85
        '
        'flav9Check
        '
        Me.flav9Check.Location = New System.Drawing.Point(436, 234)
        Me.flav9Check.Name = "flav9Check"
        Me.flav9Check.Size = New System.Drawing.Size(16, 16)
        Me.flav9Check.TabIndex = 86
        Me.flav9Check.UseVisualStyleBackColor = True
        '
        'flav10Name
        '
        Me.flav10Name.Location = New System.Drawing.Point(8, 256)
        Me.flav10Name.Name = "flav10Name"
        Me.flav10Name.Size = New System.Drawing.Size(180, 20)
        Me.flav10Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav10Name.TabIndex = 87
        '
        'btnF10
        '
        Me.btnF10.Location = New System.Drawing.Point(190, 255)
        Me.btnF10.Name = "btnF10"
        Me.btnF10.Size = New System.Drawing.Size(28, 22)
        Me.btnF10.Text = "F10"
        Me.btnF10.TabIndex = 88
        Me.btnF10.UseVisualStyleBackColor = True
        '
        'flav10Pct
        '
        Me.flav10Pct.Location = New System.Drawing.Point(220, 256)
        Me.flav10Pct.Name = "flav10Pct"
        Me.flav10Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav10Pct.TabIndex = 89
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(268, 259)
        Me.Label95.AutoSize = False
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(20, 16)
        Me.Label95.Text = "%"
        Me.Label95.TabIndex = 90
        '
        'flav10PGPct
        '
        Me.flav10PGPct.Location = New System.Drawing.Point(290, 256)
        Me.flav10PGPct.Name = "flav10PGPct"
        Me.flav10PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav10PGPct.TabIndex = 91
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(334, 259)
        Me.Label92.AutoSize = False
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(26, 16)
        Me.Label92.Text = "PG"
        Me.Label92.TabIndex = 92
        '
        'flav10VGPct
        '
        Me.flav10VGPct.Location = New System.Drawing.Point(362, 256)
        Me.flav10VGPct.Name = "flav10VGPct"
        Me.flav10VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav10VGPct.TabIndex = 93
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(406, 259)
        Me.Label97.AutoSize = False
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(26, 16)
        Me.Label97.Text = "VG"
        Me.Label97.TabIndex = 94
        '
        'flav10Check
        '
        Me.flav10Check.Location = New System.Drawing.Point(436, 258)
        Me.flav10Check.Name = "flav10Check"
        Me.flav10Check.Size = New System.Drawing.Size(16, 16)
        Me.flav10Check.TabIndex = 95
        Me.flav10Check.UseVisualStyleBackColor = True
        '
        'flav11Name
        '
        Me.flav11Name.Location = New System.Drawing.Point(8, 280)
        Me.flav11Name.Name = "flav11Name"
        Me.flav11Name.Size = New System.Drawing.Size(180, 20)
        Me.flav11Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav11Name.TabIndex = 96
        '
        'btnF11
        '
        Me.btnF11.Location = New System.Drawing.Point(190, 279)
        Me.btnF11.Name = "btnF11"
        Me.btnF11.Size = New System.Drawing.Size(28, 22)
        Me.btnF11.Text = "F11"
        Me.btnF11.TabIndex = 97
        Me.btnF11.UseVisualStyleBackColor = True
        '
        'flav11Pct
        '
        Me.flav11Pct.Location = New System.Drawing.Point(220, 280)
        Me.flav11Pct.Name = "flav11Pct"
        Me.flav11Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav11Pct.TabIndex = 98
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(268, 283)
        Me.Label27.AutoSize = False
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 16)
        Me.Label27.Text = "%"
        Me.Label27.TabIndex = 99
        '
        'flav11PGPct
        '
        Me.flav11PGPct.Location = New System.Drawing.Point(290, 280)
        Me.flav11PGPct.Name = "flav11PGPct"
        Me.flav11PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav11PGPct.TabIndex = 100
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(334, 283)
        Me.Label25.AutoSize = False
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(26, 16)
        Me.Label25.Text = "PG"
        Me.Label25.TabIndex = 101
        '
        'flav11VGPct
        '
        Me.flav11VGPct.Location = New System.Drawing.Point(362, 280)
        Me.flav11VGPct.Name = "flav11VGPct"
        Me.flav11VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav11VGPct.TabIndex = 102
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(406, 283)
        Me.Label23.AutoSize = False
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(26, 16)
        Me.Label23.Text = "VG"
        Me.Label23.TabIndex = 103
        '
        'flav11Check
        '
        Me.flav11Check.Location = New System.Drawing.Point(436, 282)
        Me.flav11Check.Name = "flav11Check"
        Me.flav11Check.Size = New System.Drawing.Size(16, 16)
        Me.flav11Check.TabIndex = 104
        Me.flav11Check.UseVisualStyleBackColor = True
        '
        'flav12Name
        '
        Me.flav12Name.Location = New System.Drawing.Point(8, 304)
        Me.flav12Name.Name = "flav12Name"
        Me.flav12Name.Size = New System.Drawing.Size(180, 20)
        Me.flav12Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav12Name.TabIndex = 105
        '
        'btnF12
        '
        Me.btnF12.Location = New System.Drawing.Point(190, 303)
        Me.btnF12.Name = "btnF12"
        Me.btnF12.Size = New System.Drawing.Size(28, 22)
        Me.btnF12.Text = "F12"
        Me.btnF12.TabIndex = 106
        Me.btnF12.UseVisualStyleBackColor = True
        '
        'flav12Pct
        '
        Me.flav12Pct.Location = New System.Drawing.Point(220, 304)
        Me.flav12Pct.Name = "flav12Pct"
        Me.flav12Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav12Pct.TabIndex = 107
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(268, 307)
        Me.Label38.AutoSize = False
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 16)
        Me.Label38.Text = "%"
        Me.Label38.TabIndex = 108
        '
        'flav12PGPct
        '
        Me.flav12PGPct.Location = New System.Drawing.Point(290, 304)
        Me.flav12PGPct.Name = "flav12PGPct"
        Me.flav12PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav12PGPct.TabIndex = 109
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(334, 307)
        Me.Label31.AutoSize = False
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(26, 16)
        Me.Label31.Text = "PG"
        Me.Label31.TabIndex = 110
        '
        'flav12VGPct
        '
        Me.flav12VGPct.Location = New System.Drawing.Point(362, 304)
        Me.flav12VGPct.Name = "flav12VGPct"
        Me.flav12VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav12VGPct.TabIndex = 111
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(406, 307)
        Me.Label29.AutoSize = False
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(26, 16)
        Me.Label29.Text = "VG"
        Me.Label29.TabIndex = 112
        '
        'flav12Check
        '
        Me.flav12Check.Location = New System.Drawing.Point(436, 306)
        Me.flav12Check.Name = "flav12Check"
        Me.flav12Check.Size = New System.Drawing.Size(16, 16)
        Me.flav12Check.TabIndex = 113
        Me.flav12Check.UseVisualStyleBackColor = True
        '
        'flav13Name
        '
        Me.flav13Name.Location = New System.Drawing.Point(8, 328)
        Me.flav13Name.Name = "flav13Name"
        Me.flav13Name.Size = New System.Drawing.Size(180, 20)
        Me.flav13Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav13Name.TabIndex = 114
        '
        'btnF13
        '
        Me.btnF13.Location = New System.Drawing.Point(190, 327)
        Me.btnF13.Name = "btnF13"
        Me.btnF13.Size = New System.Drawing.Size(28, 22)
        Me.btnF13.Text = "F13"
        Me.btnF13.TabIndex = 115
        Me.btnF13.UseVisualStyleBackColor = True
        '
        'flav13Pct
        '
        Me.flav13Pct.Location = New System.Drawing.Point(220, 328)
        Me.flav13Pct.Name = "flav13Pct"
        Me.flav13Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav13Pct.TabIndex = 116
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(268, 331)
        Me.Label52.AutoSize = False
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(20, 16)
        Me.Label52.Text = "%"
        Me.Label52.TabIndex = 117
        '
        'flav13PGPct
        '
        Me.flav13PGPct.Location = New System.Drawing.Point(290, 328)
        Me.flav13PGPct.Name = "flav13PGPct"
        Me.flav13PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav13PGPct.TabIndex = 118
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(334, 331)
        Me.Label46.AutoSize = False
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(26, 16)
        Me.Label46.Text = "PG"
        Me.Label46.TabIndex = 119
        '
        'flav13VGPct
        '
        Me.flav13VGPct.Location = New System.Drawing.Point(362, 328)
        Me.flav13VGPct.Name = "flav13VGPct"
        Me.flav13VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav13VGPct.TabIndex = 120
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(406, 331)
        Me.Label45.AutoSize = False
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(26, 16)
        Me.Label45.Text = "VG"
        Me.Label45.TabIndex = 121
        '
        'flav13Check
        '
        Me.flav13Check.Location = New System.Drawing.Point(436, 330)
        Me.flav13Check.Name = "flav13Check"
        Me.flav13Check.Size = New System.Drawing.Size(16, 16)
        Me.flav13Check.TabIndex = 122
        Me.flav13Check.UseVisualStyleBackColor = True
        '
        'flav14Name
        '
        Me.flav14Name.Location = New System.Drawing.Point(8, 352)
        Me.flav14Name.Name = "flav14Name"
        Me.flav14Name.Size = New System.Drawing.Size(180, 20)
        Me.flav14Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav14Name.TabIndex = 123
        '
        'btnF14
        '
        Me.btnF14.Location = New System.Drawing.Point(190, 351)
        Me.btnF14.Name = "btnF14"
        Me.btnF14.Size = New System.Drawing.Size(28, 22)
        Me.btnF14.Text = "F14"
        Me.btnF14.TabIndex = 124
        Me.btnF14.UseVisualStyleBackColor = True
        '
        'flav14Pct
        '
        Me.flav14Pct.Location = New System.Drawing.Point(220, 352)
        Me.flav14Pct.Name = "flav14Pct"
        Me.flav14Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav14Pct.TabIndex = 125
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(268, 355)
        Me.Label57.AutoSize = False
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(20, 16)
        Me.Label57.Text = "%"
        Me.Label57.TabIndex = 126
        '
        'flav14PGPct
        '
        Me.flav14PGPct.Location = New System.Drawing.Point(290, 352)
        Me.flav14PGPct.Name = "flav14PGPct"
        Me.flav14PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav14PGPct.TabIndex = 127
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(334, 355)
        Me.Label56.AutoSize = False
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(26, 16)
        Me.Label56.Text = "PG"
        Me.Label56.TabIndex = 128
        '
        'flav14VGPct
        '
        Me.flav14VGPct.Location = New System.Drawing.Point(362, 352)
        Me.flav14VGPct.Name = "flav14VGPct"
        Me.flav14VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav14VGPct.TabIndex = 129
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(406, 355)
        Me.Label53.AutoSize = False
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(26, 16)
        Me.Label53.Text = "VG"
        Me.Label53.TabIndex = 130
        '
        'flav14Check
        '
        Me.flav14Check.Location = New System.Drawing.Point(436, 354)
        Me.flav14Check.Name = "flav14Check"
        Me.flav14Check.Size = New System.Drawing.Size(16, 16)
        Me.flav14Check.TabIndex = 131
        Me.flav14Check.UseVisualStyleBackColor = True
        '
        'flav15Name
        '
        Me.flav15Name.Location = New System.Drawing.Point(8, 376)
        Me.flav15Name.Name = "flav15Name"
        Me.flav15Name.Size = New System.Drawing.Size(180, 20)
        Me.flav15Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav15Name.TabIndex = 132
        '
        'btnF15
        '
        Me.btnF15.Location = New System.Drawing.Point(190, 375)
        Me.btnF15.Name = "btnF15"
        Me.btnF15.Size = New System.Drawing.Size(28, 22)
        Me.btnF15.Text = "F15"
        Me.btnF15.TabIndex = 133
        Me.btnF15.UseVisualStyleBackColor = True
        '
        'flav15Pct
        '
        Me.flav15Pct.Location = New System.Drawing.Point(220, 376)
        Me.flav15Pct.Name = "flav15Pct"
        Me.flav15Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav15Pct.TabIndex = 134
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(268, 379)
        Me.Label64.AutoSize = False
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 16)
        Me.Label64.Text = "%"
        Me.Label64.TabIndex = 135
        '
        'flav15PGPct
        '
        Me.flav15PGPct.Location = New System.Drawing.Point(290, 376)
        Me.flav15PGPct.Name = "flav15PGPct"
        Me.flav15PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav15PGPct.TabIndex = 136
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(334, 379)
        Me.Label61.AutoSize = False
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(26, 16)
        Me.Label61.Text = "PG"
        Me.Label61.TabIndex = 137
        '
        'flav15VGPct
        '
        Me.flav15VGPct.Location = New System.Drawing.Point(362, 376)
        Me.flav15VGPct.Name = "flav15VGPct"
        Me.flav15VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav15VGPct.TabIndex = 138
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(406, 379)
        Me.Label60.AutoSize = False
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(26, 16)
        Me.Label60.Text = "VG"
        Me.Label60.TabIndex = 139
        '
        'flav15Check
        '
        Me.flav15Check.Location = New System.Drawing.Point(436, 378)
        Me.flav15Check.Name = "flav15Check"
        Me.flav15Check.Size = New System.Drawing.Size(16, 16)
        Me.flav15Check.TabIndex = 140
        Me.flav15Check.UseVisualStyleBackColor = True
        '
        'flav16Name
        '
        Me.flav16Name.Location = New System.Drawing.Point(8, 400)
        Me.flav16Name.Name = "flav16Name"
        Me.flav16Name.Size = New System.Drawing.Size(180, 20)
        Me.flav16Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav16Name.TabIndex = 141
        '
        'btnF16
        '
        Me.btnF16.Location = New System.Drawing.Point(190, 399)
        Me.btnF16.Name = "btnF16"
        Me.btnF16.Size = New System.Drawing.Size(28, 22)
        Me.btnF16.Text = "F16"
        Me.btnF16.TabIndex = 142
        Me.btnF16.UseVisualStyleBackColor = True
        '
        'flav16Pct
        '
        Me.flav16Pct.Location = New System.Drawing.Point(220, 400)
        Me.flav16Pct.Name = "flav16Pct"
        Me.flav16Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav16Pct.TabIndex = 143
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(268, 403)
        Me.Label69.AutoSize = False
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(20, 16)
        Me.Label69.Text = "%"
        Me.Label69.TabIndex = 144
        '
        'flav16PGPct
        '
        Me.flav16PGPct.Location = New System.Drawing.Point(290, 400)
        Me.flav16PGPct.Name = "flav16PGPct"
        Me.flav16PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav16PGPct.TabIndex = 145
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(334, 403)
        Me.Label68.AutoSize = False
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(26, 16)
        Me.Label68.Text = "PG"
        Me.Label68.TabIndex = 146
        '
        'flav16VGPct
        '
        Me.flav16VGPct.Location = New System.Drawing.Point(362, 400)
        Me.flav16VGPct.Name = "flav16VGPct"
        Me.flav16VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav16VGPct.TabIndex = 147
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(406, 403)
        Me.Label65.AutoSize = False
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(26, 16)
        Me.Label65.Text = "VG"
        Me.Label65.TabIndex = 148
        '
        'flav16Check
        '
        Me.flav16Check.Location = New System.Drawing.Point(436, 402)
        Me.flav16Check.Name = "flav16Check"
        Me.flav16Check.Size = New System.Drawing.Size(16, 16)
        Me.flav16Check.TabIndex = 149
        Me.flav16Check.UseVisualStyleBackColor = True
        '
        'flav17Name
        '
        Me.flav17Name.Location = New System.Drawing.Point(8, 424)
        Me.flav17Name.Name = "flav17Name"
        Me.flav17Name.Size = New System.Drawing.Size(180, 20)
        Me.flav17Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav17Name.TabIndex = 150
        '
        'btnF17
        '
        Me.btnF17.Location = New System.Drawing.Point(190, 423)
        Me.btnF17.Name = "btnF17"
        Me.btnF17.Size = New System.Drawing.Size(28, 22)
        Me.btnF17.Text = "F17"
        Me.btnF17.TabIndex = 151
        Me.btnF17.UseVisualStyleBackColor = True
        '
        'flav17Pct
        '
        Me.flav17Pct.Location = New System.Drawing.Point(220, 424)
        Me.flav17Pct.Name = "flav17Pct"
        Me.flav17Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav17Pct.TabIndex = 152
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(268, 427)
        Me.Label82.AutoSize = False
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(20, 16)
        Me.Label82.Text = "%"
        Me.Label82.TabIndex = 153
        '
        'flav17PGPct
        '
        Me.flav17PGPct.Location = New System.Drawing.Point(290, 424)
        Me.flav17PGPct.Name = "flav17PGPct"
        Me.flav17PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav17PGPct.TabIndex = 154
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(334, 427)
        Me.Label73.AutoSize = False
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(26, 16)
        Me.Label73.Text = "PG"
        Me.Label73.TabIndex = 155
        '
        'flav17VGPct
        '
        Me.flav17VGPct.Location = New System.Drawing.Point(362, 424)
        Me.flav17VGPct.Name = "flav17VGPct"
        Me.flav17VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav17VGPct.TabIndex = 156
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(406, 427)
        Me.Label72.AutoSize = False
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(26, 16)
        Me.Label72.Text = "VG"
        Me.Label72.TabIndex = 157
        '
        'flav17Check
        '
        Me.flav17Check.Location = New System.Drawing.Point(436, 426)
        Me.flav17Check.Name = "flav17Check"
        Me.flav17Check.Size = New System.Drawing.Size(16, 16)
        Me.flav17Check.TabIndex = 158
        Me.flav17Check.UseVisualStyleBackColor = True
        '
        'flav18Name
        '
        Me.flav18Name.Location = New System.Drawing.Point(8, 448)
        Me.flav18Name.Name = "flav18Name"
        Me.flav18Name.Size = New System.Drawing.Size(180, 20)
        Me.flav18Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav18Name.TabIndex = 159
        '
        'btnF18
        '
        Me.btnF18.Location = New System.Drawing.Point(190, 447)
        Me.btnF18.Name = "btnF18"
        Me.btnF18.Size = New System.Drawing.Size(28, 22)
        Me.btnF18.Text = "F18"
        Me.btnF18.TabIndex = 160
        Me.btnF18.UseVisualStyleBackColor = True
        '
        'flav18Pct
        '
        Me.flav18Pct.Location = New System.Drawing.Point(220, 448)
        Me.flav18Pct.Name = "flav18Pct"
        Me.flav18Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav18Pct.TabIndex = 161
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(268, 451)
        Me.Label88.AutoSize = False
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(20, 16)
        Me.Label88.Text = "%"
        Me.Label88.TabIndex = 162
        '
        'flav18PGPct
        '
        Me.flav18PGPct.Location = New System.Drawing.Point(290, 448)
        Me.flav18PGPct.Name = "flav18PGPct"
        Me.flav18PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav18PGPct.TabIndex = 163
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(334, 451)
        Me.Label85.AutoSize = False
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(26, 16)
        Me.Label85.Text = "PG"
        Me.Label85.TabIndex = 164
        '
        'flav18VGPct
        '
        Me.flav18VGPct.Location = New System.Drawing.Point(362, 448)
        Me.flav18VGPct.Name = "flav18VGPct"
        Me.flav18VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav18VGPct.TabIndex = 165
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(406, 451)
        Me.Label83.AutoSize = False
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(26, 16)
        Me.Label83.Text = "VG"
        Me.Label83.TabIndex = 166
        '
        'flav18Check
        '
        Me.flav18Check.Location = New System.Drawing.Point(436, 450)
        Me.flav18Check.Name = "flav18Check"
        Me.flav18Check.Size = New System.Drawing.Size(16, 16)
        Me.flav18Check.TabIndex = 167
        Me.flav18Check.UseVisualStyleBackColor = True
        '
        'flav19Name
        '
        Me.flav19Name.Location = New System.Drawing.Point(8, 472)
        Me.flav19Name.Name = "flav19Name"
        Me.flav19Name.Size = New System.Drawing.Size(180, 20)
        Me.flav19Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav19Name.TabIndex = 168
        '
        'btnF19
        '
        Me.btnF19.Location = New System.Drawing.Point(190, 471)
        Me.btnF19.Name = "btnF19"
        Me.btnF19.Size = New System.Drawing.Size(28, 22)
        Me.btnF19.Text = "F19"
        Me.btnF19.TabIndex = 169
        Me.btnF19.UseVisualStyleBackColor = True
        '
        'flav19Pct
        '
        Me.flav19Pct.Location = New System.Drawing.Point(220, 472)
        Me.flav19Pct.Name = "flav19Pct"
        Me.flav19Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav19Pct.TabIndex = 170
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(268, 475)
        Me.Label93.AutoSize = False
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(20, 16)
        Me.Label93.Text = "%"
        Me.Label93.TabIndex = 171
        '
        'flav19PGPct
        '
        Me.flav19PGPct.Location = New System.Drawing.Point(290, 472)
        Me.flav19PGPct.Name = "flav19PGPct"
        Me.flav19PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav19PGPct.TabIndex = 172
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(334, 475)
        Me.Label91.AutoSize = False
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(26, 16)
        Me.Label91.Text = "PG"
        Me.Label91.TabIndex = 173
        '
        'flav19VGPct
        '
        Me.flav19VGPct.Location = New System.Drawing.Point(362, 472)
        Me.flav19VGPct.Name = "flav19VGPct"
        Me.flav19VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav19VGPct.TabIndex = 174
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(406, 475)
        Me.Label89.AutoSize = False
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(26, 16)
        Me.Label89.Text = "VG"
        Me.Label89.TabIndex = 175
        '
        'flav19Check
        '
        Me.flav19Check.Location = New System.Drawing.Point(436, 474)
        Me.flav19Check.Name = "flav19Check"
        Me.flav19Check.Size = New System.Drawing.Size(16, 16)
        Me.flav19Check.TabIndex = 176
        Me.flav19Check.UseVisualStyleBackColor = True
        '
        'flav20Name
        '
        Me.flav20Name.Location = New System.Drawing.Point(8, 496)
        Me.flav20Name.Name = "flav20Name"
        Me.flav20Name.Size = New System.Drawing.Size(180, 20)
        Me.flav20Name.ContextMenuStrip = Me.ContextMenuStrip7
        Me.flav20Name.TabIndex = 177
        '
        'btnF20
        '
        Me.btnF20.Location = New System.Drawing.Point(190, 495)
        Me.btnF20.Name = "btnF20"
        Me.btnF20.Size = New System.Drawing.Size(28, 22)
        Me.btnF20.Text = "F20"
        Me.btnF20.TabIndex = 178
        Me.btnF20.UseVisualStyleBackColor = True
        '
        'flav20Pct
        '
        Me.flav20Pct.Location = New System.Drawing.Point(220, 496)
        Me.flav20Pct.Name = "flav20Pct"
        Me.flav20Pct.Size = New System.Drawing.Size(46, 20)
        Me.flav20Pct.TabIndex = 179
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(268, 499)
        Me.Label98.AutoSize = False
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(20, 16)
        Me.Label98.Text = "%"
        Me.Label98.TabIndex = 180
        '
        'flav20PGPct
        '
        Me.flav20PGPct.Location = New System.Drawing.Point(290, 496)
        Me.flav20PGPct.Name = "flav20PGPct"
        Me.flav20PGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav20PGPct.TabIndex = 181
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(334, 499)
        Me.Label96.AutoSize = False
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(26, 16)
        Me.Label96.Text = "PG"
        Me.Label96.TabIndex = 182
        '
        'flav20VGPct
        '
        Me.flav20VGPct.Location = New System.Drawing.Point(362, 496)
        Me.flav20VGPct.Name = "flav20VGPct"
        Me.flav20VGPct.Size = New System.Drawing.Size(42, 20)
        Me.flav20VGPct.TabIndex = 183
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(406, 499)
        Me.Label94.AutoSize = False
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(26, 16)
        Me.Label94.Text = "VG"
        Me.Label94.TabIndex = 184
        '
        'flav20Check
        '
        Me.flav20Check.Location = New System.Drawing.Point(436, 498)
        Me.flav20Check.Name = "flav20Check"
        Me.flav20Check.Size = New System.Drawing.Size(16, 16)
        Me.flav20Check.TabIndex = 185
        Me.flav20Check.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblIngTitle)
        Me.GroupBox3.Controls.Add(Me.lblMlTitle)
        Me.GroupBox3.Controls.Add(Me.lblDropsTitle)
        Me.GroupBox3.Controls.Add(Me.lblGramsTitle)
        Me.GroupBox3.Controls.Add(Me.lblPctTotal)
        Me.GroupBox3.Controls.Add(Me.lblFlav1)
        Me.GroupBox3.Controls.Add(Me.rFlav1ml)
        Me.GroupBox3.Controls.Add(Me.rFlav1Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav1G)
        Me.GroupBox3.Controls.Add(Me.rFlav1Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav2)
        Me.GroupBox3.Controls.Add(Me.rFlav2Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav2Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav2G)
        Me.GroupBox3.Controls.Add(Me.rFlav2Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav3)
        Me.GroupBox3.Controls.Add(Me.rFlav3Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav3Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav3G)
        Me.GroupBox3.Controls.Add(Me.rFlav3Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav4)
        Me.GroupBox3.Controls.Add(Me.rFlav4Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav4Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav4G)
        Me.GroupBox3.Controls.Add(Me.rFlav4Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav5)
        Me.GroupBox3.Controls.Add(Me.rFlav5Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav5Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav5G)
        Me.GroupBox3.Controls.Add(Me.rFlav5Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav6)
        Me.GroupBox3.Controls.Add(Me.rFlav6Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav6Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav6G)
        Me.GroupBox3.Controls.Add(Me.rFlav6Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav7)
        Me.GroupBox3.Controls.Add(Me.rFlav7Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav7Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav7G)
        Me.GroupBox3.Controls.Add(Me.rFlav7Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav8)
        Me.GroupBox3.Controls.Add(Me.rFlav8Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav8Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav8G)
        Me.GroupBox3.Controls.Add(Me.rFlav8Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav9)
        Me.GroupBox3.Controls.Add(Me.rFlav9Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav9Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav9G)
        Me.GroupBox3.Controls.Add(Me.rFlav9Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav10)
        Me.GroupBox3.Controls.Add(Me.rFlav10Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav10Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav10G)
        Me.GroupBox3.Controls.Add(Me.rFlav10Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav11)
        Me.GroupBox3.Controls.Add(Me.rFlav11Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav11Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav11G)
        Me.GroupBox3.Controls.Add(Me.rFlav11Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav12)
        Me.GroupBox3.Controls.Add(Me.rFlav12Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav12Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav12G)
        Me.GroupBox3.Controls.Add(Me.rFlav12Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav13)
        Me.GroupBox3.Controls.Add(Me.rFlav13Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav13Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav13G)
        Me.GroupBox3.Controls.Add(Me.rFlav13Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav14)
        Me.GroupBox3.Controls.Add(Me.rFlav14Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav14Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav14G)
        Me.GroupBox3.Controls.Add(Me.rFlav14Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav15)
        Me.GroupBox3.Controls.Add(Me.rFlav15Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav15Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav15G)
        Me.GroupBox3.Controls.Add(Me.rFlav15Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav16)
        Me.GroupBox3.Controls.Add(Me.rFlav16Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav16Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav16G)
        Me.GroupBox3.Controls.Add(Me.rFlav16Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav17)
        Me.GroupBox3.Controls.Add(Me.rFlav17Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav17Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav17G)
        Me.GroupBox3.Controls.Add(Me.rFlav17Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav18)
        Me.GroupBox3.Controls.Add(Me.rFlav18Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav18Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav18G)
        Me.GroupBox3.Controls.Add(Me.rFlav18Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav19)
        Me.GroupBox3.Controls.Add(Me.rFlav19Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav19Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav19G)
        Me.GroupBox3.Controls.Add(Me.rFlav19Pct)
        Me.GroupBox3.Controls.Add(Me.lblFlav20)
        Me.GroupBox3.Controls.Add(Me.rFlav20Ml)
        Me.GroupBox3.Controls.Add(Me.rFlav20Drops)
        Me.GroupBox3.Controls.Add(Me.rFlav20G)
        Me.GroupBox3.Controls.Add(Me.rFlav20Pct)
        Me.GroupBox3.Controls.Add(Me.Separator1)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.rNicMl)
        Me.GroupBox3.Controls.Add(Me.rNicDrops)
        Me.GroupBox3.Controls.Add(Me.rNicG)
        Me.GroupBox3.Controls.Add(Me.rNicPct)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.rPGMl)
        Me.GroupBox3.Controls.Add(Me.rPGDrops)
        Me.GroupBox3.Controls.Add(Me.rPGG)
        Me.GroupBox3.Controls.Add(Me.rPGPct)
        Me.GroupBox3.Controls.Add(Me.Label74)
        Me.GroupBox3.Controls.Add(Me.rVGMl)
        Me.GroupBox3.Controls.Add(Me.rVGDrops)
        Me.GroupBox3.Controls.Add(Me.rVGG)
        Me.GroupBox3.Controls.Add(Me.rVGPct)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Controls.Add(Me.rPGAml)
        Me.GroupBox3.Controls.Add(Me.rPGADrops)
        Me.GroupBox3.Controls.Add(Me.rPGAG)
        Me.GroupBox3.Controls.Add(Me.rPGAPct)
        Me.GroupBox3.Controls.Add(Me.ingres)
        Me.GroupBox3.Controls.Add(Me.rIngMl)
        Me.GroupBox3.Controls.Add(Me.rIngDrops)
        Me.GroupBox3.Controls.Add(Me.rIngG)
        Me.GroupBox3.Controls.Add(Me.rIngPct)
        Me.GroupBox3.Controls.Add(Me.Separator2)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.totMl)
        Me.GroupBox3.Controls.Add(Me.totDrops)
        Me.GroupBox3.Controls.Add(Me.totG)
        Me.GroupBox3.Controls.Add(Me.totPct)
        Me.GroupBox3.Location = New System.Drawing.Point(482, 58)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(440, 692)
        Me.GroupBox3.Text = "Results"
        Me.GroupBox3.ContextMenuStrip = Me.ContextMenuStrip6
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'lblIngTitle
        '
        Me.lblIngTitle.Location = New System.Drawing.Point(8, 16)
        Me.lblIngTitle.AutoSize = False
        Me.lblIngTitle.Name = "lblIngTitle"
        Me.lblIngTitle.Size = New System.Drawing.Size(150, 16)
        Me.lblIngTitle.Text = "Ingredient"
        Me.lblIngTitle.TabIndex = 0
        '
        'lblMlTitle
        '
        Me.lblMlTitle.Location = New System.Drawing.Point(170, 16)
        Me.lblMlTitle.AutoSize = False
        Me.lblMlTitle.Name = "lblMlTitle"
        Me.lblMlTitle.Size = New System.Drawing.Size(60, 16)
        Me.lblMlTitle.Text = "ml"
        Me.lblMlTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMlTitle.TabIndex = 1
        '
        'lblDropsTitle
        '
        Me.lblDropsTitle.Location = New System.Drawing.Point(236, 16)
        Me.lblDropsTitle.AutoSize = False
        Me.lblDropsTitle.Name = "lblDropsTitle"
        Me.lblDropsTitle.Size = New System.Drawing.Size(60, 16)
        Me.lblDropsTitle.Text = "Drops"
        Me.lblDropsTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDropsTitle.TabIndex = 2
        '
        'lblGramsTitle
        '
        Me.lblGramsTitle.Location = New System.Drawing.Point(302, 16)
        Me.lblGramsTitle.AutoSize = False
        Me.lblGramsTitle.Name = "lblGramsTitle"
        Me.lblGramsTitle.Size = New System.Drawing.Size(60, 16)
        Me.lblGramsTitle.Text = "Grams"
        Me.lblGramsTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblGramsTitle.TabIndex = 3
        '
        'lblPctTotal
        '
        Me.lblPctTotal.Location = New System.Drawing.Point(368, 16)
        Me.lblPctTotal.AutoSize = False
        Me.lblPctTotal.Name = "lblPctTotal"
        Me.lblPctTotal.Size = New System.Drawing.Size(60, 16)
        Me.lblPctTotal.Text = "%"
        Me.lblPctTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPctTotal.TabIndex = 4
        '
        'lblFlav1
        '
        Me.lblFlav1.Location = New System.Drawing.Point(8, 42)
        Me.lblFlav1.AutoSize = False
        Me.lblFlav1.Name = "lblFlav1"
        Me.lblFlav1.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav1.Text = "Flavor 1"
        Me.lblFlav1.TabIndex = 5
        '
        'rFlav1ml
        '
        Me.rFlav1ml.Location = New System.Drawing.Point(170, 42)
        Me.rFlav1ml.AutoSize = False
        Me.rFlav1ml.Name = "rFlav1ml"
        Me.rFlav1ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav1ml.Text = "0"
        Me.rFlav1ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav1ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav1ml.TabIndex = 6
        '
        'rFlav1Drops
        '
        Me.rFlav1Drops.Location = New System.Drawing.Point(236, 42)
        Me.rFlav1Drops.AutoSize = False
        Me.rFlav1Drops.Name = "rFlav1Drops"
        Me.rFlav1Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav1Drops.Text = "0"
        Me.rFlav1Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav1Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav1Drops.TabIndex = 7
        '
        'rFlav1G
        '
        Me.rFlav1G.Location = New System.Drawing.Point(302, 42)
        Me.rFlav1G.AutoSize = False
        Me.rFlav1G.Name = "rFlav1G"
        Me.rFlav1G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav1G.Text = "0"
        Me.rFlav1G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav1G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav1G.TabIndex = 8
        '
        'rFlav1Pct
        '
        Me.rFlav1Pct.Location = New System.Drawing.Point(368, 42)
        Me.rFlav1Pct.AutoSize = False
        Me.rFlav1Pct.Name = "rFlav1Pct"
        Me.rFlav1Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav1Pct.Text = "0"
        Me.rFlav1Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav1Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav1Pct.TabIndex = 9
        '
        'lblFlav2
        '
        Me.lblFlav2.Location = New System.Drawing.Point(8, 66)
        Me.lblFlav2.AutoSize = False
        Me.lblFlav2.Name = "lblFlav2"
        Me.lblFlav2.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav2.Text = "Flavor 2"
        Me.lblFlav2.TabIndex = 10
        '
        'rFlav2Ml
        '
        Me.rFlav2Ml.Location = New System.Drawing.Point(170, 66)
        Me.rFlav2Ml.AutoSize = False
        Me.rFlav2Ml.Name = "rFlav2Ml"
        Me.rFlav2Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav2Ml.Text = "0"
        Me.rFlav2Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav2Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav2Ml.TabIndex = 11
        '
        'rFlav2Drops
        '
        Me.rFlav2Drops.Location = New System.Drawing.Point(236, 66)
        Me.rFlav2Drops.AutoSize = False
        Me.rFlav2Drops.Name = "rFlav2Drops"
        Me.rFlav2Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav2Drops.Text = "0"
        Me.rFlav2Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav2Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav2Drops.TabIndex = 12
        '
        'rFlav2G
        '
        Me.rFlav2G.Location = New System.Drawing.Point(302, 66)
        Me.rFlav2G.AutoSize = False
        Me.rFlav2G.Name = "rFlav2G"
        Me.rFlav2G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav2G.Text = "0"
        Me.rFlav2G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav2G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav2G.TabIndex = 13
        '
        'rFlav2Pct
        '
        Me.rFlav2Pct.Location = New System.Drawing.Point(368, 66)
        Me.rFlav2Pct.AutoSize = False
        Me.rFlav2Pct.Name = "rFlav2Pct"
        Me.rFlav2Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav2Pct.Text = "0"
        Me.rFlav2Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav2Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav2Pct.TabIndex = 14
        '
        'lblFlav3
        '
        Me.lblFlav3.Location = New System.Drawing.Point(8, 90)
        Me.lblFlav3.AutoSize = False
        Me.lblFlav3.Name = "lblFlav3"
        Me.lblFlav3.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav3.Text = "Flavor 3"
        Me.lblFlav3.TabIndex = 15
        '
        'rFlav3Ml
        '
        Me.rFlav3Ml.Location = New System.Drawing.Point(170, 90)
        Me.rFlav3Ml.AutoSize = False
        Me.rFlav3Ml.Name = "rFlav3Ml"
        Me.rFlav3Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav3Ml.Text = "0"
        Me.rFlav3Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav3Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav3Ml.TabIndex = 16
        '
        'rFlav3Drops
        '
        Me.rFlav3Drops.Location = New System.Drawing.Point(236, 90)
        Me.rFlav3Drops.AutoSize = False
        Me.rFlav3Drops.Name = "rFlav3Drops"
        Me.rFlav3Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav3Drops.Text = "0"
        Me.rFlav3Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav3Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav3Drops.TabIndex = 17
        '
        'rFlav3G
        '
        Me.rFlav3G.Location = New System.Drawing.Point(302, 90)
        Me.rFlav3G.AutoSize = False
        Me.rFlav3G.Name = "rFlav3G"
        Me.rFlav3G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav3G.Text = "0"
        Me.rFlav3G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav3G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav3G.TabIndex = 18
        '
        'rFlav3Pct
        '
        Me.rFlav3Pct.Location = New System.Drawing.Point(368, 90)
        Me.rFlav3Pct.AutoSize = False
        Me.rFlav3Pct.Name = "rFlav3Pct"
        Me.rFlav3Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav3Pct.Text = "0"
        Me.rFlav3Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav3Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav3Pct.TabIndex = 19
        '
        'lblFlav4
        '
        Me.lblFlav4.Location = New System.Drawing.Point(8, 114)
        Me.lblFlav4.AutoSize = False
        Me.lblFlav4.Name = "lblFlav4"
        Me.lblFlav4.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav4.Text = "Flavor 4"
        Me.lblFlav4.TabIndex = 20
        '
        'rFlav4Ml
        '
        Me.rFlav4Ml.Location = New System.Drawing.Point(170, 114)
        Me.rFlav4Ml.AutoSize = False
        Me.rFlav4Ml.Name = "rFlav4Ml"
        Me.rFlav4Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav4Ml.Text = "0"
        Me.rFlav4Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav4Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav4Ml.TabIndex = 21
        '
        'rFlav4Drops
        '
        Me.rFlav4Drops.Location = New System.Drawing.Point(236, 114)
        Me.rFlav4Drops.AutoSize = False
        Me.rFlav4Drops.Name = "rFlav4Drops"
        Me.rFlav4Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav4Drops.Text = "0"
        Me.rFlav4Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav4Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav4Drops.TabIndex = 22
        '
        'rFlav4G
        '
        Me.rFlav4G.Location = New System.Drawing.Point(302, 114)
        Me.rFlav4G.AutoSize = False
        Me.rFlav4G.Name = "rFlav4G"
        Me.rFlav4G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav4G.Text = "0"
        Me.rFlav4G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav4G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav4G.TabIndex = 23
        '
        'rFlav4Pct
        '
        Me.rFlav4Pct.Location = New System.Drawing.Point(368, 114)
        Me.rFlav4Pct.AutoSize = False
        Me.rFlav4Pct.Name = "rFlav4Pct"
        Me.rFlav4Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav4Pct.Text = "0"
        Me.rFlav4Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav4Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav4Pct.TabIndex = 24
        '
        'lblFlav5
        '
        Me.lblFlav5.Location = New System.Drawing.Point(8, 138)
        Me.lblFlav5.AutoSize = False
        Me.lblFlav5.Name = "lblFlav5"
        Me.lblFlav5.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav5.Text = "Flavor 5"
        Me.lblFlav5.TabIndex = 25
        '
        'rFlav5Ml
        '
        Me.rFlav5Ml.Location = New System.Drawing.Point(170, 138)
        Me.rFlav5Ml.AutoSize = False
        Me.rFlav5Ml.Name = "rFlav5Ml"
        Me.rFlav5Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav5Ml.Text = "0"
        Me.rFlav5Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav5Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav5Ml.TabIndex = 26
        '
        'rFlav5Drops
        '
        Me.rFlav5Drops.Location = New System.Drawing.Point(236, 138)
        Me.rFlav5Drops.AutoSize = False
        Me.rFlav5Drops.Name = "rFlav5Drops"
        Me.rFlav5Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav5Drops.Text = "0"
        Me.rFlav5Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav5Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav5Drops.TabIndex = 27
        '
        'rFlav5G
        '
        Me.rFlav5G.Location = New System.Drawing.Point(302, 138)
        Me.rFlav5G.AutoSize = False
        Me.rFlav5G.Name = "rFlav5G"
        Me.rFlav5G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav5G.Text = "0"
        Me.rFlav5G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav5G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav5G.TabIndex = 28
        '
        'rFlav5Pct
        '
        Me.rFlav5Pct.Location = New System.Drawing.Point(368, 138)
        Me.rFlav5Pct.AutoSize = False
        Me.rFlav5Pct.Name = "rFlav5Pct"
        Me.rFlav5Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav5Pct.Text = "0"
        Me.rFlav5Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav5Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav5Pct.TabIndex = 29
        '
        'lblFlav6
        '
        Me.lblFlav6.Location = New System.Drawing.Point(8, 162)
        Me.lblFlav6.AutoSize = False
        Me.lblFlav6.Name = "lblFlav6"
        Me.lblFlav6.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav6.Text = "Flavor 6"
        Me.lblFlav6.TabIndex = 30
        '
        'rFlav6Ml
        '
        Me.rFlav6Ml.Location = New System.Drawing.Point(170, 162)
        Me.rFlav6Ml.AutoSize = False
        Me.rFlav6Ml.Name = "rFlav6Ml"
        Me.rFlav6Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav6Ml.Text = "0"
        Me.rFlav6Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav6Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav6Ml.TabIndex = 31
        '
        'rFlav6Drops
        '
        Me.rFlav6Drops.Location = New System.Drawing.Point(236, 162)
        Me.rFlav6Drops.AutoSize = False
        Me.rFlav6Drops.Name = "rFlav6Drops"
        Me.rFlav6Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav6Drops.Text = "0"
        Me.rFlav6Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav6Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav6Drops.TabIndex = 32
        '
        'rFlav6G
        '
        Me.rFlav6G.Location = New System.Drawing.Point(302, 162)
        Me.rFlav6G.AutoSize = False
        Me.rFlav6G.Name = "rFlav6G"
        Me.rFlav6G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav6G.Text = "0"
        Me.rFlav6G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav6G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav6G.TabIndex = 33
        '
        'rFlav6Pct
        '
        Me.rFlav6Pct.Location = New System.Drawing.Point(368, 162)
        Me.rFlav6Pct.AutoSize = False
        Me.rFlav6Pct.Name = "rFlav6Pct"
        Me.rFlav6Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav6Pct.Text = "0"
        Me.rFlav6Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav6Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav6Pct.TabIndex = 34
        '
        'lblFlav7
        '
        Me.lblFlav7.Location = New System.Drawing.Point(8, 186)
        Me.lblFlav7.AutoSize = False
        Me.lblFlav7.Name = "lblFlav7"
        Me.lblFlav7.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav7.Text = "Flavor 7"
        Me.lblFlav7.TabIndex = 35
        '
        'rFlav7Ml
        '
        Me.rFlav7Ml.Location = New System.Drawing.Point(170, 186)
        Me.rFlav7Ml.AutoSize = False
        Me.rFlav7Ml.Name = "rFlav7Ml"
        Me.rFlav7Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav7Ml.Text = "0"
        Me.rFlav7Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav7Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav7Ml.TabIndex = 36
        '
        'rFlav7Drops
        '
        Me.rFlav7Drops.Location = New System.Drawing.Point(236, 186)
        Me.rFlav7Drops.AutoSize = False
        Me.rFlav7Drops.Name = "rFlav7Drops"
        Me.rFlav7Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav7Drops.Text = "0"
        Me.rFlav7Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav7Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav7Drops.TabIndex = 37
        '
        'rFlav7G
        '
        Me.rFlav7G.Location = New System.Drawing.Point(302, 186)
        Me.rFlav7G.AutoSize = False
        Me.rFlav7G.Name = "rFlav7G"
        Me.rFlav7G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav7G.Text = "0"
        Me.rFlav7G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav7G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav7G.TabIndex = 38
        '
        'rFlav7Pct
        '
        Me.rFlav7Pct.Location = New System.Drawing.Point(368, 186)
        Me.rFlav7Pct.AutoSize = False
        Me.rFlav7Pct.Name = "rFlav7Pct"
        Me.rFlav7Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav7Pct.Text = "0"
        Me.rFlav7Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav7Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav7Pct.TabIndex = 39
        '
        'lblFlav8
        '
        Me.lblFlav8.Location = New System.Drawing.Point(8, 210)
        Me.lblFlav8.AutoSize = False
        Me.lblFlav8.Name = "lblFlav8"
        Me.lblFlav8.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav8.Text = "Flavor 8"
        Me.lblFlav8.TabIndex = 40
        '
        'rFlav8Ml
        '
        Me.rFlav8Ml.Location = New System.Drawing.Point(170, 210)
        Me.rFlav8Ml.AutoSize = False
        Me.rFlav8Ml.Name = "rFlav8Ml"
        Me.rFlav8Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav8Ml.Text = "0"
        Me.rFlav8Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav8Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav8Ml.TabIndex = 41
        '
        'rFlav8Drops
        '
        Me.rFlav8Drops.Location = New System.Drawing.Point(236, 210)
        Me.rFlav8Drops.AutoSize = False
        Me.rFlav8Drops.Name = "rFlav8Drops"
        Me.rFlav8Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav8Drops.Text = "0"
        Me.rFlav8Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav8Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav8Drops.TabIndex = 42
        '
        'rFlav8G
        '
        Me.rFlav8G.Location = New System.Drawing.Point(302, 210)
        Me.rFlav8G.AutoSize = False
        Me.rFlav8G.Name = "rFlav8G"
        Me.rFlav8G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav8G.Text = "0"
        Me.rFlav8G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav8G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav8G.TabIndex = 43
        '
        'rFlav8Pct
        '
        Me.rFlav8Pct.Location = New System.Drawing.Point(368, 210)
        Me.rFlav8Pct.AutoSize = False
        Me.rFlav8Pct.Name = "rFlav8Pct"
        Me.rFlav8Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav8Pct.Text = "0"
        Me.rFlav8Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav8Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav8Pct.TabIndex = 44
        '
        'lblFlav9
        '
        Me.lblFlav9.Location = New System.Drawing.Point(8, 234)
        Me.lblFlav9.AutoSize = False
        Me.lblFlav9.Name = "lblFlav9"
        Me.lblFlav9.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav9.Text = "Flavor 9"
        Me.lblFlav9.TabIndex = 45
        '
        'rFlav9Ml
        '
        Me.rFlav9Ml.Location = New System.Drawing.Point(170, 234)
        Me.rFlav9Ml.AutoSize = False
        Me.rFlav9Ml.Name = "rFlav9Ml"
        Me.rFlav9Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav9Ml.Text = "0"
        Me.rFlav9Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav9Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav9Ml.TabIndex = 46
        '
        'rFlav9Drops
        '
        Me.rFlav9Drops.Location = New System.Drawing.Point(236, 234)
        Me.rFlav9Drops.AutoSize = False
        Me.rFlav9Drops.Name = "rFlav9Drops"
        Me.rFlav9Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav9Drops.Text = "0"
        Me.rFlav9Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav9Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav9Drops.TabIndex = 47
        '
        'rFlav9G
        '
        Me.rFlav9G.Location = New System.Drawing.Point(302, 234)
        Me.rFlav9G.AutoSize = False
        Me.rFlav9G.Name = "rFlav9G"
        Me.rFlav9G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav9G.Text = "0"
        Me.rFlav9G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav9G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav9G.TabIndex = 48
        '
        'rFlav9Pct
        '
        Me.rFlav9Pct.Location = New System.Drawing.Point(368, 234)
        Me.rFlav9Pct.AutoSize = False
        Me.rFlav9Pct.Name = "rFlav9Pct"
        Me.rFlav9Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav9Pct.Text = "0"
        Me.rFlav9Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav9Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav9Pct.TabIndex = 49
        '
        'lblFlav10
        '
        Me.lblFlav10.Location = New System.Drawing.Point(8, 258)
        Me.lblFlav10.AutoSize = False
        Me.lblFlav10.Name = "lblFlav10"
        Me.lblFlav10.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav10.Text = "Flavor 10"
        Me.lblFlav10.TabIndex = 50
        '
        'rFlav10Ml
        '
        Me.rFlav10Ml.Location = New System.Drawing.Point(170, 258)
        Me.rFlav10Ml.AutoSize = False
        Me.rFlav10Ml.Name = "rFlav10Ml"
        Me.rFlav10Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav10Ml.Text = "0"
        Me.rFlav10Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav10Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav10Ml.TabIndex = 51
        '
        'rFlav10Drops
        '
        Me.rFlav10Drops.Location = New System.Drawing.Point(236, 258)
        Me.rFlav10Drops.AutoSize = False
        Me.rFlav10Drops.Name = "rFlav10Drops"
        Me.rFlav10Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav10Drops.Text = "0"
        Me.rFlav10Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav10Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav10Drops.TabIndex = 52
        '
        'rFlav10G
        '
        Me.rFlav10G.Location = New System.Drawing.Point(302, 258)
        Me.rFlav10G.AutoSize = False
        Me.rFlav10G.Name = "rFlav10G"
        Me.rFlav10G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav10G.Text = "0"
        Me.rFlav10G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav10G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav10G.TabIndex = 53
        '
        'rFlav10Pct
        '
        Me.rFlav10Pct.Location = New System.Drawing.Point(368, 258)
        Me.rFlav10Pct.AutoSize = False
        Me.rFlav10Pct.Name = "rFlav10Pct"
        Me.rFlav10Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav10Pct.Text = "0"
        Me.rFlav10Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav10Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav10Pct.TabIndex = 54
        '
        'lblFlav11
        '
        Me.lblFlav11.Location = New System.Drawing.Point(8, 282)
        Me.lblFlav11.AutoSize = False
        Me.lblFlav11.Name = "lblFlav11"
        Me.lblFlav11.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav11.Text = "Flavor 11"
        Me.lblFlav11.TabIndex = 55
        '
        'rFlav11Ml
        '
        Me.rFlav11Ml.Location = New System.Drawing.Point(170, 282)
        Me.rFlav11Ml.AutoSize = False
        Me.rFlav11Ml.Name = "rFlav11Ml"
        Me.rFlav11Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav11Ml.Text = "0"
        Me.rFlav11Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav11Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav11Ml.TabIndex = 56
        '
        'rFlav11Drops
        '
        Me.rFlav11Drops.Location = New System.Drawing.Point(236, 282)
        Me.rFlav11Drops.AutoSize = False
        Me.rFlav11Drops.Name = "rFlav11Drops"
        Me.rFlav11Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav11Drops.Text = "0"
        Me.rFlav11Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav11Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav11Drops.TabIndex = 57
        '
        'rFlav11G
        '
        Me.rFlav11G.Location = New System.Drawing.Point(302, 282)
        Me.rFlav11G.AutoSize = False
        Me.rFlav11G.Name = "rFlav11G"
        Me.rFlav11G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav11G.Text = "0"
        Me.rFlav11G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav11G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav11G.TabIndex = 58
        '
        'rFlav11Pct
        '
        Me.rFlav11Pct.Location = New System.Drawing.Point(368, 282)
        Me.rFlav11Pct.AutoSize = False
        Me.rFlav11Pct.Name = "rFlav11Pct"
        Me.rFlav11Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav11Pct.Text = "0"
        Me.rFlav11Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav11Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav11Pct.TabIndex = 59
        '
        'lblFlav12
        '
        Me.lblFlav12.Location = New System.Drawing.Point(8, 306)
        Me.lblFlav12.AutoSize = False
        Me.lblFlav12.Name = "lblFlav12"
        Me.lblFlav12.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav12.Text = "Flavor 12"
        Me.lblFlav12.TabIndex = 60
        '
        'rFlav12Ml
        '
        Me.rFlav12Ml.Location = New System.Drawing.Point(170, 306)
        Me.rFlav12Ml.AutoSize = False
        Me.rFlav12Ml.Name = "rFlav12Ml"
        Me.rFlav12Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav12Ml.Text = "0"
        Me.rFlav12Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav12Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav12Ml.TabIndex = 61
        '
        'rFlav12Drops
        '
        Me.rFlav12Drops.Location = New System.Drawing.Point(236, 306)
        Me.rFlav12Drops.AutoSize = False
        Me.rFlav12Drops.Name = "rFlav12Drops"
        Me.rFlav12Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav12Drops.Text = "0"
        Me.rFlav12Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav12Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav12Drops.TabIndex = 62
        '
        'rFlav12G
        '
        Me.rFlav12G.Location = New System.Drawing.Point(302, 306)
        Me.rFlav12G.AutoSize = False
        Me.rFlav12G.Name = "rFlav12G"
        Me.rFlav12G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav12G.Text = "0"
        Me.rFlav12G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav12G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav12G.TabIndex = 63
        '
        'rFlav12Pct
        '
        Me.rFlav12Pct.Location = New System.Drawing.Point(368, 306)
        Me.rFlav12Pct.AutoSize = False
        Me.rFlav12Pct.Name = "rFlav12Pct"
        Me.rFlav12Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav12Pct.Text = "0"
        Me.rFlav12Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav12Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav12Pct.TabIndex = 64
        '
        'lblFlav13
        '
        Me.lblFlav13.Location = New System.Drawing.Point(8, 330)
        Me.lblFlav13.AutoSize = False
        Me.lblFlav13.Name = "lblFlav13"
        Me.lblFlav13.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav13.Text = "Flavor 13"
        Me.lblFlav13.TabIndex = 65
        '
        'rFlav13Ml
        '
        Me.rFlav13Ml.Location = New System.Drawing.Point(170, 330)
        Me.rFlav13Ml.AutoSize = False
        Me.rFlav13Ml.Name = "rFlav13Ml"
        Me.rFlav13Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav13Ml.Text = "0"
        Me.rFlav13Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav13Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav13Ml.TabIndex = 66
        '
        'rFlav13Drops
        '
        Me.rFlav13Drops.Location = New System.Drawing.Point(236, 330)
        Me.rFlav13Drops.AutoSize = False
        Me.rFlav13Drops.Name = "rFlav13Drops"
        Me.rFlav13Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav13Drops.Text = "0"
        Me.rFlav13Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav13Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav13Drops.TabIndex = 67
        '
        'rFlav13G
        '
        Me.rFlav13G.Location = New System.Drawing.Point(302, 330)
        Me.rFlav13G.AutoSize = False
        Me.rFlav13G.Name = "rFlav13G"
        Me.rFlav13G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav13G.Text = "0"
        Me.rFlav13G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav13G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav13G.TabIndex = 68
        '
        'rFlav13Pct
        '
        Me.rFlav13Pct.Location = New System.Drawing.Point(368, 330)
        Me.rFlav13Pct.AutoSize = False
        Me.rFlav13Pct.Name = "rFlav13Pct"
        Me.rFlav13Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav13Pct.Text = "0"
        Me.rFlav13Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav13Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav13Pct.TabIndex = 69
        '
        'lblFlav14
        '
        Me.lblFlav14.Location = New System.Drawing.Point(8, 354)
        Me.lblFlav14.AutoSize = False
        Me.lblFlav14.Name = "lblFlav14"
        Me.lblFlav14.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav14.Text = "Flavor 14"
        Me.lblFlav14.TabIndex = 70
        '
        'rFlav14Ml
        '
        Me.rFlav14Ml.Location = New System.Drawing.Point(170, 354)
        Me.rFlav14Ml.AutoSize = False
        Me.rFlav14Ml.Name = "rFlav14Ml"
        Me.rFlav14Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav14Ml.Text = "0"
        Me.rFlav14Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav14Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav14Ml.TabIndex = 71
        '
        'rFlav14Drops
        '
        Me.rFlav14Drops.Location = New System.Drawing.Point(236, 354)
        Me.rFlav14Drops.AutoSize = False
        Me.rFlav14Drops.Name = "rFlav14Drops"
        Me.rFlav14Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav14Drops.Text = "0"
        Me.rFlav14Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav14Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav14Drops.TabIndex = 72
        '
        'rFlav14G
        '
        Me.rFlav14G.Location = New System.Drawing.Point(302, 354)
        Me.rFlav14G.AutoSize = False
        Me.rFlav14G.Name = "rFlav14G"
        Me.rFlav14G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav14G.Text = "0"
        Me.rFlav14G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav14G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav14G.TabIndex = 73
        '
        'rFlav14Pct
        '
        Me.rFlav14Pct.Location = New System.Drawing.Point(368, 354)
        Me.rFlav14Pct.AutoSize = False
        Me.rFlav14Pct.Name = "rFlav14Pct"
        Me.rFlav14Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav14Pct.Text = "0"
        Me.rFlav14Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav14Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav14Pct.TabIndex = 74
        '
        'lblFlav15
        '
        Me.lblFlav15.Location = New System.Drawing.Point(8, 378)
        Me.lblFlav15.AutoSize = False
        Me.lblFlav15.Name = "lblFlav15"
        Me.lblFlav15.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav15.Text = "Flavor 15"
        Me.lblFlav15.TabIndex = 75
        '
        'rFlav15Ml
        '
        Me.rFlav15Ml.Location = New System.Drawing.Point(170, 378)
        Me.rFlav15Ml.AutoSize = False
        Me.rFlav15Ml.Name = "rFlav15Ml"
        Me.rFlav15Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav15Ml.Text = "0"
        Me.rFlav15Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav15Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav15Ml.TabIndex = 76
        '
        'rFlav15Drops
        '
        Me.rFlav15Drops.Location = New System.Drawing.Point(236, 378)
        Me.rFlav15Drops.AutoSize = False
        Me.rFlav15Drops.Name = "rFlav15Drops"
        Me.rFlav15Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav15Drops.Text = "0"
        Me.rFlav15Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav15Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav15Drops.TabIndex = 77
        '
        'rFlav15G
        '
        Me.rFlav15G.Location = New System.Drawing.Point(302, 378)
        Me.rFlav15G.AutoSize = False
        Me.rFlav15G.Name = "rFlav15G"
        Me.rFlav15G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav15G.Text = "0"
        Me.rFlav15G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav15G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav15G.TabIndex = 78
        '
        'rFlav15Pct
        '
        Me.rFlav15Pct.Location = New System.Drawing.Point(368, 378)
        Me.rFlav15Pct.AutoSize = False
        Me.rFlav15Pct.Name = "rFlav15Pct"
        Me.rFlav15Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav15Pct.Text = "0"
        Me.rFlav15Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav15Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav15Pct.TabIndex = 79
        '
        'lblFlav16
        '
        Me.lblFlav16.Location = New System.Drawing.Point(8, 402)
        Me.lblFlav16.AutoSize = False
        Me.lblFlav16.Name = "lblFlav16"
        Me.lblFlav16.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav16.Text = "Flavor 16"
        Me.lblFlav16.TabIndex = 80
        '
        'rFlav16Ml
        '
        Me.rFlav16Ml.Location = New System.Drawing.Point(170, 402)
        Me.rFlav16Ml.AutoSize = False
        Me.rFlav16Ml.Name = "rFlav16Ml"
        Me.rFlav16Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav16Ml.Text = "0"
        Me.rFlav16Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav16Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav16Ml.TabIndex = 81
        '
        'rFlav16Drops
        '
        Me.rFlav16Drops.Location = New System.Drawing.Point(236, 402)
        Me.rFlav16Drops.AutoSize = False
        Me.rFlav16Drops.Name = "rFlav16Drops"
        Me.rFlav16Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav16Drops.Text = "0"
        Me.rFlav16Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav16Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav16Drops.TabIndex = 82
        '
        'rFlav16G
        '
        Me.rFlav16G.Location = New System.Drawing.Point(302, 402)
        Me.rFlav16G.AutoSize = False
        Me.rFlav16G.Name = "rFlav16G"
        Me.rFlav16G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav16G.Text = "0"
        Me.rFlav16G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav16G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav16G.TabIndex = 83
        '
        'rFlav16Pct
        '
        Me.rFlav16Pct.Location = New System.Drawing.Point(368, 402)
        Me.rFlav16Pct.AutoSize = False
        Me.rFlav16Pct.Name = "rFlav16Pct"
        Me.rFlav16Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav16Pct.Text = "0"
        Me.rFlav16Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav16Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav16Pct.TabIndex = 84
        '
        'lblFlav17
        '
        Me.lblFlav17.Location = New System.Drawing.Point(8, 426)
        Me.lblFlav17.AutoSize = False
        Me.lblFlav17.Name = "lblFlav17"
        Me.lblFlav17.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav17.Text = "Flavor 17"
        Me.lblFlav17.TabIndex = 85
        '
        'rFlav17Ml
        '
        Me.rFlav17Ml.Location = New System.Drawing.Point(170, 426)
        Me.rFlav17Ml.AutoSize = False
        Me.rFlav17Ml.Name = "rFlav17Ml"
        Me.rFlav17Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav17Ml.Text = "0"
        Me.rFlav17Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav17Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav17Ml.TabIndex = 86
        '
        'rFlav17Drops
        '
        Me.rFlav17Drops.Location = New System.Drawing.Point(236, 426)
        Me.rFlav17Drops.AutoSize = False
        Me.rFlav17Drops.Name = "rFlav17Drops"
        Me.rFlav17Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav17Drops.Text = "0"
        Me.rFlav17Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav17Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav17Drops.TabIndex = 87
        '
        'rFlav17G
        '
        Me.rFlav17G.Location = New System.Drawing.Point(302, 426)
        Me.rFlav17G.AutoSize = False
        Me.rFlav17G.Name = "rFlav17G"
        Me.rFlav17G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav17G.Text = "0"
        Me.rFlav17G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav17G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav17G.TabIndex = 88
        '
        'rFlav17Pct
        '
        Me.rFlav17Pct.Location = New System.Drawing.Point(368, 426)
        Me.rFlav17Pct.AutoSize = False
        Me.rFlav17Pct.Name = "rFlav17Pct"
        Me.rFlav17Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav17Pct.Text = "0"
        Me.rFlav17Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav17Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav17Pct.TabIndex = 89
        '
        'lblFlav18
        '
        Me.lblFlav18.Location = New System.Drawing.Point(8, 450)
        Me.lblFlav18.AutoSize = False
        Me.lblFlav18.Name = "lblFlav18"
        Me.lblFlav18.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav18.Text = "Flavor 18"
        Me.lblFlav18.TabIndex = 90
        '
        'rFlav18Ml
        '
        Me.rFlav18Ml.Location = New System.Drawing.Point(170, 450)
        Me.rFlav18Ml.AutoSize = False
        Me.rFlav18Ml.Name = "rFlav18Ml"
        Me.rFlav18Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav18Ml.Text = "0"
        Me.rFlav18Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav18Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav18Ml.TabIndex = 91
        '
        'rFlav18Drops
        '
        Me.rFlav18Drops.Location = New System.Drawing.Point(236, 450)
        Me.rFlav18Drops.AutoSize = False
        Me.rFlav18Drops.Name = "rFlav18Drops"
        Me.rFlav18Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav18Drops.Text = "0"
        Me.rFlav18Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav18Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav18Drops.TabIndex = 92
        '
        'rFlav18G
        '
        Me.rFlav18G.Location = New System.Drawing.Point(302, 450)
        Me.rFlav18G.AutoSize = False
        Me.rFlav18G.Name = "rFlav18G"
        Me.rFlav18G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav18G.Text = "0"
        Me.rFlav18G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav18G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav18G.TabIndex = 93
        '
        'rFlav18Pct
        '
        Me.rFlav18Pct.Location = New System.Drawing.Point(368, 450)
        Me.rFlav18Pct.AutoSize = False
        Me.rFlav18Pct.Name = "rFlav18Pct"
        Me.rFlav18Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav18Pct.Text = "0"
        Me.rFlav18Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav18Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav18Pct.TabIndex = 94
        '
        'lblFlav19
        '
        Me.lblFlav19.Location = New System.Drawing.Point(8, 474)
        Me.lblFlav19.AutoSize = False
        Me.lblFlav19.Name = "lblFlav19"
        Me.lblFlav19.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav19.Text = "Flavor 19"
        Me.lblFlav19.TabIndex = 95
        '
        'rFlav19Ml
        '
        Me.rFlav19Ml.Location = New System.Drawing.Point(170, 474)
        Me.rFlav19Ml.AutoSize = False
        Me.rFlav19Ml.Name = "rFlav19Ml"
        Me.rFlav19Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav19Ml.Text = "0"
        Me.rFlav19Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav19Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav19Ml.TabIndex = 96
        '
        'rFlav19Drops
        '
        Me.rFlav19Drops.Location = New System.Drawing.Point(236, 474)
        Me.rFlav19Drops.AutoSize = False
        Me.rFlav19Drops.Name = "rFlav19Drops"
        Me.rFlav19Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav19Drops.Text = "0"
        Me.rFlav19Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav19Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav19Drops.TabIndex = 97
        '
        'rFlav19G
        '
        Me.rFlav19G.Location = New System.Drawing.Point(302, 474)
        Me.rFlav19G.AutoSize = False
        Me.rFlav19G.Name = "rFlav19G"
        Me.rFlav19G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav19G.Text = "0"
        Me.rFlav19G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav19G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav19G.TabIndex = 98
        '
        'rFlav19Pct
        '
        Me.rFlav19Pct.Location = New System.Drawing.Point(368, 474)
        Me.rFlav19Pct.AutoSize = False
        Me.rFlav19Pct.Name = "rFlav19Pct"
        Me.rFlav19Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav19Pct.Text = "0"
        Me.rFlav19Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav19Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav19Pct.TabIndex = 99
        '
        'lblFlav20
        '
        Me.lblFlav20.Location = New System.Drawing.Point(8, 498)
        Me.lblFlav20.AutoSize = False
        Me.lblFlav20.Name = "lblFlav20"
        Me.lblFlav20.Size = New System.Drawing.Size(158, 16)
        Me.lblFlav20.Text = "Flavor 20"
        Me.lblFlav20.TabIndex = 100
        '
        'rFlav20Ml
        '
        Me.rFlav20Ml.Location = New System.Drawing.Point(170, 498)
        Me.rFlav20Ml.AutoSize = False
        Me.rFlav20Ml.Name = "rFlav20Ml"
        Me.rFlav20Ml.Size = New System.Drawing.Size(60, 16)
        Me.rFlav20Ml.Text = "0"
        Me.rFlav20Ml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav20Ml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav20Ml.TabIndex = 101
        '
        'rFlav20Drops
        '
        Me.rFlav20Drops.Location = New System.Drawing.Point(236, 498)
        Me.rFlav20Drops.AutoSize = False
        Me.rFlav20Drops.Name = "rFlav20Drops"
        Me.rFlav20Drops.Size = New System.Drawing.Size(60, 16)
        Me.rFlav20Drops.Text = "0"
        Me.rFlav20Drops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav20Drops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav20Drops.TabIndex = 102
        '
        'rFlav20G
        '
        Me.rFlav20G.Location = New System.Drawing.Point(302, 498)
        Me.rFlav20G.AutoSize = False
        Me.rFlav20G.Name = "rFlav20G"
        Me.rFlav20G.Size = New System.Drawing.Size(60, 16)
        Me.rFlav20G.Text = "0"
        Me.rFlav20G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav20G.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav20G.TabIndex = 103
        '
        'rFlav20Pct
        '
        Me.rFlav20Pct.Location = New System.Drawing.Point(368, 498)
        Me.rFlav20Pct.AutoSize = False
        Me.rFlav20Pct.Name = "rFlav20Pct"
        Me.rFlav20Pct.Size = New System.Drawing.Size(60, 16)
        Me.rFlav20Pct.Text = "0"
        Me.rFlav20Pct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rFlav20Pct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rFlav20Pct.TabIndex = 104
        '
        'Separator1
        '
        Me.Separator1.Location = New System.Drawing.Point(8, 520)
        Me.Separator1.Name = "Separator1"
        Me.Separator1.Size = New System.Drawing.Size(424, 6)
        Me.Separator1.TabIndex = 105
        Me.Separator1.Orientation = Global.A.LineSeparator.LineOrientation.Horizontal
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 532)
        Me.Label40.AutoSize = False
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(158, 16)
        Me.Label40.Text = "Nicotine"
        Me.Label40.TabIndex = 106
        '
        'rNicMl
        '
        Me.rNicMl.Location = New System.Drawing.Point(170, 532)
        Me.rNicMl.AutoSize = False
        Me.rNicMl.Name = "rNicMl"
        Me.rNicMl.Size = New System.Drawing.Size(60, 16)
        Me.rNicMl.Text = "0"
        Me.rNicMl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rNicMl.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rNicMl.TabIndex = 107
        '
        'rNicDrops
        '
        Me.rNicDrops.Location = New System.Drawing.Point(236, 532)
        Me.rNicDrops.AutoSize = False
        Me.rNicDrops.Name = "rNicDrops"
        Me.rNicDrops.Size = New System.Drawing.Size(60, 16)
        Me.rNicDrops.Text = "0"
        Me.rNicDrops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rNicDrops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rNicDrops.TabIndex = 108
        '
        'rNicG
        '
        Me.rNicG.Location = New System.Drawing.Point(302, 532)
        Me.rNicG.AutoSize = False
        Me.rNicG.Name = "rNicG"
        Me.rNicG.Size = New System.Drawing.Size(60, 16)
        Me.rNicG.Text = "0"
        Me.rNicG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rNicG.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rNicG.TabIndex = 109
        '
        'rNicPct
        '
        Me.rNicPct.Location = New System.Drawing.Point(368, 532)
        Me.rNicPct.AutoSize = False
        Me.rNicPct.Name = "rNicPct"
        Me.rNicPct.Size = New System.Drawing.Size(60, 16)
        Me.rNicPct.Text = "0"
        Me.rNicPct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rNicPct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rNicPct.TabIndex = 110
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 556)
        Me.Label44.AutoSize = False
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(158, 16)
        Me.Label44.Text = "PG"
        Me.Label44.TabIndex = 111
        '
        'rPGMl
        '
        Me.rPGMl.Location = New System.Drawing.Point(170, 556)
        Me.rPGMl.AutoSize = False
        Me.rPGMl.Name = "rPGMl"
        Me.rPGMl.Size = New System.Drawing.Size(60, 16)
        Me.rPGMl.Text = "0"
        Me.rPGMl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rPGMl.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rPGMl.TabIndex = 112
        '
        'rPGDrops
        '
        Me.rPGDrops.Location = New System.Drawing.Point(236, 556)
        Me.rPGDrops.AutoSize = False
        Me.rPGDrops.Name = "rPGDrops"
        Me.rPGDrops.Size = New System.Drawing.Size(60, 16)
        Me.rPGDrops.Text = "0"
        Me.rPGDrops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rPGDrops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rPGDrops.TabIndex = 113
        '
        'rPGG
        '
        Me.rPGG.Location = New System.Drawing.Point(302, 556)
        Me.rPGG.AutoSize = False
        Me.rPGG.Name = "rPGG"
        Me.rPGG.Size = New System.Drawing.Size(60, 16)
        Me.rPGG.Text = "0"
        Me.rPGG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rPGG.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rPGG.TabIndex = 114
        '
        'rPGPct
        '
        Me.rPGPct.Location = New System.Drawing.Point(368, 556)
        Me.rPGPct.AutoSize = False
        Me.rPGPct.Name = "rPGPct"
        Me.rPGPct.Size = New System.Drawing.Size(60, 16)
        Me.rPGPct.Text = "0"
        Me.rPGPct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rPGPct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rPGPct.TabIndex = 115
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(8, 580)
        Me.Label74.AutoSize = False
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(158, 16)
        Me.Label74.Text = "VG"
        Me.Label74.TabIndex = 116
        '
        'rVGMl
        '
        Me.rVGMl.Location = New System.Drawing.Point(170, 580)
        Me.rVGMl.AutoSize = False
        Me.rVGMl.Name = "rVGMl"
        Me.rVGMl.Size = New System.Drawing.Size(60, 16)
        Me.rVGMl.Text = "0"
        Me.rVGMl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rVGMl.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rVGMl.TabIndex = 117
        '
        'rVGDrops
        '
        Me.rVGDrops.Location = New System.Drawing.Point(236, 580)
        Me.rVGDrops.AutoSize = False
        Me.rVGDrops.Name = "rVGDrops"
        Me.rVGDrops.Size = New System.Drawing.Size(60, 16)
        Me.rVGDrops.Text = "0"
        Me.rVGDrops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rVGDrops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rVGDrops.TabIndex = 118
        '
        'rVGG
        '
        Me.rVGG.Location = New System.Drawing.Point(302, 580)
        Me.rVGG.AutoSize = False
        Me.rVGG.Name = "rVGG"
        Me.rVGG.Size = New System.Drawing.Size(60, 16)
        Me.rVGG.Text = "0"
        Me.rVGG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rVGG.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rVGG.TabIndex = 119
        '
        'rVGPct
        '
        Me.rVGPct.Location = New System.Drawing.Point(368, 580)
        Me.rVGPct.AutoSize = False
        Me.rVGPct.Name = "rVGPct"
        Me.rVGPct.Size = New System.Drawing.Size(60, 16)
        Me.rVGPct.Text = "0"
        Me.rVGPct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rVGPct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rVGPct.TabIndex = 120
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(8, 604)
        Me.Label75.AutoSize = False
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(158, 16)
        Me.Label75.Text = "PGA"
        Me.Label75.TabIndex = 121
        '
        'rPGAml
        '
        Me.rPGAml.Location = New System.Drawing.Point(170, 604)
        Me.rPGAml.AutoSize = False
        Me.rPGAml.Name = "rPGAml"
        Me.rPGAml.Size = New System.Drawing.Size(60, 16)
        Me.rPGAml.Text = "0"
        Me.rPGAml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rPGAml.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rPGAml.TabIndex = 122
        '
        'rPGADrops
        '
        Me.rPGADrops.Location = New System.Drawing.Point(236, 604)
        Me.rPGADrops.AutoSize = False
        Me.rPGADrops.Name = "rPGADrops"
        Me.rPGADrops.Size = New System.Drawing.Size(60, 16)
        Me.rPGADrops.Text = "0"
        Me.rPGADrops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rPGADrops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rPGADrops.TabIndex = 123
        '
        'rPGAG
        '
        Me.rPGAG.Location = New System.Drawing.Point(302, 604)
        Me.rPGAG.AutoSize = False
        Me.rPGAG.Name = "rPGAG"
        Me.rPGAG.Size = New System.Drawing.Size(60, 16)
        Me.rPGAG.Text = "0"
        Me.rPGAG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rPGAG.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rPGAG.TabIndex = 124
        '
        'rPGAPct
        '
        Me.rPGAPct.Location = New System.Drawing.Point(368, 604)
        Me.rPGAPct.AutoSize = False
        Me.rPGAPct.Name = "rPGAPct"
        Me.rPGAPct.Size = New System.Drawing.Size(60, 16)
        Me.rPGAPct.Text = "0"
        Me.rPGAPct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rPGAPct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rPGAPct.TabIndex = 125
        '
        'ingres
        '
        Me.ingres.Location = New System.Drawing.Point(8, 628)
        Me.ingres.AutoSize = False
        Me.ingres.Name = "ingres"
        Me.ingres.Size = New System.Drawing.Size(158, 16)
        Me.ingres.Text = "Ingredients"
        Me.ingres.TabIndex = 126
        '
        'rIngMl
        '
        Me.rIngMl.Location = New System.Drawing.Point(170, 628)
        Me.rIngMl.AutoSize = False
        Me.rIngMl.Name = "rIngMl"
        Me.rIngMl.Size = New System.Drawing.Size(60, 16)
        Me.rIngMl.Text = "0"
        Me.rIngMl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rIngMl.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rIngMl.TabIndex = 127
        '
        'rIngDrops
        '
        Me.rIngDrops.Location = New System.Drawing.Point(236, 628)
        Me.rIngDrops.AutoSize = False
        Me.rIngDrops.Name = "rIngDrops"
        Me.rIngDrops.Size = New System.Drawing.Size(60, 16)
        Me.rIngDrops.Text = "0"
        Me.rIngDrops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rIngDrops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rIngDrops.TabIndex = 128
        '
        'rIngG
        '
        Me.rIngG.Location = New System.Drawing.Point(302, 628)
        Me.rIngG.AutoSize = False
        Me.rIngG.Name = "rIngG"
        Me.rIngG.Size = New System.Drawing.Size(60, 16)
        Me.rIngG.Text = "0"
        Me.rIngG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rIngG.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rIngG.TabIndex = 129
        '
        'rIngPct
        '
        Me.rIngPct.Location = New System.Drawing.Point(368, 628)
        Me.rIngPct.AutoSize = False
        Me.rIngPct.Name = "rIngPct"
        Me.rIngPct.Size = New System.Drawing.Size(60, 16)
        Me.rIngPct.Text = "0"
        Me.rIngPct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rIngPct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.rIngPct.TabIndex = 130
        '
        'Separator2
        '
        Me.Separator2.Location = New System.Drawing.Point(8, 650)
        Me.Separator2.Name = "Separator2"
        Me.Separator2.Size = New System.Drawing.Size(424, 6)
        Me.Separator2.TabIndex = 131
        Me.Separator2.Orientation = Global.A.LineSeparator.LineOrientation.Horizontal
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 662)
        Me.Label34.AutoSize = False
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(158, 16)
        Me.Label34.Text = "Total"
        Me.Label34.TabIndex = 132
        '
        'totMl
        '
        Me.totMl.Location = New System.Drawing.Point(170, 662)
        Me.totMl.AutoSize = False
        Me.totMl.Name = "totMl"
        Me.totMl.Size = New System.Drawing.Size(60, 16)
        Me.totMl.Text = "0"
        Me.totMl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.totMl.ContextMenuStrip = Me.ContextMenuStrip10
        Me.totMl.TabIndex = 133
        '
        'totDrops
        '
        Me.totDrops.Location = New System.Drawing.Point(236, 662)
        Me.totDrops.AutoSize = False
        Me.totDrops.Name = "totDrops"
        Me.totDrops.Size = New System.Drawing.Size(60, 16)
        Me.totDrops.Text = "0"
        Me.totDrops.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.totDrops.ContextMenuStrip = Me.ContextMenuStrip10
        Me.totDrops.TabIndex = 134
        '
        'totG
        '
        Me.totG.Location = New System.Drawing.Point(302, 662)
        Me.totG.AutoSize = False
        Me.totG.Name = "totG"
        Me.totG.Size = New System.Drawing.Size(60, 16)
        Me.totG.Text = "0"
        Me.totG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.totG.ContextMenuStrip = Me.ContextMenuStrip10
        Me.totG.TabIndex = 135
        '
        'totPct
        '
        Me.totPct.Location = New System.Drawing.Point(368, 662)
        Me.totPct.AutoSize = False
        Me.totPct.Name = "totPct"
        Me.totPct.Size = New System.Drawing.Size(60, 16)
        Me.totPct.Text = "0"
        Me.totPct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.totPct.ContextMenuStrip = Me.ContextMenuStrip10
        Me.totPct.TabIndex = 136
        '
        'boxDefaults
        '
        Me.boxDefaults.Controls.Add(Me.Label32)
        Me.boxDefaults.Controls.Add(Me.Label10)
        Me.boxDefaults.Controls.Add(Me.targetAmount)
        Me.boxDefaults.Controls.Add(Me.Label9)
        Me.boxDefaults.Controls.Add(Me.Label8)
        Me.boxDefaults.Controls.Add(Me.targetNicMg)
        Me.boxDefaults.Controls.Add(Me.Label7)
        Me.boxDefaults.Controls.Add(Me.Label16)
        Me.boxDefaults.Controls.Add(Me.targetPctPG)
        Me.boxDefaults.Controls.Add(Me.Label17)
        Me.boxDefaults.Controls.Add(Me.Label18)
        Me.boxDefaults.Controls.Add(Me.targetPctVG)
        Me.boxDefaults.Controls.Add(Me.Label19)
        Me.boxDefaults.Controls.Add(Me.Label12)
        Me.boxDefaults.Controls.Add(Me.targetPGA)
        Me.boxDefaults.Controls.Add(Me.Label11)
        Me.boxDefaults.Controls.Add(Me.lblNicotine)
        Me.boxDefaults.Controls.Add(Me.Label5)
        Me.boxDefaults.Controls.Add(Me.baseNicPct)
        Me.boxDefaults.Controls.Add(Me.Label4)
        Me.boxDefaults.Controls.Add(Me.Label3)
        Me.boxDefaults.Controls.Add(Me.baseNicPG)
        Me.boxDefaults.Controls.Add(Me.Label2)
        Me.boxDefaults.Controls.Add(Me.Label6)
        Me.boxDefaults.Controls.Add(Me.baseNicVG)
        Me.boxDefaults.Controls.Add(Me.Label1)
        Me.boxDefaults.Controls.Add(Me.SplitGlobalDefaults)
        Me.boxDefaults.Controls.Add(Me.chkAutoInv)
        Me.boxDefaults.Controls.Add(Me.UsePrecise)
        Me.boxDefaults.Location = New System.Drawing.Point(928, 58)
        Me.boxDefaults.Name = "boxDefaults"
        Me.boxDefaults.Size = New System.Drawing.Size(314, 330)
        Me.boxDefaults.Text = "Defaults"
        Me.boxDefaults.TabIndex = 3
        Me.boxDefaults.TabStop = False
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 18)
        Me.Label32.AutoSize = False
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(200, 16)
        Me.Label32.Text = "Target"
        Me.Label32.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 41)
        Me.Label10.AutoSize = False
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 16)
        Me.Label10.Text = "Amount"
        Me.Label10.TabIndex = 1
        '
        'targetAmount
        '
        Me.targetAmount.Location = New System.Drawing.Point(120, 38)
        Me.targetAmount.Name = "targetAmount"
        Me.targetAmount.Size = New System.Drawing.Size(70, 20)
        Me.targetAmount.ContextMenuStrip = Me.ContextMenuStrip3
        Me.targetAmount.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(196, 41)
        Me.Label9.AutoSize = False
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 16)
        Me.Label9.Text = "ml"
        Me.Label9.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 65)
        Me.Label8.AutoSize = False
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 16)
        Me.Label8.Text = "Nicotine"
        Me.Label8.TabIndex = 4
        '
        'targetNicMg
        '
        Me.targetNicMg.Location = New System.Drawing.Point(120, 62)
        Me.targetNicMg.Name = "targetNicMg"
        Me.targetNicMg.Size = New System.Drawing.Size(70, 20)
        Me.targetNicMg.ContextMenuStrip = Me.ContextMenuStrip2
        Me.targetNicMg.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(196, 65)
        Me.Label7.AutoSize = False
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 16)
        Me.Label7.Text = "mg/ml"
        Me.Label7.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 89)
        Me.Label16.AutoSize = False
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 16)
        Me.Label16.Text = "PG"
        Me.Label16.TabIndex = 7
        '
        'targetPctPG
        '
        Me.targetPctPG.Location = New System.Drawing.Point(120, 86)
        Me.targetPctPG.Name = "targetPctPG"
        Me.targetPctPG.Size = New System.Drawing.Size(70, 20)
        Me.targetPctPG.ContextMenuStrip = Me.ContextMenuStrip4
        Me.targetPctPG.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(196, 89)
        Me.Label17.AutoSize = False
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 16)
        Me.Label17.Text = "%"
        Me.Label17.TabIndex = 9
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 113)
        Me.Label18.AutoSize = False
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 16)
        Me.Label18.Text = "VG"
        Me.Label18.TabIndex = 10
        '
        'targetPctVG
        '
        Me.targetPctVG.Location = New System.Drawing.Point(120, 110)
        Me.targetPctVG.Name = "targetPctVG"
        Me.targetPctVG.Size = New System.Drawing.Size(70, 20)
        Me.targetPctVG.ContextMenuStrip = Me.ContextMenuStrip4
        Me.targetPctVG.TabIndex = 11
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(196, 113)
        Me.Label19.AutoSize = False
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 16)
        Me.Label19.Text = "%"
        Me.Label19.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 137)
        Me.Label12.AutoSize = False
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 16)
        Me.Label12.Text = "PGA"
        Me.Label12.TabIndex = 13
        '
        'targetPGA
        '
        Me.targetPGA.Location = New System.Drawing.Point(120, 134)
        Me.targetPGA.Name = "targetPGA"
        Me.targetPGA.Size = New System.Drawing.Size(70, 20)
        Me.targetPGA.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(196, 137)
        Me.Label11.AutoSize = False
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 16)
        Me.Label11.Text = "%"
        Me.Label11.TabIndex = 15
        '
        'lblNicotine
        '
        Me.lblNicotine.Location = New System.Drawing.Point(8, 162)
        Me.lblNicotine.AutoSize = False
        Me.lblNicotine.Name = "lblNicotine"
        Me.lblNicotine.Size = New System.Drawing.Size(200, 16)
        Me.lblNicotine.Text = "Nicotine base"
        Me.lblNicotine.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 185)
        Me.Label5.AutoSize = False
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 16)
        Me.Label5.Text = "Strength"
        Me.Label5.TabIndex = 17
        '
        'baseNicPct
        '
        Me.baseNicPct.Location = New System.Drawing.Point(120, 182)
        Me.baseNicPct.Name = "baseNicPct"
        Me.baseNicPct.Size = New System.Drawing.Size(70, 20)
        Me.baseNicPct.ContextMenuStrip = Me.ContextMenuStrip1
        Me.baseNicPct.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(196, 185)
        Me.Label4.AutoSize = False
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 16)
        Me.Label4.Text = "mg/ml"
        Me.Label4.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 209)
        Me.Label3.AutoSize = False
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 16)
        Me.Label3.Text = "PG"
        Me.Label3.TabIndex = 20
        '
        'baseNicPG
        '
        Me.baseNicPG.Location = New System.Drawing.Point(120, 206)
        Me.baseNicPG.Name = "baseNicPG"
        Me.baseNicPG.Size = New System.Drawing.Size(70, 20)
        Me.baseNicPG.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(196, 209)
        Me.Label2.AutoSize = False
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 16)
        Me.Label2.Text = "%"
        Me.Label2.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 233)
        Me.Label6.AutoSize = False
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 16)
        Me.Label6.Text = "VG"
        Me.Label6.TabIndex = 23
        '
        'baseNicVG
        '
        Me.baseNicVG.Location = New System.Drawing.Point(120, 230)
        Me.baseNicVG.Name = "baseNicVG"
        Me.baseNicVG.Size = New System.Drawing.Size(70, 20)
        Me.baseNicVG.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(196, 233)
        Me.Label1.AutoSize = False
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 16)
        Me.Label1.Text = "%"
        Me.Label1.TabIndex = 25
        '
        'SplitGlobalDefaults
        '
        Me.SplitGlobalDefaults.Location = New System.Drawing.Point(8, 260)
        Me.SplitGlobalDefaults.Name = "SplitGlobalDefaults"
        Me.SplitGlobalDefaults.Size = New System.Drawing.Size(130, 24)
        Me.SplitGlobalDefaults.Text = "Global Defaults"
        Me.SplitGlobalDefaults.TabIndex = 26
        Me.SplitGlobalDefaults.UseVisualStyleBackColor = True
        Me.SplitGlobalDefaults.DropDownMenuStrip = Me.ContextMenuStrip8
        '
        'chkAutoInv
        '
        Me.chkAutoInv.Location = New System.Drawing.Point(150, 263)
        Me.chkAutoInv.Name = "chkAutoInv"
        Me.chkAutoInv.Size = New System.Drawing.Size(150, 18)
        Me.chkAutoInv.Text = "Auto Inventory"
        Me.chkAutoInv.TabIndex = 27
        Me.chkAutoInv.UseVisualStyleBackColor = True
        '
        'UsePrecise
        '
        Me.UsePrecise.Location = New System.Drawing.Point(8, 292)
        Me.UsePrecise.Name = "UsePrecise"
        Me.UsePrecise.Size = New System.Drawing.Size(150, 18)
        Me.UsePrecise.Text = "Use Precise"
        Me.UsePrecise.TabIndex = 28
        Me.UsePrecise.UseVisualStyleBackColor = True
        '
        'buttonsPanel
        '
        Me.buttonsPanel.Controls.Add(Me.btnCalc)
        Me.buttonsPanel.Controls.Add(Me.btnReset)
        Me.buttonsPanel.Controls.Add(Me.Button1)
        Me.buttonsPanel.Controls.Add(Me.Button2)
        Me.buttonsPanel.Controls.Add(Me.Button3)
        Me.buttonsPanel.Controls.Add(Me.Button4)
        Me.buttonsPanel.Controls.Add(Me.Button5)
        Me.buttonsPanel.Controls.Add(Me.Button6)
        Me.buttonsPanel.Controls.Add(Me.Button7)
        Me.buttonsPanel.Controls.Add(Me.Button8)
        Me.buttonsPanel.Controls.Add(Me.Button10)
        Me.buttonsPanel.Location = New System.Drawing.Point(928, 394)
        Me.buttonsPanel.Name = "buttonsPanel"
        Me.buttonsPanel.Size = New System.Drawing.Size(314, 184)
        Me.buttonsPanel.TabIndex = 4
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(4, 2)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(148, 26)
        Me.btnCalc.Text = "Calculate"
        Me.btnCalc.TabIndex = 0
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(158, 2)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(148, 26)
        Me.btnReset.Text = "Reset"
        Me.btnReset.TabIndex = 1
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(4, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(148, 26)
        Me.Button1.Text = "Button1"
        Me.Button1.TabIndex = 2
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(158, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(148, 26)
        Me.Button2.Text = "Button2"
        Me.Button2.TabIndex = 3
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(4, 62)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(148, 26)
        Me.Button3.Text = "Button3"
        Me.Button3.TabIndex = 4
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(158, 62)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(148, 26)
        Me.Button4.Text = "Button4"
        Me.Button4.TabIndex = 5
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(4, 92)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(148, 26)
        Me.Button5.Text = "Button5"
        Me.Button5.TabIndex = 6
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(158, 92)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(148, 26)
        Me.Button6.Text = "Button6"
        Me.Button6.TabIndex = 7
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(4, 122)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(148, 26)
        Me.Button7.Text = "Button7"
        Me.Button7.ContextMenuStrip = Me.ContextMenuStrip5
        Me.Button7.TabIndex = 8
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(158, 122)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(148, 26)
        Me.Button8.Text = "Button8"
        Me.Button8.TabIndex = 9
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(4, 152)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(148, 26)
        Me.Button10.Text = "Button10"
        Me.Button10.TabIndex = 10
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Highlight)
        Me.Panel4.Controls.Add(Me.HighlightCol)
        Me.Panel4.Controls.Add(Me.Label78)
        Me.Panel4.Controls.Add(Me.ColorEdit1)
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Controls.Add(Me.Button11)
        Me.Panel4.Controls.Add(Me.HelpLbl)
        Me.Panel4.Location = New System.Drawing.Point(928, 584)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(314, 116)
        Me.Panel4.TabIndex = 5
        '
        'Highlight
        '
        Me.Highlight.Location = New System.Drawing.Point(4, 4)
        Me.Highlight.Name = "Highlight"
        Me.Highlight.Size = New System.Drawing.Size(140, 18)
        Me.Highlight.Text = "Highlight"
        Me.Highlight.TabIndex = 0
        Me.Highlight.UseVisualStyleBackColor = True
        '
        'HighlightCol
        '
        Me.HighlightCol.Location = New System.Drawing.Point(154, 4)
        Me.HighlightCol.Name = "HighlightCol"
        Me.HighlightCol.Size = New System.Drawing.Size(150, 18)
        Me.HighlightCol.Text = "Highlight Column"
        Me.HighlightCol.ContextMenuStrip = Me.ContextMenuStrip9
        Me.HighlightCol.TabIndex = 1
        Me.HighlightCol.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(4, 34)
        Me.Label78.AutoSize = False
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(110, 16)
        Me.Label78.Text = "Highlight colour"
        Me.Label78.TabIndex = 2
        '
        'ColorEdit1
        '
        Me.ColorEdit1.Location = New System.Drawing.Point(120, 30)
        Me.ColorEdit1.Name = "ColorEdit1"
        Me.ColorEdit1.Size = New System.Drawing.Size(60, 22)
        Me.ColorEdit1.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(4, 64)
        Me.Label33.AutoSize = False
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(110, 16)
        Me.Label33.Text = "Label33"
        Me.Label33.TabIndex = 4
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(120, 60)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(88, 26)
        Me.Button9.Text = "Button9"
        Me.Button9.TabIndex = 5
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(214, 60)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(88, 26)
        Me.Button11.Text = "Button11"
        Me.Button11.TabIndex = 6
        Me.Button11.UseVisualStyleBackColor = True
        '
        'HelpLbl
        '
        Me.HelpLbl.Location = New System.Drawing.Point(4, 94)
        Me.HelpLbl.AutoSize = False
        Me.HelpLbl.Name = "HelpLbl"
        Me.HelpLbl.Size = New System.Drawing.Size(100, 16)
        Me.HelpLbl.Text = "Help"
        Me.HelpLbl.TabIndex = 7
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtBold)
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Controls.Add(Me.Button13)
        Me.Panel2.Controls.Add(Me.Button14)
        Me.Panel2.Controls.Add(Me.Button15)
        Me.Panel2.Controls.Add(Me.Button16)
        Me.Panel2.Controls.Add(Me.NotesInsImg)
        Me.Panel2.Controls.Add(Me.ShowBigNotes)
        Me.Panel2.Controls.Add(Me.btnNotesExtraFeatures)
        Me.Panel2.Controls.Add(Me.Notes)
        Me.Panel2.Location = New System.Drawing.Point(6, 592)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(470, 250)
        Me.Panel2.TabIndex = 6
        '
        'txtBold
        '
        Me.txtBold.Location = New System.Drawing.Point(0, 0)
        Me.txtBold.Name = "txtBold"
        Me.txtBold.Size = New System.Drawing.Size(44, 24)
        Me.txtBold.Text = "Bold"
        Me.txtBold.TabIndex = 0
        Me.txtBold.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(48, 0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(62, 24)
        Me.Button12.Text = "Button12"
        Me.Button12.TabIndex = 1
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(114, 0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(62, 24)
        Me.Button13.Text = "Button13"
        Me.Button13.TabIndex = 2
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(180, 0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(62, 24)
        Me.Button14.Text = "Button14"
        Me.Button14.TabIndex = 3
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(246, 0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(62, 24)
        Me.Button15.Text = "Button15"
        Me.Button15.TabIndex = 4
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(312, 0)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(62, 24)
        Me.Button16.Text = "Button16"
        Me.Button16.TabIndex = 5
        Me.Button16.UseVisualStyleBackColor = True
        '
        'NotesInsImg
        '
        Me.NotesInsImg.Location = New System.Drawing.Point(378, 0)
        Me.NotesInsImg.Name = "NotesInsImg"
        Me.NotesInsImg.Size = New System.Drawing.Size(84, 24)
        Me.NotesInsImg.Text = "Insert Image"
        Me.NotesInsImg.TabIndex = 6
        Me.NotesInsImg.UseVisualStyleBackColor = True
        '
        'ShowBigNotes
        '
        Me.ShowBigNotes.Location = New System.Drawing.Point(0, 28)
        Me.ShowBigNotes.Name = "ShowBigNotes"
        Me.ShowBigNotes.Size = New System.Drawing.Size(110, 24)
        Me.ShowBigNotes.Text = "Show Big Notes"
        Me.ShowBigNotes.TabIndex = 7
        Me.ShowBigNotes.UseVisualStyleBackColor = True
        '
        'btnNotesExtraFeatures
        '
        Me.btnNotesExtraFeatures.Location = New System.Drawing.Point(114, 28)
        Me.btnNotesExtraFeatures.Name = "btnNotesExtraFeatures"
        Me.btnNotesExtraFeatures.Size = New System.Drawing.Size(150, 24)
        Me.btnNotesExtraFeatures.Text = "Notes Extra Features"
        Me.btnNotesExtraFeatures.TabIndex = 8
        Me.btnNotesExtraFeatures.UseVisualStyleBackColor = True
        '
        'Notes
        '
        Me.Notes.Location = New System.Drawing.Point(0, 56)
        Me.Notes.Name = "Notes"
        Me.Notes.Size = New System.Drawing.Size(470, 190)
        Me.Notes.ContextMenuStrip = Me.ContextMenuStripText
        Me.Notes.Text = ""
        Me.Notes.TabIndex = 9
        '
        'PrintDocumentGraphical
        '
        Me.PrintDocumentGraphical.DocumentName = "PrintDocumentGraphical"
        '
        'PrintDocument2
        '
        Me.PrintDocument2.DocumentName = "PrintDocument2"
        '
        'printtest
        '
        Me.printtest.DocumentName = "printtest"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "PrintDocument1"
        '
        'OpenDefaultsDialog
        '
        Me.OpenDefaultsDialog.FileName = "OpenDefaultsDialog"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'Resizer1
        '
        Me.Resizer1.Enabled = False
        Me.Resizer1.ParentControl = Me
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintPreviewDialog2
        '
        Me.PrintPreviewDialog2.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog2.Enabled = True
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog2"
        Me.PrintPreviewDialog2.Visible = False
        '
        'PrintPreviewDialog3
        '
        Me.PrintPreviewDialog3.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog3.Enabled = True
        Me.PrintPreviewDialog3.Name = "PrintPreviewDialog3"
        Me.PrintPreviewDialog3.Visible = False
        '
        'PrintPreviewDialog4
        '
        Me.PrintPreviewDialog4.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog4.Enabled = True
        Me.PrintPreviewDialog4.Name = "PrintPreviewDialog4"
        Me.PrintPreviewDialog4.Visible = False
        '
        'OpenNotesImg
        '
        Me.OpenNotesImg.FileName = "OpenNotesImg"
        '
        'PrintPreviewDialog5
        '
        Me.PrintPreviewDialog5.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog5.Enabled = True
        Me.PrintPreviewDialog5.Name = "PrintPreviewDialog5"
        Me.PrintPreviewDialog5.Visible = False
        '
        'PrintForm1
        '
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        '
        'PrintPreviewDialog6
        '
        Me.PrintPreviewDialog6.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog6.Enabled = True
        Me.PrintPreviewDialog6.Name = "PrintPreviewDialog6"
        Me.PrintPreviewDialog6.Visible = False
        '
        'IngredientsInventoryTableAdapter1
        '
        Me.IngredientsInventoryTableAdapter1.ClearBeforeFill = True
        '
        'InvDBDataset1
        '
        Me.InvDBDataset1.DataSetName = "InvDBDataset"
        Me.InvDBDataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 861)
        Me.ContextMenuStrip = WindowMenu
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip)
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "AM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AM"
        WindowMenu.ResumeLayout(False)
        CType(Me.Resizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvDBDataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.ContextMenuStrip5.ResumeLayout(False)
        Me.ContextMenuStrip6.ResumeLayout(False)
        Me.ContextMenuStrip7.ResumeLayout(False)
        Me.ContextMenuStrip8.ResumeLayout(False)
        Me.ContextMenuStrip9.ResumeLayout(False)
        Me.ContextMenuStrip10.ResumeLayout(False)
        Me.ContextMenuStripText.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.boxDefaults.ResumeLayout(False)
        Me.boxDefaults.PerformLayout()
        Me.buttonsPanel.ResumeLayout(False)
        Me.buttonsPanel.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
