Imports System.IO

''' <summary>
''' Turns a table resource into its bytes. The program's two tables (StringTable, ConstantTable)
''' are encoded, and this build carries no decoder for them: reading either table fails here.
''' </summary>
Friend NotInheritable Class ResourceDecoder
    Friend Shared Function Decode(ByVal key As Long, ByVal stream As Stream) As Byte()
        Throw New InvalidDataException("The table is encoded; this build has no decoder for it.")
    End Function
End Class

' The other names under which the code reads the two tables, each pointing at StringTable or
' ConstantTable.

Friend NotInheritable Class PV
    Friend Shared Function A(ByVal offset As Integer) As String
        Return StringTable.GetString(offset)
    End Function
End Class

Friend NotInheritable Class XV
    Friend Shared Function W(ByVal offset As Integer) As Integer
        Return ConstantTable.GetInt32(offset)
    End Function

    Friend Shared Function V(ByVal offset As Integer) As Double
        Return ConstantTable.GetDouble(offset)
    End Function

    Friend Shared Function M(ByVal offset As Integer) As Single
        Return ConstantTable.GetSingle(offset)
    End Function
End Class

Friend NotInheritable Class TextTable
    Friend Shared Function Read(ByVal offset As Integer) As String
        Return StringTable.GetString(offset)
    End Function
End Class

Friend NotInheritable Class RecipeStrings
    Friend Shared Function GetText(ByVal offset As Integer) As String
        Return StringTable.GetString(offset)
    End Function
End Class

Friend NotInheritable Class _TextProvider
    Friend Shared Function GetText(ByVal offset As Integer) As String
        Return StringTable.GetString(offset)
    End Function
End Class

Friend NotInheritable Class RecipeNumbers
    Friend Shared Function GetInteger(ByVal offset As Integer) As Integer
        Return ConstantTable.GetInt32(offset)
    End Function

    Friend Shared Function GetSingle(ByVal offset As Integer) As Single
        Return ConstantTable.GetSingle(offset)
    End Function
End Class

Friend NotInheritable Class _NumberProvider
    Friend Shared Function GetInt(ByVal offset As Integer) As Integer
        Return ConstantTable.GetInt32(offset)
    End Function

    Friend Shared Function GetDouble(ByVal offset As Integer) As Double
        Return ConstantTable.GetDouble(offset)
    End Function
End Class

Friend Module TableText
    Friend Function ResourceText(ByVal offset As Integer) As String
        Return StringTable.GetString(offset)
    End Function
End Module
