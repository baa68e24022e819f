Partial Public NotInheritable Class Y
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when another row of the ingredient list is selected; it does nothing.
    ''' </summary>
    Private Sub BatchItemsHandler(ByVal sender As Object, ByVal e As EventArgs) Handles BatchItems.SelectedIndexChanged
    End Sub
End Class
