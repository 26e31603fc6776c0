Imports System.Web.SessionState
Imports System.Web

Namespace ASP
Public Class global_asax
    Inherits System.Web.HttpApplication

    Sub Application_BeginRequest()
        Dim Scheme = Request.Url.Scheme

        If Scheme = "https" Then
            ' One year in seconds (365 × 86400). Browsers ignore this header over plain HTTP, so
            ' it is sent only on HTTPS requests.
            Response.AddHeader("Strict-Transport-Security", "max-age=31536000")
        End If
    End Sub
    Sub Application_Start(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires when the application is started
        Application("ActiveUsers") = New List(Of String)
        ' Both lists are shared by every session, so callers must hold Application.Lock while
        ' changing them, as Session_End does.
        Application("LastActiveSessionTime") = New List(Of String)
    End Sub

    Sub Application_End(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires when the application ends
    End Sub

    Sub Application_Error(ByVal sender As Object, ByVal e As EventArgs)
        Dim hasError As Exception = Server.GetLastError()
        ' Holds only the latest error for the whole application; each new error overwrites it.
        Application("TheException") = hasError

        'If the exception is a page not found exception then transfer user to page not found page
        If (TypeOf hasError Is HttpException AndAlso DirectCast(hasError, HttpException).GetHttpCode() = 404) Then
            ' Server-side transfer with form data dropped, so the browser keeps the requested URL.
            ' Other errors fall through to the pages.
            Server.Transfer("/error/pagenotfound.aspx", False)

        End If

        'Error handling is done in respective pages
    End Sub

    Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)

        'Check whether the site is running on Https
        If HttpContext.Current.Request.IsSecureConnection Then

            'Get the session state configuration from the Web.config file
            Dim theSessionStateSection As System.Web.Configuration.SessionStateSection = CType(System.Configuration.ConfigurationManager.GetSection("system.web/sessionState"), System.Web.Configuration.SessionStateSection)

            'Get the ASP.net session cookie name
            Dim sessionName As String = theSessionStateSection.CookieName

            'If there is a session cookie in the user browser
            If (Request.Cookies(sessionName) IsNot Nothing) Then

                ' Re-issues the existing session cookie with the same ID so it carries the
                ' HttpOnly and Secure flags.
                Dim SafeCookie As HttpCookie = Response.Cookies(sessionName)
                SafeCookie.Value = Session.SessionID
                SafeCookie.HttpOnly = True
                SafeCookie.Secure = True
                SafeCookie.Path = "/"

            End If
        End If
    End Sub

    Sub Session_End(ByVal sender As Object, ByVal e As EventArgs)
        ' Fires when the session ends
        Application.[Lock]()
        If (Session("UserID") IsNot Nothing) Then
            DirectCast(Application("ActiveUsers"), List(Of String)).Remove(Session("UserID"))

            Dim lastSessionActive As List(Of String) = DirectCast(Application("LastActiveSessionTime"), List(Of String))
            lastSessionActive.RemoveAll(Function(x) x.Contains(Session("UserID")))
        End If
        Application.UnLock()
    End Sub

End Class
End Namespace
