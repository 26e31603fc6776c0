<Collection("site")>
Public Class ErrorPagesTests

    <Fact>
    Public Sub BruteForceLockoutPageShowsTheCaptchaForm()
        Dim browser As New Browser()
        Dim page As String = browser.Get("/error/bruteforcelockout.aspx")
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Assert.Contains("<form method=""post"" action=""bruteforcelockout.aspx"" id=""form1"">", page)
        Assert.Contains("id=""RadCaptcha1_CaptchaImage""", page)
        Assert.Contains(">Verify Code</a>", page)
        Assert.Contains(".BaseColor { background-color: #0080af", page)
    End Sub

End Class
