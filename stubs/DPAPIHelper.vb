' Stand-in for DPAPIHelper's DataProtection (Windows DPAPI through crypt32), over
' System.Security.Cryptography.ProtectedData, which Mono implements. Text goes in and comes
' out as Base64. Both machine-store names use the one machine scope, so either decrypts what the
' installer stand-in wrote.
Imports System.Security.Cryptography

Namespace DPAPIHelper
    Public Class DataProtection

        Public Enum Store
            USE_MACHINE_STORE
            USE_LOCAL_MACHINE_STORE
            USE_USER_STORE
        End Enum

        Public Sub New(ByVal strName As String)
        End Sub

        Private Shared Function Scope(ByVal objStore As Store) As DataProtectionScope
            If objStore = Store.USE_USER_STORE Then Return DataProtectionScope.CurrentUser
            Return DataProtectionScope.LocalMachine
        End Function

        Public Function Encrypt(ByVal strText As String, ByVal objStore As Store) As String
            Dim bytData As Byte() = System.Text.Encoding.UTF8.GetBytes(strText)
            Return Convert.ToBase64String(ProtectedData.Protect(bytData, Nothing, Scope(objStore)))
        End Function

        Public Function Decrypt(ByVal strCipher As String, ByVal objStore As Store) As String
            Dim bytData As Byte() = ProtectedData.Unprotect(Convert.FromBase64String(strCipher), Nothing, Scope(objStore))
            Return System.Text.Encoding.UTF8.GetString(bytData)
        End Function
    End Class
End Namespace
