Imports System.Security.Cryptography
Imports System.Text

Namespace TwoFactor

    ''' <summary>Google Authenticator (TOTP) secrets.</summary>
    Public Class GoogleTOTP

        ''' <summary>A new random 80-bit secret, as the bytes the preferences screen shows in Base32 and keeps.</summary>
        Public Function GenerateEncryptedGoogleTFSecretKey() As Byte()
            Dim key(9) As Byte
            Using random As New RNGCryptoServiceProvider()
                random.GetBytes(key)
            End Using
            Return key
        End Function

    End Class

    ''' <summary>RFC 4648 Base32, the form authenticator apps take secrets in.</summary>
    Public Class Transcoder

        Public Shared Function Base32Encode(ByVal data As Byte()) As String
            Const Alphabet As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ234567"
            Dim result As New StringBuilder(), buffer As Integer = 0, bits As Integer = 0
            For Each b As Byte In data
                buffer = ((buffer << 8) Or b) And &HFFFF
                bits += 8
                Do While bits >= 5
                    bits -= 5
                    result.Append(Alphabet((buffer >> bits) And 31))
                Loop
            Next
            If bits > 0 Then result.Append(Alphabet((buffer << (5 - bits)) And 31))
            Return result.ToString()
        End Function

    End Class

End Namespace
