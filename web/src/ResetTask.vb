''' <summary>The queue of password resets the service carries out.</summary>
Partial Public Class ResetTask

    ''' <summary>
    ''' Queues a reset with the password's secrets and the privileged account's credentials encrypted,
    ''' then audits it (the API's Common.QueueNewResetTask, ported). Nothing is queued for a non-directory
    ''' account without a host and a script.
    ''' </summary>
    Public Shared Sub QueueNewResetTask(ByVal PasswordID As String, ByVal Title As String, ByVal UserName As String, ByVal Description As String, ByVal ExpiryDate As Object, ByVal URL As String, ByVal Password As String, ByVal OldPassword As String, ByVal GenericField1 As Object, ByVal GenericField2 As Object, ByVal GenericField3 As Object, ByVal GenericField4 As Object, ByVal GenericField5 As Object, ByVal GenericField6 As Object, ByVal GenericField7 As Object, ByVal GenericField8 As Object, ByVal GenericField9 As Object, ByVal GenericField10 As Object,
                                        ByVal AccountTypeID As String, ByVal AccountType As String, ByVal Notes As String, ByVal PasswordListID As String, ByVal PasswordList As String, ByVal TreePath As String, ByVal ADAccount As Boolean, ByVal ADDomainNetBIOS As String, ByVal FQDN As String, ByVal ADDomainLDAP As String, ByVal ScheduledReset As Boolean, ByVal ScriptID As String,
                                        ByVal PrivilegedAccountID As String, ByVal HostID As String, ByVal HostName As String, ByVal HostType As String, ByVal OperatingSystem As String, ByVal SQLInstanceName As String, ByVal DatabasePortNumber As String, ByVal RemoteConnectionPortNumber As String, ByVal DelayPasswordResetTasks As String)
        ' Any account type other than "active directory" (compared case-insensitively) needs both
        ' a host and a script, and "" or "0" counts as missing. For example, type "Linux" with
        ' HostID "12" and ScriptID "0" returns here, so nothing is queued or audited.
        If AccountType.ToLower() <> "active directory" AndAlso ({"", "0"}.Contains(HostID) OrElse {"", "0"}.Contains(ScriptID)) Then Exit Sub
        ' Counts the rows already in ResetTasks for this password. The count is stored in the
        ' queue row's Dependencies column.
        Dim dependencies As Integer = CInt(Database.Query("SELECT COUNT(*) AS Dependencies FROM [ResetTasks] WHERE (PasswordID = @p0)", CInt(PasswordID)).Rows(0)("Dependencies"))
        ' Passing True leaves out record 0, and the account's secrets come back in plain text so
        ' they can be re-encrypted below.
        Dim account As DataTable = PrivilegedAccount.QueryPrivilegedAccount(PrivilegedAccountID, "", True)
        ' Reads a field from the last returned row. When no account is found it gives "", so the
        ' user name is stored empty and the secrets become null through the encrypted helper.
        Dim credential = Function(name As String) If(account.Rows.Count = 0, "", account.Rows(account.Rows.Count - 1)(name).ToString())
        ' Empty secrets are stored as null rather than as an encrypted empty string.
        Dim encrypted = Function(value As String) If(value = "", Nothing, Crypto.AES_Encrypt(value))
        ' Null, DBNull or empty fields become null. Any other value is prefixed with the password
        ' ID and "¿", encrypted, and stored as hex with the dashes removed; bytes 0A-1F, for
        ' example, become "0A1F". Password and OldPassword get the same prefix but keep
        ' AES_Encrypt's result as it is, and they are encrypted even when empty.
        Dim generic = Function(value As Object) If(value Is Nothing OrElse IsDBNull(value) OrElse value.ToString() = "", Nothing, BitConverter.ToString(Crypto.AES_Encrypt(PasswordID & "¿" & value.ToString())).Replace("-", ""))
        ' Host fields are filled only for non-directory accounts. This follows the ADAccount flag,
        ' whereas the early exit above follows the AccountType text.
        Dim host As Boolean = Not ADAccount
        ' Values are positional and must match the 45 columns in order. ScriptID is stored as 0
        ' for directory accounts or when it is empty. An empty DatabasePortNumber becomes null,
        ' but non-numeric text makes CInt throw, whereas the remote port uses Val, so blank gives
        ' 0.
        Database.Execute("INSERT INTO [ResetTasksQueue] (QueuedAt, PasswordID, Title, UserName, Description, ExpiryDate, URL, Password, OldPassword, GenericField1, GenericField2, GenericField3, GenericField4, GenericField5, GenericField6, GenericField7, GenericField8, GenericField9, GenericField10, " &
            "AccountTypeID, AccountType, Notes, PasswordListID, PasswordList, TreePath, ADAccount, ADDomainNetBIOS, FQDN, ADDomainLDAP, ScheduledReset, ScriptID, PrivilegedAccountUserName, PrivilegedAccountPassword, KeyType, PassPhrase, PrivateKey, HostID, HostName, HostType, OperatingSystem, SQLInstanceName, DatabasePortNumber, RemoteConnectionPortNumber, DelayPasswordResetTasks, Dependencies) " &
            "VALUES (" & Database.Markers(0, 45) & ")",
            Now, CInt(PasswordID), Title, UserName, Description, If(ExpiryDate Is Nothing OrElse IsDBNull(ExpiryDate), Nothing, ExpiryDate), URL, Crypto.AES_Encrypt(PasswordID & "¿" & Password), Crypto.AES_Encrypt(PasswordID & "¿" & OldPassword),
            generic(GenericField1), generic(GenericField2), generic(GenericField3), generic(GenericField4), generic(GenericField5), generic(GenericField6), generic(GenericField7), generic(GenericField8), generic(GenericField9), generic(GenericField10),
            CInt(Val(AccountTypeID)), AccountType, Notes, CInt(PasswordListID), PasswordList, TreePath, ADAccount, ADDomainNetBIOS, FQDN, ADDomainLDAP, ScheduledReset, If(ADAccount OrElse ScriptID = "", 0, CInt(ScriptID)),
            credential("UserName"), encrypted(credential("Password")), credential("KeyType"), encrypted(credential("PassPhrase")), encrypted(credential("PrivateKey")),
            If(host, CInt(Val(HostID)), 0), If(host, HostName, Nothing), If(host, HostType, Nothing), If(host, OperatingSystem, Nothing), If(host, SQLInstanceName, Nothing), If(host AndAlso DatabasePortNumber <> "", CObj(CInt(DatabasePortNumber)), Nothing), If(host, CObj(CInt(Val(RemoteConnectionPortNumber))), Nothing),
            CInt(Val(DelayPasswordResetTasks)), dependencies)
        ' The audit text names the signed-in user from the FirstName, Surname and UserID values
        ' held in the session.
        Dim session = HttpContext.Current.Session
        ' Joins the tree path and list name without doubling the separator. For example,
        ' "\Servers" with list "Linux" gives "\Servers\Linux", and the root "\" gives "\Linux".
        ' HostID is passed only for host accounts.
        Audit.AddHostAuditing("Password Reset Added to Queue", session("FirstName") & " " & session("Surname") & " (" & session("UserID") & ") updated the Password for account '" & Title & "' (Password List = " & If(TreePath = "\", TreePath, TreePath & "\") & PasswordList & ", UserName = " & UserName &
            If(Description <> "", ", Description = " & Description, "") & "). This resulted in a record being added to the queue to perform appropriate Password Reset tasks. " &
            If(ADAccount, "This account relates to an Active Directory account on the domain " & ADDomainNetBIOS & " (" & FQDN & ").", "This account relates to the Host " & HostName & "."), CInt(PasswordListID), CInt(PasswordID), If(host, HostID, ""))
    End Sub

End Class
