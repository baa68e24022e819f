Namespace Common

    ''' <summary>
    ''' The main window's database settings and the state it shares with the Batches and Shopping
    ''' List windows. The main window sets them; until then the databases are the local ones.
    ''' </summary>
    Partial Friend NotInheritable Class Globals

        ''' <summary>
        ''' Where the databases are (also OQ.LFA, SI.ProductTableMode, MainWindow.DatabaseMode): 1 in
        ''' the local data folder, 2 in the shared folder DatabaseFolder, 3 there, opened read-only.
        ''' </summary>
        Friend Shared DatabaseMode As Integer = 1
        ''' <summary>Whether the database mode is in use at all (SI.IsEmbedded, UseNetworkDatabase).</summary>
        Friend Shared UseNetworkDatabase As Boolean
        ''' <summary>The shared database folder (OQ.NFA, SI.DatabaseFolder, MainWindow.DatabasePath).</summary>
        Friend Shared DatabaseFolder As String = ""
        ''' <summary>
        ''' Timer ticks between reloads of a shared database (OQ.JFA, SI.NetworkUpdateInterval,
        ''' MainWindow.NetworkUpdateTicks).
        ''' </summary>
        Friend Shared NetworkUpdateInterval As Integer
        ''' <summary>Whether the user may only look at the batches (GlobalvoTiables.ReadOnlyAccess).</summary>
        Friend Shared ReadOnlyAccess As Boolean
        ''' <summary>Whether the user may open the data-entry and cost screens (MainWindow.PermissionShowScreens).</summary>
        Friend Shared PermissionShowScreens As Boolean
        ''' <summary>The licence key that the main window holds (MainWindow.LicenseKey).</summary>
        Friend Shared LicenseKey As String = ""
        ''' <summary>The recipe name that the main window shows (MainWindow.TextBoxRecipeName).</summary>
        Friend Shared RecipeName As String = ""
        ''' <summary>The main window's printer settings (MainWindow.PrintDocument1.PrinterSettings).</summary>
        Friend Shared PrinterSettings As New Printing.PrinterSettings()

    End Class

End Namespace
