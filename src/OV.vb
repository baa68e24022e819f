''' <summary>
''' The helper module of the obfuscated code: each member written once, from its callers.
''' </summary>
Friend Module OV

    ''' <summary>A colour as its ARGB number.</summary>
    Friend Function LW(ByVal value As Color) As Integer
        Return value.ToArgb()
    End Function

End Module
