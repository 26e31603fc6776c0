''' <summary>Compiled pages (parts 046–099): each opens at its URL for the signed-in user with its main controls.</summary>
<Collection("site")>
Public Class PagesBTests

    ''' <summary>
    ''' Unlike the other page list, the session here is set up through the handshake alert page, and
    ''' each id must match exactly.
    ''' </summary>
    <Theory>
    <InlineData("/admin/activeusers.aspx", "RadGrid1")>
    <InlineData("/passwords/documents/editdocument.aspx", "SaveButton")>
    <InlineData("/passwords/shared/importcsv.aspx", "GenerateButton")>
    <InlineData("/logins/forms/scramble.aspx", "LogonButton")>
    <InlineData("/upgrades/step1.aspx", "CancelButton")>
    <InlineData("/admin/securitygroups/clonepermissions.aspx", "CloneButton")>
    <InlineData("/passwords/handshake/inlinestatus.aspx", "RequestingAccessToLabel")>
    <InlineData("/passwords/templates/linkedpasswordlists.aspx", "LinkButton")>
    <InlineData("/admin/securityadmins/edit.aspx", "SaveButton")>
    <InlineData("/setup/createadminaccount.aspx", "NextButton")>
    <InlineData("/admin/templates/addpermissions.aspx", "SearchButton")>
    <InlineData("/admin/users/edit.aspx", "EmailScramblePadPinButton")>
    <InlineData("/admin/privilegedaccounts/permissions.aspx", "SearchButton")>
    <InlineData("/passwords/shared/addfolder.aspx", "SaveButton")>
    <InlineData("/admin/useraccountpolicies/edit.aspx", "LocaleComboBox")>
    <InlineData("/passwords/documents/passwordlistdocuments.aspx", "RadGrid1")>
    <InlineData("/admin/systemsettings/Default.aspx", "TestButton")>
    <InlineData("/admin/users/add.aspx", "ADDomainComboBox")>
    <InlineData("/passwords/shared/provideaccessreason.aspx", "VisibilityButton")>
    <InlineData("/passwords/shared/linkscript.aspx", "SearchButton")>
    <InlineData("/admin/pstrength/edit.aspx", "SaveButton")>
    <InlineData("/admin/securitygroups/editadsg.aspx", "SaveButton")>
    <InlineData("/remotesessionlauncher/provideaccessreason.aspx", "LaunchButton")>
    <InlineData("/admin/securityadmins/add.aspx", "SearchButton")>
    <InlineData("/admin/licenses/extendtrial.aspx", "SaveButton")>
    <InlineData("/preferences/screenoptionspasswords.aspx", "ShowAllPLButton")>
    <InlineData("/admin/reporting/Default.aspx", "RadioButtonList1")>
    <InlineData("/help/passwordgenerator.aspx", "Button2")>
    <InlineData("/passwords/shared/editfolder.aspx", "SaveButton")>
    <InlineData("/passwords/shared/addpasswordlist.aspx", "SelectField4Settings")>
    <InlineData("/admin/customimages/add.aspx", "SaveButton")>
    <InlineData("/passwords/shared/viewpasswords.aspx", "RadGrid1")>
    Public Sub PageOpensWithItsControls(ByVal url As String, ByVal control As String)
        Dim browser As New Browser()
        browser.Get("/passwords/handshake/handshakealert.aspx")
        Dim page As String = browser.Get(url)
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        ' The closing quote makes this an exact id match, so "SaveButton" would not be satisfied
        ' by id="SaveButton2".
        Assert.Contains("id=""" & control & """", page)
    End Sub

    <Fact>
    Public Sub OpenDocumentSendsTheDocumentNamedInTheHiddenField()
        ' A 0-byte row is inserted, and RETURNING hands its new documentid back through Scalar.
        Dim id As Object = Database.Scalar("INSERT INTO passwordlistdocuments (documentname, filesize) VALUES ('notes.txt', 0) RETURNING documentid")
        Dim browser As New Browser()
        browser.Get("/passwords/handshake/handshakealert.aspx")
        Dim url As String = "/passwords/documents/passwordlistdocuments.aspx"
        browser.Get(url)
        ' The document (empty here) comes back in place of the page.
        Assert.Equal("", browser.PostBack(url, "OpenDocumentButton", "hiddenDocumentProperties", id & "¿"))
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        ' An unknown document leaves the page as it was.
        browser.Get(url)
        ' No inserted document ever gets the id -1, so the grid page is rendered again in place of
        ' a download.
        Assert.Contains("id=""RadGrid1""", browser.PostBack(url, "OpenDocumentButton", "hiddenDocumentProperties", "-1¿"))
    End Sub

    ''' <summary>The Google Authenticator barcode page (063), opened before sign-in, takes its titles from SystemSettings.</summary>
    <Fact>
    Public Sub TheBarcodePageShowsTheSitesTitles()
        ' A new Browser has no cookies, so this request is the session's first; the secret and
        ' user id travel only in the query string.
        Dim page As String = New Browser().Get("/help/viewgooglebarcode.aspx?Secret=JBFHX9CSUMMI2IFV&UserID=u")
        ' The stored page title is dropped into the regex pattern, and \s* allows the whitespace
        ' the page puts around it inside <title>.
        Assert.Matches("<title>\s*" & CStr(Database.Scalar("SELECT pagetitle FROM systemsettings")) & "\s*</title>", page)
        Assert.Contains("id=""DialogTitleLabel"">" & CStr(Database.Scalar("SELECT dialogtitle FROM systemsettings")) & "<", page)
    End Sub

    ''' <summary>The user page's Miscellaneous tab (064) shows its own page view.</summary>
    <Fact>
    Public Sub TheMiscellaneousTabShowsItsPage()
        ' The edit page is the session's first request here, with no handshake page opened
        ' beforehand.
        Dim browser As New Browser()
        browser.Get("/admin/users/edit.aspx")
        ' The tab strip is the event target and "1" is its event argument. The response replaces
        ' browser.Page, which the next two asserts read.
        browser.PostBack("/admin/users/edit.aspx", "RadTabStrip1", "__EVENTARGUMENT", "1")
        Assert.Contains("<div id=""MiscellaneousPage"">", browser.Page)
        Assert.Contains("id=""PasswordVisibilityRadio""", browser.Page)
    End Sub

    ''' <summary>
    ''' A trial key is posted, and the test checks that no column of SystemSettings picked it up.
    ''' </summary>
    <Fact>
    Public Sub TheTrialPageAcceptsNoKey()
        Dim browser As New Browser()
        browser.Get("/passwords/handshake/handshakealert.aspx")
        browser.Get("/admin/licenses/extendtrial.aspx")
        browser.PostBack("/admin/licenses/extendtrial.aspx", "SaveButton", "TrialKey", "TRIAL-KEY-1234")
        ' OK means the page answered in place rather than redirecting.
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        ' s::text turns each whole row into text, so the LIKE searches every column at once.
        ' count(*) comes back as a bigint, hence 0L.
        Assert.Equal(0L, Database.Scalar("SELECT count(*) FROM systemsettings s WHERE s::text LIKE '%TRIAL-KEY-1234%'"))
    End Sub

End Class
