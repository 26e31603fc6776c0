''' <summary>Pages that stand as .aspx markup with a VB CodeFile, compiled by Mono at run time (through
''' stubs/vbnc): each opens at its URL for the signed-in user with its main controls.</summary>
<Collection("site")>
Public Class MarkupPagesTests

    <Theory>
    <InlineData("/admin/encryptionkeys/maintenancemode.aspx", "RadGrid1 MaintenanceButton1 MaintenanceModeTerminate")>
    <InlineData("/admin/backups/settings.aspx", "BackupUserName TestPermissionsButton SaveButton")>
    <InlineData("/admin/browserextension/default.aspx", "RadGrid1 BEAutoLogoutIdle SaveButton")>
    <InlineData("/passwords/shared/queuedpasswordresets.aspx", "QueuedResetsGrid RadGrid2")>
    <InlineData("/passwords/scripts/editscript.aspx", "UpdatedScript ScriptVariables SaveButton")>
    <InlineData("/admin/securityadmins/default.aspx", "RadGrid1 AddButton")>
    <InlineData("/admin/users/importlocalaccounts.aspx", "RadUpload1 SubmitButton")>
    <InlineData("/admin/auditing/default.aspx", "RadGrid1 ActivityTypeComboBox PurgeAuditing")>
    <InlineData("/passwords/shared/emailpasswordlink.aspx", "UserCombobox EmailSubject")>
    <InlineData("/passwords/auditing/default.aspx", "RadGrid1 PasswordListComboBox")>
    <InlineData("/setup/databasesettings.aspx", "DebugLog")>
    <InlineData("/mobile/recyclebin.aspx", "RadGrid1 lblDescription")>
    <InlineData("/passwords/shared/viewdependencies.aspx", "RadGrid1 RadGrid2 HostTypes")>
    <InlineData("/passwords/shared/viewpasswordlistpermissions.aspx", "RadGrid1 GridActionsComboBox")>
    <InlineData("/logins/duoad.aspx", "SendPushButton Timer1")>
    <InlineData("/passwords/shared/edittbapassword.aspx", "SaveButton CancelButton")>
    <InlineData("/upgrades/DefaultHA.aspx", "BeginUpgradeButton BeginUpgradeButton2")>
    <InlineData("/admin/passwords/bulkpermissionspasswords.aspx", "SearchResultsListBox AvailablePasswordLists SaveButton")>
    Public Sub PageOpensWithItsControls(ByVal url As String, ByVal controls As String)
        Dim browser As New Browser()
        ' Each test here visits the handshake alert page with the same Browser before the page
        ' under test.
        browser.Get("/passwords/handshake/handshakealert.aspx")
        Dim page As String = browser.Get(url)
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        ' The controls are given as one space-separated string per case.
        For Each control As String In controls.Split(" "c)
            ' (\w+_)? allows a naming-container prefix, so for example "MainContent_SaveButton"
            ' matches SaveButton.
            Assert.Matches("id=""(\w+_)?" & control & """", page)
        Next
    End Sub

    <Fact>
    Public Sub TheEmailLinkPickerListsTheUserAccountsFromItsDataSource()
        ' SqlDataSource1 in the markup runs against UserAccounts: the signed-in user's address is an option.
        Dim browser As New Browser()
        browser.Get("/passwords/handshake/handshakealert.aspx")
        ' The address is read from the database, so the assertion follows whatever the user row
        ' holds.
        Dim email As String = CStr(Database.Scalar("SELECT emailaddress FROM useraccounts WHERE userid = 'SECURITY\admin'"))
        ' The address must be an option's value, which shows the data source's rows reached the
        ' picker.
        Assert.Contains("<option value=""" & email & """", browser.Get("/passwords/shared/emailpasswordlink.aspx"))
    End Sub

End Class
