Partial Public NotInheritable Class AM

    ''' <summary>
    ''' The flavour row (1 to 20) whose fields the inventory pick-list UA fills with the chosen
    ''' ingredient. Nothing in the main window's built code sets it yet.
    ''' </summary>
    Public ActiveIngredientIndex As Integer

    ' The inventory window's settings, which it reads on opening and writes back on OK (or, for
    ' the layout, from its menu). Nothing in the main window's built code reads them yet.
    ''' <summary>Whether the main window warns when an ingredient runs low.</summary>
    Public NotifyLowInventory As Boolean
    ''' <summary>Whether the main window warns when an ingredient has expired.</summary>
    Public WarnOnExpiration As Boolean
    ''' <summary>Whether the inventory's grid layout is saved on closing and restored on opening.</summary>
    Public ReuseInventoryLayout As Boolean
    ''' <summary>Whether the warning about a very wide screen has been shown this session.</summary>
    Public HighResolutionWarningShown As Boolean

    ''' <summary>Whether the Batches window may open its data-entry and cost screens.</summary>
    Public PermissionShowScreens As Boolean
    ''' <summary>
    ''' Whether the inventory windows go by the database mode (LFA) at all; while it is off they
    ''' use the local InvDB.vdb5. Nothing in the main window's built code sets it yet.
    ''' </summary>
    Public UseNetworkDatabase As Boolean

End Class
