Namespace Common

    Partial Friend NotInheritable Class Globals

        ''' <summary>
        ''' The main window's FLA flag (set when it finds its settings file beside the program), which
        ''' the exception report gives as its "Full Version" line.
        ''' </summary>
        Friend Shared FullVersion As Boolean

    End Class

End Namespace
