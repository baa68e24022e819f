''' <summary>
''' The helper module of the obfuscated code: each member written once, from its callers.
''' </summary>
Friend Module OV

    ''' <summary>A colour as its ARGB number.</summary>
    Friend Function LW(ByVal value As Color) As Integer
        Return value.ToArgb()
    End Function

    ''' <summary>The name of the user the program runs as, as the application's principal gives it.</summary>
    Friend Function O() As String
        Return My.User.Name
    End Function

    ''' <summary>
    ''' Decrypts text that was encrypted with the given key: Triple DES (ECB, PKCS7) keyed with the
    ''' MD5 hash of the key, the cipher text in Base64 and the plain text in UTF-8. Text that is not
    ''' cipher text of that key gives the empty string.
    ''' </summary>
    Friend Function J(ByVal cipherText As String, ByVal key As String) As String
        Try
            Using md5 As New Security.Cryptography.MD5CryptoServiceProvider(), des As New Security.Cryptography.TripleDESCryptoServiceProvider()
                des.Key = md5.ComputeHash(Text.Encoding.UTF8.GetBytes(key))
                des.Mode = Security.Cryptography.CipherMode.ECB
                des.Padding = Security.Cryptography.PaddingMode.PKCS7
                Dim bytes As Byte() = Convert.FromBase64String(cipherText)
                Return Text.Encoding.UTF8.GetString(des.CreateDecryptor().TransformFinalBlock(bytes, 0, bytes.Length))
            End Using
        Catch ex As FormatException
            Return String.Empty
        Catch ex As Security.Cryptography.CryptographicException
            Return String.Empty
        End Try
    End Function

    ''' <summary>Paints a window at once, so that it shows before the work that follows.</summary>
    Friend Sub UA(ByVal window As Form)
        window.Refresh()
    End Sub

    ''' <summary>Whether the user the program runs as is an administrator of this computer.</summary>
    Friend Function B() As Object
        Return My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator)
    End Function

    ''' <summary>
    ''' Whether an exception from the Excel automation says that Excel is not installed (its class is
    ''' not registered).
    ''' </summary>
    Friend Function R(ByVal ex As Exception) As Boolean
        Dim comError As Runtime.InteropServices.COMException = TryCast(ex, Runtime.InteropServices.COMException)
        Return comError IsNot Nothing AndAlso comError.ErrorCode = &H80040154
    End Function

    ''' <summary>A number rounded to the given count of decimal places.</summary>
    Friend Function SA(ByVal value As Decimal, ByVal decimals As Integer) As Decimal
        Return Math.Round(value, decimals)
    End Function

End Module
