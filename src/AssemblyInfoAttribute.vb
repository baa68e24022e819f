''' <summary>
''' Attribute taking one string argument that its constructor discards, storing nothing.
''' </summary>
Friend Class AssemblyInfoAttribute
    Inherits Attribute

    Public Sub New(str As String)
    End Sub
End Class
