Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Reversible encryption of short texts, such as the proxy user name and password, into text
''' that can be stored: protected for the current user and written as Base64.
''' </summary>
Public Class CryptoUtils

    Public Function EncryptString(ByVal text As String) As String
        Return Convert.ToBase64String(ProtectedData.Protect(Encoding.UTF8.GetBytes(text), Nothing, DataProtectionScope.CurrentUser))
    End Function

    Public Function DecryptString(ByVal text As String) As String
        Return Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(text), Nothing, DataProtectionScope.CurrentUser))
    End Function

End Class
