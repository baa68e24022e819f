''' <summary>
''' The sales event screen that the sales records window AA returns to ("Return to Event"). No
''' other window of the program is it under any name; AA only shows it, so it is an empty window.
''' </summary>
Public NotInheritable Class MS
    Inherits Form

    Public Sub New()
        Text = "Sales Event"
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(400, 300)
    End Sub

End Class
