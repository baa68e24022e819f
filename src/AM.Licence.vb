Partial Public NotInheritable Class AM

    ''' <summary>
    ''' The licensed parts of the main window that the licence window turns on and off: the layout
    ''' pack with its menu item, and the shape and rating features.
    ''' </summary>
    Friend WithEvents PACKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public PackLayout As Boolean
    Public LicensedShaper As Boolean
    Public LicensedRater As Boolean

End Class
