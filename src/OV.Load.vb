''' <summary>
''' More of the helper module of the obfuscated code, from the callers in the main window's
''' start-up, closing and licence pieces.
''' </summary>
Partial Friend Module OV

    ''' <summary>The name of this computer.</summary>
    Friend Function L() As String
        Return Environment.MachineName
    End Function

End Module
