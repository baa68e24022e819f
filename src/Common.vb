Namespace Common

    ''' <summary>
    ''' The program's state that the side windows read.
    ''' </summary>
    Friend NotInheritable Class Globals

        ''' <summary>The flavour names the side windows show; nothing in the program sets them, so they stay empty.</summary>
        Friend Shared ReadOnly Options As New GlobalOptions()
        ''' <summary>Whether the side windows offer to take values from the inventory.</summary>
        Friend Shared ShowInventory As Boolean
        ''' <summary>The inventory that the side windows take values from.</summary>
        Friend Shared Database As New DataSet()
        ''' <summary>The state of a licence activation before the activation service answers.</summary>
        Friend Shared ActivationPending As Object
        ''' <summary>Whether licences that may only be activated online are refused here.</summary>
        Friend Shared OnlineActivation As Boolean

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

Namespace Common

    Partial Friend NotInheritable Class Globals
        ''' <summary>The record the main window shows, whose values the graph window YQ plots.</summary>
        Friend Shared CurrentRecord As New RecordValues()
        ''' <summary>Whether the Step Motor window SM saves its chart as a picture when it opens.</summary>
        Friend Shared ChartAutoSave As Boolean
        ''' <summary>Whether SM's saving on open writes both of its charts, not only the first.</summary>
        Friend Shared ChartSaveBoth As Boolean
    End Class

    ''' <summary>
    ''' The values of one record, as the text the main window shows them in.
    ''' </summary>
    Friend NotInheritable Class RecordValues
        Public Property Value1 As String = ""
        Public Property Value2 As String = ""
        Public Property Value3 As String = ""
        Public Property Value4 As String = ""
        Public Property Value5 As String = ""
        Public Property Value6 As String = ""
        Public Property Value7 As String = ""
        Public Property Value8 As String = ""
        Public Property Value9 As String = ""
        Public Property Value10 As String = ""
        Public Property Value11 As String = ""
        Public Property Value12 As String = ""
        Public Property Value13 As String = ""
        Public Property Value14 As String = ""
    End Class

End Namespace
