Imports System.Reflection

''' <summary>
''' Under Mono a message box is a form of its own: this closes the first one that opens while
''' an action runs, and keeps its text.
''' </summary>
Friend NotInheritable Class MessageBoxWatcher

    Friend Shared Function TextShownBy(action As Action) As String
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

End Class
