Imports System.Net.Mail
Imports System.Net
Imports System.Security.Cryptography
Imports System.Net.Http.Formatting
Imports System.Web
Imports System.Net.Http
Imports System.Web.Http
Imports Moserware.SecretSplitter
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports System.Data.OleDb
Imports PasswordstateAPI.PasswordstateTypes
Imports PasswordstateAPI.Passwordstate
Imports System.Data
Imports System.Configuration
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports System.Web.Http.Results

Partial Public Class Common

    ''' <summary>
    ''' Removes one access entry from a password, or every entry that expires on a password change.
    ''' It chooses the case from which identifiers are filled in, and before deleting it queues an
    ''' email and writes an audit record for each affected user. It finishes by pruning guest access
    ''' on the password list.
    ''' </summary>
    Public Shared Sub RemovePasswordAccess(PasswordACLID As String, PasswordID As Integer, Title As String, PasswordListID As Integer, PasswordList As String, UserID As String, SecurityGroupID As String)
        Dim SqlString As String = ""
        Dim AuditDescription As String = ""
        Dim AccessID As String = ""

        ' Both identifiers empty means no particular entry is targeted. A non-empty UserID takes
        ' priority even when SecurityGroupID is also supplied, so the group branch runs only when
        ' UserID is empty.
        If UserID = "" And SecurityGroupID = "" Then ' Password Change ACL Removal
            AccessID = "Password Change"
        ElseIf UserID <> "" Then ' User ACL Removal
            AccessID = "User"
        Else ' Security Group ACL Removal
            AccessID = "Security Group"
        End If


        If AccessID = "Password Change" Then
            ' AccessExpiresOnPasswordChange 
            Using SQLConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                SQLConnection.Open()

                ' The first half of the union finds users who reach the password through a
                ' security group whose entry is flagged to expire on password change. The second
                ' half finds users whose own entry carries that flag.
                SQLString = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
                SQLString += "FROM [SecurityGroupsMembership] "
                SQLString += "RIGHT OUTER JOIN [UserAccounts] ON SecurityGroupsMembership.UserID = UserAccounts.UserID "
                SQLString += "RIGHT OUTER JOIN [PasswordsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordsACL.SecurityGroupID "
                SQLString += "WHERE (PasswordsACL.SecurityGroupID Is Not NULL) AND (PasswordsACL.PasswordID = ?) AND (PasswordsACL.AccessExpiresOnPasswordChange = 1) "
                ' UNION drops identical rows. A user covered both directly and through a group
                ' therefore gets one email and one audit record, not two.
                SQLString += "UNION "
                SQLString += "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
                SQLString += "FROM [UserAccounts] "
                SQLString += "INNER JOIN [PasswordsACL] ON UserAccounts.UserID = PasswordsACL.UserID "
                SQLString += "WHERE (PasswordsACL.UserID Is Not NULL) AND (PasswordsACL.PasswordID = ?) AND (PasswordsACL.AccessExpiresOnPasswordChange = 1)"
                Dim SQLCommand As New OleDbCommand(SqlString, SQLConnection)
                ' OLE DB binds "?" placeholders by position, not by name. PasswordID is added
                ' twice because the query has two placeholders, one in each half of the union.
                SQLCommand.Parameters.AddWithValue("PasswordID", PasswordID)
                SQLCommand.Parameters.AddWithValue("PasswordID", PasswordID)

                Dim SQLReader As OleDbDataReader = SQLCommand.ExecuteReader()

                If SQLReader.HasRows Then
                    While SQLReader.Read
                        ' The email and the audit record are produced per returned user while the
                        ' reader is still open. They run before any delete, so the names are still
                        ' resolvable.
                        QueueEmail("Password Access Expired - Password Changed", SQLReader("UserID"), SQLReader("EmailAddress").ToString(), SQLReader("FirstName").ToString(), PasswordList, Title, "", "", "", "", "", "", "Passwordstate", "Web API") ' Item No. 30

                        ' Setup our Auditing Description, ready for inserting into the Auditing Database table.	
                        AuditDescription = "The Web API (WebAPI) removed " & SQLReader("FirstName").ToString() & " " & SQLReader("Surname").ToString() & "'s access to the Password called '" & Title & "' (" & PasswordList & ")."
                        ' Only this branch records the PasswordID on the audit row. The user and
                        ' group branches pass 0 in that position.
                        AddAuditing("Access Removed", AuditDescription, PasswordListID, PasswordID, 2, "", "WebAPI", "Web API", "Account")

                    End While
                End If

                SQLReader.Dispose()
                SQLCommand.Dispose()
                SQLConnection.Dispose()
            End Using

            ' Delete the ACL pemission when the Passowrd is changed
            Using SQLConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                Dim SQLCommand As New OleDbCommand(SqlString, SQLConnection)
                ' Runs only after the notification reader has been fully consumed and its
                ' connection disposed. It removes every flagged entry on the password in one
                ' statement, not just those that produced a notification.
                SqlString = "DELETE FROM [PasswordsACL] WHERE (PasswordID = ?) AND (AccessExpiresOnPasswordChange = 1)"
                SQLCommand = New OleDbCommand(SqlString, SQLConnection)
                SQLCommand.Parameters.AddWithValue("PasswordID", PasswordID)
                SQLConnection.Open()
                SQLCommand.ExecuteNonQuery()
                SQLConnection.Close()

                SQLCommand.Dispose()
                SQLConnection.Dispose()
            End Using
        End If

        ' The user branch reads the user's name and email first, then deletes on a second
        ' connection nested inside the first Using block.
        If AccessID = "User" Then
            ' by User
            Using SQLConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                Dim SQLCommand As New OleDbCommand(SqlString, SQLConnection)

                SQLConnection.Open()

                SqlString = "SELECT UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
                SqlString += "FROM [UserAccounts] "
                SqlString += "WHERE (UserAccounts.UserID = ?)"
                SQLCommand = New OleDbCommand(SqlString, SQLConnection)
                ' The "@UserID" name is ignored by OLE DB; the value fills the single "?" by
                ' position.
                SQLCommand.Parameters.AddWithValue("@UserID", UserID)

                Dim SQLReader As OleDbDataReader = SQLCommand.ExecuteReader()

                If SQLReader.HasRows Then
                    While SQLReader.Read
                        ' The UserID argument is passed through, not the column value, because
                        ' this query does not select UserID.
                        QueueEmail("Access to Password Removed", UserID, SQLReader("EmailAddress").ToString(), SQLReader("FirstName").ToString(), PasswordList, Title, "", "", "", "", "", "", "Passwordstate", "Web API") ' Item No. 29

                        ' Setup our Auditing Description, ready for inserting into the Auditing Database table.	
                        AuditDescription = "The Web API (WebAPI) removed " & SQLReader("FirstName").ToString() & " " & SQLReader("Surname").ToString() & "'s access to the Password called '" & Title & "' (" & PasswordList & ")."
                        ' PasswordID is passed as 0 here, unlike the password-change branch, so
                        ' this audit row carries only the list ID.
                        AddAuditing("Access Removed", AuditDescription, PasswordListID, 0, 2, "", "WebAPI", "Web API", "Account")
                    End While
                End If

                SQLReader.Dispose()
                SQLCommand.Dispose()
                SQLConnection.Dispose()

                ' Delete the ACL permission by User
                Using SQLConnection2 As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim SQLCommand2 As New OleDbCommand(SqlString, SQLConnection2)
                    ' All three conditions must match. If PasswordACLID names an entry belonging
                    ' to another user or password, nothing is deleted and no error is raised,
                    ' although the email and audit above have already been produced.
                    SqlString = "DELETE FROM [PasswordsACL] WHERE (PasswordID = ?) AND (UserID = ?) AND (PasswordACLID = ?)"
                    SQLCommand2 = New OleDbCommand(SqlString, SQLConnection2)
                    SQLCommand2.Parameters.AddWithValue("PasswordID", PasswordID)
                    SQLCommand2.Parameters.AddWithValue("UserID", UserID)
                    SQLCommand2.Parameters.AddWithValue("PasswordACLID", PasswordACLID)
                    SQLConnection2.Open()
                    SQLCommand2.ExecuteNonQuery()
                    SQLConnection2.Close()

                    SQLCommand2.Dispose()
                    SQLConnection2.Dispose()
                End Using
            End Using
        End If

        ' The group branch notifies every member of the group that holds this password entry, then
        ' deletes that one entry.
        If AccessID = "Security Group" Then
            Using SQLConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                Dim SQLCommand As New OleDbCommand(SqlString, SQLConnection)

                SQLConnection.Open()

                SQLString = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
                SQLString += "FROM [SecurityGroupsMembership] "
                SQLString += "RIGHT OUTER JOIN [UserAccounts] ON SecurityGroupsMembership.UserID = UserAccounts.UserID "
                SQLString += "RIGHT OUTER JOIN [PasswordsACL] ON SecurityGroupsMembership.SecurityGroupID = PasswordsACL.SecurityGroupID "
                ' Unlike the password-change query, this one has no AccessExpiresOnPasswordChange
                ' filter. Every member of the named group that has an entry on this password is
                ' notified. The placeholders bind in the order SecurityGroupID, then PasswordID.
                SQLString += "WHERE (PasswordsACL.SecurityGroupID = ?) AND (PasswordsACL.PasswordID = ?)"
                SQLCommand = New OleDbCommand(SqlString, SQLConnection)
                SQLCommand.Parameters.AddWithValue("@SecurityGroupID", SecurityGroupID)
                SQLCommand.Parameters.AddWithValue("@PasswordID", PasswordID)

                Dim SQLReader As OleDbDataReader = SQLCommand.ExecuteReader()

                If SQLReader.HasRows Then
                    While SQLReader.Read
                        ' UserID comes from the row here, because each group member is a different
                        ' user.
                        QueueEmail("Access to Password Removed", SQLReader("UserID").ToString(), SQLReader("EmailAddress").ToString(), SQLReader("FirstName").ToString(), PasswordList, Title, "", "", "", "", "", "", "Passwordstate", "Web API") ' Item No. 29

                        ' Setup our Auditing Description, ready for inserting into the Auditing Database table.	
                        AuditDescription = "The Web API (WebAPI) removed " & SQLReader("FirstName").ToString() & " " & SQLReader("Surname").ToString() & "'s access to the Password called '" & Title & "' (" & PasswordList & ")."
                        AddAuditing("Access Removed", AuditDescription, PasswordListID, 0, 2, "", "WebAPI", "Web API", "Account")
                    End While
                End If

                SQLReader.Dispose()
                SQLCommand.Dispose()
                SQLConnection.Dispose()

                ' Delete the ACL permission by Security Group
                Using SQLConnection2 As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                    Dim SQLCommand2 As New OleDbCommand(SqlString, SQLConnection2)
                    ' Parameters are added in placeholder order: PasswordID, SecurityGroupID,
                    ' PasswordACLID. Reordering the AddWithValue calls would silently swap values.
                    SqlString = "DELETE FROM [PasswordsACL] WHERE (PasswordID = ?) AND (SecurityGroupID = ?) AND (PasswordACLID = ?)"
                    SQLCommand2 = New OleDbCommand(SqlString, SQLConnection2)
                    SQLCommand2.Parameters.AddWithValue("PasswordID", PasswordID)
                    SQLCommand2.Parameters.AddWithValue("SecurityGroupID", SecurityGroupID)
                    SQLCommand2.Parameters.AddWithValue("PasswordACLID", PasswordACLID)
                    SQLConnection2.Open()
                    SQLCommand2.ExecuteNonQuery()
                    SQLConnection2.Close()

                    SQLCommand2.Dispose()
                    SQLConnection2.Dispose()
                End Using
            End Using
        End If

        ' Ensure all Guest accounts are Not setup on this Pasword List
        CleanupGuestAccess(PasswordListID)

    End Sub

    ''' <summary>
    ''' Deletes every auditing row tied to the given password in a single statement. No rows
    ''' matching is not an error.
    ''' </summary>
    Public Shared Sub DeleteAuditRecordsForPassword(PasswordID As Integer)

        Dim SqlString As String = ""

        Dim SQLConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        SqlString = "DELETE FROM [Auditing] WHERE PasswordID = ?"
        Dim SQLCommand As New OleDbCommand(SqlString, SQLConnection)
        SQLCommand.Parameters.AddWithValue("PasswordID", PasswordID)
        SQLConnection.Open()
        SQLCommand.ExecuteNonQuery()
        SQLConnection.Close()
        SQLCommand.Dispose()
        SQLConnection.Dispose()

    End Sub

    ''' <summary>
    ''' Removes guest ('G') entries on a password list whose user or group no longer holds access to
    ''' any password in that list. A guest list entry survives only while some password-level entry
    ''' backs it.
    ''' </summary>
    Public Shared Sub CleanupGuestAccess(PasswordListID As Integer)
        Dim SqlString As String = ""

        Using SQLConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Dim SQLCommand As New OleDbCommand(SqlString, SQLConnection)
            SQLConnection.Open()

            SqlString = "SELECT PasswordListACLID, SecurityGroupID, UserID "
            SqlString += "FROM [PasswordListsACL] "
            ' Only list-level entries with the guest permission code are examined; entries with
            ' other permissions are left alone.
            SqlString += "WHERE (PasswordListsACL.Permissions = 'G') AND (PasswordListsACL.PasswordListID = ?)"
            SQLCommand = New OleDbCommand(SqlString, SQLConnection)
            SQLCommand.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            Dim SQLReader As OleDbDataReader = SQLCommand.ExecuteReader()

            If SQLReader.HasRows Then
                While SQLReader.Read

                    ' A DBNull SecurityGroupID turns into empty text through ToString, so a row
                    ' without a group is handled as an individual account.
                    If SQLReader("SecurityGroupID").ToString <> "" Then ' Security Group

                        ' The outer reader still occupies SQLConnection, so each inner query opens
                        ' its own connection rather than reusing it.
                        Using SQLConnection2 As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                            Dim SQLCommand2 As New OleDbCommand(SqlString, SQLConnection2)
                            SQLConnection2.Open()

                            SqlString = "SELECT PasswordsACL.PasswordACLID "
                            SqlString += "FROM [PasswordsACL] "
                            SqlString += "INNER JOIN [Passwords] ON Passwords.PasswordID = PasswordsACL.PasswordID "
                            SqlString += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                            ' The query joins through Passwords to PasswordLists, which limits the
                            ' check to password entries inside this list. Access the group holds
                            ' in other lists does not count.
                            SqlString += "WHERE ([PasswordLists].PasswordListID = ?) AND (PasswordsACL.SecurityGroupID = ?)"
                            SQLCommand2 = New OleDbCommand(SqlString, SQLConnection2)
                            SQLCommand2.Parameters.AddWithValue("@PasswordListID", PasswordListID)
                            SQLCommand2.Parameters.AddWithValue("@SecurityGroupID", SQLReader("SecurityGroupID"))

                            Dim SQLReader2 As OleDbDataReader = SQLCommand2.ExecuteReader()

                            ' If no rows come back, the group has no password-level access left in
                            ' this list, and its guest entry is deleted by its own ID.
                            If SQLReader2.HasRows = False Then
                                ' Delete Security Group Access
                                Using SQLConnection3 As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                                    Dim SQLCommand3 As New OleDbCommand(SqlString, SQLConnection3)
                                    SqlString = "DELETE FROM [PasswordListsACL] WHERE (PasswordListACLID = ?)"
                                    SQLCommand3 = New OleDbCommand(SqlString, SQLConnection3)
                                    SQLCommand3.Parameters.AddWithValue("PasswordListACLID", SQLReader("PasswordListACLID"))
                                    SQLConnection3.Open()
                                    SQLCommand3.ExecuteNonQuery()
                                    SQLConnection3.Close()

                                    SQLCommand3.Dispose()
                                    SQLConnection3.Dispose()
                                End Using
                            End If

                            SQLReader2.Dispose()
                            SQLCommand2.Dispose()
                            SQLConnection2.Dispose()
                        End Using

                    Else ' Individual Account

                        Using SQLConnection2 As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                            Dim SQLCommand2 As New OleDbCommand(SqlString, SQLConnection2)
                            SQLConnection2.Open()
                            SqlString = "SELECT PasswordsACL.PasswordACLID "
                            SqlString += "FROM [PasswordsACL] "
                            SqlString += "INNER JOIN [Passwords] ON Passwords.PasswordID = PasswordsACL.PasswordID "
                            SqlString += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                            ' This is the same check as the group case, keyed on UserID instead of
                            ' SecurityGroupID.
                            SqlString += "WHERE ([PasswordLists].PasswordListID = ?) AND (PasswordsACL.UserID = ?)"
                            SQLCommand2 = New OleDbCommand(SqlString, SQLConnection2)
                            SQLCommand2.Parameters.AddWithValue("@PasswordListID", PasswordListID)
                            SQLCommand2.Parameters.AddWithValue("@UserID", SQLReader("UserID"))

                            Dim SQLReader2 As OleDbDataReader = SQLCommand2.ExecuteReader()

                            ' If no password entry in this list names the user, the guest list
                            ' entry is removed.
                            If SQLReader2.HasRows = False Then
                                ' Delete User Access
                                Using SQLConnection3 As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                                    Dim SQLCommand3 As New OleDbCommand(SqlString, SQLConnection3)
                                    SqlString = "DELETE FROM [PasswordListsACL] WHERE (PasswordListACLID = ?)"
                                    SQLCommand3 = New OleDbCommand(SqlString, SQLConnection3)
                                    SQLCommand3.Parameters.AddWithValue("PasswordListACLID", SQLReader("PasswordListACLID"))
                                    SQLConnection3.Open()
                                    SQLCommand3.ExecuteNonQuery()
                                    SQLConnection3.Close()

                                    SQLCommand3.Dispose()
                                    SQLConnection3.Dispose()
                                End Using
                            End If

                            SQLReader2.Dispose()
                            SQLCommand2.Dispose()
                            SQLConnection2.Dispose()
                        End Using

                    End If

                End While
            End If

            SQLReader.Dispose()
            SQLCommand.Dispose()
            SQLConnection.Dispose()
        End Using

    End Sub

    ''' <summary>
    ''' Looks up a directory account with the privileged credentials and reports its state as text.
    ''' The result is "True" on success, or a message for an account that is missing, disabled,
    ''' locked out, or has a password mismatch. Connection and credential errors are mapped to
    ''' friendlier messages.
    ''' </summary>
    Public Shared Function CheckADAccountExists(FQDN As String, ADDomainLDAP As String, UserName As String, Password As String, PrivilegedAccountUserName As String, PrivilegedAccountPassword As String, ValidateCurrentPassword As Boolean) As String

        Dim results As String = "True"
        Dim CleanUserName As String = UserName

        ' Attempt to shorten amount of code in the LDAP Filter, by removing Domain portion of UserID if it contains a "\" 
        Try
            If UserName.Contains("\") = True Then
                CleanUserName = UserName.Split("\")(1)
            End If

            If UserName.Contains("@") = True Then
                CleanUserName = UserName.Split("@")(0)
            End If


            ' Binds to the domain root with the privileged account, not the target user's
            ' password, so the search succeeds even when the target's password is unknown.
            Using ADEntry As New DirectoryServices.DirectoryEntry("LDAP://" & FQDN, PrivilegedAccountUserName, PrivilegedAccountPassword, AuthenticationTypes.Secure)

                Dim ADSearcher As DirectorySearcher = New DirectorySearcher(ADEntry)
                ' Names containing "@" are matched on userPrincipalName using the full text. All
                ' others are matched on SAMAccountName using the stripped name.
                If UserName.Contains("@") = False Then
                    ADSearcher.Filter = "(&(objectClass=user) (SAMAccountName=" & EscapeLdapFilterValue(CleanUserName) & "))"
                End If
                If UserName.Contains("@") = True Then
                    ADSearcher.Filter = "(&(objectClass=user) (userPrincipalName=" & EscapeLdapFilterValue(UserName) & "))"
                End If

                Dim ADSearchResult As SearchResult = ADSearcher.FindOne()

                If ADSearchResult Is Nothing Then
                    ' User Account does Not exist
                    results = "Account cannot be found"

                Else

                    Dim entry As DirectoryEntry = ADSearchResult.GetDirectoryEntry()

                    'Store Number to variable
                    Dim UAC As Integer = CType(entry.Properties("userAccountControl").Value, Integer)

                    ' The value 2 in userAccountControl is the disabled flag. For example 514 (512
                    ' + 2) gives a non-zero result and is reported as disabled, while 512 passes.
                    If Convert.ToBoolean(UAC And &H2) = False Then
                        ' Account is Not disabled, so check if the target account is locked out
                        If entry.Properties.Contains("lockoutTime") Then
                            ' Opens a second, principal-based context with the same privileged
                            ' credentials and looks the user up by the stripped name. An exception
                            ' raised here lands in the catch below as its message text.
                            If UserPrincipal.FindByIdentity(New PrincipalContext(ContextType.Domain, FQDN, PrivilegedAccountUserName, PrivilegedAccountPassword), CleanUserName).IsAccountLockedOut Then
                                results = "Account is locked preventing validation"
                            Else
                                ' Account Not Locked, so if called from Reset Password Process, let's validate current password in AD matches password expiry in Passwordstate for the Managed Account
                                If ValidateCurrentPassword Then
                                    ' ValidatePasswordsInSync returns Boolean, which the String
                                    ' variable stores as "True" or "False". The comparison with
                                    ' False then converts it back, so only a failed bind replaces
                                    ' it with the mismatch message.
                                    results = ValidatePasswordsInSync(FQDN, ADDomainLDAP, UserName, Password)
                                    If results = False Then
                                        results = "Password does not match"
                                    End If
                                End If
                            End If
                        Else
                            ' Account Not Locked, so if called from Reset Password Process, let's validate current password in AD matches password expiry in Passwordstate for the Managed Account
                            If ValidateCurrentPassword Then
                                results = ValidatePasswordsInSync(FQDN, ADDomainLDAP, UserName, Password)
                                If results = False Then
                                    results = "Password does not match"
                                End If
                            End If
                        End If
                    Else
                        ' Account is disabled ( Bitwise check from http://msdn.microsoft.com/en-us/library/ms680832(v=vs.85).aspx  )
                        results = "Account is disabled preventing validation"
                    End If

                End If

                ADSearchResult = Nothing
                ADSearcher.Dispose()
                ADSearcher = Nothing

            End Using

        Catch ex As Exception
            ' Matching on message text relies on the English wording of the directory error. Any
            ' other exception message is returned unchanged as the result.
            If ex.Message.ToString.Contains("The server is not operational") Then
                results = "Could not contact Domain Controller for domain " & FQDN
            Else
                results = ex.Message.ToString
            End If
        End Try

        ' Applied after the catch so it covers exceptions from the privileged bind.
        ' ValidatePasswordsInSync handles its own exceptions, so a wrong target password never
        ' produces this message.
        If results.ToLower.Contains("the user name or password is incorrect") Then
            results = "Password for Privileged Account for domain appears to be incorrect"
        End If

        Return results
    End Function

    ''' <summary>
    ''' Checks a stored password by binding to the domain with the user's own name and password. The
    ''' bind happens when FindOne runs; bad credentials throw and are turned into False.
    ''' </summary>
    Public Shared Function ValidatePasswordsInSync(FQDN As String, ADDomainLDAP As String, UserName As String, Password As String) As Boolean
        ' We are validating the database record against AD by binding to AD with the user credentials

        Dim CleanUserName As String = ""
        Dim ValidAccount As Boolean = False

        ' Attempt to shorten amount of code in the LDAP Filter, by removing Domain portion of UserID if it contains a "\" 
        Try
            If UserName.Contains("\") = True Then
                CleanUserName = UserName.Split("\")(1)
            End If

            If UserName.Contains("@") = True Then
                CleanUserName = UserName.Split("@")(0)
            End If

            ' The constructor does not contact the server. Authentication happens on the first
            ' search, which is why the exception can surface at FindOne.
            Using ADEntry As New DirectoryServices.DirectoryEntry("LDAP://" & FQDN, UserName, Password, AuthenticationTypes.Secure)
                Dim ADSearcher As DirectorySearcher = New DirectorySearcher(ADEntry)
                ' A name with neither "\" nor "@" sets no filter, so the searcher keeps its
                ' default and matches any object that the bound user can see.
                If UserName.Contains("\") = True Then
                    ADSearcher.Filter = "(SAMAccountName=" & EscapeLdapFilterValue(CleanUserName) & ")"
                End If
                If UserName.Contains("@") = True Then
                    ADSearcher.Filter = "(userPrincipalName=" & EscapeLdapFilterValue(UserName) & ")"
                End If

                ' Loading only "cn" keeps the search small, because the test only needs to know
                ' whether a result exists.
                ADSearcher.PropertiesToLoad.Add("cn")

                ' A successful bind with no matching object still returns False, so both a bad
                ' password and a missing account give the same answer.
                If ADSearcher.FindOne Is Nothing Then
                    ' User Account does not exist
                    ValidAccount = False
                Else
                    ValidAccount = True
                End If

                ADSearcher.Dispose()
                ADSearcher = Nothing
            End Using

        Catch ex As Exception
            ' Every failure, including an unreachable server, is reported as False. Callers cannot
            ' tell a connection error from a wrong password.
            ValidAccount = False
        End Try

        Return ValidAccount
    End Function

    ''' <summary>
    ''' Escapes the characters that have special meaning in an LDAP search filter before user text
    ''' is concatenated into one.
    ''' </summary>
    Private Shared Function EscapeLdapFilterValue(Value As String) As String
        If Value Is Nothing Then Return Value
        ' The backslash is replaced first. Doing it later would re-escape the backslashes added by
        ' the other replacements. For example "a*(b" becomes "a\2a\28b".
        Return Value.Replace("\", "\5c").Replace("*", "\2a").Replace("(", "\28").Replace(")", "\29").Replace(ChrW(0), "\00")
    End Function

    ''' <summary>
    ''' Returns the domain rows whose NetBIOS name matches, together with the user name of the
    ''' domain's read privileged account. No match gives a table with columns but no rows.
    ''' </summary>
    Public Shared Function QueryADDomainByNetBIOSName(ADDomainNetBIOS As String) As DataTable

        Dim SqlString As String = ""
        Dim dt As New DataTable

        dt = New DataTable
        dt.Columns.Add("ADDomainID")
        dt.Columns.Add("ADDomainNetBIOS")
        dt.Columns.Add("ADDomainLDAP")
        ' DefaultDomain is typed Boolean so callers can test it directly. The other columns keep
        ' the default string type.
        dt.Columns.Add("DefaultDomain").DataType = GetType(Boolean)
        dt.Columns.Add("FQDN")
        dt.Columns.Add("PAReadID")
        dt.Columns.Add("PAReadUserID")

        Using SQLConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Dim SQLCommand As New OleDbCommand(SqlString, SQLConnection)
            SQLConnection.Open()

            SqlString = "SELECT ADDomains.*, PA1.UserName AS PAReadUserID "
            SqlString += "FROM [ADDomains] "
            ' The INNER JOIN drops any domain whose PAReadID has no matching privileged account,
            ' so such a domain looks the same as an unknown one.
            SqlString += "INNER JOIN [PrivilegedAccounts] PA1 ON PA1.PrivilegedAccountID = ADDomains.PAReadID "
            SqlString += "WHERE (ADDomains.ADDomainNetBIOS = ?) "
            SQLCommand = New OleDbCommand(SqlString, SQLConnection)
            SQLCommand.Parameters.AddWithValue("ADDomainNetBIOS", ADDomainNetBIOS)

            Dim SQLReader As OleDbDataReader = SQLCommand.ExecuteReader()

            If SQLReader.HasRows Then
                While SQLReader.Read
                    ' Values are added positionally, so their order must match the column order
                    ' declared above.
                    dt.Rows.Add(SQLReader("ADDomainID"), SQLReader("ADDomainNetBIOS"), SQLReader("ADDomainLDAP"), SQLReader("DefaultDomain"), SQLReader("FQDN"), SQLReader("PAReadID"), SQLReader("PAReadUserID"))
                End While
            End If

        End Using

        Return dt
    End Function

    ''' <summary>
    ''' Same lookup and table shape as the NetBIOS query, but keyed on the FQDN column.
    ''' </summary>
    Public Shared Function QueryADDomainByFQDN(FQDN As String) As DataTable

        Dim SqlString As String = ""
        Dim dt As New DataTable

        dt = New DataTable
        dt.Columns.Add("ADDomainID")
        dt.Columns.Add("ADDomainNetBIOS")
        dt.Columns.Add("ADDomainLDAP")
        dt.Columns.Add("DefaultDomain").DataType = GetType(Boolean)
        dt.Columns.Add("FQDN")
        dt.Columns.Add("PAReadID")
        dt.Columns.Add("PAReadUserID")

        Using SQLConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Dim SQLCommand As New OleDbCommand(SqlString, SQLConnection)
            SQLConnection.Open()

            SqlString = "SELECT ADDomains.*, PA1.UserName AS PAReadUserID "
            SqlString += "FROM [ADDomains] "
            SqlString += "INNER JOIN [PrivilegedAccounts] PA1 ON PA1.PrivilegedAccountID = ADDomains.PAReadID "
            SqlString += "WHERE (ADDomains.FQDN = ?) "
            SQLCommand = New OleDbCommand(SqlString, SQLConnection)
            SQLCommand.Parameters.AddWithValue("FQDN", FQDN)

            Dim SQLReader As OleDbDataReader = SQLCommand.ExecuteReader()

            If SQLReader.HasRows Then
                While SQLReader.Read
                    dt.Rows.Add(SQLReader("ADDomainID"), SQLReader("ADDomainNetBIOS"), SQLReader("ADDomainLDAP"), SQLReader("DefaultDomain"), SQLReader("FQDN"), SQLReader("PAReadID"), SQLReader("PAReadUserID"))
                End While
            End If

        End Using

        Return dt
    End Function

    ''' <summary>
    ''' Generates Qty passwords using the settings row of one password generator. It retries
    ''' duplicates until 100 retries in total have been spent, after which duplicates are accepted.
    ''' </summary>
    Public Shared Function GetRandomPassword(PasswordGeneratorID As Integer, Qty As String, PasswordListID As Integer) As IEnumerable(Of GeneratePassword)

        Dim SqlString As String = ""
        Dim Password As New GeneratePassword
        Dim PasswordList As New List(Of GeneratePassword)()


        Dim UniquePasswords As String()
        Dim DuplicateRetries As Integer = 0

        Dim objRegEx As Regex

        Using SQLConnection As New SqlClient.SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            SQLConnection.Open()

            SqlString = "SELECT * "
            SqlString += "FROM [PasswordGenerators] "
            SqlString += "WHERE (PasswordGeneratorID = @PasswordGeneratorID)"

            ' Needed for APIKey verification
            If PasswordGeneratorID = 0 Then
                PasswordGeneratorID = 1
            End If

            Dim SQLCommand As New SqlCommand(SqlString, SQLConnection)
            SQLCommand.Parameters.AddWithValue("@PasswordGeneratorID", PasswordGeneratorID)

            Dim SQLReader As SqlDataReader = SQLCommand.ExecuteReader()

            ' Accepts positive whole numbers with an optional leading "+" and an optional trailing
            ' point with zeros. "5", "+5" and "5.0" pass; "0", "05", "-3" and "5.5" fail.
            objRegEx = New Regex("^[+]?[1-9]\d*\.?[0]*$")

            If Qty = "" Then
                ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("Must specify a positive Integer for the Quantity of passwords you would like to generate.", 0), True)
            ElseIf objRegEx.IsMatch(Qty) = False Then
                ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("Must specify a positive Integer for the Quantity of passwords you would like to generate.", 0), True)
            Else
                ' ReDim gives an upper bound of Qty, so the array has Qty + 1 slots. Only indexes
                ' 0 to Qty - 1 are filled.
                ReDim UniquePasswords(CType(Qty, Integer))
                If SQLReader.HasRows Then
                    ' One or more records returned, create custom objects with values from each row and insert into List
                    While SQLReader.Read
                        ' The string Qty is converted implicitly for the loop bound. The password
                        ' loop runs once per returned generator row.
                        For i = 0 To Qty - 1

                            Password = New GeneratePassword() With {
                            .Password = RandomPassword.Generate(SQLReader("PG_IncludeAlphaSpecial"), SQLReader("PG_IncludeWordPhrases"), SQLReader("PG_MinLength"), SQLReader("PG_MaxLength"), SQLReader("PG_LowerCaseChars"), SQLReader("PG_UpperCaseChars"),
                                                                 SQLReader("PG_NumericChars"), SQLReader("PG_HigherAlphaRatio"), SQLReader("PG_AmbiguousChars"), SQLReader("PG_SpecialChars"), SQLReader("PG_SpecialCharsText"), SQLReader("PG_BracketChars"),
                                                                 SQLReader("PG_BracketCharsText"), SQLReader("PG_NumberOfWords"), SQLReader("PG_MaximumWordLength"), SQLReader("PG_PrefixAppendWords"), SQLReader("PG_SeparateWordsWith"), PasswordListID, SQLReader("PG_ExcludeChars").ToString, SQLReader("PG_GeneratePattern"), SQLReader("PG_Pattern").ToString)}

                            ' A password is accepted if it is not already in the array, or once
                            ' the shared retry budget reaches 100. The budget is never reset
                            ' between slots, so after 100 collisions every later duplicate is
                            ' kept.
                            If Array.IndexOf(UniquePasswords, Password.Password) = -1 OrElse DuplicateRetries >= 100 Then
                                UniquePasswords(i) = Password.Password
                                PasswordList.Add(Password)
                            Else
                                DuplicateRetries += 1
                                ' Decrementing the loop variable makes Next revisit the same
                                ' index, so the slot is retried with a fresh password.
                                i += -1
                            End If
                        Next
                    End While
                Else
                    ' Reached when no row has the requested generator ID. When 0 was passed, the
                    ' message reports the substituted value 1.
                    ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("No records where found for the PasswordGeneratorID value of {0}.", PasswordGeneratorID), True)
                End If
            End If

            SQLReader.Dispose()
            UniquePasswords = Nothing
        End Using

        ' The list is returned even when validation or lookup failed above, in which case it may
        ' be empty.
        Return PasswordList
    End Function

    ''' <summary>
    ''' Reads a password list's AuthorisedAPICalls setting, which is stored encrypted. The value
    ''' passes through CheckNullByte, AES decryption and ExtractPasswordValue before it is returned.
    ''' </summary>
    Public Shared Function QueryAPIKeySettings(PasswordListID As Integer) As String

        Dim SQLString As String = ""
        Dim AuthorisedAPICalls As String = ""

        Using SQLConnection As New SqlClient.SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            SQLConnection.Open()

            SQLString = "SELECT AuthorisedAPICalls "
            SQLString += "FROM [PasswordLists] "
            SQLString += "WHERE (PasswordListID = @PasswordListID)"

            Dim SQLCommand As New SqlCommand(SQLString, SQLConnection)
            SQLCommand.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            Dim SQLReader As SqlDataReader = SQLCommand.ExecuteReader()

            If SQLReader.HasRows Then
                While SQLReader.Read

                    ' Runs once per returned row, so if several rows matched, the last one would
                    ' determine the result.
                    AuthorisedAPICalls = Common.ExtractPasswordValue("PasswordLists", "PasswordListID", PasswordListID, "AuthorisedAPICalls", Crypto.AES_Decrypt(Common.CheckNullByte(SQLReader("AuthorisedAPICalls"))))

                End While
            Else
                ' When the list ID is unknown, the function still returns empty text after this
                ' call.
                ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("PasswordListID '{0}' Not Found in Database.", PasswordListID), True)
            End If

            SQLReader.Dispose()
        End Using

        Return AuthorisedAPICalls
    End Function


End Class
