Partial Public NotInheritable Class AM

    ''' <summary>
    ''' The control that has the focus: the active control, followed down through the containers
    ''' that hold it.
    ''' </summary>
    Friend Function GetFocusedControl() As Control
        Dim focused As Control = Me.ActiveControl
        Do While TypeOf focused Is ContainerControl AndAlso CType(focused, ContainerControl).ActiveControl IsNot Nothing
            focused = CType(focused, ContainerControl).ActiveControl
        Loop
        Return focused
    End Function

    ''' <summary>
    ''' The update check, run on a thread of its own: when the update information names a version
    ''' newer than this one, the update window offers it, shown on the window's own thread.
    ''' </summary>
    Private Sub TIW()
        Try
            Dim latest As Version = Nothing
            If Version.TryParse(AppInfo.LatestVersion, latest) AndAlso latest > My.Application.Info.Version Then
                Me.Invoke(New MethodInvoker(Sub() My.Forms.UpdateForm.ShowDialog(Me)))
            End If
        Catch ex As Exception
            Utilities.LogError("TIW", ex)
        End Try
    End Sub

    ' The Excel export QDA is in AM.16. Until that piece is in the build, the export that AM.17
    ' asks for is left out here: remove this declaration when AM.16, which holds QDA, comes in.
    Partial Private Sub QDA(ByVal C As Integer)
    End Sub

End Class
