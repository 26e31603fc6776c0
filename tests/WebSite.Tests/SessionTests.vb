Imports System.Diagnostics

''' <summary>
''' Common.QuerySessionStatus: the page's first request sets up the signed-in Windows user's session
''' from UserAccounts and SystemSettings; an unknown or disabled user is sent to the error page.
''' </summary>
<Collection("site")>
Public Class SessionTests

    <Fact>
    Public Sub ANewSessionOfTheSignedInUserIsLoadedFromTheDatabase()
        ' One session stores proxy settings through the update-check page...
        Dim first As New Browser()
        first.Get("/passwords/handshake/handshakealert.aspx")
        Assert.Equal(HttpStatusCode.OK, first.Status)
        first.Get("/error/httprequesttimeout.aspx")
        Dim server As String = "proxy-" & Guid.NewGuid().ToString("N").Substring(0, 8) & ":3128"
        first.PostBack("/error/httprequesttimeout.aspx", "SaveButton", "ProxyServer", server, "ProxyUserName", "svc-proxy", "ProxyPassword", "Pr0xy-pass")
        Assert.Equal(HttpStatusCode.Redirect, first.Status)

        ' ...and a new session of the same user reads them back from SystemSettings, the password decrypted.
        Dim second As New Browser()
        second.Get("/passwords/handshake/handshakealert.aspx")
        Assert.Equal(HttpStatusCode.OK, second.Status)
        Dim page As String = second.Get("/error/httprequesttimeout.aspx")
        Assert.Contains("value=""" & server & """", page)
        Assert.Contains("value=""svc-proxy""", page)
        Assert.Contains("value=""Pr0xy-pass""", page)
    End Sub

    <Theory>
    <InlineData("SECURITY\nobody", "does not exist")>
    <InlineData("SECURITY\disabled", "has been disabled")>
    Public Sub AnUnknownOrDisabledUserGoesToTheErrorPage(ByVal user As String, ByVal reason As String)
        ' A second host of the same site, signed in as the other Windows user.
        Using host As Process = Start("mono", "stubs/WebHost/bin/Release/WebHost.exe --root web --port 8090 --user " & user, 8090)
            Try
                Using client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False, .CookieContainer = New CookieContainer()}) With {.BaseAddress = New Uri("http://127.0.0.1:8090")}
                    Using response As HttpResponseMessage = client.GetAsync("/passwords/handshake/handshakealert.aspx").Result
                        Assert.Equal(HttpStatusCode.Redirect, response.StatusCode)
                        Assert.EndsWith("/customerror.aspx", response.Headers.Location.OriginalString)
                    End Using
                    Dim page As String = client.GetStringAsync("/customerror.aspx").Result
                    Assert.Contains("The user account &#39;" & user & "&#39; " & reason, page)
                End Using
            Finally
                host.Kill(True)
                host.WaitForExit()
            End Try
        End Using
    End Sub

End Class
