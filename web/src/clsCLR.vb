Imports System.Security.Cryptography

''' <summary>The same encryption as the database's CLR assembly offers it: errors come back as text instead of exceptions.</summary>
Partial Public Class clsCLR

    ''' <summary>
    ''' Catches only cryptographic, format and XML errors, which come from bad key XML or bad
    ''' Base64. The message goes into CLRError and "" is returned. Other exceptions still propagate,
    ''' and CLRError is left untouched on success.
    ''' </summary>
    Public Shared Function AzurePublicKeyEncrypt(ByVal [Alias] As String, ByVal PublicKey As String, ByVal PasswordToEncrypt As String, ByRef CLRError As String) As String
        Try
            Return clsEncryption.AzurePublicKeyEncrypt([Alias], PublicKey, PasswordToEncrypt)
        Catch ex As Exception When TypeOf ex Is CryptographicException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is Xml.XmlException
            CLRError = ex.Message
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Reports errors the same way as AzurePublicKeyEncrypt, catching the same three exception
    ''' types and returning "".
    ''' </summary>
    Public Shared Function AzurePrivateKeyDecrypt(ByVal [Alias] As String, ByVal PublicKey As String, ByVal PrivateKey As String, ByVal EncryptedPassword As String, ByRef CLRError As String) As String
        Try
            Return clsEncryption.AzurePrivateKeyDecrypt([Alias], PublicKey, PrivateKey, EncryptedPassword)
        Catch ex As Exception When TypeOf ex Is CryptographicException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is Xml.XmlException
            CLRError = ex.Message
            Return ""
        End Try
    End Function

End Class
