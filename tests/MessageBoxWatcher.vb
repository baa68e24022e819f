Imports System.Reflection

''' <summary>
''' Under Mono a message box is a form of its own: this closes the first one that opens while
''' an action runs, and keeps its text.
''' </summary>
Friend NotInheritable Class MessageBoxWatcher

    Friend Shared Function TextShownBy(action As Action) As String
        QuietProgramThreadHandler()
        Dim shown As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms
                        Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If field IsNot Nothing Then
                            shown = CStr(field.GetValue(f))
                            timer.Stop()
                            f.Close()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    ''' <summary>
    ''' Once a test has touched My.Application, the program's own handler of unhandled exceptions
    ''' (My/MyApplication.vb) takes every exception a window raises while a message loop runs; that
    ''' handler reads the encoded tables and fails. Tests take such exceptions themselves, so this
    ''' takes the program's handler out of Application.ThreadException.
    ''' </summary>
    Friend Shared Sub QuietProgramThreadHandler()
        Dim field = GetType(Application).GetField("ThreadException", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim handlers = TryCast(field.GetValue(Nothing), Threading.ThreadExceptionEventHandler)
        If handlers Is Nothing Then Return
        For Each handler As Threading.ThreadExceptionEventHandler In handlers.GetInvocationList()
            If handler.Method.DeclaringType.Namespace.StartsWith("Microsoft.VisualBasic") Then RemoveHandler Application.ThreadException, handler
        Next
    End Sub

End Class
