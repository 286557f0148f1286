''' <summary>
''' The key's UTF-8 bytes XOR the text's UTF-8 bytes, carried as Base64, so that the text comes
''' through transport and the stripping of HTML tags unchanged.
''' </summary>
Public Class Encryption
    '下载的域名列表所用的密钥
    Public Const miyao As String = "caogenyuming"

    ''' <summary>
    ''' Decrypts Base64 text with key (a string or a number); gives "" for text that is not Base64.
    ''' </summary>
    Public Function cagjm(ByVal zhi As String, ByVal key As Object) As String
        Try
            Return System.Text.Encoding.UTF8.GetString(yihuo(Convert.FromBase64String(zhi), key))
        Catch ex As FormatException
            Return ""
        End Try
    End Function

    Public Shared Function decrypt(ByVal zhi As String) As String
        Return New Encryption().cagjm(zhi, miyao)
    End Function

    ''' <summary>
    ''' XORs each byte with the key's bytes in turn; the same call encrypts and decrypts.
    ''' </summary>
    Public Shared Function yihuo(ByVal zijie() As Byte, ByVal key As Object) As Byte()
        Dim mi() As Byte = System.Text.Encoding.UTF8.GetBytes(CStr(key))
        For i As Integer = 0 To UBound(zijie)
            zijie(i) = zijie(i) Xor mi(i Mod mi.Length)
        Next
        Return zijie
    End Function
End Class
