' Stand-in for Duo's DuoApi client, a client library the mobile site's logins call (not served here).
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports System.Web.Script.Serialization

Namespace Duo
    ''' <summary>
    ''' Client of Duo's Auth API over HTTPS: each call is signed with the integration key and an HMAC-SHA1
    ''' of the date, method, host, path and sorted parameters under the secret key, and answers the
    ''' "response" member of the JSON reply (objects as Dictionary(Of String, Object), arrays as ArrayList).
    ''' </summary>
    Public Class DuoApi
        Private ReadOnly ikey As String, skey As String, host As String

        Public Sub New(ikey As String, skey As String, host As String)
            Me.ikey = ikey : Me.skey = skey : Me.host = host
        End Sub

        Public Function JSONApiCall(Of T)(method As String, path As String, parameters As Dictionary(Of String, String)) As T
            Dim query = String.Join("&", parameters.OrderBy(Function(p) p.Key, StringComparer.Ordinal).Select(Function(p) Uri.EscapeDataString(p.Key) & "=" & Uri.EscapeDataString(If(p.Value, ""))))
            Dim stamp = DateTime.UtcNow.ToString("ddd, dd MMM yyyy HH:mm:ss -0000", CultureInfo.InvariantCulture)
            Dim canon = String.Join(vbLf, stamp, method.ToUpperInvariant(), host.ToLowerInvariant(), path, query)
            Dim signature As String
            Using hmac As New HMACSHA1(Encoding.UTF8.GetBytes(skey))
                signature = BitConverter.ToString(hmac.ComputeHash(Encoding.UTF8.GetBytes(canon))).Replace("-", "").ToLowerInvariant()
            End Using

            Dim request = CType(WebRequest.Create("https://" & host & path & If(method = "GET" AndAlso query <> "", "?" & query, "")), HttpWebRequest)
            request.Method = method
            request.Accept = "application/json"
            request.Headers("X-Duo-Date") = stamp
            request.Headers("Authorization") = "Basic " & Convert.ToBase64String(Encoding.UTF8.GetBytes(ikey & ":" & signature))
            If method <> "GET" Then
                Dim body = Encoding.UTF8.GetBytes(query)
                request.ContentType = "application/x-www-form-urlencoded"
                Using stream = request.GetRequestStream()
                    stream.Write(body, 0, body.Length)
                End Using
            End If

            Dim text As String
            Try
                Using response = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
                    text = reader.ReadToEnd()
                End Using
            Catch ex As WebException When ex.Response IsNot Nothing
                Using reader As New StreamReader(ex.Response.GetResponseStream())
                    text = reader.ReadToEnd()
                End Using
            End Try

            Dim serializer As New JavaScriptSerializer()
            Dim answer = serializer.Deserialize(Of Dictionary(Of String, Object))(text)
            If answer("stat").ToString() <> "OK" Then
                Throw New ApplicationException("Duo API error " & If(answer.ContainsKey("code"), answer("code").ToString(), "") & ": " & If(answer.ContainsKey("message"), answer("message").ToString(), text))
            End If
            Return serializer.ConvertToType(Of T)(answer("response"))
        End Function
    End Class
End Namespace
