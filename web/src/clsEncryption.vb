Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Public/private-key encryption of secrets for key rotation: RSA (OAEP) with the keys as the XML that
''' RSA key containers export, the result in Base64. The key alias names the key and is not needed to use it.
''' </summary>
Partial Public Class clsEncryption

    Public Shared Function AzurePublicKeyEncrypt(ByVal [Alias] As String, ByVal PublicKey As String, ByVal PasswordToEncrypt As String) As String
        Using rsa As New RSACryptoServiceProvider()
            rsa.FromXmlString(PublicKey)
            Return Convert.ToBase64String(rsa.Encrypt(Encoding.UTF8.GetBytes(PasswordToEncrypt), True))
        End Using
    End Function

    Public Shared Function AzurePrivateKeyDecrypt(ByVal [Alias] As String, ByVal PublicKey As String, ByVal PrivateKey As String, ByVal EncryptedPassword As String) As String
        Using rsa As New RSACryptoServiceProvider()
            rsa.FromXmlString(PrivateKey)
            Return Encoding.UTF8.GetString(rsa.Decrypt(Convert.FromBase64String(EncryptedPassword), True))
        End Using
    End Function

End Class
