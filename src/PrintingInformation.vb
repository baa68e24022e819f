Partial Public Class PrintingInformation
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents BatchItems As ListView

    ''' <summary>
    ''' This has no Handles clause, so it runs only if attached with AddHandler.
    ''' </summary>
    Private Sub BatchItemsHandler(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
