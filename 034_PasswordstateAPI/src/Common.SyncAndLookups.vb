' Shared helpers on Common that work against the Passwordstate SQL database named by the
' "PasswordstateConnectionString" setting: they queue subscriber emails for password events, check
' whether a password is ready for Active Directory synchronisation, set a new password in Active
' Directory, push a changed password into SystemSettings and PrivilegedAccounts, and run
' single-value lookups. Each method opens and closes its own connection, so no connection or
' reader is shared between calls. Stored secrets are written through Crypto.AES_Encrypt and read
' back through Crypto.AES_Decrypt, so both sides must use the same Crypto routines.
' PasswordReadyADSync reports each problem through ShowHttpResponseMessage and returns a flag.
' SynchronizeAccount does not throw; it records failures with AddAuditing and returns False.
Imports System.Web.Http
Imports System.Net
Imports System.Net.Http
Imports System.Data
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports PasswordstateAPI.Passwordstate
Imports System.IO
Imports System.Linq
Imports System.Web
Imports System.DirectoryServices
Imports System.Configuration
Imports System.Data.OleDb

Partial Public Class Common

#Region "Common PasswordList Functions"

    ''' <summary>
    ''' Queues one email per recipient row through QueueEmail, but only when the EmailTemplates row
    ''' for Category is enabled. Recipients come from two separate queries: one on the password
    ''' list's ACL and one on the single password's ACL. UNION removes duplicates only within one
    ''' query, so a user returned by both queries is passed to QueueEmail once for each query.
    ''' </summary>
    Public Shared Sub NotifySubscribers(Category As String, PasswordListID As Integer, PasswordList As String, PasswordID As Integer, Title As String, FromFirstName As String, FromSurname As String)

        Dim SqlQuery As String = ""
        ' Starts as False, so a Category with no EmailTemplates row sends nothing.
        Dim EmailTemplateEnabled As Boolean = False

        ' First check to see if the Email template has been enabled, if not, just return
        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT Enabled From [EmailTemplates] WHERE Category = @Category"
            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@Category", Category)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    ' If several template rows share the Category, the last row read decides.
                    EmailTemplateEnabled = CBool(reader("Enabled"))
                End While
            End If
            reader.Dispose()

        End Using

        ' If the Email Template is not enabled, get out of here
        If EmailTemplateEnabled = False Then Return


        ' First Find All Users with Permissions (not Administrators) at the PasswordList Level, which are either members of a Security Group, OR individual People
        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            ' The list-level recipient query is the UNION of two halves: users who reach the list
            ' through a security group, and users named directly in the list ACL.
            SqlQuery = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
            SqlQuery += "FROM [SecurityGroupsMembership] "
            ' The RIGHT OUTER JOINs keep ACL rows that have no matching membership. The WHERE
            ' clause then requires a non-null SecurityGroupID and an email address, so only
            ' group-granted users who have an address remain.
            SqlQuery += "RIGHT OUTER JOIN [UserAccounts] ON SecurityGroupsMembership.UserID = UserAccounts.UserID "

            ' First Add all Users from Security Groups
            SqlQuery += "RIGHT OUTER JOIN [PasswordListsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordListsACL.SecurityGroupID "
            SqlQuery += "WHERE (PasswordListsACL.SecurityGroupID Is Not NULL) AND (PasswordListsACL.PasswordListID = @PasswordListID) "
            ' Null and empty addresses are filtered out here, so every row passed to QueueEmail
            ' has a non-empty address. ACL entries with Permissions 'G' are excluded in both
            ' halves of this query.
            SqlQuery += "AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '') AND (PasswordListsACL.Permissions <> 'G') "

            SqlQuery += "UNION "

            ' Second Add all Users from individual user accounts
            SqlQuery += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
            SqlQuery += "FROM [PasswordLists] INNER JOIN [PasswordListsACL] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID INNER JOIN "
            SqlQuery += "[UserAccounts] ON PasswordListsACL.UserID = UserAccounts.UserID "
            SqlQuery += "WHERE (PasswordLists.PasswordListID = @PasswordListID) "
            SqlQuery += "AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '') AND (PasswordListsACL.Permissions <> 'G')"

            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()

                    ' The comparison is exact and case-sensitive. For "Password Deleted" the
                    ' password ID argument is an empty string; every other category passes
                    ' CStr(PasswordID), for example "42".
                    If Category = "Password Deleted" Then
                        QueueEmail(Category, CStr(reader("UserID")), reader("EmailAddress").ToString, reader("FirstName").ToString, PasswordList, Title, "", "", "", "", CStr(PasswordListID), "", FromFirstName, FromSurname)
                    Else
                        QueueEmail(Category, CStr(reader("UserID")), reader("EmailAddress").ToString, reader("FirstName").ToString, PasswordList, Title, "", "", "", "", CStr(PasswordListID), CStr(PasswordID), FromFirstName, FromSurname)
                    End If
                End While
            End If
            reader.Dispose()

        End Using


        ' Then Find All Users with Permissions (not Administrators) at the Password Level, which are either members of a Security Group, OR individual People
        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            ' The password-level query has the same two-part shape, keyed on
            ' PasswordsACL.PasswordID. Unlike the list-level query, it has no Permissions filter,
            ' so every ACL entry on the password counts.
            SqlQuery = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
            SqlQuery += "FROM [SecurityGroupsMembership] "
            SqlQuery += "RIGHT OUTER JOIN [UserAccounts] ON SecurityGroupsMembership.UserID = UserAccounts.UserID "

            ' First Add all Users from Security Groups
            SqlQuery += "RIGHT OUTER JOIN [PasswordsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordsACL.SecurityGroupID "
            SqlQuery += "WHERE (PasswordsACL.SecurityGroupID Is Not NULL) AND (PasswordsACL.PasswordID = @PasswordID) "
            SqlQuery += "AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '') "

            SqlQuery += "UNION "

            ' Second Add all Users from individual user accounts
            SqlQuery += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
            SqlQuery += "FROM [UserAccounts] "
            SqlQuery += "INNER JOIN [PasswordsACL] ON UserAccounts.UserID = PasswordsACL.UserID "
            SqlQuery += "WHERE (PasswordsACL.UserID Is Not NULL) AND (PasswordsACL.PasswordID = @PasswordID) "
            SqlQuery += "AND (UserAccounts.EmailAddress IS NOT NULL) AND (UserAccounts.EmailAddress <> '')"

            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@PasswordID", PasswordID)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()

                    ' Same category branch as in the list-level loop, so both recipient sets
                    ' receive identical arguments apart from the recipient's own fields.
                    If Category = "Password Deleted" Then
                        QueueEmail(Category, CStr(reader("UserID")), reader("EmailAddress").ToString, reader("FirstName").ToString, PasswordList, Title, "", "", "", "", CStr(PasswordListID), "", FromFirstName, FromSurname)
                    Else
                        QueueEmail(Category, CStr(reader("UserID")), reader("EmailAddress").ToString, reader("FirstName").ToString, PasswordList, Title, "", "", "", "", CStr(PasswordListID), CStr(PasswordID), FromFirstName, FromSurname)
                    End If

                End While
            End If
            reader.Dispose()

        End Using

    End Sub

    ''' <summary>
    ''' Starts at True and lets every check run independently. Each failed check sets the result to
    ''' False and sends a Forbidden response with the last argument False, so one call can produce
    ''' several messages. The checks cover column visibility for the list, the password's reset
    ''' flag, the UserName format and the account type. If the list has no settings row, a NotFound
    ''' response is sent with True, and this function leaves the result unchanged on that path.
    ''' </summary>
    Public Shared Function PasswordReadyADSync(PasswordID As Integer, PasswordListID As Integer) As Boolean

        Dim SqlQuery As String = ""
        Dim ReadyForSync As Boolean = True

        ' Lets get the column settings for the password list
        Dim PasswordListColumnSettingsList As New List(Of PasswordListColumnSettings)

        ' Only item 0 of this list is read below, so it must hold at least one entry whenever the
        ' settings table has rows for this list.
        PasswordListColumnSettingsList = QueryPasswordListColumnSettings(PasswordListID)

        ' First check for active directory sync requirements
        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT * "
            SqlQuery += "FROM [PasswordListColumnSettings] "
            SqlQuery += "WHERE (PasswordListID = @PasswordListID) "

            Dim cmd As New SqlCommand(SqlQuery, sqlConnection)
            cmd.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            Dim PasswordListColumnSettingsReader As SqlDataReader = cmd.ExecuteReader()
            ' This reader decides only whether settings exist and how often the checks repeat; the
            ' checks run once for each row it returns.
            If PasswordListColumnSettingsReader.HasRows Then

                While PasswordListColumnSettingsReader.Read()

                    ' Check to see that Account Type column is visible
                    If PasswordListColumnSettingsList.Item(0).AccountType_Visible = CBool("False") Then
                        ReadyForSync = False
                        ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("Account Type field not visible"), False)
                    End If

                    ' Check to see that UserName column is visible
                    If PasswordListColumnSettingsList.Item(0).UserName_Visible = CBool("False") Then
                        ReadyForSync = False
                        ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("UserName field not visible"), False)
                    End If

                    ' Check to see if Reset Password option hasn't been set
                    Using sqlConnection2 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                        sqlConnection2.Open()

                        SqlQuery = "SELECT Passwords.PasswordResetEnabled, Passwords.UserName, AccountTypes.AccountType "
                        SqlQuery += "FROM [Passwords] "
                        ' The FULL OUTER JOIN, filtered by PasswordID, still returns a password
                        ' whose AccountTypeID has no match. Its AccountType is then null, ToString
                        ' gives "", and the account type check below fails.
                        SqlQuery += "FULL OUTER JOIN [AccountTypes] ON AccountTypes.AccountTypeID = Passwords.AccountTypeID "
                        SqlQuery += "WHERE (PasswordID = @PasswordID) "

                        Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection2)
                        sqlCmd.Parameters.AddWithValue("@PasswordID", PasswordID)

                        Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
                        If reader.HasRows Then

                            ' Check to see if the UserName is in the proper format
                            While reader.Read()

                                ' The reset flag is compared with the string "False" rather than
                                ' tested as a Boolean.
                                If reader("PasswordResetEnabled") = "False" Then
                                    ReadyForSync = False
                                    ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("Password Reset Not Enabled"), False)
                                End If

                                If reader("UserName").ToString.Contains("\") = False Then
                                    ReadyForSync = False
                                    ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("UserName in wrong format"), False)
                                End If

                                ' Lowercasing lets "Windows" and "Active Directory" pass in any
                                ' casing. Any other value, including the empty string from a
                                ' missing account type, fails.
                                If (reader("AccountType").ToString.ToLower = "windows" Or reader("AccountType").ToString.ToLower = "active directory") = False Then
                                    ReadyForSync = False
                                    ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("Account Type Value Not corrct"), False)
                                End If

                            End While

                        End If
                        reader.Dispose()

                    End Using

                End While

            Else
                ' If we get here, then we didn't find the PasswordListID in PasswordListColumnSettings, which really should not happen
                ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("PasswordListID '{0}' Not Found in the the database table PasswordListColumnSettings.", PasswordListID), True)
            End If
            PasswordListColumnSettingsReader.Dispose()

        End Using

        ' False if any single check failed, even though every message was already sent.
        Return ReadyForSync

    End Function

    ''' <summary>
    ''' Binds to the directory at FQDN with the privileged credentials, finds the user, and calls
    ''' SetPassword with NewPassword. Returns True only when that call completes. Any exception
    ''' along the way, including a failed bind or search, is recorded in auditing as "Password Reset
    ''' Failed" with the UserName, CombinedTreePath and FQDN, and the function returns False.
    ''' </summary>
    Public Shared Function SynchronizeAccount(PasswordID As Integer, Title As String, UserName As String, NewPassword As String, PasswordListID As Integer, PasswordList As String, CombinedTreePath As String, FQDN As String, ADDomainLDAP As String, PrivilegedAccountUserName As String, PrivilegedAccountPassword As String) As Boolean

        Dim SyncSuccessful As Boolean = False
        Dim ErrorMessage As String = ""
        Dim UserAccountName As String = UserName

        Try
            If UserName.Contains("\") Then
                ' Keeps only the part after the first backslash: "CORP\jsmith" becomes "jsmith",
                ' and "A\B\C" becomes "B". A name without a backslash is used unchanged.
                UserAccountName = UserName.Split("\"c)(1)
            End If

            ' The search root is the domain named by FQDN. AuthenticationTypes.Secure makes the
            ' bind use negotiated Windows authentication with the supplied privileged account.
            Using entry As New DirectoryEntry("LDAP://" & FQDN, PrivilegedAccountUserName, PrivilegedAccountPassword, AuthenticationTypes.Secure)

                Dim adSearcher As New DirectorySearcher(entry)

                ' A name with an at sign is searched by userPrincipalName, any other by SAMAccountName.
                If Not UserName.Contains("@") Then
                    adSearcher.Filter = "(SAMAccountName=" & UserAccountName & ")"
                End If
                If UserName.Contains("@") Then
                    adSearcher.Filter = "(userPrincipalName=" & UserName & ")"
                End If

                ' Only cn is requested, because the result is used just to bind to the user object
                ' through GetDirectoryEntry.
                adSearcher.PropertiesToLoad.Add("cn")

                ' When nothing matches, FindOne returns Nothing and the member call raises an
                ' exception. The Catch block turns that into an audited False.
                Dim userEntry As DirectoryEntry = adSearcher.FindOne.GetDirectoryEntry()

                userEntry.AuthenticationType = AuthenticationTypes.Secure
                Dim objArguments As Object() = {NewPassword}
                ' The ADSI SetPassword method sets the password without the old value, so the
                ' privileged account must hold reset-password rights on the target user.
                userEntry.Invoke("SetPassword", objArguments)
                ' Reached only if Invoke returned without throwing; an exception skips this line
                ' and goes straight to the Catch block.
                SyncSuccessful = True

                userEntry.Close()
                userEntry = Nothing
                adSearcher.Dispose()
                adSearcher = Nothing

            End Using

        Catch excep As Exception

            ' The audit text carries the user name, tree path, domain and exception message, but
            ' never NewPassword.
            ErrorMessage = "The Web API (WebAPI) failed to reset the password '" & UserName & "' (" & CombinedTreePath & ") with the Active Directory domain '" & FQDN & "'. Error = " & excep.Message.ToString

            ' Log exception to Auditing
            AddAuditing("Password Reset Failed", ErrorMessage, PasswordListID, PasswordID, 2, "", "WebAPI", "Web API", "Account")

            ' Return False and Exit this Function
            Return False
        End Try

        Return SyncSuccessful

    End Function

    ''' <summary>
    ''' Used when a Web API user's password changes. When ADAccount is True, the new password is
    ''' re-encrypted into SystemSettings if UserName matches the stored sync account or the proxy
    ''' account. The PrivilegedAccounts row with this PasswordID is then updated whether or not
    ''' ADAccount is set. The stored names are read from the in-memory SystemSettings values, not
    ''' from the database.
    ''' </summary>
    Public Shared Sub UpdateSystemSettingsAndPrivilegedAccountsPasswords(PasswordID As String, UserName As String, Password As String, ADAccount As Boolean)

        ' this is called via the ChangeWebAPIUser and ResetWebAPIUser APIs. Not sure what value passing in PasswordID currently serves, 
        ' but we need to update Privileged Account in this function to ensure all AD Accounts are synchronised
        Dim SqlQuery As String = ""

        ' If the Active Directory Account used for the sync with AD has been changed, then make the change here also
        If ADAccount = True Then
            ' The comparison is exact and case-sensitive: "CORP\svc" matches only when
            ' MB_DomainName is "CORP" and MB_UserName is "svc".
            If UserName = SystemSettings.MB_DomainName & "\" & SystemSettings.MB_UserName Then
                Using cn As OleDbConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                    ' This UPDATE has no WHERE clause, so it applies to every row in
                    ' SystemSettings.
                    SqlQuery = "UPDATE [SystemSettings] SET MB_Password = ?"
                    Dim cmd As New OleDbCommand(SqlQuery, cn)
                    ' The value is stored encrypted, so anything reading MB_Password must decrypt
                    ' it with Crypto.AES_Decrypt.
                    cmd.Parameters.AddWithValue("MB_Password", Crypto.AES_Encrypt(Password))

                    cn.Open()
                    cmd.ExecuteNonQuery()
                    cn.Close()

                    cmd.Dispose()
                    cn.Dispose()

                End Using
            End If

            ' Same for the Proxy Account used for sending email
            If UserName = SystemSettings.ProxyUserName Then
                Using cn As OleDbConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                    ' Like the sync account update, this applies to every SystemSettings row.
                    SqlQuery = "UPDATE [SystemSettings] SET ProxyPassword = ?"
                    Dim cmd As New OleDbCommand(SqlQuery, cn)
                    cmd.Parameters.AddWithValue("ProxyPassword", Crypto.AES_Encrypt(Password))

                    cn.Open()
                    cmd.ExecuteNonQuery()
                    cn.Close()

                    cmd.Dispose()
                    cn.Dispose()

                End Using
            End If
        End If

        ' Next find all passwords in the Privileged Accounts area that match the account being changed, and change their password also

        ' First make sure the PrivilegedAccounts table is updated
        Using cn As OleDbConnection = New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            ' OleDb binds ? placeholders by position and ignores parameter names. The parameters
            ' must therefore be added as Password first and PasswordID second.
            SqlQuery = "UPDATE [PrivilegedAccounts] SET Password = ? "
            SqlQuery += "WHERE (PasswordID = ?)"

            Dim cmd As New OleDbCommand(SqlQuery, cn)
            cmd.Parameters.AddWithValue("Password", Crypto.AES_Encrypt(Password))
            ' PasswordID arrives as a String, so the database converts it for the comparison with
            ' the PasswordID column.
            cmd.Parameters.AddWithValue("PasswordID", PasswordID)

            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()

            cmd.Dispose()
            cn.Dispose()

        End Using

    End Sub

    ''' <summary>
    ''' Keeps the stored sync and proxy passwords, and matching privileged accounts, in step with a
    ''' changed password. Unlike the other overload, it reads the current account names straight
    ''' from SystemSettings in the database and matches privileged accounts by UserName instead of
    ''' by PasswordID.
    ''' </summary>
    Public Shared Sub UpdateSystemSettingsAndPrivilegedAccountsPasswords(UserName As String, Password As String)

        ' this is called to assist in keeping both the sync and proxy account passwords in the DB in sync
        Dim SqlQuery As String = ""

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT MB_UserName, MB_DomainName, ProxyUserName FROM [SystemSettings]"
            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()

                    ' If the Active Directory Account used for the sync with AD has been changed, then make the change here also
                    If UserName = reader("MB_DomainName").ToString & "\" & reader("MB_UserName").ToString Then
                        ' A separate connection is used because the SystemSettings reader still
                        ' holds the outer connection open.
                        Dim cn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                        SqlQuery = "UPDATE [SystemSettings] SET MB_Password = @MB_Password"
                        Dim cmd As New SqlCommand(SqlQuery, cn)
                        cmd.Parameters.AddWithValue("@MB_Password", Crypto.AES_Encrypt(Password))

                        ' The Using block closes this connection as soon as the single UPDATE
                        ' finishes.
                        Using cn
                            cn.Open()
                            cmd.ExecuteNonQuery()
                        End Using
                    End If

                    ' Same for the Proxy Account used for sending email
                    If UserName = reader("ProxyUserName").ToString Then
                        Dim cn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                        SqlQuery = "UPDATE [SystemSettings] SET ProxyPassword = @ProxyPassword"
                        Dim cmd As New SqlCommand(SqlQuery, cn)
                        cmd.Parameters.AddWithValue("@ProxyPassword", Crypto.AES_Encrypt(Password))

                        Using cn
                            cn.Open()
                            cmd.ExecuteNonQuery()
                        End Using
                    End If

                End While
            End If
            reader.Dispose()
        End Using


        ' Next find all passwords in the Privileged Accounts area that match the account being changed, and change their password also
        Dim PrivilegedAccountDetails As New DataTable
        ' Empty ID and description with True loads every privileged account ordered by
        ' Description, skipping the row with PrivilegedAccountID 0. The secrets are decrypted
        ' during the load, but only UserName is read here.
        PrivilegedAccountDetails = QueryPrivilegedAccount("", "", True)

        For Each row As DataRow In PrivilegedAccountDetails.Rows
            ' The UPDATE is keyed on UserName, so one run changes every row with that name. If
            ' several rows share the name, the same UPDATE runs once for each of them.
            If UserName = row("UserName").ToString Then
                Dim cn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                SqlQuery = "UPDATE [PrivilegedAccounts] SET Password = @Password "
                SqlQuery += "WHERE (UserName = @UserName)"

                Dim cmd As New SqlCommand(SqlQuery, cn)
                cmd.Parameters.AddWithValue("@Password", Crypto.AES_Encrypt(Password))
                cmd.Parameters.AddWithValue("@UserName", UserName)

                Using cn
                    cn.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End If
        Next
        PrivilegedAccountDetails.Dispose()

    End Sub

