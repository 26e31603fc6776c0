' Stand-in for the SafeNet BlackShield ID API, a client library the mobile site's logins call (not served here).
Imports System.IO
Imports System.Net
Imports Microsoft.Win32

' The members of the SafeNet (CRYPTOCard BlackShield ID) authentication API that the SafeNet login
' calls. The agent's service URL is read from the registry value named by the caller under the key
' given (HKEY_LOCAL_MACHINE), as the agent's installer leaves it; the service answers over HTTP.
Namespace Global.CRYPTOCard
    Public Class BSIDAPI
        Private ReadOnly serviceURL As String

        Public Sub New(registryKey As String, Optional urlValueName As String = "ServiceURL")
            Using key = Registry.LocalMachine.OpenSubKey(registryKey)
                serviceURL = If(key Is Nothing, "", CStr(key.GetValue(urlValueName, ""))).TrimEnd("/"c)
            End Using
        End Sub

        ''' <summary>1 when the service answers, else 0.</summary>
        Public Function CheckServerStatus() As Integer
            Try
                Using response = CType(WebRequest.Create(serviceURL & "/status").GetResponse(), HttpWebResponse)
                    Return If(response.StatusCode = HttpStatusCode.OK, 1, 0)
                End Using
            Catch ex As WebException
                Return 0
            End Try
        End Function

        ''' <summary>
        ''' 0 failure, 1 passcode accepted, 2 next passcode required, 3 new PIN required, 4 PIN killed, else the service's code;
        ''' challenge and state carry a challenge-response exchange from one call to the next.
        ''' </summary>
        Public Function Authenticate(userName As String, organization As String, password As String, passcode As String, ByRef challenge As String, ByRef state As String) As Integer
            Dim form = "user=" & Uri.EscapeDataString(userName) & "&password=" & Uri.EscapeDataString(If(password, "")) &
                "&passcode=" & Uri.EscapeDataString(passcode) & "&state=" & Uri.EscapeDataString(If(state, ""))
            Dim client As New WebClient()
            client.Headers(HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
            Dim lines = client.UploadString(serviceURL & "/authenticate", form).Split({vbLf}, StringSplitOptions.None)
            challenge = If(lines.Length > 1, lines(1), "")
            state = If(lines.Length > 2, lines(2), "")
            Return CInt(lines(0).Trim())
        End Function
    End Class
End Namespace
