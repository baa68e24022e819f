Imports System.IO

''' <summary>
''' Reads the program's encoded resources (the string and constant tables). The tables stay
''' encoded here: Decode decodes nothing, so code that reads them fails where it reads them.
''' </summary>
Friend NotInheritable Class ResourceDecoder

    Friend Shared Function Decode(key As Long, stream As Stream) As Byte()
        Throw New NotSupportedException("The table is encoded: it is not decoded in this build.")
    End Function

End Class
