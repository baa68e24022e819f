''' <summary>
''' The names the help notice PM reads: the registry value that marks the first run, and the
''' help file and topic it opens.
''' </summary>
Friend NotInheritable Class E
    Friend Const BWG As String = "FirstRun"
    Friend Const CQG As String = ""
End Class

Friend NotInheritable Class Q
    Friend Const WB As String = "A.chm"
End Class
