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
    ''' True when a save failed because the file is in use: a sharing or lock violation, or the
    ''' error Excel gives when it cannot write over a workbook that is open.
    ''' </summary>
    Friend Function R(ByVal ex As Exception) As Boolean
        Dim result As Integer = Runtime.InteropServices.Marshal.GetHRForException(ex)
        Return result = &H80070020 OrElse result = &H80070021 OrElse result = &H800A03EC
    End Function

    ''' <summary>The size of a print preview window: the working area of the screen.</summary>
    Friend Function QW() As Size
        Return Screen.PrimaryScreen.WorkingArea.Size
    End Function

    ''' <summary>Rounds a Decimal to the given number of decimal places (Math.Round).</summary>
    Friend Function SA(ByVal value As Decimal, ByVal digits As Integer) As Decimal
        Return Math.Round(value, digits)
    End Function

    ''' <summary>
    ''' The decimal place of the first significant digit of a number: 0 for 1 to 9.99, 1 for 0.1 to
    ''' 0.99, -1 for 10 to 99.9, and 0 for zero. Rounding to this place less a constant keeps that
    ''' many significant digits whatever the size of the number.
    ''' </summary>
    Friend Function DA(ByVal value As Double) As Integer
        If value = 0 Then Return 0
        Return -CInt(Math.Floor(Math.Log10(Math.Abs(value))))
    End Function

    ''' <summary>
    ''' The share a percentage text stands for: 60 gives 0.6 (Val, so a text that is no number
    ''' gives 0). The nicotine base's density is blended from its PG and VG shares with it.
    ''' </summary>
    Friend Function NA(ByVal text As String) As Double
        Return Conversion.Val(text) / 100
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

    ''' <summary>Whether the user the program runs as is an administrator of this computer.</summary>
    Friend Function B() As Object
        Return My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator)
    End Function

End Module
