''' <summary>
''' Helpers of the file search window (TS).
''' </summary>
Friend Module SearchHelpers

    ''' <summary>
    ''' The program's text stored under key in its resources.
    ''' </summary>
    Friend Function Rml(key As String) As String
        Return My.Resources.ResourceManager.GetString(key, My.Resources.Culture)
    End Function

    ''' <summary>
    ''' The day of a date and time as text, so that two times of the same day give the same stamp.
    ''' </summary>
    Friend Function DateStamp(value As Date) As String
        Return value.ToString("yyyyMMdd")
    End Function

    ''' <summary>
    ''' The folder without a version-control (VSS) folder at its end, so a search starts in the
    ''' folder that holds it.
    ''' </summary>
    Friend Function StripVSS(folder As String) As String
        Dim trimmed As String = folder.TrimEnd("\"c, "/"c)
        If IO.Path.GetFileName(trimmed).Equals("VSS", StringComparison.OrdinalIgnoreCase) Then Return IO.Path.GetDirectoryName(trimmed)
        Return trimmed
    End Function

End Module
