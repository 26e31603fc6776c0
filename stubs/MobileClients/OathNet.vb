' Stand-in for OATH.Net, a client library the mobile site's logins call (not served here).
' The members of OATH.Net (namespace OathNet, not served here) that the OTP login calls, doing the
' work through the served Otp.NET package: HOTP (RFC 4226) and TOTP (RFC 6238) with SHA-1.
Namespace Global.OathNet
    ''' <summary>An OTP secret, given Base32-encoded.</summary>
    Public Class Key
        Public ReadOnly Property Binary As Byte()

        Public Sub New(base32 As String)
            Binary = OtpNet.Base32Encoding.ToBytes(base32)
        End Sub
    End Class

    Public Class TimeBasedOtpGenerator
        Private ReadOnly key As Key, digits As Integer

        Public Sub New(key As Key, digits As Integer)
            Me.key = key : Me.digits = digits
        End Sub

        ''' <summary>True when otp is the code of the time step holding time, or of a step within window of it.</summary>
        Public Function ValidateOtp(otp As String, time As DateTime, window As TimeSpan, timeStep As Integer) As Boolean
            Dim steps = CInt(Math.Floor(window.TotalSeconds / timeStep))
            Dim matched As Long
            Return New OtpNet.Totp(key.Binary, timeStep, OtpNet.OtpHashMode.Sha1, digits).VerifyTotp(time, otp, matched, New OtpNet.VerificationWindow(steps, steps))
        End Function
    End Class

    Public Class CounterBasedOtpGenerator
        Private ReadOnly key As Key, digits As Integer

        Public Sub New(key As Key, digits As Integer)
            Me.key = key : Me.digits = digits
        End Sub

        Public Function GenerateOtp(counter As Long) As String
            Return New OtpNet.Hotp(key.Binary, OtpNet.OtpHashMode.Sha1, digits).ComputeHOTP(counter)
        End Function
    End Class
End Namespace
