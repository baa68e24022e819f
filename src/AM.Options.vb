''' <summary>
''' The main window's options and controls that the Options window reads and writes and that
''' the main window holds under no other name (the options it does hold, Options reaches by
''' their own names: see Options.vb). They are kept here, as Options sets them, for the rest of
''' the main window to use.
''' </summary>
Partial Public NotInheritable Class AM

    ''' <summary>Whether tips are shown: 1 yes, 0 no.</summary>
    Public TipsMode As Integer
    ''' <summary>The timer that shows the tips; Options runs it while TipsMode is 1.</summary>
    Friend TipTimer As New Timer()

    ' The check boxes of Options' pages that the main window has no other name for.
    Public OptUpgrade As Boolean
    Public OptUpdates As Boolean
    Public OptPrecise As Boolean
    Public OptPaths As Boolean
    Public OptNewFile As Boolean
    Public OptOpenFile As Boolean
    Public OptAskExit As Boolean
    Public OptNotes As Boolean
    Public OptAlternate As Boolean
    Public OptWordpad As Boolean
    Public OptAutoCalc As Boolean

    ''' <summary>Whether automatic calculation can be offered (Options enables its box by this).</summary>
    Public AutoCalcAvailable As Boolean
    ''' <summary>Whether the window is in its compact layout, which can't be maximised.</summary>
    Public IsCompact As Boolean

    ''' <summary>The upgrade box, enabled and checked as the upgrade option is.</summary>
    Friend chkUpgrade As New CheckBox()
    ''' <summary>The menu item that opens a recipe in the text editor (its text follows the WordPad option).</summary>
    Friend mnuOpenInEditor As New ToolStripMenuItem()
    ''' <summary>The status bar, whose size grip follows the resizable-window option.</summary>
    Friend StatusBar As New StatusStrip()
    ''' <summary>The detail that the title bar shows after or beside the recipe name.</summary>
    Friend DetailToolStripLabel As New ToolStripLabel()

    ''' <summary>
    ''' Shows every other flavour row (rows 2, 4, ..., 20) in bold: its name label and its
    ''' result labels. Options undoes it by setting those labels back to regular.
    ''' </summary>
    Public Sub ApplyAlternateColors()
        For row As Integer = 2 To 20 Step 2
            For Each name As String In {"lblFlav", "rFlav{0}Pct", "rFlav{0}Ml", "rFlav{0}G", "rFlav{0}Drops"}
                Dim labelName As String = If(name.Contains("{0}"), String.Format(name, row), name & row)
                For Each found As Control In Controls.Find(labelName, True)
                    found.Font = New Font(found.Font, FontStyle.Bold)
                Next
            Next
        Next
    End Sub

End Class
