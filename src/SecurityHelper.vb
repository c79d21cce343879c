' Encrypt turns UTF-8 text into DPAPI ciphertext for the current Windows user and then into
' Base64, and Decrypt reverses both steps.
Imports System.Security.Cryptography
Imports System.Text

Public Class SecurityHelper
    Public Shared Function Encrypt(text As String) As String
        Return Convert.ToBase64String(ProtectedData.Protect(Encoding.UTF8.GetBytes(text), Nothing, DataProtectionScope.CurrentUser))
    End Function

    Public Shared Function Decrypt(encryptedText As String) As String
        Try
            Dim decodedData As Byte() = Convert.FromBase64String(encryptedText)
            decodedData = ProtectedData.Unprotect(decodedData, Nothing, DataProtectionScope.CurrentUser)

            Return Encoding.UTF8.GetString(decodedData)
        Catch
            ' Invalid Base64 or data protected under another user returns an empty string instead
            ' of an exception.
            Return String.Empty
        End Try
    End Function

End Class
