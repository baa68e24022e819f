' Decodes strings on demand from a second embedded resource, loaded the same way as
' ConstantTable's data. Each entry is a length prefix followed by UTF-16 bytes.
Imports System.IO
Imports System.Reflection
Imports System.Text

Friend NotInheritable Class StringTable
    Friend Shared ReadOnly Data As Byte()

    Shared Sub New()
        If Data Is Nothing Then
            Dim name As String = "SnVpY2UgR3JpbmRlciQ="
            Dim bytes As Byte() = Convert.FromBase64String(name)
            name = Encoding.UTF8.GetString(bytes, 0, bytes.Length)
            Dim stream As Stream = Assembly.GetExecutingAssembly().GetManifestResourceStream(name)
            Data = ResourceDecoder.Decode(97L, stream)
        End If
    End Sub

    Public Sub New()
    End Sub

    Friend Shared Function GetString(ByVal offset As Integer) As String
        Dim length As Integer = 0
        ' With the high bit clear, the byte itself is the length, from 0 to 127.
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
        If length < 1 Then
            Return String.Empty
        End If
        ' The length counts bytes, so a length of 10 gives five UTF-16 characters.
        Dim value As String = Encoding.Unicode.GetString(Data, offset, length)
        ' Interning makes repeated reads of the same text return one shared instance.
        Return String.Intern(value)
    End Function
End Class
