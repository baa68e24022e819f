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

    ''' <summary>
    ''' Encrypts text with the given key, the reverse of J: the text in UTF-8 is encrypted with
    ''' Triple DES (ECB, PKCS7) keyed with the MD5 hash of the key, and given back in Base64.
    ''' </summary>
    Friend Function Y(ByVal plainText As String, ByVal key As String) As String
        Using md5 As New Security.Cryptography.MD5CryptoServiceProvider(), des As New Security.Cryptography.TripleDESCryptoServiceProvider()
            des.Key = md5.ComputeHash(Text.Encoding.UTF8.GetBytes(key))
            des.Mode = Security.Cryptography.CipherMode.ECB
            des.Padding = Security.Cryptography.PaddingMode.PKCS7
            Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(plainText)
            Return Convert.ToBase64String(des.CreateEncryptor().TransformFinalBlock(bytes, 0, bytes.Length))
        End Using
    End Function

    ''' <summary>
    ''' Whether Microsoft Word is installed (its automation class Word.Application is registered).
    ''' The sales records window prints its list through Word and enables that button only then.
    ''' </summary>
    Friend Function EA() As Boolean
        Try
            Return Type.GetTypeFromProgID("Word.Application") IsNot Nothing
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
