Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' TripleDES for the passwords and transactions stored in Users: text in, Base64 text out.
''' </summary>
Public Class CryptoClass

    Private Shared ReadOnly bytKey As Byte() = New MD5CryptoServiceProvider().ComputeHash(Encoding.UTF8.GetBytes("DordeTia Software @WorkTools"))

    Private Shared Function createProvider() As TripleDESCryptoServiceProvider
        Dim objDES As New TripleDESCryptoServiceProvider
        objDES.Key = bytKey
        objDES.Mode = CipherMode.ECB
        objDES.Padding = PaddingMode.PKCS7
        Return objDES
    End Function

    Public Shared Function EncryptTripleDES(ByVal strText As String) As String
        Dim bytText As Byte() = Encoding.UTF8.GetBytes(strText)
        Return Convert.ToBase64String(createProvider().CreateEncryptor().TransformFinalBlock(bytText, 0, bytText.Length))
    End Function

    ''' <summary>Empty text (a user saved without transactions) decrypts to empty text.</summary>
    Public Shared Function DecryptTripleDES(ByVal strText As String) As String
        If strText = "" Then Return ""
        Dim bytText As Byte() = Convert.FromBase64String(strText)
        Return Encoding.UTF8.GetString(createProvider().CreateDecryptor().TransformFinalBlock(bytText, 0, bytText.Length))
    End Function

End Class
