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

    ''' <summary>
    ''' The user menu: adds to the Tools menu one item for each program that the Application
    ''' Settings window (WA) lists under the registry key UserSetup (LeftN the program, RightN its
    ''' menu name); each item starts its program.
    ''' </summary>
    Private Sub PQW()
        Dim keyName As String = "HKEY_CURRENT_USER\SOFTWARE\DalleTec\Shaper Rater\UserSetup"
        Dim index As Integer = 0
        Do
            Dim program As Object = My.Computer.Registry.GetValue(keyName, "Left" & index, Nothing)
            If program Is Nothing Then Exit Do
            Dim item As New ToolStripMenuItem(CStr(My.Computer.Registry.GetValue(keyName, "Right" & index, program)))
            item.Tag = CStr(program)
            AddHandler item.Click, Sub(sender As Object, e As EventArgs) OV.BA(CStr(CType(sender, ToolStripItem).Tag))
            ToolsToolStripMenuItem.DropDownItems.Add(item)
            index += 1
        Loop
    End Sub

End Class