#End Region

#Region "Query Functions"

    ''' <summary>
    ''' Returns a DataTable with nine fixed columns and decrypts Password, PassPhrase and PrivateKey
    ''' on the way in. Empty ID and empty description load all rows ordered by Description. An empty
    ''' ID with a description filters by Description. A non-empty ID filters by ID alone and ignores
    ''' Description. No match gives an empty table with the same columns.
    ''' </summary>
    Public Shared Function QueryPrivilegedAccount(PrivilegedAccountID As String, Description As String, ExcludeNotRequiredRecord As Boolean) As DataTable

        Dim SqlQuery As String = ""
        Dim PrivilegedAccountsDataTable As New DataTable
        ' Columns.Add returns the new DataColumn, so its type is set in the same statement. The
        ' typed Int32 and Boolean columns convert the raw reader values when rows are added.
        PrivilegedAccountsDataTable.Columns.Add("PrivilegedAccountID").DataType = GetType(System.Int32)
        PrivilegedAccountsDataTable.Columns.Add("Description")
        PrivilegedAccountsDataTable.Columns.Add("UserName")
        PrivilegedAccountsDataTable.Columns.Add("Password")
        PrivilegedAccountsDataTable.Columns.Add("PasswordID").DataType = GetType(System.Int32)
        PrivilegedAccountsDataTable.Columns.Add("ADAccount").DataType = GetType(System.Boolean)
        PrivilegedAccountsDataTable.Columns.Add("KeyType")
        PrivilegedAccountsDataTable.Columns.Add("PassPhrase")
        PrivilegedAccountsDataTable.Columns.Add("PrivateKey")

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            If Description = "" And PrivilegedAccountID = "" Then
                SqlQuery = "SELECT PrivilegedAccounts.* "
                SqlQuery += "FROM [PrivilegedAccounts] "
                SqlQuery += "ORDER BY PrivilegedAccounts.Description"

            ElseIf PrivilegedAccountID = "" Then

                SqlQuery = "SELECT * FROM [PrivilegedAccounts] WHERE (Description = @Description)"

            Else
                SqlQuery = "SELECT * FROM [PrivilegedAccounts] WHERE PrivilegedAccountID = @PrivilegedAccountID"
            End If

            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            ' The parameter added mirrors the query branch chosen above; the all-rows query gets
            ' no parameter.
            If PrivilegedAccountID <> "" Then
                sqlCmd.Parameters.AddWithValue("@PrivilegedAccountID", PrivilegedAccountID)
            ElseIf Description <> "" Then
                sqlCmd.Parameters.AddWithValue("@Description", Description)
            End If

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    ' With ExcludeNotRequiredRecord True, the row whose ID text is "0" is skipped;
                    ' with False, it is included like any other row.
                    If Not (ExcludeNotRequiredRecord And reader("PrivilegedAccountID").ToString = "0") Then
                        ' The values follow the column order declared above. Each encrypted column
                        ' passes through CheckNullByte before AES_Decrypt, while PasswordID and
                        ' ADAccount are passed as raw reader values into their typed columns.
                        PrivilegedAccountsDataTable.Rows.Add(reader("PrivilegedAccountID"), reader("Description").ToString, reader("UserName").ToString, Crypto.AES_Decrypt(CheckNullByte(reader("Password"))), reader("PasswordID"), reader("ADAccount"), reader("KeyType").ToString, Crypto.AES_Decrypt(CheckNullByte(reader("PassPhrase"))), Crypto.AES_Decrypt(CheckNullByte(reader("PrivateKey"))))
                    End If
                End While
            End If
        End Using

        Return PrivilegedAccountsDataTable

    End Function

    ''' <summary>
    ''' Returns the user's APIKey after AES_Decrypt, passed through ExtractPasswordValue with the
    ''' table, key column, key value and column name. Returns "" when no UserAccounts row matches.
    ''' </summary>
    Public Shared Function QueryUsersAPIKey(UserID As String) As String

        Dim SqlQuery As String = ""
        Dim APIKey As String = ""

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT APIKey FROM [UserAccounts] WHERE UserID = @UserID"
            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@UserID", UserID)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    APIKey = ExtractPasswordValue("UserAccounts", "UserID", UserID, "APIKey", Crypto.AES_Decrypt(CheckNullByte(reader("APIKey"))))
                End While
            End If

        End Using

        Return APIKey

    End Function

    ''' <summary>
    ''' Returns "FirstName Surname" with one space between them, or "" when no user matches. A null
    ''' Surname still leaves the space: FirstName "Ann" gives "Ann ".
    ''' </summary>
    Public Shared Function QueryUserName(UserID As String) As String

        Dim SqlQuery As String = ""
        Dim UserName As String = ""

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT FirstName, Surname FROM [UserAccounts] WHERE UserID = @UserID"
            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@UserID", UserID)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    UserName = reader("FirstName").ToString & " " & reader("Surname").ToString
                End While
            End If

        End Using

        Return UserName

    End Function

    ''' <summary>
    ''' Returns "" when no SecurityGroups row has this ID.
    ''' </summary>
    Public Shared Function QuerySecurityGroupName(SecurityGroupID As String) As String

        Dim SqlQuery As String = ""
        Dim SecurityGroupName As String = ""

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT SecurityGroupName FROM [SecurityGroups] WHERE SecurityGroupID = @SecurityGroupID"
            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@SecurityGroupID", SecurityGroupID)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    SecurityGroupName = reader("SecurityGroupName").ToString
                End While
            End If

        End Using

        Return SecurityGroupName

    End Function

    ''' <summary>
    ''' Returns the ID as text, or "" when no host has this name. If several hosts share the name,
    ''' the last row read wins.
    ''' </summary>
    Public Shared Function QueryHostID(HostName As String) As String

        Dim SqlQuery As String = ""
        Dim HostID As String = ""

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT HostID FROM [Hosts] WHERE HostName = @HostName"
            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@HostName", HostName)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    HostID = reader("HostID").ToString
                End While
            End If

        End Using

        Return HostID

    End Function

    ''' <summary>
    ''' Declared As Object but returns the String built below: the host's OperatingSystem, or ""
    ''' when the HostID is unknown.
    ''' </summary>
    Public Shared Function QueryHostOperatingSystem(HostID As String) As Object

        Dim SqlQuery As String = ""
        Dim OperatingSystem As String = ""

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT OperatingSystem FROM [Hosts] WHERE HostID = @HostID"
            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@HostID", HostID)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    OperatingSystem = reader("OperatingSystem").ToString
                End While
            End If

        End Using

        Return OperatingSystem

    End Function

    ''' <summary>
    ''' Looks up a domain by its NetBIOS name and returns its ID as text, or "" when none matches.
    ''' </summary>
    Public Shared Function QueryADDomainID(ADDomainNetBIOS As String) As String

        Dim SqlQuery As String = ""
        Dim ADDomainID As String = ""

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT ADDomainID FROM [ADDomains] WHERE ADDomainNetBIOS = @ADDomainNetBIOS"
            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@ADDomainNetBIOS", ADDomainNetBIOS)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    ADDomainID = reader("ADDomainID").ToString
                End While
            End If

        End Using

        Return ADDomainID

    End Function

    ''' <summary>
    ''' Returns the AccountType name for the ID, or "" when none matches.
    ''' </summary>
    Public Shared Function QueryAccountType(AccountTypeID As String) As String

        Dim SqlQuery As String = ""
        Dim AccountType As String = ""

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT AccountType FROM [AccountTypes] WHERE AccountTypeID = @AccountTypeID"
            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@AccountTypeID", AccountTypeID)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    AccountType = reader("AccountType").ToString
                End While
            End If

        End Using

        Return AccountType

    End Function

    ''' <summary>
    ''' Returns "0" rather than "" when no AccountTypes row has this name, so callers must test for
    ''' "0" to detect a miss.
    ''' </summary>
    Public Shared Function QueryAccountTypeID(AccountType As String) As String

        Dim SqlQuery As String = ""
        ' "0" is the result whenever the reader returns no rows.
        Dim AccountTypeID As String = "0"

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT AccountTypeID FROM [AccountTypes] WHERE AccountType = @AccountType"
            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@AccountType", AccountType)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    AccountTypeID = reader("AccountTypeID").ToString
                End While
            End If

        End Using

        Return AccountTypeID

    End Function

    ''' <summary>
    ''' Filters on Managed = 1, so a non-empty result means the type exists and is managed. Both an
    ''' unmanaged type and an unknown ID return "".
    ''' </summary>
    Public Shared Function QueryManagedAccountType(AccountTypeID As String) As String

        Dim SqlQuery As String = ""
        Dim AccountType As String = ""

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT AccountType FROM [AccountTypes] WHERE (AccountTypeID = @AccountTypeID) AND (Managed = 1)"
            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@AccountTypeID", AccountTypeID)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    AccountType = reader("AccountType").ToString
                End While
            End If

        End Using

        Return AccountType

    End Function

    ''' <summary>
    ''' Runs the same NetBIOS lookup as QueryADDomainID but returns True when at least one ADDomains
    ''' row matches DomainOrHost, and False otherwise.
    ''' </summary>
    Public Shared Function QueryIfADDomain(DomainOrHost As String) As Boolean

        Dim SqlQuery As String = ""
        Dim IsADDomain As Boolean = False

        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection.Open()

            SqlQuery = "SELECT ADDomainID FROM [ADDomains] WHERE ADDomainNetBIOS = @ADDomainNetBIOS"
            Dim sqlCmd As New SqlCommand(SqlQuery, sqlConnection)
            sqlCmd.Parameters.AddWithValue("@ADDomainNetBIOS", DomainOrHost)

            Dim reader As SqlDataReader = sqlCmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    IsADDomain = True
                End While
            End If
            reader.Dispose()

        End Using

        Return IsADDomain

    End Function

#End Region

End Class
