' Holds four public form fields, starting at 0, 0, False and False.
Partial Public NotInheritable Class AM
    Inherits System.Windows.Forms.Form

    Public PreviousML As Double
    Public FlavorId As Integer
    Public HasChanges As Boolean
    Public NotLoading As Boolean
End Class
