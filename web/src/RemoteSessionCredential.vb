''' <summary>Remote-session credentials: which password the launcher uses for which hosts.</summary>
Partial Public Class RemoteSessionCredential

    ''' <summary>
    ''' One credential by ID, or the credentials whose filter covers a host (name with * wildcards,
    ''' comma-separated types and operating systems, connection type and port), with the password's
    ''' list, user name and the launcher URL (empty when the user has no launcher API key).
    ''' </summary>
    Public Shared Function QueryRemoteSessionCredentials(ByVal CredentialID As String, ByVal HostName As String, ByVal HostType As String, ByVal OperatingSystem As String, ByVal RemoteConnectionType As String, ByVal RemoteConnectionPortNumber As String, ByVal RemoteConnectionParameters As String) As DataTable
        Dim credentials As DataTable = Database.Query("SELECT RemoteSessionCredentials.*, Passwords.UserName, Passwords.PasswordListID, PasswordLists.PasswordList, PasswordLists.TreePath, PasswordLists.ProvideAccessReason FROM [RemoteSessionCredentials] " &
            "INNER JOIN [Passwords] ON Passwords.PasswordID = RemoteSessionCredentials.PasswordID INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID WHERE (@p0 = 0 OR RemoteSessionCredentials.CredentialID = @p0)", CInt(Val(CredentialID)))
        Dim listed = Function(csv As Object, value As String) csv.ToString() = "" OrElse csv.ToString().Split(","c).Contains(value)
        If CredentialID = "" Then
            For Each credential As DataRow In credentials.Rows.Cast(Of DataRow)().ToList()
                If Not (HostName Like credential("HostName").ToString().Replace("%", "*") AndAlso listed(credential("HostType"), HostType) AndAlso listed(credential("OperatingSystem"), OperatingSystem) AndAlso
                        credential("RemoteConnectionType").ToString() = RemoteConnectionType AndAlso credential("RemoteConnectionPortNumber").ToString() = RemoteConnectionPortNumber) Then credential.Delete()
            Next
            credentials.AcceptChanges()
        End If
        Dim apiKey As String = ""
        Dim keys As DataTable = Database.Query("SELECT RemoteSessionAPIKey FROM [UserAccounts] WHERE UserID = @p0", Database.ForUser())
        If keys.Rows.Count > 0 Then apiKey = Crypto.Decrypted(keys, "RemoteSessionAPIKey").Rows(0)(0).ToString()
        credentials.Columns.Add("LaunchURL", GetType(String))
        For Each credential As DataRow In credentials.Rows
            ' The launcher is handed the site, the user (XOR-encoded, as its API call expects), the host and the credential.
            If apiKey <> "" Then credential("LaunchURL") = "rsl://launch?site=" & HttpUtility.UrlEncode(CStr(HttpContext.Current.Session("SiteURL"))) & "&user=" & Crypto.XOREncryption("9119", HttpContext.Current.Session("UserID")) &
                "&host=" & HttpUtility.UrlEncode(HostName) & "&type=" & RemoteConnectionType & "&port=" & RemoteConnectionPortNumber & "&parameters=" & HttpUtility.UrlEncode(RemoteConnectionParameters) & "&credential=" & credential("CredentialID").ToString()
        Next
        Return credentials
    End Function

    Public Shared Sub UpdateRemoteSessionCredential(ByVal CredentialID As String, ByVal Description As String, ByVal HostName As String, ByVal HostTypes As String, ByVal OperatingSystems As String, ByVal RemoteConnectionType As String, ByVal RemoteConnectionPortNumber As String, ByVal PasswordID As String)
        Database.Execute("UPDATE [RemoteSessionCredentials] SET Description = @p1, HostName = @p2, HostType = @p3, OperatingSystem = @p4, RemoteConnectionType = @p5, RemoteConnectionPortNumber = @p6, PasswordID = @p7 WHERE CredentialID = @p0",
                         CInt(CredentialID), Description, HostName, HostTypes, OperatingSystems, RemoteConnectionType, CInt(Val(RemoteConnectionPortNumber)), CInt(PasswordID))
        Audit.AddAuditing("Remote Session Credential Updated", "The Remote Session Credential '" & Description & "' was updated.", 0, CInt(PasswordID))
    End Sub

End Class
