Partial Public NotInheritable Class AM
    ' TEMPORARY placeholder so that AM compiles while its layout is written; not for main.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
    End Sub
End Class
