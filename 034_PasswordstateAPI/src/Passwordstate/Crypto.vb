Imports System
Imports System.Configuration
Imports System.Data
Imports System.Data.OleDb
Imports System.Web
Imports System.Web.UI
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic
Imports System.Configuration.ConfigurationManager
Imports System.Web.Configuration
Imports System.Web.HttpContext
Imports Moserware.Security.Cryptography

Namespace Passwordstate
    ''' <summary>
    ''' Shared helpers for random key bytes, hex conversion, HMAC digests, loading the encryption
    ''' and HMAC keys into PasswordstateAPI.SystemSettings, AES encryption with the IV stored after
    ''' the ciphertext, and XOR-to-hex encoding. Each public member is Shared, so no instance state
    ''' is involved.
    ''' </summary>
    Public Class Crypto

        ''' <summary>
        ''' Holds no state; every member is Shared and can be called without an instance.
        ''' </summary>
        Public Sub New()

        End Sub


        ''' <summary>
        ''' KeySize counts bytes, not bits: 32 gives a 32-byte (256-bit) array filled by the
        ''' cryptographic random generator, and 0 gives an empty array.
        ''' </summary>
        Public Shared Function GenerateKey(ByVal KeySize As Integer) As Byte()
            ' ReSharper disable once JoinDeclarationAndInitializer
            Using rNGCsp = New RNGCryptoServiceProvider()
                Dim Key = New Byte(KeySize - 1) {}
                ' Fill the array with a random value.
                rNGCsp.GetBytes(Key)
                Return Key
            End Using
        End Function


        ''' <summary>
        ''' Writes two lowercase hex digits per byte, so {&amp;H0A, &amp;HFF} becomes "0aff";
        ''' Nothing gives Nothing and an empty array gives an empty string.
        ''' </summary>
        Public Shared Function ToHexString(ByVal hex() As Byte) As String
            If hex Is Nothing Then
                Return Nothing
            End If
            If hex.Length = 0 Then
                Return String.Empty
            End If
            Dim s = New StringBuilder()
            For Each b As Byte In hex
                s.Append(b.ToString("x2"))
            Next
            Return s.ToString()
        End Function


        ''' <summary>
        ''' Reverses ToHexString by reading two characters at a time: "0aff" has length 4, so a
        ''' 2-byte array is made and i = 0 and 2 fill Bytes(0) = &amp;H0A and Bytes(1) = &amp;HFF.
        ''' Base-16 parsing accepts either letter case.
        ''' </summary>
        Public Shared Function ToHexBytes(ByVal HexString As String) As Byte()
            Dim Num As Integer = HexString.Length
            Dim Bytes() As Byte = New Byte((Num / 2) - 1) {}
            For i = 0 To Num - 1 Step 2
                Bytes(i / 2) = Convert.ToByte(HexString.Substring(i, 2), 16)
            Next i
            Return Bytes
        End Function


        ''' <summary>
        ''' The digest length is fixed by the algorithm: 32 bytes here, 20 for SHA-1, 64 for SHA-512
        ''' and 16 for MD5, whatever the input length.
        ''' </summary>
        Public Shared Function ComputeHmacsha256(ByVal toBeHashed() As Byte, ByVal key() As Byte) As Byte()
            Using hmac = New HMACSHA256(key)
                Return hmac.ComputeHash(toBeHashed)
            End Using
        End Function


        Public Shared Function ComputeHmacsha1(ByVal toBeHashed() As Byte, ByVal key() As Byte) As Byte()
            Using hmac = New HMACSHA1(key)
                Return hmac.ComputeHash(toBeHashed)
            End Using
        End Function


        Public Shared Function ComputeHmacsha512(ByVal toBeHashed() As Byte, ByVal key() As Byte) As Byte()
            Using hmac = New HMACSHA512(key)
                Return hmac.ComputeHash(toBeHashed)
            End Using
        End Function


        Public Shared Function ComputeHmacmd5(ByVal toBeHashed() As Byte, ByVal key() As Byte) As Byte()
            Using hmac = New HMACMD5(key)
                Return hmac.ComputeHash(toBeHashed)
            End Using
        End Function


        ''' <summary>
        ''' Recomputes HMAC-SHA512 over the string's Encoding.Default bytes with
        ''' SystemSettings.HMACKey and compares hex forms; equal bytes always give equal hex. Any
        ''' exception, for example from a key that was never loaded, makes the result False instead
        ''' of propagating.
        ''' </summary>
        Public Shared Function ValidateHMACHash(ByVal ExpectedHashString As String, ByVal StoredHash() As Byte) As Boolean
            Dim HashValid As Boolean = True
            Try

                If ToHexString(ComputeHmacsha512(Encoding.Default.GetBytes(ExpectedHashString), PasswordstateAPI.SystemSettings.HMACKey)) <> ToHexString(StoredHash) Then
                    HashValid = False
                End If

            Catch ex As Exception
                HashValid = False
            End Try

            Return HashValid
        End Function


        ''' <summary>
        ''' Produces the value that ValidateHMACHash checks against, so a stored result only
        ''' validates while HMACKey and Encoding.Default stay the same.
        ''' </summary>
        Public Shared Function GenerateHMACHash(ByVal Message As String) As Byte()

            Return ComputeHmacsha512(Encoding.Default.GetBytes(Message), PasswordstateAPI.SystemSettings.HMACKey)

        End Function


        ''' <summary>
        ''' Concatenates the arrays in argument order, so a 48-byte ciphertext followed by a 16-byte
        ''' IV gives 64 bytes with the IV at offsets 48 to 63. AES_Decrypt depends on this order,
        ''' because it takes the IV from the end.
        ''' </summary>
        Public Shared Function Combine(ByVal ParamArray arrays As Byte()()) As Byte()
            Dim rv() As Byte = New Byte(arrays.Sum(Function(a) a.Length) - 1) {}
            Dim offset As Integer = 0
            For Each array As Byte() In arrays
                Buffer.BlockCopy(array, 0, rv, offset, array.Length)
                offset += array.Length
            Next
            Return rv
        End Function


        ''' <summary>
        ''' Builds both keys from four parts: Secret3 and Secret4 come from the SystemSettings
        ''' table, and Secret1 and Secret2 come from the web.config appSettings. Each pair is passed
        ''' to SecretCombiner and the recovered text is hex-decoded into SystemSettings. This must
        ''' run before the AES or HMAC helpers, which read those keys.
        ''' </summary>
        Public Shared Sub JoinSplitSecrets()
            Dim Secret1 as string = ""
            Dim Secret2 as string = ""
            Dim Secret3 as string = ""
            Dim Secret4 as string = ""
            Dim SqlCmd as string = ""

            ' The OLE DB provider name is put before the configured connection string.
            Using SqlConn As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            SqlConn.Open()

            ' Always using MS SQL for this table
            SqlCmd = "SELECT Secret3, Secret4 FROM [SystemSettings]"
            Dim cmd As New OleDbCommand(SqlCmd, SqlConn)
            Dim UsersDR As OleDbDataReader = cmd.ExecuteReader()

            ' If there are several rows, the last row's values remain; if there are none, Secret3
            ' and Secret4 stay empty strings.
            If UsersDR.HasRows Then
               While UsersDR.Read()
                   Secret3 = UsersDR("Secret3").ToString
                   Secret4 = UsersDR("Secret4").ToString
               End while
            End If
            UsersDR.Dispose()
            cmd.Dispose()
            SqlConn.Dispose()
            End Using

            ' "~" opens the application's root web.config. A missing Secret1 or Secret2 key
            ' returns Nothing, and .Value then throws.
            Dim myConfiguration As System.Configuration.Configuration = WebConfigurationManager.OpenWebConfiguration("~")
            Dim myAppSettings As System.Configuration.AppSettingsSection = TryCast(myConfiguration.GetSection("appSettings"), System.Configuration.AppSettingsSection)

            Secret1 = myAppSettings.Settings("Secret1").Value.ToString
            Secret2 = myAppSettings.Settings("Secret2").Value.ToString

            ' Each part goes on its own line, and this newline-separated text is what
            ' SecretCombiner.Combine receives.
            Dim sb As New StringBuilder()
            sb.AppendLine(Secret1)
            sb.AppendLine(Secret3)

            Dim combinedSecret = SecretCombiner.Combine(sb.ToString())
            ' The recovered text is used only if it has no control characters other than
            ' whitespace. Otherwise EncryptionKey keeps whatever value it had before.
            Dim encryptionKey as string = combinedSecret.RecoveredTextString
            
           ' Setting the new keys
           If Not encryptionKey.Any(Function(c) Char.IsControl(c) AndAlso Not Char.IsWhiteSpace(c)) Then
               ' convert the hex back to a byte array 
               PasswordstateAPI.SystemSettings.EncryptionKey = PasswordstateAPI.Passwordstate.Crypto.ToHexBytes(encryptionKey)
           End If


           ' Same steps as for the encryption key, pairing Secret2 from config with Secret4 from
           ' the database.
           Dim sb2 As New StringBuilder()
           sb2.AppendLine(Secret2)
           sb2.AppendLine(Secret4)

           Dim HMACKey as string = SecretCombiner.Combine(sb2.ToString()).RecoveredTextString

           
           ' As with the encryption key, text containing non-whitespace control characters leaves
           ' HMACKey unchanged.
           If Not HMACKey.Any(Function(c) Char.IsControl(c) AndAlso Not Char.IsWhiteSpace(c)) Then
                ' convert the hex back to a byte array 
                PasswordstateAPI.SystemSettings.HMACKey = PasswordstateAPI.Passwordstate.Crypto.ToHexBytes(HMACKey)
           End If


           ' Clearing the builders and dropping the references releases the joined secret text
           ' once the keys have been set.
           If sb IsNot Nothing
                sb.Clear()
                sb = Nothing
            End If

            If sb2 IsNot Nothing
                sb2.Clear()
                sb2 = Nothing
            End If

            If combinedSecret IsNot Nothing
                combinedSecret = Nothing
            End If
        End Sub


        ''' <summary>
        ''' Version used in FIPS mode, with no SecretCombiner step: the two parts of each key are
        ''' concatenated as hex and decoded directly. For example, two 32-character halves make a
        ''' 64-character string and therefore a 32-byte key. Both keys are assigned without any
        ''' content check.
        ''' </summary>
        Public Shared Sub JoinSplitSecrets_FIPS()
            Dim Secret1 as String = ""
            Dim Secret2 as String = ""
            Dim Secret3 as String = ""
            Dim Secret4 as String = ""
            Dim SqlCmd as String = ""

            Using SqlConn As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            SqlConn.Open()

            ' Always using MS SQL for this table
            SqlCmd = "SELECT Secret3, Secret4 FROM [SystemSettings]"
            Dim cmd As New OleDbCommand(SqlCmd, SqlConn)
            Dim UsersDR As OleDbDataReader = cmd.ExecuteReader()
            If UsersDR.HasRows Then
                While UsersDR.Read()
                    Secret3 = UsersDR("Secret3").ToString
                    Secret4 = UsersDR("Secret4").ToString
                End While
            End If
            UsersDR.Dispose()
            cmd.Dispose()
            SqlConn.Dispose()
            End Using

            Dim myConfiguration As System.Configuration.Configuration = WebConfigurationManager.OpenWebConfiguration("~")
            Dim myAppSettings As System.Configuration.AppSettingsSection = TryCast(myConfiguration.GetSection("appSettings"), System.Configuration.AppSettingsSection)

            Secret1 = myAppSettings.Settings("Secret1").Value.ToString
            Secret2 = myAppSettings.Settings("Secret2").Value.ToString

            ' Setting the new keys
            PasswordstateAPI.SystemSettings.EncryptionKey = PasswordstateAPI.Passwordstate.Crypto.ToHexBytes(Secret1 & Secret3)
            ' Secret2 followed by Secret4 makes the HMAC key, in the same way as the encryption
            ' key above.
            PasswordstateAPI.SystemSettings.HMACKey = PasswordstateAPI.Passwordstate.Crypto.ToHexBytes(Secret2 & Secret4)

        End Sub


        ''' <summary>
        ''' The output layout is always ciphertext followed by IV, with FIPSMode choosing the
        ''' cipher. Outside FIPS mode, Rijndael with a 256-bit block uses a 32-byte IV, so 5
        ''' characters pad to 32 ciphertext bytes plus 32 IV bytes, 64 in total. In FIPS mode, AES
        ''' with a 16-byte IV turns 5 bytes into 16 plus 16, 32 in total.
        ''' </summary>
        Public Shared Function AES_Encrypt(ByVal myString As  String) As Byte()
            ' Starts as an empty array; each branch replaces it.
            Dim EncryptedBytes() As Byte = new Byte(-1) {}

            If PasswordstateAPI.SystemSettings.FIPSMode = False Then

                Dim UnicodeAES As New RijndaelManaged
                ' EncryptionKey must already be loaded by one of the JoinSplitSecrets methods,
                ' because the Key assignment below reads it.
                UnicodeAES.KeySize = 256
                UnicodeAES.BlockSize = 256
                UnicodeAES.Key = PasswordstateAPI.SystemSettings.EncryptionKey
                ' A fresh random IV is made for each call; its size matches the 256-bit block, so
                ' it is 32 bytes.
                UnicodeAES.GenerateIV()
                ' The text is encoded by the StreamWriter inside encryptStringToBytes_AES. A null
                ' or empty myString makes that helper throw ArgumentNullException, whereas the
                ' FIPS branch encrypts an empty string.
                EncryptedBytes = Passwordstate.Crypto.encryptStringToBytes_AES(myString, UnicodeAES.Key, UnicodeAES.IV)
                EncryptedBytes = Passwordstate.Crypto.Combine(EncryptedBytes, UnicodeAES.IV)  ' the IV is stored together with the encrypted data
                UnicodeAES.Dispose()
                UnicodeAES = Nothing

            Else

                   ' FIPS branch: standard AES with a 16-byte block, CBC mode and PKCS7 padding,
                   ' so the ciphertext length is always a multiple of 16.
                   Dim objCrypto As New AesCryptoServiceProvider
                    objCrypto.BlockSize = 128
                    objCrypto.KeySize = 256
                    objCrypto.Key = PasswordstateAPI.SystemSettings.EncryptionKey
                    objCrypto.GenerateIV()
                    objCrypto.Mode = CipherMode.CBC
                    objCrypto.Padding = PaddingMode.PKCS7

                  ' Encoding.Default is used here and again in the FIPS branch of AES_Decrypt, so
                  ' the two must stay alike for the text to round-trip.
                  Dim EncryptDataArr() As Byte = Encoding.Default.GetBytes(myString)
                    Using objEncryptor As ICryptoTransform = objCrypto.CreateEncryptor()
                           ' A single TransformFinalBlock call encrypts the whole input and adds
                           ' the padding.
                           Dim EncryptedDataArr() As Byte = objEncryptor.TransformFinalBlock(EncryptDataArr, 0, EncryptDataArr.Length)

                        EncryptedDataArr = Passwordstate.Crypto.Combine(EncryptedDataArr, objCrypto.IV)   ' the IV is stored together with the encrypted data

                        EncryptedBytes = EncryptedDataArr

                    End Using

                  objCrypto.Dispose()
                    objCrypto = Nothing


            End If

            Return EncryptedBytes

        End Function


        ''' <summary>
        ''' Reverses AES_Encrypt by splitting off the trailing IV. The branch is chosen by the
        ''' current FIPSMode, not by the data, so data must be decrypted in the mode it was
        ''' encrypted in, since the IV sizes (32 and 16 bytes) differ. An empty array returns an
        ''' empty string.
        ''' </summary>
        Public Shared Function AES_Decrypt(ByVal myByte() As Byte) As String

            Dim rv as String = ""

            If Encoding.Default.GetString(myByte) = "" Then
               ' do nothing
            Else

                If PasswordstateAPI.SystemSettings.FIPSMode = False Then

                    Dim UnicodeAES As New RijndaelManaged
                    'This is the Rijndael (aka AES) implementation
                    UnicodeAES.KeySize = 256
                    UnicodeAES.BlockSize = 256

                    ' For a 64-byte input, Skip(32) leaves bytes 32 to 63 as the IV and Take(32)
                    ' leaves bytes 0 to 31 as the ciphertext.
                    Dim IVFromBytes() as Byte = myByte.Skip(myByte.Length - 32).ToArray()   'grab the last 32 bytes of our encrypted data, which are the IV
                    Dim PasswordByte() as Byte = myByte.Take(myByte.Length - 32).ToArray()    'grab everything from the encrypted data except for the last 32 bytes

                    'recreate the Key and IV values used for encryption
                    UnicodeAES.Key = PasswordstateAPI.SystemSettings.EncryptionKey
                    ' The IV must be 32 bytes to match the 256-bit block size set above.
                    UnicodeAES.IV = IVFromBytes

                    ' Finally get our password and decrypt
                    rv = Passwordstate.Crypto.decryptStringFromBytes_AES(PasswordByte, UnicodeAES.Key, UnicodeAES.IV)
                    UnicodeAES.Dispose()
                    UnicodeAES = Nothing

                    IVFromBytes = Nothing

                Else

                       Dim objCrypto As New AesCryptoServiceProvider
                        objCrypto.BlockSize = 128
                        objCrypto.KeySize = 256
                        objCrypto.Key = PasswordstateAPI.SystemSettings.EncryptionKey
                        objCrypto.Mode = CipherMode.CBC
                        objCrypto.Padding = PaddingMode.PKCS7
                 
                    ' For a 32-byte input, the last 16 bytes are the IV and the first 16 are the
                    ' ciphertext.
                    Dim IVFromBytes() as Byte = myByte.Skip(myByte.Length - 16).ToArray()    'grab the last 16 bytes of our encrypted data, which are the IV
                    objCrypto.IV = IVFromBytes

                    myByte = myByte.Take(myByte.Length - 16).ToArray()    'grab everything from the encrypted data except for the last 16 bytes

                       Using objDecryptor As ICryptoTransform = objCrypto.CreateDecryptor()
                        ' PKCS7 padding is checked and removed here. A padding mismatch raises
                        ' CryptographicException, which is not caught in this method.
                        Dim DecryptedDataArr() As Byte = objDecryptor.TransformFinalBlock(myByte, 0, myByte.Length)
                        rv = Encoding.Default.GetString(DecryptedDataArr)
                    End Using

                       objCrypto.Dispose()
                    objCrypto = Nothing

                    myByte = Nothing
                    IVFromBytes = Nothing

                End If

            End If

            return rv

        End Function


        ''' <summary>
        ''' Rijndael encryption with a 256-bit key and a 256-bit block. Null or empty arguments
        ''' throw ArgumentNullException, so an empty plaintext cannot be encrypted. The StreamWriter
        ''' encodes the text as UTF-8, which is what the StreamReader in decryptStringFromBytes_AES
        ''' expects.
        ''' </summary>
        Public Shared Function encryptStringToBytes_AES(ByVal plainText As String, ByVal Key() As Byte, ByVal IV() As Byte) As Byte()
            ' Check arguments.
            If plainText Is Nothing OrElse plainText.Length <= 0 THen
                Throw new ArgumentNullException("plainText")
            End If
            If Key Is Nothing OrElse Key.Length <= 0 Then
                Throw new ArgumentNullException("Key")
            End If
            If IV Is Nothing OrElse IV.Length <= 0 Then
                Throw new ArgumentNullException("IV")
            End If
            ' Declare the streams used
            ' to encrypt to an in memory
            ' array of bytes.
            
            Dim memStream as MemoryStream = Nothing
            Dim csEncrypt as CryptoStream = Nothing
            Dim swEncrypt as StreamWriter = Nothing
            
            ' Declare the RijndaelManaged object
            ' used to encrypt the data.
            Dim RijndaelAlg As RijndaelManaged = Nothing
         
            Try
                ' Create a RijndaelManaged object
                ' with the specified key and IV.
                RijndaelAlg = New RijndaelManaged
                ' The IV passed in must be 32 bytes to fit BlockSize 256, and the Key setter
                ' rejects lengths Rijndael does not support.
                RijndaelAlg.KeySize = 256
                RijndaelAlg.BlockSize = 256
                RijndaelAlg.Key = Key
                RijndaelAlg.IV = IV
       
                ' Create an encryptor to perform the stream transform.
                 Dim encryptor as ICryptoTransform = RijndaelAlg.CreateEncryptor(RijndaelAlg.Key, RijndaelAlg.IV)
 
                ' Create the streams used for encryption.
                memStream = New MemoryStream
                ' Create crypto stream
                csEncrypt = New CryptoStream(memStream, encryptor, CryptoStreamMode.Write)
                ' Create writer that writes data to the stream
                swEncrypt = New StreamWriter(csEncrypt)
                'Write all data to the stream.
                swEncrypt.Write(plainText)
            Finally
                ' Close the streams.
                If swEncrypt IsNot Nothing
                    ' The writer is closed before the CryptoStream, which is closed before the
                    ' MemoryStream, so the final padded block is written before the bytes are
                    ' read. MemoryStream.ToArray still works after Close.
                    swEncrypt.Close()
                End If
                If csEncrypt IsNot Nothing
                    csEncrypt.Close()
                End If
                If memStream IsNot Nothing
                    memStream.Close()
                End If
                ' Clear the RijndaelManaged object.
                If RijndaelAlg IsNot Nothing
                    ' Clear releases the key material held by the algorithm object, whether or not
                    ' encryption succeeded.
                    RijndaelAlg.Clear()
                End If
            End Try
            
            ' Return the encrypted bytes from the memory stream.
            Return memStream.ToArray()
        End Function


        ''' <summary>
        ''' Inverse of encryptStringToBytes_AES with the same key size, block size and padding. Key
        ''' and IV must be exactly those used for encryption.
        ''' </summary>
        Public Shared Function decryptStringFromBytes_AES(ByVal cipherText() As Byte, ByVal Key() As Byte, ByVal IV() As Byte) As String
            ' Check arguments.
            If cipherText Is Nothing OrElse cipherText.Length <= 0 Then
                Throw new ArgumentNullException("cipherText")
            End If
            If Key Is Nothing OrElse Key.Length <= 0 Then
                Throw new ArgumentNullException("Key")
            End If
            If IV Is Nothing OrElse IV.Length <= 0 Then
                Throw new ArgumentNullException("IV")
            End If
            ' Declare the streams used
            ' to decrypt to an in memory
            ' array of bytes.
            Dim memStream as MemoryStream = Nothing
            Dim csDecrypt as CryptoStream = Nothing
            Dim srDecrypt as StreamReader = Nothing
            
            ' Declare the RijndaelManaged object
            ' used to decrypt the data.
            Dim RijndaelAlg As RijndaelManaged = Nothing
            
            ' Stays Nothing only if an exception occurs; there is no Catch, so exceptions reach
            ' the caller after the Finally block closes the streams.
            Dim plaintext as string = Nothing

            Try

                ' Create a RijndaelManaged object
                ' with the specified key and IV.
                RijndaelAlg = New RijndaelManaged
                RijndaelAlg.KeySize = 256
                RijndaelAlg.BlockSize = 256
                RijndaelAlg.Key = Key
                RijndaelAlg.IV = IV

                ' The decryptor is built from the assigned Key and IV, so a wrong IV changes only
                ' the first block while a wrong key usually fails at the padding check.
                Dim decryptor as ICryptoTransform = RijndaelAlg.CreateDecryptor(RijndaelAlg.Key, RijndaelAlg.IV)

                ' Create the streams used for decryption.
                memStream = New MemoryStream(cipherText)
                ' Create crypto stream
                csDecrypt = New CryptoStream(memStream, decryptor, CryptoStreamMode.Read)
                ' Create reader that reads data from the stream
                srDecrypt = New StreamReader(csDecrypt)

                ' Read the decrypted bytes from the decrypting stream
                ' and place them in a string.
                plaintext = srDecrypt.ReadToEnd()
            Finally
                ' Close the streams.
                If srDecrypt IsNot Nothing
                    srDecrypt.Close()
                End If
                If csDecrypt IsNot Nothing
                    csDecrypt.Close()
                End If
                If memStream IsNot Nothing
                    memStream.Close()
                End If
                ' Clear the RijndaelManaged object.
                If RijndaelAlg IsNot Nothing
                    ' As in the encrypt helper, the algorithm object is cleared even when reading
                    ' fails.
                    RijndaelAlg.Clear()
                End If

            End Try
            Return plaintext
        End Function


        ''' <summary>
        ''' Reverses XOREncryption: each pair of hex digits becomes one code, which is XORed with a
        ''' key character and turned back into a character. The key position is (j Mod LenCode) + 1,
        ''' the same as in XOREncryption, so the two round-trip. An empty CodeKey makes the Mod
        ''' divide by zero.
        ''' </summary>
        Public Shared Function XORDecryption(ByVal CodeKey As String, ByVal DataIn As String) As String
            Dim LenData As Long, LenCode As Long
            Dim DataInChar as Integer, CodeKeyChar as Integer
            Dim DataOutTemp as String = ""
            Dim j As Long

            ' Each output character comes from two input hex digits.
            LenData = Len(DataIn) / 2
            LenCode = Len(CodeKey)
            For j = 1 To LenData
                ' The "&H" prefix makes Val read the pair as hex, so "4A" gives 74.
                DataInChar = Val("&H" + Mid(DataIn, 2 * j - 1, 2))
                ' With key "abc", j = 1, 2, 3 use the 2nd, 3rd and 1st key characters, and the
                ' cycle repeats from there.
                CodeKeyChar = Asc(Mid(CodeKey, (j Mod LenCode) + 1, 1))
                DataOutTemp = DataOutTemp + Chr(DataInChar Xor CodeKeyChar)
            Next j
            XORDecryption = DataOutTemp
        End Function


        ''' <summary>
        ''' XORs each character code with a cycling key character and writes the result as two
        ''' uppercase hex digits. For example, data "A" (65) with key "ab" uses 'b' (98) at j = 1,
        ''' and 65 Xor 98 = 35, giving "23". XORDecryption turns "23" back into "A".
        ''' </summary>
        Public Shared Function XOREncryption(ByVal CodeKey As String, ByVal DataIn As String) As String
            Dim LenData As Long, LenCode As Long
            Dim DataInChar as Integer, CodeKeyChar as Integer
            Dim DataOutTemp As String = ""
            Dim DataOut As String
            Dim j As Long

            LenData = Len(DataIn)
            LenCode = Len(CodeKey)
            For j = 1 To LenData
                DataInChar = Asc(Mid(DataIn, j, 1))
                CodeKeyChar = Asc(Mid(CodeKey, (j Mod LenCode) + 1, 1))
                DataOut = Hex(DataInChar Xor CodeKeyChar)
                ' Hex drops leading zeros, so a result of 5 becomes "05" here; this keeps every
                ' character at exactly two digits, which XORDecryption relies on.
                If Len(DataOut) = 1 Then DataOut = "0" + DataOut
                DataOutTemp = DataOutTemp + DataOut
            Next j
            XOREncryption = DataOutTemp
        End Function


    End Class
End Namespace
