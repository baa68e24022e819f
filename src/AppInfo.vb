Imports System.IO

''' <summary>
''' What the program knows about the newest version, for the update window. It is read once per
''' address from the update information at My.Settings.UpdateUrl: a text file of Key=Value lines
''' whose keys are the names of the members below (LatestVersion, InstallerUrl, PackageUrl,
''' UpdateType, BetaVersion, OldUpdate); the changelog.rtf beside it is fetched into UpdateFolder.
''' </summary>
Partial Friend NotInheritable Class AppInfo

    Private Shared readFrom As String
    Private Shared ReadOnly values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>Whether errors are shown in full instead of the short message.</summary>
    Friend Shared overrideUpdating As Boolean

    ''' <summary>The newest version, as the update information names it.</summary>
    Friend Shared ReadOnly Property LatestVersion As String
        Get
            Return Value("LatestVersion")
        End Get
    End Property

    ''' <summary>The address of the newest version's installer.</summary>
    Friend Shared ReadOnly Property InstallerUrl As String
        Get
            Return Value("InstallerUrl")
        End Get
    End Property

    ''' <summary>The address of the newest version's package, or of its download page.</summary>
    Friend Shared ReadOnly Property PackageUrl As String
        Get
            Return Value("PackageUrl")
        End Get
    End Property

    ''' <summary>How the newest version is had: exe, zip or manual.</summary>
    Friend Shared ReadOnly Property UpdateType As String
        Get
            Return Value("UpdateType")
        End Get
    End Property

    ''' <summary>Whether the newest version is a beta.</summary>
    Friend Shared ReadOnly Property BetaVersion As Boolean
        Get
            Return Flag("BetaVersion")
        End Get
    End Property

    ''' <summary>Whether the update offered is the beta download instead of the release installer.</summary>
    Friend Shared ReadOnly Property OldUpdate As Boolean
        Get
            Return Flag("OldUpdate")
        End Get
    End Property

    ''' <summary>The folder, ending in a separator, that the changelog and the installer are downloaded to.</summary>
    Friend Shared ReadOnly Property UpdateFolder As String
        Get
            Dim folder As String = Path.Combine(Path.GetTempPath(), Application.ProductName & " Update")
            Directory.CreateDirectory(folder)
            Return folder & Path.DirectorySeparatorChar
        End Get
    End Property

    Private Shared Function Flag(key As String) As Boolean
        Dim result As Boolean
        Boolean.TryParse(Value(key), result)
        Return result
    End Function

    Private Shared Function Value(key As String) As String
        If readFrom <> My.Settings.UpdateUrl Then Read(My.Settings.UpdateUrl)
        Dim found As String = Nothing
        values.TryGetValue(key, found)
        Return found
    End Function

    Private Shared Sub Read(address As String)
        readFrom = address
        values.Clear()
        Dim changelog As String = UpdateFolder & "changelog.rtf"
        If File.Exists(changelog) Then File.Delete(changelog)
        Try
            Using client As New TimeoutWebClient With {.Timeout = 10000}
                For Each line As String In client.DownloadString(address).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                    Dim parts() As String = line.Split(New Char() {"="c}, 2)
                    If parts.Length = 2 Then values(parts(0).Trim()) = parts(1).Trim()
                Next
                client.DownloadFile(New Uri(New Uri(address), "changelog.rtf"), changelog)
            End Using
        Catch ex As Exception
            Utilities.LogError("Reading the update information at " & address, ex)
        End Try
    End Sub

End Class
