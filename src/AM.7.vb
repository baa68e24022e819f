Partial Class AM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Matches the UnhandledExceptionEventHandler signature, so it can be subscribed to
    ''' AppDomain.UnhandledException. It does nothing unless WON.A accepts the event arguments.
    ''' </summary>
    Public Sub XFA(sender As Object, e As System.UnhandledExceptionEventArgs) Handles ProgramDomain.UnhandledException
        If WON.A(e) Then
            ' AON.A(e) is stored in T.ExceptionObject before the dialog
            ' opens, so T.ExceptionObject already holds it while the dialog is shown.
            Global.A.T.ExceptionObject = AON.A(e)

            ' The form itself is passed along with V.L.YS.
            Dim result As DialogResult = Global.A.V.L.YS.ShowDialog(Me)
        End If


    End Sub

    ''' <summary>The program's AppDomain, whose UnhandledException XFA handles.</summary>
    Private WithEvents ProgramDomain As AppDomain = AppDomain.CurrentDomain

    Private Sub BUGToolStripMenuItem2_Click(sender As Object, e As EventArgs)

    End Sub

End Class
