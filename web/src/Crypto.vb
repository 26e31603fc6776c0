Imports Moserware.Security.Cryptography

''' <summary>
''' The site's encryption is the API's Passwordstate.Crypto (034). Its key is joined here, as the API's
''' JoinSplitSecrets(_FIPS) joins it, from Secret1 (the program's appSettings: the site's web.config or the
''' service's App.config) and SystemSettings.Secret3; an empty value stays empty, as the pages hand it over.
''' </summary>
Partial Public Class Crypto

    ''' <summary>Loads once per application the API's settings that its members read: the key, FIPS mode and the mail server.</summary>
    Friend Shared Sub LoadApiSettings()
        If PasswordstateAPI.SystemSettings.EncryptionKey.Length > 0 Then Exit Sub
        Dim settings As DataRow = SystemSetting.Settings()
        Dim fips As Boolean = CBool(settings("FIPSMode"))
        Dim secret1 As String = ConfigurationManager.AppSettings("Secret1"), secret3 As String = settings("Secret3").ToString()
        Dim joined As String = If(fips, secret1 & secret3, SecretCombiner.Combine(secret1 & Environment.NewLine & secret3 & Environment.NewLine).RecoveredTextString)
        If joined.Any(Function(c) Char.IsControl(c) AndAlso Not Char.IsWhiteSpace(c)) Then Throw New Security.Cryptography.CryptographicException("The encryption key shares do not join into a key.")
        PasswordstateAPI.SystemSettings.FIPSMode = fips
        PasswordstateAPI.SystemSettings.MailServer = settings("MailServer").ToString()
        PasswordstateAPI.SystemSettings.EncryptionKey = PasswordstateAPI.Passwordstate.Crypto.ToHexBytes(joined.Trim())
    End Sub

    Public Shared Function AES_Encrypt(ByVal myString As String) As Byte()
        If myString = "" Then Return New Byte() {}
        LoadApiSettings()
        Return PasswordstateAPI.Passwordstate.Crypto.AES_Encrypt(myString)
    End Function

    Public Shared Function AES_Decrypt(ByVal myByte As Byte()) As String
        If myByte Is Nothing Then Return ""
        LoadApiSettings()
        Return PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(myByte)
    End Function

    ''' <summary>
    ''' Replaces the named encrypted columns of a query's rows with their plain text; a value stored
    ''' with its record's ID in front ("ID¿value", as passwords are) loses the ID.
    ''' </summary>
    Friend Shared Function Decrypted(ByVal dt As DataTable, ParamArray ByVal columns As String()) As DataTable
        For Each name As String In columns.Where(Function(c) dt.Columns.Contains(c))
            Dim plain As DataColumn = dt.Columns.Add(name & "_Plain", GetType(String))
            For Each row As DataRow In dt.Rows
                Dim text As String = AES_Decrypt(TryCast(row(name), Byte()))
                row(plain) = text.Substring(text.IndexOf("¿"c) + 1)
            Next
            Dim ordinal As Integer = dt.Columns(name).Ordinal
            dt.Columns.Remove(name)
            plain.ColumnName = name
            plain.SetOrdinal(ordinal)
        Next
        Return dt
    End Function

    Public Shared Function XOREncryption(ByVal CodeKey As String, ByVal DataIn As String) As String
        Return PasswordstateAPI.Passwordstate.Crypto.XOREncryption(CodeKey, DataIn)
    End Function

End Class
