Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports Moserware.Security.Cryptography

''' <summary>
''' Encryption as the API's Passwordstate.Crypto does it (ported): AES with the IV appended, the key
''' joined from Secret1 (web.config appSettings) and Secret3 (SystemSettings); and the XOR encoding
''' the pages use for values they hand to the browser.
''' </summary>
Partial Public Class Crypto

    Private Shared _key As Byte(), _fips As Boolean

    ''' <summary>
    ''' Joins the key once per application as the API's Crypto.JoinSplitSecrets(_FIPS) does: Secret1
    ''' (web.config) with Secret3 (SystemSettings), concatenated in FIPS mode, else combined as Shamir shares.
    ''' </summary>
    Private Shared Function Key() As Byte()
        If _key Is Nothing Then
            Dim settings As DataRow = SystemSetting.Settings()
            _fips = CBool(settings("FIPSMode"))
            Dim secret1 As String = ConfigurationManager.AppSettings("Secret1"), secret3 As String = settings("Secret3").ToString()
            Dim joined As String = If(_fips, secret1 & secret3, SecretCombiner.Combine(secret1 & Environment.NewLine & secret3 & Environment.NewLine).RecoveredTextString)
            If joined.Any(Function(c) Char.IsControl(c) AndAlso Not Char.IsWhiteSpace(c)) Then Throw New CryptographicException("The encryption key shares do not join into a key.")
            _key = ToHexBytes(joined.Trim())
        End If
        Return _key
    End Function

    Private Shared Function ToHexBytes(ByVal HexString As String) As Byte()
        Dim Bytes(HexString.Length \ 2 - 1) As Byte
        For i As Integer = 0 To HexString.Length - 2 Step 2
            Bytes(i \ 2) = Convert.ToByte(HexString.Substring(i, 2), 16)
        Next
        Return Bytes
    End Function

    Public Shared Function AES_Encrypt(ByVal myString As String) As Byte()
        If myString = "" Then Return New Byte() {}
        Dim k As Byte() = Key()
        If _fips Then
            Using aes As New AesCryptoServiceProvider With {.BlockSize = 128, .KeySize = 256, .Key = k, .Mode = CipherMode.CBC, .Padding = PaddingMode.PKCS7}
                aes.GenerateIV()
                Dim data As Byte() = Encoding.Default.GetBytes(myString)
                Using encryptor As ICryptoTransform = aes.CreateEncryptor()
                    Return encryptor.TransformFinalBlock(data, 0, data.Length).Concat(aes.IV).ToArray()
                End Using
            End Using
        End If
        Using rijndael As New RijndaelManaged With {.KeySize = 256, .BlockSize = 256, .Key = k}
            rijndael.GenerateIV()
            Using memStream As New MemoryStream()
                Using writer As New StreamWriter(New CryptoStream(memStream, rijndael.CreateEncryptor(), CryptoStreamMode.Write))
                    writer.Write(myString)
                End Using
                Return memStream.ToArray().Concat(rijndael.IV).ToArray()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The IV is the last 16 (FIPS) or 32 bytes. The API splits the bytes through Encoding.Default,
    ''' which keeps them only where that is a single-byte code page (not under Mono, where it is UTF-8),
    ''' so the bytes are split here as they are.
    ''' </summary>
    Public Shared Function AES_Decrypt(ByVal myByte As Byte()) As String
        If myByte Is Nothing OrElse myByte.Length = 0 Then Return ""
        Dim k As Byte() = Key()
        Dim ivLength As Integer = If(_fips, 16, 32)
        Dim iv As Byte() = myByte.Skip(myByte.Length - ivLength).ToArray()
        Dim data As Byte() = myByte.Take(myByte.Length - ivLength).ToArray()
        If _fips Then
            Using aes As New AesCryptoServiceProvider With {.BlockSize = 128, .KeySize = 256, .Key = k, .IV = iv, .Mode = CipherMode.CBC, .Padding = PaddingMode.PKCS7}
                Using decryptor As ICryptoTransform = aes.CreateDecryptor()
                    Return Encoding.Default.GetString(decryptor.TransformFinalBlock(data, 0, data.Length))
                End Using
            End Using
        End If
        Using rijndael As New RijndaelManaged With {.KeySize = 256, .BlockSize = 256, .Key = k, .IV = iv}
            Using reader As New StreamReader(New CryptoStream(New MemoryStream(data), rijndael.CreateDecryptor(), CryptoStreamMode.Read))
                Return reader.ReadToEnd()
            End Using
        End Using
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

    ''' <summary>Each character XORed with the key's next character, written as two hex digits.</summary>
    Public Shared Function XOREncryption(ByVal CodeKey As String, ByVal DataIn As String) As String
        Dim DataOut As New StringBuilder()
        For j As Integer = 1 To Len(DataIn)
            DataOut.Append(Hex(Asc(Mid(DataIn, j, 1)) Xor Asc(Mid(CodeKey, (j Mod Len(CodeKey)) + 1, 1))).PadLeft(2, "0"c))
        Next
        Return DataOut.ToString()
    End Function

End Class
