''' <summary>
''' An INI file read into sections of keys: "[Section]" lines start a section, "Key=Value" lines
''' add a key to the section above them (keys above every section header are in section "").
''' Lines starting with ";" or "#" are comments. Names are compared without regard to case.
''' </summary>
Friend NotInheritable Class IniFile

    Private ReadOnly sections As New Dictionary(Of String, IniSection)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>Reads the file; unless merge is set, what was read before is dropped first.</summary>
    Friend Sub Load(ByVal fileName As String, Optional ByVal merge As Boolean = False)
        If Not merge Then sections.Clear()
        Dim section As IniSection = GetSection("")
        For Each rawLine As String In IO.File.ReadAllLines(fileName)
            Dim line As String = rawLine.Trim()
            If line = "" OrElse line.StartsWith(";") OrElse line.StartsWith("#") Then Continue For
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                section = GetSection(line.Substring(1, line.Length - 2).Trim())
            Else
                Dim parts() As String = line.Split(New Char() {"="c}, 2)
                section.GetKey(parts(0).Trim()).Value = If(parts.Length = 2, parts(1).Trim(), "")
            End If
        Next
    End Sub

    ''' <summary>The section of that name, made empty when the file has none.</summary>
    Friend Function GetSection(ByVal name As String) As IniSection
        Dim section As IniSection = Nothing
        If Not sections.TryGetValue(name, section) Then
            section = New IniSection()
            sections(name) = section
        End If
        Return section
    End Function

    ''' <summary>The keys of one section.</summary>
    Friend NotInheritable Class IniSection
        Private ReadOnly keys As New Dictionary(Of String, IniKey)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>The key of that name, without a value when the section has none.</summary>
        Friend Function GetKey(ByVal name As String) As IniKey
            Dim key As IniKey = Nothing
            If Not keys.TryGetValue(name, key) Then
                key = New IniKey()
                keys(name) = key
            End If
            Return key
        End Function
    End Class

    ''' <summary>One key and its value.</summary>
    Friend NotInheritable Class IniKey
        Friend Value As String

        ''' <summary>The value, or Nothing when the file gave the key none.</summary>
        Friend Function GetValue() As String
            Return Value
        End Function
    End Class

End Class
