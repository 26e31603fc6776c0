''' <summary>Compiled pages (parts 003–045): each opens at its URL for the signed-in user with its main controls.</summary>
<Collection("site")>
Public Class PagesATests

    ''' <summary>
    ''' Each pair runs as its own case. A fresh session first opens the start page and then the URL.
    ''' The control name only has to begin an id, so "RadGrid1" would also match an id such as
    ''' "RadGrid1_ctl00".
    ''' </summary>
    <Theory>
    <InlineData("/", "shell_frame")>
    <InlineData("/Default.aspx", "PasswordGeneratorComboBox")>
    <InlineData("/selfdestructcreate/createmessage.aspx", "CreateButton")>
    <InlineData("/admin/backups/logging.aspx", "RadGrid1")>
    <InlineData("/error/editcallicense.aspx", "RegistrationKey")>
    <InlineData("/admin/backups/backupnow.aspx", "BackupNowButton")>
    <InlineData("/admin/backups/outagenotification.aspx", "SendButton")>
    <InlineData("/remotesessionlauncher/manuallaunchwithcredentials.aspx", "LaunchButton")>
    <InlineData("/logins/resetpassword.aspx", "LogonButton")>
    <InlineData("/passwords/validationscripts/testscript.aspx", "RunScriptButton")>
    <InlineData("/admin/hostsoperatingsystems/default.aspx", "RadGrid1")>
    <InlineData("/remotesessionlauncher/default.aspx", "SearchHostsDock")>
    <InlineData("/admin/passwords/folders.aspx", "RadGrid1")>
    <InlineData("/passwords/shared/viewhistory.aspx", "CloseButton")>
    <InlineData("/passwords/shared/bulkupdateresets.aspx", "PasswordResetOptionsTab")>
    <InlineData("/passwords/hosts/import.aspx", "SubmitButton")>
    Public Sub PageOpensWithItsControls(ByVal url As String, ByVal control As String)
        Dim browser As New Browser()
        ' The start page is requested first, on the same cookies, so the page under test finds an
        ' existing session rather than setting one up itself.
        browser.Get("/")
        Dim page As String = browser.Get(url)
        ' Redirects are not followed, so a page that sends the user elsewhere fails here with 302
        ' instead of loading the target.
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Assert.Contains("id=""" & control, page)
    End Sub

    ''' <summary>The start page (042) sets up a new session and shows its user's name; 002 and 038 then open.</summary>
    <Fact>
    Public Sub TheStartPageOpensANewSessionWithItsUsersName()
        Dim browser As New Browser()
        ' The expected text is built the way the SQL joins it, first name, a space and then
        ' surname. For example, "Ada Byron" must sit directly between the UserName element's
        ' closing '>' and the next '<'.
        Dim name As String = CStr(Database.Scalar("SELECT firstname || ' ' || surname FROM useraccounts WHERE userid = 'SECURITY\admin'"))
        Assert.Contains("id=""UserName"">" & name & "<", browser.Get("/"))
        ' The same Browser keeps its cookies, so both pages open on the session the start page
        ' created.
        For Each url As String In {"/passwords/shared/viewpasswords.aspx", "/remotesessionlauncher/default.aspx"}
            browser.Get(url)
            Assert.Equal(HttpStatusCode.OK, browser.Status)
        Next
    End Sub

    ''' <summary>
    ''' One session posts a full licence form, and a second session with its own cookies then checks
    ''' that the key did not stick.
    ''' </summary>
    <Fact>
    Public Sub TheLicencePageSavesNoKey()
        Dim browser As New Browser()
        browser.Get("/passwords/handshake/handshakealert.aspx")
        browser.Get("/error/editcallicense.aspx")
        ' The extra arguments are name/value pairs that overwrite the posted form, so
        ' RegistrationKey goes out as "ANY-KEY" alongside the page's own hidden fields.
        browser.PostBack("/error/editcallicense.aspx", "SaveButton", "RegistrationName", "x", "NoLicenses", "999", "SupportExpires", "2099-01-01", "RegistrationKey", "ANY-KEY")
        ' A new session's licence page shows no trace of the key posted.
        Dim other As New Browser()
        other.Get("/passwords/handshake/handshakealert.aspx")
        Assert.DoesNotContain("ANY-KEY", other.Get("/error/editcallicense.aspx"))
    End Sub

End Class
