' Trims the current process's working set through the Windows SetProcessWorkingSetSize call. The
' constructor passes a handler that calls S to WUQ.A and trims once, and S trims again only when
' the stamp difference from C exceeds a threshold.
Imports System.Runtime.InteropServices

Public NotInheritable Class KW

    <DllImport("kernel32.dll", EntryPoint:="SetProcessWorkingSetSize")>
    Public Shared Function A(ByVal processHandle As IntPtr, ByVal minimumSize As Int32, ByVal maximumSize As Int32) As Boolean
    End Function

    ''' <summary>
    ''' C holds the stamp of the last trim, starting at class load; S compares against it and resets
    ''' it.
    ''' </summary>
    Public Shared C As Long = AUQ.A(DateTime.Now)

    Friend Sub New()
        WUQ.A(Sub(sender As Object, args As EventArgs) S())
        Dim result As Object = W()
    End Sub

    Public Shared Function W() As Object
        Try
            Using currentProcess As Process = MOW.A()
                Dim trimmed As Boolean = A(SUQ.A(currentProcess), XV.W(44796), XV.W(44800))
            End Using
        Catch ex As Exception
            HZ.A(ex)
            TZ.A()
        End Try
        Return Nothing
    End Function

    Public Shared Function S() As Object
        Try
            Dim stamp As Long
            Dim current As DateTime = DateTime.Now
            stamp = AUQ.A(current)
            ' C is updated before W runs, so the next trim waits a full interval.
            If stamp - C > XV.W(44804) Then
                C = stamp
                Dim result As Object = W()
            End If
        Catch ex As Exception
            HZ.A(ex)
            TZ.A()
        End Try
        Return Nothing
    End Function
End Class
