Partial Public NotInheritable Class NV
    Inherits System.Windows.Forms.Form

    ''' <summary>The window's components: the tool tips, the page's menu and the resizer.</summary>
    Private C As System.ComponentModel.IContainer

    ''' <summary>
    ''' Builds the window: HM creates its controls and lays them out.
    ''' </summary>
    Public Sub New()
        HM()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso C IsNot Nothing Then
                C.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the text selected in the page into a box of the main window, through the clipboard.
    ''' </summary>
    Private Sub TV(ByVal target As Control)
        Me.wb.Document.ExecCommand("Copy", False, Nothing)
        target.Text = Clipboard.GetText()
    End Sub

End Class
