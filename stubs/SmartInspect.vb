' Stand-in for Gurock SmartInspect (Gurock.SmartInspect), which can't be had here: a logging
' library whose sessions send entries to a log viewer or a log file. This one writes each
' session's entries at once to a text file, <session name>.log in SmartInspect.LogFolder.
' Only the members the program uses are here: SmartInspect.AddSession (Shared here, as the
' program calls it on the type) and SiAuto.Main.
Imports System.IO

Namespace Gurock.SmartInspect

    Public NotInheritable Class SmartInspect
        Private Shared ReadOnly Sessions As New Dictionary(Of String, Session)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>The folder of the log files. Unless set, the folder SmartInspect under the temp path.</summary>
        Public Shared Property LogFolder As String = Path.Combine(Path.GetTempPath(), "SmartInspect")

        ''' <summary>The session of that name, made at its first use.</summary>
        Public Shared Function AddSession(sessionName As String) As Session
            SyncLock Sessions
                Dim found As Session = Nothing
                If Not Sessions.TryGetValue(sessionName, found) Then
                    found = New Session(sessionName)
                    Sessions.Add(sessionName, found)
                End If
                Return found
            End SyncLock
        End Function
    End Class

    ''' <summary>The sessions made for the program.</summary>
    Public NotInheritable Class SiAuto
        Public Shared ReadOnly Property Main As Session
            Get
                Return SmartInspect.AddSession("Main")
            End Get
        End Property
    End Class

    ''' <summary>A named log: each entry is a line with its time and kind, followed by its text.</summary>
    Public Class Session
        Public ReadOnly Property Name As String

        Friend Sub New(sessionName As String)
            Name = sessionName
        End Sub

        ''' <summary>The session's log file.</summary>
        Public ReadOnly Property LogFile As String
            Get
                Return Path.Combine(SmartInspect.LogFolder, Name & ".log")
            End Get
        End Property

        Private Sub Write(kind As String, text As String)
            SyncLock Me
                Directory.CreateDirectory(SmartInspect.LogFolder)
                File.AppendAllText(LogFile, String.Format("{0:yyyy-MM-dd HH:mm:ss.fff} {1}: {2}{3}", Date.Now, kind, text, Environment.NewLine))
            End SyncLock
        End Sub

        ''' <summary>Clears the session's log.</summary>
        Public Sub Reset()
            SyncLock Me
                If File.Exists(LogFile) Then File.WriteAllText(LogFile, "")
            End SyncLock
        End Sub

        Public Sub LogMessage(title As String)
            Write("Message", title)
        End Sub

        Public Sub LogError(title As String)
            Write("Error", title)
        End Sub

        Public Sub LogException(ex As Exception)
            Write("Exception", ex.ToString())
        End Sub

        Public Sub LogException(title As String, ex As Exception)
            Write("Exception", title & Environment.NewLine & ex.ToString())
        End Sub

        ''' <summary>Entries are written as they come, so there is nothing left to write.</summary>
        Public Sub Flush()
        End Sub
    End Class

End Namespace
