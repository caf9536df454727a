Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Turns a text into a code that can be pasted (Triple DES, written as Base64), and a code back
''' into its text.
''' </summary>
Public Class Security

    Private Function fncCipher() As TripleDESCryptoServiceProvider
        Dim objCipher As New TripleDESCryptoServiceProvider
        objCipher.Key = New MD5CryptoServiceProvider().ComputeHash(Encoding.UTF8.GetBytes("GalleFen Suite"))
        objCipher.Mode = CipherMode.ECB
        Return objCipher
    End Function

    Public Function psEncrypt(ByVal strText As String) As String
        Dim bytText() As Byte = Encoding.UTF8.GetBytes(strText)
        Return Convert.ToBase64String(fncCipher().CreateEncryptor().TransformFinalBlock(bytText, 0, bytText.Length))
    End Function

    ''' <summary>
    ''' A pasted text that is no such code (a typo, random letters) reads as "", which matches no
    ''' serial, so the callers need no Try of their own.
    ''' </summary>
    Public Function psDecrypt(ByVal strCode As String) As String
        Try
            Dim bytCode() As Byte = Convert.FromBase64String(strCode)
            Return Encoding.UTF8.GetString(fncCipher().CreateDecryptor().TransformFinalBlock(bytCode, 0, bytCode.Length))
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Class
