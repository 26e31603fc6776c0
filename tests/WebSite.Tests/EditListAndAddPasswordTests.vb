''' <summary>~/passwords/shared/editpasswordlist.aspx (072): loading a list's settings and saving them.</summary>
<Collection("site")>
Public Class EditListAndAddPasswordTests

    Private Const Url As String = "/passwords/shared/editpasswordlist.aspx"

    <Fact>
    Public Sub EditingAListWithoutOneChosenFindsNoRecord()
        Dim browser As New Browser()
        browser.Get(Url)
        Assert.Equal(Net.HttpStatusCode.Found, browser.Status)
        Assert.EndsWith("/error/recordnotfound.aspx", browser.Location)
    End Sub

    ''' <summary>
    ''' A list of the admin's with API rights as the API (034) stores them: AES of "ID¿Retrieve:Update:Add:History:Blank:BlankGeneric"
    ''' (True:False:True:False:False:True) under the repository's key; chosen for the session through the home search grid's row menu.
    ''' </summary>
    Private Shared Function Open(ByRef listId As Integer) As Browser
        Dim title As String = "EditList-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The page lists every generator with its description (as the generators page writes it; a row added elsewhere may lack one).
        Database.Scalar("UPDATE passwordgenerators SET generatordescription = '' WHERE generatordescription IS NULL")
        listId = CInt(Database.Scalar($"INSERT INTO passwordlists (passwordlist, description, treepath, passwordstrengthpolicyid, passwordgeneratorid, passwordresetschedule, authorisedapicalls) VALUES ('L{title}', 'about {title}', '\L{title}', 1, 0, '00:00', decode('128f560f875071e5b831a5653de13af21c58c232ad9df8029bf62bb69ae664854587dcb1dfd370620ac876c1e803877e4edae8f37cf67fa04db218e0d00ab564a440a307560554356cbfe56aa081b205025541aa569062ab539a2c0717985834', 'hex')) RETURNING passwordlistid"))
        Database.Scalar($"INSERT INTO passwordlistsacl (passwordlistid, userid, permissions) VALUES ({listId}, 'SECURITY\admin', 'A'); INSERT INTO passwordlistcolumns (passwordlistid) VALUES ({listId});
            INSERT INTO passwordlistcolumnsettings (passwordlistid, username_settings, genericfield1_settings) VALUES ({listId}, 'True;True;;;;;;', 'True;False;Colour;1;;;;False');
            INSERT INTO passwords (title, username, passwordlistid) VALUES ('{title}', 'u', {listId})")
        Dim browser As New Browser()
        browser.OpenListSettings(title)
        Return browser
    End Function

    <Fact>
    Public Sub LoadingShowsTheListsSettingsAndApiRights()
        Dim listId As Integer
        Dim page As String = Open(listId).Page
        Assert.Contains($"value=""L", page)
        Assert.Matches("<input[^>]*id=""API_RetrievePasswords""[^>]*checked", page)
        Assert.DoesNotMatch("<input[^>]*id=""API_UpdatePasswords""[^>]*checked", page)
        Assert.Matches("<input[^>]*id=""API_ReturnBlankPasswordsGenericFields""[^>]*checked", page)
        Assert.Matches("id=""GenericField1Textbox""[^>]*value=""Colour""|value=""Colour""[^>]*id=""GenericField1Textbox""", page)
    End Sub

    ''' <summary>Saving writes the list's settings, its column settings and visible columns, and its API rights in the form the API reads (the page reads them back).</summary>
    <Fact>
    Public Sub SavingWritesTheSettingsThatLoadingReadsBack()
        Dim listId As Integer
        Dim browser As Browser = Open(listId)
        browser.PostBack(Url, "SaveButton", "PasswordList", $"Renamed{listId}", "UserNameCheckBox", "on", "GenericField1CheckBox", "on", "GenericField1Textbox", "Size", "API_UpdatePasswords", "on")
        Assert.Contains("PasswordListSettingsSaved(", browser.Page)
        Assert.Equal($"Renamed{listId}", CStr(Database.Scalar($"SELECT passwordlist FROM passwordlists WHERE passwordlistid = {listId}")))
        Assert.StartsWith("True;False;Size;", CStr(Database.Scalar($"SELECT genericfield1_settings FROM passwordlistcolumnsettings WHERE passwordlistid = {listId}")))
        Assert.Equal(True, Database.Scalar($"SELECT username_visible AND genericfield1_visible AND NOT description_visible FROM passwordlistcolumns WHERE passwordlistid = {listId}"))
        Dim page As String = browser.Get(Url)
        Assert.Matches("<input[^>]*id=""API_UpdatePasswords""[^>]*checked", page)
        Assert.DoesNotMatch("<input[^>]*id=""API_RetrievePasswords""[^>]*checked", page)
    End Sub

    ''' <summary>Copying settings from another list takes its name and description, as the SystemSettings' CopyTemplateFields asks.</summary>
    <Fact>
    Public Sub CopyingFromAnotherListTakesItsNameAndDescription()
        Dim sourceId, listId As Integer
        Open(sourceId)
        Dim browser As Browser = Open(listId)
        browser.PostBack(Url, "CopyPasswordList", "CopyPasswordList", CStr(sourceId))
        Dim source As String = CStr(Database.Scalar($"SELECT passwordlist FROM passwordlists WHERE passwordlistid = {sourceId}"))
        Assert.Matches($"value=""{source}""[^>]*id=""PasswordList""", browser.Page)
        Assert.Matches($"value=""about {source.Substring(1)}""[^>]*id=""Description""", browser.Page)
    End Sub

    ''' <summary>Going back to no list to copy from clears the set-expiry days the other list brought.</summary>
    <Fact>
    Public Sub ClearingTheListToCopyFromClearsItsSetExpiryDays()
        Dim sourceId, listId As Integer
        Open(sourceId)
        Database.Scalar($"UPDATE passwordlists SET setexpirydate = 30 WHERE passwordlistid = {sourceId}")
        Dim browser As Browser = Open(listId)
        browser.PostBack(Url, "CopyPasswordList", "CopyPasswordList", CStr(sourceId))
        browser.PostBack(Url, "CopyPasswordList", "CopyPasswordList", "0")
        browser.PostBack(Url, "SaveButton")
        Assert.Contains("PasswordListSettingsSaved(", browser.Page)
        Assert.Equal(0, CInt(Database.Scalar($"SELECT setexpirydate FROM passwordlists WHERE passwordlistid = {listId}")))
    End Sub

    ''' <summary>With the SystemSettings' APR_Shared_Enabled, a shared list's password resets can be turned on.</summary>
    <Fact>
    Public Sub PasswordResetsCanBeTurnedOnForASharedList()
        Dim listId As Integer
        Dim page As String = Open(listId).Page
        Assert.DoesNotMatch("<input[^>]*id=""PasswordResetEnabled""[^>]*disabled", page)
        Assert.DoesNotContain("have disabled this feature", page)
    End Sub

    ''' <summary>Page_Load runs once, so 072 offers each list once to copy from, and 095 each host type once.</summary>
    <Fact>
    Public Sub EachListAndHostTypeIsOfferedOnce()
        Dim listId As Integer
        Dim browser As Browser = Open(listId)
        Assert.Single(Regex.Matches(Regex.Match(browser.Page, "id=""CopyPasswordList""[\s\S]*?</select>").Value, $"value=""{listId}"""))
        Assert.Single(Regex.Matches(browser.Get("/passwords/hosts/default.aspx"), ">\s*Linux\s*</option>"))
    End Sub

End Class
