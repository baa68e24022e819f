' Holds a byte table that the shared constructor loads once from an embedded resource passed
' through ResourceDecoder.Decode, and reads numbers or byte runs from it by byte offset. Every
' getter reads the shared Data, so the first use of any member loads the table.
Imports System.IO
Imports System.Reflection
Imports System.Text

Friend NotInheritable Class ConstantTable
    Friend Shared ReadOnly Data As Byte()
    Friend ReadOnly Slot As Integer

    Shared Sub New()
        If Data Is Nothing Then
            Dim name As String = "SnVpY2UgR3JpbmRlciU="
            Dim bytes As Byte() = Convert.FromBase64String(name)
            name = Encoding.UTF8.GetString(bytes, 0, bytes.Length)
            ' The resource name is stored Base64-encoded and turned back into UTF-8 text before
            ' the lookup.
            Dim stream As Stream = Assembly.GetExecutingAssembly().GetManifestResourceStream(name)
            Data = ResourceDecoder.Decode(97L, stream)
        End If
    End Sub

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Offsets count bytes, not values, and BitConverter reads in the machine's byte order.
    ''' </summary>
    Friend Shared Function GetInt32(ByVal offset As Integer) As Integer
        Return BitConverter.ToInt32(Data, offset)
    End Function

    Friend Shared Function GetInt64(ByVal offset As Integer) As Long
        Return BitConverter.ToInt64(Data, offset)
    End Function

    Friend Shared Function GetSingle(ByVal offset As Integer) As Single
        Return BitConverter.ToSingle(Data, offset)
    End Function

    Friend Shared Function GetDouble(ByVal offset As Integer) As Double
        Return BitConverter.ToDouble(Data, offset)
    End Function

    ''' <summary>
    ''' Reads a length-prefixed run and copies it to the start of target, using the same prefix
    ''' encoding as StringTable.GetString.
    ''' </summary>
    Friend Shared Sub CopyBytes(ByVal target As Array, ByVal offset As Integer)
        Dim length As Integer = 0
        If (Data(offset) And 128) = 0 Then
            length = Data(offset)
            offset += 1
        ElseIf (Data(offset) And 64) = 0 Then
            length = (Data(offset) And -129) << 8
            length = length Or Data(offset + 1)
            offset += 2
        Else
            length = (Data(offset) And -193) << 24
            length = length Or (CInt(Data(offset + 1)) << 16)
            length = length Or (CInt(Data(offset + 2)) << 8)
            length = length Or Data(offset + 3)
            offset += 4
        End If
        ' A zero length copies nothing and leaves target untouched.
        If length < 1 Then
            Return
        End If
        Buffer.BlockCopy(Data, offset, target, 0, length)
    End Sub
End Class
