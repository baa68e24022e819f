''' <summary>
''' Dialog whose two buttons either just close it or show help and then close it; on load it reads a
''' current-user registry value into V.L.OQ.PVA and deletes that value when it reads as zero.
''' </summary>
Public NotInheritable Class PM
    Private Sub cmdOkay_Click(sender As Object, args As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub cmdLaunchHelp_Click(sender As Object, args As EventArgs) Handles Button1.Click
        Utilities.ShowHelp(Q.WB, Me, E.CQG)
        Me.Close()
    End Sub


    Private Sub PM_Load(sender As Object, args As EventArgs) Handles MyBase.Load
        ' Enter runs the help button and Escape runs the plain close button.
        Me.AcceptButton = Button1
        Me.CancelButton = Button2

        Dim sREGPATH As String = V.UXC
        Using oReadKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(sREGPATH, False)
            V.L.OQ.PVA = oReadKey.GetValue(E.BWG)
        End Using

        If V.L.OQ.PVA = 0 Then
            Using oWriteKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(V.UXC, True)
                ' Passing False means no error is raised if the value is already absent.
                oWriteKey.DeleteValue(E.BWG, False)
            End Using
        End If
    End Sub

End Class
