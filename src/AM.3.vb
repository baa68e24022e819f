Partial Class AM
    Inherits System.Windows.Forms.Form

End Class
