Namespace Common

    ''' <summary>
    ''' The program's state that the side windows read.
    ''' </summary>
    Friend NotInheritable Class Globals

        ''' <summary>The options the main window sets for the side windows.</summary>
        Friend Shared ReadOnly Options As New GlobalOptions()
        ''' <summary>Whether the side windows offer to take values from the inventory.</summary>
        Friend Shared ShowInventory As Boolean
        ''' <summary>The inventory that the side windows take values from.</summary>
        Friend Shared Database As New DataSet()
        ''' <summary>Whether a comma typed in a number is taken as its decimal point.</summary>
        Friend Shared CommaAsDecimal As Boolean

    End Class

    ''' <summary>
    ''' The names of the main window's twenty flavour rows, as the side windows show them.
    ''' </summary>
    Friend NotInheritable Class GlobalOptions
        Public Property Flavor1Name As String = ""
        Public Property Flavor2Name As String = ""
        Public Property Flavor3Name As String = ""
        Public Property Flavor4Name As String = ""
        Public Property Flavor5Name As String = ""
        Public Property Flavor6Name As String = ""
        Public Property Flavor7Name As String = ""
        Public Property Flavor8Name As String = ""
        Public Property Flavor9Name As String = ""
        Public Property Flavor10Name As String = ""
        Public Property Flavor11Name As String = ""
        Public Property Flavor12Name As String = ""
        Public Property Flavor13Name As String = ""
        Public Property Flavor14Name As String = ""
        Public Property Flavor15Name As String = ""
        Public Property Flavor16Name As String = ""
        Public Property Flavor17Name As String = ""
        Public Property Flavor18Name As String = ""
        Public Property Flavor19Name As String = ""
        Public Property Flavor20Name As String = ""
    End Class

End Namespace
