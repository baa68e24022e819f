''' <summary>
''' The messages the sales records window shows. The program names them nowhere else; each text is
''' written from its name and the place that shows it.
''' </summary>
Partial Public NotInheritable Class AA

    ''' <summary>The licence's signature is refused.</summary>
    Friend Const strInvalidLicense As String = "Your license is not valid."
    ''' <summary>Any other licence status: the program runs as a trial.</summary>
    Friend Const strTrialMode As String = "You are running in trial mode. This feature needs a valid license."
    ''' <summary>Another user changed the rows being saved.</summary>
    Friend Const strUnableToSaveData As String = "Unable to save the data: another user has changed it. Please reload before saving."
    ''' <summary>Saving failed for another reason.</summary>
    Friend Const strErrorLoadingForm As String = "Error loading the form."
    ''' <summary>The local sales database is missing.</summary>
    Friend Const strViewOnlyAccessMessage As String = "The sales database could not be found in the data folder."
    ''' <summary>The shared sales database is missing.</summary>
    Friend Const strLevel4Message As String = "The sales database could not be found in the shared database folder."
    ''' <summary>Asks before the database is repaired.</summary>
    Friend Const strYesNoRepairDatabase As String = "Do you want to repair and optimize the sales database?"

End Class
