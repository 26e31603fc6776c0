Namespace TwoFactor
    ''' <summary>Google Authenticator codes: 6-digit TOTP (RFC 6238, SHA-1, 30 s), one step either side, through Otp.NET.</summary>
    Public Class GoogleTOTP
        Public Function IsValid(code As String, secretKey As Byte()) As Boolean
            Dim matched As Long
            Return New OtpNet.Totp(secretKey).VerifyTotp(code, matched, New OtpNet.VerificationWindow(1, 1))
        End Function
    End Class
End Namespace
