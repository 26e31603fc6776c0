Imports System.Security.Cryptography
Imports System.IO
Imports System.Text
Imports System.Configuration
Imports System.Security.Principal
Imports Moserware.Security.Cryptography
Imports System.Data.OleDb
Imports System.Web.Configuration
Imports System.Web
Imports System.Web.UI

Namespace Passwordstate
    ''' <summary>
    ''' Shared helpers for hex conversion, keyed hashes, Rijndael/AES encryption with the IV
    ''' appended, and rebuilding the keys held in SystemSettings.
    ''' </summary>
    Public Class Crypto

        Public Shared Function GenerateKey(ByVal KeySize As Integer) As Byte()
            Using RandomNumberGenerator As New System.Security.Cryptography.RNGCryptoServiceProvider()
                ' VB sizes arrays by upper bound, so the bound is KeySize - 1 to hold KeySize bytes.
                ' GenerateKey(32) returns 32 bytes.
                Dim tempKey(KeySize - 1) As Byte
                RandomNumberGenerator.GetBytes(tempKey)
                Return tempKey
            End Using
        End Function

        ''' <summary>
        ''' Converts a byte array and prepares it to be stored in the database
        ''' </summary>
        ''' <param name="hex">Byte array to convert to hex string</param>
        ''' <returns>returns a string</returns>
        Public Shared Function ToHexString(ByVal hex As Byte()) As String
            If (hex Is Nothing) Then
                Return Nothing
            ElseIf (hex.Length = 0) Then
                Return String.Empty
            Else
                Dim hexString = New StringBuilder

                For Each b In hex
                    ' Two lowercase digits per byte. Hashes are compared as these strings, so both
                    ' sides must pass through this function.
                    hexString.Append(b.ToString("x2")) ' or use X2 for uppercase hex
                Next
                Return hexString.ToString
            End If
        End Function

        ''' <summary>
        ''' Converts a string to a byte array when reading from the database
        ''' </summary>
        ''' <param name="HexString">String to convert to byte array</param>
        ''' <returns>byte array</returns>
        Public Shared Function ToHexBytes(ByVal HexString As String) As Byte()
            ' Expects an even count of hex digits, two per byte: "0a1f" gives {&H0A, &H1F}. An
            ' empty string gives an empty array, and an odd length throws.
            Dim length As Integer = HexString.Length
            Dim bytes(CInt(length / 2 - 1)) As Byte

            For i = 0 To length - 1 Step 2
                bytes(CInt(i / 2)) = Convert.ToByte(HexString.Substring(i, 2), 16)
            Next
            Return bytes
        End Function

        ''' <summary>
        ''' Each HMAC helper creates and disposes its own keyed instance per call. Outputs are 32
        ''' (SHA-256), 20 (SHA-1), 64 (SHA-512) and 16 (MD5) bytes.
        ''' </summary>
        Public Shared Function ComputeHmacsha256(ByVal toBeHashed As Byte(), ByVal key As Byte()) As Byte()
            Using myHmacsha256 As System.Security.Cryptography.HMACSHA256 = New System.Security.Cryptography.HMACSHA256(key)
                Return myHmacsha256.ComputeHash(toBeHashed)
            End Using
        End Function

        Public Shared Function ComputeHmacsha1(ByVal toBeHashed As Byte(), ByVal key As Byte()) As Byte()
            Using myHmacsha1 As System.Security.Cryptography.HMACSHA1 = New System.Security.Cryptography.HMACSHA1(key)
                Return myHmacsha1.ComputeHash(toBeHashed)
            End Using
        End Function

        Public Shared Function ComputeHmacsha512(ByVal toBeHashed As Byte(), ByVal key As Byte()) As Byte()
            Using myHmacsha512 As System.Security.Cryptography.HMACSHA512 = New System.Security.Cryptography.HMACSHA512(key)
                Return myHmacsha512.ComputeHash(toBeHashed)
            End Using
        End Function

        Public Shared Function ComputeHmacmd5(ByVal toBeHashed As Byte(), ByVal key As Byte()) As Byte()
            Using myHmacmd5 As System.Security.Cryptography.HMACMD5 = New System.Security.Cryptography.HMACMD5(key)
                Return myHmacmd5.ComputeHash(toBeHashed)
            End Using
        End Function

        ''' <summary>
        ''' Compares the VARCHAR stored in the database with a byte array to make sure they are the same
        ''' </summary>
        ''' <param name="ExpectedHashString">This is the string provided to be checked</param>
        ''' <param name="StoredHash">This is the converted byte array stored in the database</param>
        ''' <returns>True or False</returns>
        Public Shared Function ValidateHMACHash(ByVal ExpectedHashString As String, ByVal StoredHash As Byte()) As Boolean
            Dim passedvalidation As Boolean = True

            Try

                ' Encoding.Default is the machine's ANSI code page, so a hash verifies only under
                ' the same code page GenerateHMACHash used. Any exception, such as an unset
                ' HMACKey or a Nothing argument, yields False.
                If ToHexString(ComputeHmacsha512(System.Text.Encoding.Default.GetBytes(ExpectedHashString), SystemSettings.HMACKey)) <> ToHexString(StoredHash) Then
                    passedvalidation = False
                End If

            Catch Ex As Exception
                passedvalidation = False
            End Try

            Return passedvalidation
        End Function

        ''' <summary>
        ''' Must use the same encoding and key as ValidateHMACHash, or stored hashes stop verifying.
        ''' </summary>
        Public Shared Function GenerateHMACHash(ByVal Message As String) As Byte()
            Return ComputeHmacsha512(System.Text.Encoding.Default.GetBytes(Message), SystemSettings.HMACKey)
        End Function


        ''' <summary>
        ''' Combine the encrypted byte array with the IV used for encryption/decryption
        ''' </summary>
        ''' <param name="arrays"></param>
        ''' <returns></returns>
        Public Shared Function Combine(ParamArray arrays As Byte()()) As Byte()
            ' Concatenates in argument order. AES_Encrypt passes the IV last, and AES_Decrypt
            ' relies on that when it reads the IV from the end. A 48-byte ciphertext and a 16-byte
            ' IV give 64 bytes.
            Dim combinedArray(arrays.Sum(Function(a) a.Length) - 1) As Byte
            Dim offset As Integer = 0
            For Each myArray As Byte() In arrays
                Buffer.BlockCopy(myArray, 0, combinedArray, offset, myArray.Length)
                offset += myArray.Length
            Next
            Return combinedArray
        End Function

        ''' <summary>
        ''' Combine the split secrets stored in the database and Web.Config file, then place into App_Code variables for use in encyrpting/decrypting our data.
        ''' </summary>
        Public Shared Sub JoinSplitSecrets()
            ' Secret1 and Secret3 are shares of the encryption key, and Secret2 and Secret4 are
            ' shares of the HMAC key. Each key needs its share from Web.config and its share from
            ' the database.
            Dim Secret1 As String = ""
            Dim Secret2 As String = ""
            Dim Secret3 As String = ""
            Dim Secret4 As String = ""

            ' Open a connection to the database
            Using conPasswords As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conPasswords.Open()

            Dim SQL As String = ""

            ' Get our first API key
            SQL = "SELECT Secret3, Secret4 FROM [SystemSettings]"
            Dim cmdGetSettings As New OleDbCommand(SQL, conPasswords)

            ' Run our query, and fill the object with the retrieved values
            Dim ManageSettingsReader As OleDbDataReader = cmdGetSettings.ExecuteReader()

            ' With several rows the last row wins. With none, the database shares stay empty.
            If (ManageSettingsReader.HasRows) Then
                While ManageSettingsReader.Read()
                    Secret3 = ManageSettingsReader("Secret3").ToString()
                    Secret4 = ManageSettingsReader("Secret4").ToString()
                End While
            End If

            ManageSettingsReader.Dispose()
            cmdGetSettings.Dispose()
            conPasswords.Dispose()
            End Using

            ' Now get the split bits from the Web.Config file
            Dim section As AppSettingsSection = CType(WebConfigurationManager.OpenWebConfiguration("~").GetSection("appSettings"), AppSettingsSection)
            ' A missing Secret1 or Secret2 setting makes Settings return Nothing, and this line
            ' then throws NullReferenceException.
            Secret1 = section.Settings("Secret1").Value.ToString
            Secret2 = section.Settings("Secret2").Value.ToString


            ' Join the first set of secrets
            Dim myStringBuilder1 = New StringBuilder
            ' SecretCombiner.Combine reads one share per line, hence AppendLine.
            myStringBuilder1.AppendLine(Secret1)
            myStringBuilder1.AppendLine(Secret3)

            Dim cs = SecretCombiner.Combine(myStringBuilder1.ToString)

            Dim s = cs.RecoveredTextString

            Dim encryptionKey As String = s

            ' The recovered text must be hex. If it holds control characters other than
            ' whitespace, the key is not assigned and SystemSettings.EncryptionKey keeps its
            ' previous value.
            If encryptionKey.Any(Function(c) Char.IsControl(c) AndAlso Not Char.IsWhiteSpace(c)) = False Then
                SystemSettings.EncryptionKey = ToHexBytes(s)
            End If


            ' Join the second set of secrets
            Dim myStringBuilder2 = New StringBuilder
            myStringBuilder2.AppendLine(Secret2)
            myStringBuilder2.AppendLine(Secret4)

            Dim cs2 = SecretCombiner.Combine(myStringBuilder2.ToString)

            Dim s2 = cs2.RecoveredTextString

            Dim hMacKey As String = s2

            ' The same rule applies to the HMAC key.
            If hMacKey.Any(Function(c) Char.IsControl(c) AndAlso Not Char.IsWhiteSpace(c)) = False Then
                SystemSettings.HMACKey = ToHexBytes(s2)
            End If


            ' Clean our variables up now
            If Not myStringBuilder1 Is Nothing Then
                myStringBuilder1.Clear()
                myStringBuilder1 = Nothing
            End If

            If Not myStringBuilder2 Is Nothing Then
                myStringBuilder2.Clear()
                myStringBuilder2 = Nothing
            End If


            If Not cs Is Nothing Then
                cs = Nothing
            End If
        End Sub


        ''' <summary>
        ''' Combine the split secrets stored in the database and Web.Config file, then place into App_Code variables for use in encyrpting/decrypting our data.
        ''' </summary>
        Public Shared Sub JoinSplitSecrets_FIPS()
            ' Here the halves are plain hex strings joined end to end, not shares. "0a1b" & "2c3d"
            ' gives {&H0A, &H1B, &H2C, &H3D}, and the joined length must be even.
            Dim Secret1 As String = ""
            Dim Secret2 As String = ""
            Dim Secret3 As String = ""
            Dim Secret4 As String = ""

            ' Open a connection to the database
            Using conPasswords As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conPasswords.Open()

            Dim SQL As String = ""

            ' Get our first API key
            SQL = "SELECT Secret3, Secret4 FROM [SystemSettings]"
            Dim cmdGetSettings As New OleDbCommand(SQL, conPasswords)

            ' Run our query, and fill the object with the retrieved values
            Dim ManageSettingsReader As OleDbDataReader = cmdGetSettings.ExecuteReader()

            If (ManageSettingsReader.HasRows) Then
                While ManageSettingsReader.Read()
                    Secret3 = ManageSettingsReader("Secret3").ToString()
                    Secret4 = ManageSettingsReader("Secret4").ToString()
                End While
            End If

            ManageSettingsReader.Dispose()
            cmdGetSettings.Dispose()
            conPasswords.Dispose()
            End Using

            ' Now get the split bits from the Web.Config file
            Dim section As AppSettingsSection = CType(WebConfigurationManager.OpenWebConfiguration("~").GetSection("appSettings"), AppSettingsSection)
            Secret1 = section.Settings("Secret1").Value.ToString
            Secret2 = section.Settings("Secret2").Value.ToString

            ' Join the first set of secrets
            SystemSettings.EncryptionKey = ToHexBytes(Secret1 & Secret3)

            ' Join the second set of secrets
            SystemSettings.HMACKey = ToHexBytes(Secret2 & Secret4)
        End Sub

        ''' <summary>
        ''' Encrypt a string using AES 256 and convert it into a byte array suitable for storage in the database
        ''' </summary>
        ''' <param name="myString"></param>
        ''' <returns></returns>
        Public Shared Function AES_Encrypt(ByVal myString As String) As Byte()
            ' Output is the ciphertext followed by the IV: a 32-byte IV for 256-bit-block
            ' Rijndael, or 16 bytes for AES. Neither mode can read the other's format.
            Dim myByte As Byte() = New Byte() {}

            If SystemSettings.FIPSMode = False Then
                Dim myRijndael As New RijndaelManaged()
                myRijndael.KeySize = 256
                myRijndael.BlockSize = 256

                myRijndael.Key = SystemSettings.EncryptionKey
                ' A new random IV is made on each call, so equal plaintexts encrypt differently.
                myRijndael.GenerateIV()

                ' encryptStringToBytes_AES throws ArgumentNullException for an empty string, while
                ' the AES branch encrypts one to a single padding block.
                myByte = encryptStringToBytes_AES(myString, myRijndael.Key, myRijndael.IV)
                myByte = Combine(myByte, myRijndael.IV)

                myRijndael.Dispose()
                myRijndael = Nothing
            Else
                Dim myRijndael As New AesCryptoServiceProvider

                ' AES allows only a 128-bit block, so the IV appended below is 16 bytes.
                myRijndael.BlockSize = 128
                myRijndael.KeySize = 256
                myRijndael.Key = SystemSettings.EncryptionKey
                myRijndael.GenerateIV()
                myRijndael.Mode = CipherMode.CBC
                myRijndael.Padding = PaddingMode.PKCS7

                ' Step 1 - Turn our string into a byte array
                Dim plainText As Byte() = System.Text.Encoding.Default.GetBytes(myString)

                ' Step 2 - Encrypt our data using Rijndael encryption
                Using myEncryptor As ICryptoTransform = myRijndael.CreateEncryptor
                    ' This branch encodes the plaintext with the ANSI code page, while the
                    ' Rijndael branch writes UTF-8 through StreamWriter.
                    Dim encrypted As Byte() = myEncryptor.TransformFinalBlock(plainText, 0, plainText.Length)

                    ' Step 3 - Combine the results of the encryption plus the IV key byte arrays
                    encrypted = Combine(encrypted, myRijndael.IV)

                    ' Step 4 - Make the encyrpted array be our return value
                    myByte = encrypted
                End Using

                myRijndael.Dispose()
                myRijndael = Nothing
            End If

            Return myByte
        End Function

        ''' <summary>
        ''' Decrypts a byte array to a string
        ''' </summary>
        ''' <param name="myByte"></param>
        ''' <returns></returns>
        Public Shared Function AES_Decrypt(ByVal myByte As Byte()) As String
            Dim myString As String = ""

            ' Empty input, or bytes that decode to an empty string, returns "" without decrypting.
            ' Nothing throws.
            If Encoding.Default.GetString(myByte) <> "" Then

                If SystemSettings.FIPSMode = False Then
                    Dim myRijndael As New RijndaelManaged()

                    myRijndael.KeySize = 256
                    myRijndael.BlockSize = 256

                    ' Get the last 32 bytes of the array - these are for our IV key
                    ' The IV is the last 32 bytes, matching the 32-byte IV appended by
                    ' AES_Encrypt.
                    Dim IVByte(31) As Byte
                    Buffer.BlockCopy(myByte, myByte.Length - 32, IVByte, 0, 32)
                    Dim MyDataByte(myByte.Length - 33) As Byte
                    Buffer.BlockCopy(myByte, 0, MyDataByte, 0, myByte.Length - 32)

                    myRijndael.Key = SystemSettings.EncryptionKey
                    myRijndael.IV = IVByte

                    myString = decryptStringFromBytes_AES(MyDataByte, myRijndael.Key, myRijndael.IV)

                    myRijndael.Dispose()
                    myRijndael = Nothing

                    IVByte = Nothing

                Else

                    Dim myRijndael As New AesCryptoServiceProvider

                    myRijndael.BlockSize = 128
                    myRijndael.KeySize = 256
                    myRijndael.Key = SystemSettings.EncryptionKey
                    myRijndael.Mode = CipherMode.CBC
                    myRijndael.Padding = PaddingMode.PKCS7

                    ' Get the last 16 bytes of the array - these are for our IV key
                    ' Here it is 16 bytes, matching the 16-byte AES IV.
                    Dim IVByte(15) As Byte
                    Buffer.BlockCopy(myByte, myByte.Length - 16, IVByte, 0, 16)
                    myRijndael.IV = IVByte

                    Dim MyDataByte(myByte.Length - 17) As Byte
                    Buffer.BlockCopy(myByte, 0, MyDataByte, 0, myByte.Length - 16)
                    myByte = MyDataByte

                    ' Step 1 - Decrypt our data using Rijndael encryption
                    Using myDecryptor As ICryptoTransform = myRijndael.CreateDecryptor
                        ' A wrong key or damaged data throws CryptographicException, which is not
                        ' caught here.
                        Dim decrypted As Byte() = myDecryptor.TransformFinalBlock(myByte, 0, myByte.Length)

                        ' Step 2 - Make the decyrpted array be our return value
                        myString = Encoding.Default.GetString(decrypted)
                    End Using

                    myRijndael.Dispose()
                    myRijndael = Nothing

                    myByte = Nothing
                    IVByte = Nothing
                End If

            End If

            Return myString
        End Function

        ''' <summary>
        ''' Encrypts a plain text string to a byte array
        ''' </summary>
        ''' <param name="plainText"></param>
        ''' <param name="Key"></param>
        ''' <param name="IV"></param>
        ''' <returns></returns>
        Public Shared Function encryptStringToBytes_AES(ByVal plainText As String, ByVal Key As Byte(), ByVal IV As Byte()) As Byte()
            ' Empty plaintext is rejected like Nothing. The IV must be 32 bytes to match the
            ' 256-bit block set below.
            If plainText Is Nothing OrElse plainText.Length <= 0 Then
                Throw New ArgumentNullException("plainText")
            End If
            If Key Is Nothing OrElse Key.Length <= 0 Then
                Throw New ArgumentNullException("Key")
            End If
            If IV Is Nothing OrElse IV.Length <= 0 Then
                Throw New ArgumentNullException("IV")
            End If
            Dim encrypted As Byte()
            ' Create an RijndaelManaged object
            ' with the specified key and IV.
            Dim rijAlg As RijndaelManaged = Nothing
            Dim encryptor As ICryptoTransform
            Dim msEncrypt As MemoryStream = Nothing
            Dim csEncrypt As CryptoStream = Nothing
            Dim swEncrypt As StreamWriter = Nothing

            Try
                rijAlg = New RijndaelManaged
                rijAlg.KeySize = 256
                rijAlg.BlockSize = 256
                rijAlg.Key = Key
                rijAlg.IV = IV

                ' Create an encryptor to perform the stream transform.
                encryptor = rijAlg.CreateEncryptor(rijAlg.Key, rijAlg.IV)

                ' Create the streams used for encryption.
                msEncrypt = New MemoryStream

                csEncrypt = New CryptoStream(msEncrypt, encryptor, CryptoStreamMode.Write)
                swEncrypt = New StreamWriter(csEncrypt)
                'Write all data to the stream.
                swEncrypt.Write(plainText)
            Finally
                ' Clean things up.
                ' Close the streams.
                If Not swEncrypt Is Nothing Then
                    ' Closing the writer flushes the final padded block into msEncrypt. ToArray
                    ' still works after the MemoryStream is closed.
                    swEncrypt.Close()
                End If
                If Not csEncrypt Is Nothing Then
                    csEncrypt.Close()
                End If
                If Not msEncrypt Is Nothing Then
                    msEncrypt.Close()
                End If
                ' Clear the RijndaelManaged object.
                If Not rijAlg Is Nothing Then
                    rijAlg.Clear()
                End If
            End Try
            ' Return the encrypted bytes from the memory stream.
            encrypted = msEncrypt.ToArray()
            Return (encrypted)
        End Function


        ''' <summary>
        ''' Decrypts data from a byte array to a string
        ''' </summary>
        ''' <param name="cipherText"></param>
        ''' <param name="Key"></param>
        ''' <param name="IV"></param>
        ''' <returns></returns>
        Public Shared Function decryptStringFromBytes_AES(ByVal cipherText As Byte(), ByVal Key As Byte(), ByVal IV As Byte()) As String
            ' Check arguments.
            If cipherText Is Nothing OrElse cipherText.Length <= 0 Then
                Throw New ArgumentNullException("cipherText")
            End If
            If Key Is Nothing OrElse Key.Length <= 0 Then
                Throw New ArgumentNullException("Key")
            End If
            If IV Is Nothing OrElse IV.Length <= 0 Then
                Throw New ArgumentNullException("IV")
            End If
            ' Declare the streams used
            ' to decrypt to a string.
            Dim rijAlg As RijndaelManaged = Nothing
            Dim decryptor As ICryptoTransform
            Dim msDecrypt As MemoryStream = Nothing
            Dim csDecrypt As CryptoStream = Nothing
            Dim srDecrypt As StreamReader = Nothing
            Dim plaintext As String = Nothing

            Try
                ' Create a RijndaelManaged object
                ' with the specified key and IV.
                rijAlg = New RijndaelManaged
                rijAlg.KeySize = 256
                rijAlg.BlockSize = 256
                rijAlg.Key = Key
                rijAlg.IV = IV

                ' Create a decrytor to perform the stream transform.
                decryptor = rijAlg.CreateDecryptor(rijAlg.Key, rijAlg.IV)
                ' Create the streams used for decryption.
                msDecrypt = New MemoryStream(cipherText)

                csDecrypt = New CryptoStream(msDecrypt, decryptor, CryptoStreamMode.Read)
                ' StreamReader decodes UTF-8 by default, matching the StreamWriter used for
                ' encryption.
                srDecrypt = New StreamReader(csDecrypt)

                ' Read the decrypted bytes from the decrypting stream
                ' and place them in a string.
                plaintext = srDecrypt.ReadToEnd
            Finally
                ' Clean things up.
                ' Close the streams.
                If Not srDecrypt Is Nothing Then
                    srDecrypt.Close()
                End If
                If Not csDecrypt Is Nothing Then
                    csDecrypt.Close()
                End If
                If Not msDecrypt Is Nothing Then
                    msDecrypt.Close()
                End If
                ' Clear the RijndaelManaged object.
                If Not rijAlg Is Nothing Then
                    rijAlg.Clear()
                End If
            End Try
            Return (plaintext)
        End Function

        ''' <summary>
        ''' Reads DataIn as pairs of hex digits. Key position (i Mod Len(CodeKey)) + 1 starts at the
        ''' second key character and wraps, the same as in XOREncryption, so the two invert each
        ''' other. The key "abc" is used as b, c, a, b, and so on. An empty CodeKey throws
        ''' DivideByZeroException.
        ''' </summary>
        Public Shared Function XORDecryption(ByVal CodeKey As String, ByVal DataIn As String) As String
            ' /*************************************************
            ' ' * Function: XOR_Decryption
            ' ' * Input: 1) Text for Decryption (string)
            ' ' *        2) Key for Decryption (string)
            ' ' * Output: Decrypted String (string)
            ' ' * Note: This function used for XORDecryption a Hex String
            ' ' *************************************************/

            Dim i As Long
            Dim tmp As Integer
            Dim TmpKey As Integer
            Dim tmpStr As String
            tmpStr = ""
            For i = 1 To Len(DataIn) / 2
                tmp = Val("&H" & Mid(DataIn, 2 * i - 1, 2))
                TmpKey = Asc(Mid(CodeKey, (i Mod Len(CodeKey)) + 1, 1))
                tmpStr = tmpStr & Chr(tmp Xor TmpKey)
            Next i

            Return tmpStr
        End Function

        Public Shared Function XOREncryption(ByVal CodeKey As String, ByVal DataIn As String) As String
            ' '/*************************************************
            ' ' * Function: Encryption
            ' ' * Input: 1) Text for Encryption (string)
            ' ' *        2) Key for Encryption (string)
            ' ' * Output: Encrypted String (string)
            ' ' * Note: This function used for encryption a ASCII String
            ' ' *************************************************/

            Dim i As Long
            Dim tmp As Integer
            Dim TmpKey As Integer
            Dim TmpStr As String
            Dim tmpStr2 As String
            TmpStr = ""
            For i = 1 To Len(DataIn)
                tmp = Asc(Mid(DataIn, i, 1))
                TmpKey = Asc(Mid(CodeKey, (i Mod Len(CodeKey)) + 1, 1))
                tmpStr2 = Hex(tmp Xor TmpKey)
                ' Hex gives a single digit below 16, so this padding keeps every character at two
                ' uppercase digits for XORDecryption to read in pairs.
                If Len(tmpStr2) = 1 Then tmpStr2 = "0" & tmpStr2
                TmpStr = TmpStr & tmpStr2
            Next

            Return TmpStr
        End Function

    End Class
End Namespace
