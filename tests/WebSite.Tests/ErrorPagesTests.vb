Imports System.Diagnostics
Imports System.IO

<Collection("site")>
Public Class ErrorPagesTests

    Private Const BruteForcePage As String = "/error/bruteforcelockout.aspx"

    Private Shared Function AlertCount() As Long
        Return CLng(Database.Scalar("SELECT count(*) FROM queuedemail WHERE category = 'Failed Login Attempt'"))
    End Function

    Private Shared Sub SubmitCode(ByVal browser As Browser, ByVal code As String)
        browser.PostBack(BruteForcePage, "SubmitButton", "RadCaptcha1$CaptchaTextBox", code)
    End Sub

    ''' <summary>Reads the CAPTCHA image on the current page, as a person would, with tesseract.</summary>
    Private Shared Function ReadCaptcha(ByVal browser As Browser) As String
        Dim image As String = Path.GetTempFileName()
        File.WriteAllBytes(image, Convert.FromBase64String(Regex.Match(browser.Page, "data:image/png;base64,([^""]+)").Groups(1).Value))
        Dim ocr = Process.Start(New ProcessStartInfo("tesseract", image & " - --psm 7 -c tessedit_char_whitelist=ABCDEFGHJKLMNPQRSTUVWXYZ23456789") With {.RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim text As String = ocr.StandardOutput.ReadToEnd().Trim()
        ocr.WaitForExit()
        Return text
    End Function

    <Fact>
    Public Sub BruteForceLockoutPageShowsTheCaptchaForm()
        Dim browser As New Browser()
        Dim page As String = browser.Get(BruteForcePage)
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Assert.Contains("<form method=""post"" action=""bruteforcelockout.aspx"" id=""form1"">", page)
        Assert.Contains("id=""RadCaptcha1_CaptchaImage""", page)
        Assert.Contains(">Verify Code</a>", page)
        Assert.Contains(".BaseColor { background-color: #0080af", page)
    End Sub

    <Fact>
    Public Sub WrongCodesPastTheThresholdQueueTheFailedLoginAlert()
        Dim browser As New Browser()
        browser.Get(BruteForcePage)
        Dim before As Long = AlertCount()
        For attempt As Integer = 1 To 3
            SubmitCode(browser, "WRONG")
            Assert.Contains("The code you entered is not valid.", browser.Page)
        Next
        Assert.Equal(before, AlertCount())
        SubmitCode(browser, "WRONG")
        Assert.Equal(before + 1, AlertCount())
        Assert.Equal("admin@security.test", CStr(Database.Scalar("SELECT toemailaddress FROM queuedemail WHERE category = 'Failed Login Attempt' ORDER BY emaildate DESC LIMIT 1")))
    End Sub

    <Fact>
    Public Sub RightCodeResetsTheFailureCountAndGoesToTheStartPage()
        Dim browser As New Browser()
        browser.Get(BruteForcePage)
        SubmitCode(browser, "WRONG")
        ' As a person who misreads a code reads the new one (tesseract now and then takes an S for a 5): three reads, below the alert's threshold.
        For read As Integer = 1 To 3
            SubmitCode(browser, ReadCaptcha(browser))
            If browser.Status = HttpStatusCode.Redirect Then Exit For
        Next
        Assert.Equal(HttpStatusCode.Redirect, browser.Status)
        Assert.Equal("/", browser.Location)
        ' Without the reset, the third failure after it would be the fourth and send an alert.
        Dim before As Long = AlertCount()
        browser.Get(BruteForcePage)
        For attempt As Integer = 1 To 3
            SubmitCode(browser, "WRONG")
        Next
        Assert.Equal(before, AlertCount())
    End Sub

End Class
