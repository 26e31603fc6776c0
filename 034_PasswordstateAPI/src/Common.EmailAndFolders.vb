' Queues notification emails, checks that referenced script and account records exist, and creates
' folders and copies access lists onto them, all as shared helpers on Common. QueueEmail is the
' one path to the mail queue: it writes a QueuedEmail row only after the template, mail server,
' block-list and account checks pass. SendFailedLoginAttemptAlert calls it once per user-account
' administrator. AddFolder inserts a folder row and then stamps it with a hash; its returned ID
' can then go to AddTreeViewStateRecord and CopyPermissions. CopyPermissions reads an access list
' through QueryPasswordListsACL or QueryPasswordListTemplatesACL and replays each row through
' GrantListAccess. Each database step opens its own connection from the same named connection
' string.
Imports System
Imports System.Collections.Generic
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Linq
Imports System.Web
Imports System.Web.Mvc
Imports System.Web.UI.WebControls
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports System.Net
Imports System.Net.Http
Imports System.Net.Http.Formatting
Imports System.Web.Http
Imports System.Web.UI
Imports Moserware.SecretSplitter
Imports PasswordstateAPI.Passwordstate


Partial Public Class Common

    ''' <summary>
    ''' Writes one row to QueuedEmail for a recipient, or silently does nothing. Nothing is written
    ''' if the node is passive, the address or mail server setting is empty, the template for
    ''' Category is disabled, the user has blocked this category directly or through a notification
    ''' group, or the account is disabled. No email is sent here; the row is only queued.
    ''' </summary>
    Public Shared Sub QueueEmail(ByVal Category As String, ByVal UserID As String, ByVal ToAddress As String, ByVal ToFirstName As String, ByVal PasswordList As String, ByVal PasswordTitle As String, ByVal PermissionType As String, ByVal AccessExpiresAt As String, ByVal AccessExpiresOnPasswordChange As String, ByVal AdditionalBodyText As String, ByVal PasswordListID As String, ByVal PasswordID As String, ByVal FromFirstName As String, ByVal FromSurname As String)

        ' An empty AccessExpiresAt leaves this as DBNull, so the column is stored as SQL NULL
        ' rather than a date.
        Dim AccessExpires As Object = DBNull.Value
        ' A passive node returns before any database work, including the template lookup below.
        If PassiveNode Then Return

        ' CDate parses with the current culture, so a string that is not a date throws
        ' InvalidCastException here.
        If AccessExpiresAt <> "" Then AccessExpires = CDate(AccessExpiresAt)


        ' Checks to see if this email template (Category) is enabled
        Dim EmailTemplateEnabled As Boolean = CheckIfEmailTemplateEnabled(Category)


        ' All three conditions must be true. The template flag is already computed above, so its
        ' database lookup runs even when the address is empty.
        If (ToAddress <> "") And (SystemSettings.MailServer <> "") And (EmailTemplateEnabled) Then

            Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                sqlConnection1.Open()

                Dim sqlcmd As String = ""

                ' The first half finds notification groups blocking this Category that the user
                ' belongs to, either directly through the ACL or through a security group
                ' membership. The second half finds a block set on the user personally. Any row
                ' from either half means the email is suppressed.
                sqlcmd = "SELECT NotificationID "
                sqlcmd = sqlcmd & "FROM [BlockedEmailNotificationGroups] "
                sqlcmd = sqlcmd & "WHERE (Category = @Category) AND (EmailNotificationGroupID IN "
                sqlcmd = sqlcmd & "(SELECT EmailNotificationGroupsACL.EmailNotificationGroupID "
                sqlcmd = sqlcmd & "FROM [EmailNotificationGroupsACL] "
                sqlcmd = sqlcmd & "LEFT OUTER JOIN [SecurityGroupsMembership] ON EmailNotificationGroupsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
                sqlcmd = sqlcmd & "LEFT OUTER JOIN [SecurityGroups] ON SecurityGroups.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
                sqlcmd = sqlcmd & "WHERE (EmailNotificationGroupsACL.UserID = @UserID) OR (SecurityGroupsMembership.UserID = @UserID))) "

                sqlcmd = sqlcmd & "UNION "

                sqlcmd = sqlcmd & "SELECT NotificationID "
                sqlcmd = sqlcmd & "FROM BlockedNotifications "
                sqlcmd = sqlcmd & "WHERE (Category = @Category) AND (UserID = @UserID) "

                Dim sqlcmd1 As New SqlCommand(sqlcmd, sqlConnection1)
                sqlcmd1.Parameters.AddWithValue("@Category", Category)
                sqlcmd1.Parameters.AddWithValue("@UserID", UserID)
                ' Only HasRows is used, but this reader stays open during the nested queries. That
                ' is why each later step opens its own connection instead of reusing
                ' sqlConnection1.
                Dim reader As SqlDataReader = sqlcmd1.ExecuteReader()

                If Not reader.HasRows() Then

                    ' Confirms the recipient's account is enabled; a missing or disabled account
                    ' gives no rows, so nothing is queued.
                    Using sqlConnection111 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                        sqlConnection111.Open()

                        sqlcmd = "SELECT UserID "
                        sqlcmd = sqlcmd & "FROM [UserAccounts] "
                        sqlcmd = sqlcmd & "WHERE (UserID = @UserID) AND (Enabled = 1)"  ' Only send the email if the user account is enabled.

                        Dim sqlcmd1111 As New SqlCommand(sqlcmd, sqlConnection111)
                        sqlcmd1111.Parameters.AddWithValue("@UserID", UserID)
                        Dim reader2 As SqlDataReader = sqlcmd1111.ExecuteReader()

                        If reader2.HasRows() Then

                            ' A third connection is used for the insert because reader2 is still
                            ' open on sqlConnection111.
                            Dim sqlConnection2 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                            sqlcmd = "INSERT INTO [QueuedEmail] (Category, ToEmailAddress, ToFirstName, PasswordList, PasswordTitle, PermissionType, AccessExpiresAt, AccessExpiresOnPasswordChange, AdditionalBodyText, FromFirstName, FromSurname, EmailDate, PasswordListID, PasswordID, ToUserID) "
                            sqlcmd = sqlcmd & "VALUES (@Category, @ToEmailAddress, @ToFirstName, @PasswordList, @PasswordTitle, @PermissionType, @AccessExpiresAt, @AccessExpiresOnPasswordChange, @AdditionalBodyText, @FromFirstName, @FromSurname, @EmailDate, @PasswordListID, @PasswordID, @ToUserID)"


                            Dim sqlcmd11 As New SqlCommand(sqlcmd, sqlConnection2)
                            sqlcmd11.Parameters.AddWithValue("@Category", Category)
                            sqlcmd11.Parameters.AddWithValue("@ToEmailAddress", ToAddress)
                            sqlcmd11.Parameters.AddWithValue("@ToFirstName", ToFirstName)
                            sqlcmd11.Parameters.AddWithValue("@PasswordList", PasswordList)
                            sqlcmd11.Parameters.AddWithValue("@PasswordTitle", PasswordTitle)
                            sqlcmd11.Parameters.AddWithValue("@PermissionType", PermissionType)
                            sqlcmd11.Parameters.AddWithValue("@AccessExpiresAt", AccessExpires)
                            sqlcmd11.Parameters.AddWithValue("@AccessExpiresOnPasswordChange", AccessExpiresOnPasswordChange)
                            ' Guest Access always replaces the caller's AdditionalBodyText with
                            ' the fixed sentence below; any text passed in is dropped.
                            If PermissionType = "Guest Access" Then
                                ' hard code this if the PermissionsType is "Guest Access"
                                sqlcmd11.Parameters.AddWithValue("@AdditionalBodyText", "(Required as you are being granted access to an individual Password)")
                            Else
                                sqlcmd11.Parameters.AddWithValue("@AdditionalBodyText", AdditionalBodyText)
                            End If

                            sqlcmd11.Parameters.AddWithValue("@FromFirstName", FromFirstName)
                            sqlcmd11.Parameters.AddWithValue("@FromSurname", FromSurname)
                            ' Now is the server's local time, not UTC.
                            sqlcmd11.Parameters.AddWithValue("@EmailDate", Now)
                            sqlcmd11.Parameters.AddWithValue("@PasswordListID", PasswordListID)
                            sqlcmd11.Parameters.AddWithValue("@PasswordID", PasswordID)
                            sqlcmd11.Parameters.AddWithValue("@ToUserID", UserID)

                            Using sqlConnection2
                                sqlConnection2.Open()
                                sqlcmd11.ExecuteNonQuery()
                            End Using

                        End If

                        reader2.Dispose()

                    End Using

                End If

                reader.Dispose()

            End Using


        End If

    End Sub

    ''' <summary>
    ''' Returns the Enabled flag of the EmailTemplates row for Category. If no row matches, the
    ''' result is False, so an unknown category is treated as disabled.
    ''' </summary>
    Public Shared Function CheckIfEmailTemplateEnabled(ByVal Category As String) As Boolean

        Dim strSQL As String = ""
        Dim _EmailTemplateEnabled As Boolean = False

        Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            sqlConnection1.Open()

            Dim sqlcmd1 As New SqlCommand(strSQL, sqlConnection1)
            strSQL = "SELECT Enabled "
            strSQL = strSQL & "FROM [EmailTemplates] "
            strSQL = strSQL & "WHERE (Category = @Category)"

            sqlcmd1 = New SqlCommand(strSQL, sqlConnection1)

            sqlcmd1.Parameters.AddWithValue("@Category", Category)

            Dim reader As SqlDataReader = sqlcmd1.ExecuteReader()

            If reader.HasRows Then
                ' Should several rows share the Category, the last one read decides the result.
                Do While reader.Read()
                    _EmailTemplateEnabled = CBool(reader("Enabled"))
                Loop
            End If
            reader.Dispose()
            sqlcmd1.Dispose()

        End Using

        Return _EmailTemplateEnabled

    End Function

    ''' <summary>
    ''' Reports a BadRequest through ShowHttpResponseMessage when no Scripts row has this ScriptID;
    ''' when the row exists it has no effect.
    ''' </summary>
    Public Shared Sub CheckResetScriptExists(ByVal ScriptID As String)

        Dim strSQL As String = ""

        Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            sqlConnection1.Open()

            Dim sqlcmd1 As New SqlCommand(strSQL, sqlConnection1)
            strSQL = "SELECT ScriptID "
            strSQL = strSQL & "FROM [Scripts] "
            strSQL = strSQL & "WHERE (ScriptID = @ScriptID)"

            sqlcmd1 = New SqlCommand(strSQL, sqlConnection1)
            sqlcmd1.Parameters.AddWithValue("@ScriptID", ScriptID)

            Dim reader As SqlDataReader = sqlcmd1.ExecuteReader()

            If Not reader.HasRows Then
                PasswordstateAPI.Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The ScriptID was not found in the database."), True)
            End If

            reader.Dispose()
            sqlcmd1.Dispose()

        End Using

    End Sub

    ''' <summary>
    ''' Same check as CheckResetScriptExists, but against the ValidationScripts table, with its own
    ''' error message.
    ''' </summary>
    Public Shared Sub CheckValidationScriptExists(ByVal ScriptID As String)

        Dim strSQL As String = ""

        Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            sqlConnection1.Open()

            Dim sqlcmd1 As New SqlCommand(strSQL, sqlConnection1)
            strSQL = "SELECT ScriptID "
            strSQL = strSQL & "FROM [ValidationScripts] "
            strSQL = strSQL & "WHERE (ScriptID = @ScriptID)"

            sqlcmd1 = New SqlCommand(strSQL, sqlConnection1)
            sqlcmd1.Parameters.AddWithValue("@ScriptID", ScriptID)

            Dim reader As SqlDataReader = sqlcmd1.ExecuteReader()

            If Not reader.HasRows Then
                PasswordstateAPI.Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The ValidationScriptID was not found in the database."), True)
            End If

            reader.Dispose()
            sqlcmd1.Dispose()

        End Using

    End Sub

    ''' <summary>
    ''' Same existence check pattern, applied to PrivilegedAccounts by PrivilegedAccountID.
    ''' </summary>
    Public Shared Sub CheckPrivilegedAccountExists(ByVal PrivilegedAccountID As String)

        Dim strSQL As String = ""

        Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            sqlConnection1.Open()

            Dim sqlcmd1 As New SqlCommand(strSQL, sqlConnection1)
            strSQL = "SELECT PrivilegedAccountID "
            strSQL = strSQL & "FROM [PrivilegedAccounts] "
            strSQL = strSQL & "WHERE (PrivilegedAccountID = @PrivilegedAccountID)"

            sqlcmd1 = New SqlCommand(strSQL, sqlConnection1)
            sqlcmd1.Parameters.AddWithValue("@PrivilegedAccountID", PrivilegedAccountID)

            Dim reader As SqlDataReader = sqlcmd1.ExecuteReader()

            If Not reader.HasRows Then
                PasswordstateAPI.Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The PrivilegedAccountID was not found in the database."), True)
            End If

            reader.Dispose()
            sqlcmd1.Dispose()

        End Using

    End Sub

    ''' <summary>
    ''' Removes the last CharacterCount characters. For example, "abcdef" with 2 gives "abcd". A
    ''' string no longer than the count comes back unchanged, so "ab" with 2 gives "ab", not "". The
    ''' str argument must not be Nothing.
    ''' </summary>
    Public Shared Function TrimRightCharacters(ByVal str As String, ByVal CharacterCount As Integer) As String
        If str.Length > CharacterCount Then
            Return str.Substring(0, str.Length - CharacterCount)
        Else
            Return str
        End If
    End Function

    ''' <summary>
    ''' When SendFaileLoginEmails is True, queues a "Failed Login Attempt" email to every account
    ''' holding the user-accounts admin role. When it is False, the method does nothing.
    ''' </summary>
    Public Shared Sub SendFailedLoginAttemptAlert(ByVal strUserID As String, ByVal LoginType As String, ByVal IPAddress As String, ByVal SendFaileLoginEmails As Boolean, ByVal FromFirstName As String, ByVal FromSurname As String)

        If SendFaileLoginEmails Then

            Dim _BodyText As String = ""
            Dim strSQL As String = ""

            Using sqlConnection1 As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                sqlConnection1.Open()

                Dim sqlcmd1 As New SqlCommand(strSQL, sqlConnection1)
                ' The role can be held directly by a user or through a security group, so the two
                ' halves cover both. UNION drops duplicate rows, so a user who qualifies both ways
                ' receives one email.
                strSQL = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.EmailAddress "
                strSQL = strSQL & "FROM [SecurityAdmins] "
                strSQL = strSQL & "INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityAdmins.UserID "
                strSQL = strSQL & "WHERE (SecurityAdmins.Role_UserAccounts = 1) "
                strSQL = strSQL & "UNION "
                strSQL = strSQL & "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.EmailAddress "
                strSQL = strSQL & "FROM [SecurityAdmins] "
                strSQL = strSQL & "INNER JOIN [SecurityGroups] ON SecurityAdmins.SecurityGroupID = SecurityGroups.SecurityGroupID "
                strSQL = strSQL & "INNER JOIN [SecurityGroupsMembership] ON SecurityGroups.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
                strSQL = strSQL & "INNER JOIN [UserAccounts] ON UserAccounts.UserID = SecurityGroupsMembership.UserID "
                strSQL = strSQL & "WHERE (SecurityAdmins.Role_UserAccounts = 1)"

                sqlcmd1 = New SqlCommand(strSQL, sqlConnection1)

                Dim reader As SqlDataReader = sqlcmd1.ExecuteReader()

                If reader.HasRows Then
                    Do While reader.Read()
                        ' The body is rebuilt on each pass but holds the same failed user, IP and
                        ' login type for every recipient.
                        _BodyText = "<strong>UserID:</strong> " & strUserID & "<br />"
                        _BodyText = _BodyText & "<strong>IP Address:</strong> " & IPAddress & "<br />"
                        _BodyText = _BodyText & "<strong>Login Type:</strong> " & LoginType & "<br />"

                        ' Each recipient still goes through all of QueueEmail's checks, so admins
                        ' who blocked this category or are disabled get nothing.
                        QueueEmail("Failed Login Attempt", reader("UserID"), reader("EmailAddress").ToString, reader("FirstName").ToString, "", "", "", "", "", _BodyText, "", "", FromFirstName, FromSurname)

                    Loop
                End If

                reader.Dispose()
                sqlcmd1.Dispose()

            End Using

        End If


    End Sub

    ''' <summary>
    ''' Creates a folder row in PasswordLists with fixed default settings, then writes its GUID
    ''' hash. Returns the new PasswordListID.
    ''' </summary>
    Public Shared Function AddFolder(ByVal FolderName As String, ByVal Description As String, ByVal PropagatePermissions As String) As Integer

        Dim strSQL As String = ""
        Dim ReturnValue As Integer = 0

        ' OLE DB is used here with the SQLOLEDB provider prefixed to the shared connection string,
        ' so the parameters below are positional "?" markers.
        Dim sqlConnection1 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

        ' SET NOCOUNT ON stops the INSERT's row count from coming back as a result, so
        ' ExecuteScalar reads the SELECT @@IDENTITY value instead.
        strSQL = "SET NOCOUNT ON "
        strSQL = strSQL & "INSERT INTO [PasswordLists] (PasswordList, Description, AllowExport, PrivatePasswordList, Folder, HandshakeApprovalRequired, TimeBasedAccessRequired, PasswordStrengthPolicyID, PasswordGeneratorID, PreventPasswordReuse, AuthenticationType, "
        strSQL = strSQL & "AuthenticationPerSession, PreventExpiryDateModification, ResetExpiryDate, PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason, ManualFolderPermissions, PropagatePermissions, PasswordResetSchedule, AddDaysToExpiryDate, TreePath) "
        strSQL = strSQL & "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?) "
        strSQL = strSQL & "SELECT @@IDENTITY "
        strSQL = strSQL & "SET NOCOUNT OFF"

        ' OleDbCommand binds parameters by position, not by name. The order of these AddWithValue
        ' calls must match the column list in the INSERT; the names given here are ignored.
        Dim sqlcmd1 As New OleDbCommand(strSQL, sqlConnection1)
        sqlcmd1.Parameters.AddWithValue("PasswordList", FolderName)
        sqlcmd1.Parameters.AddWithValue("Description", Description)
        sqlcmd1.Parameters.AddWithValue("AllowExport", False)
        sqlcmd1.Parameters.AddWithValue("PrivatePasswordList", False)
        sqlcmd1.Parameters.AddWithValue("Folder", True)
        sqlcmd1.Parameters.AddWithValue("TimeBasedAccessRequired", False)
        sqlcmd1.Parameters.AddWithValue("HandshakeApprovalRequired", False)
        sqlcmd1.Parameters.AddWithValue("PasswordStrengthPolicyID", 1)
        sqlcmd1.Parameters.AddWithValue("PasswordGeneratorID", 0)
        sqlcmd1.Parameters.AddWithValue("PreventPasswordReuse", 5)
        sqlcmd1.Parameters.AddWithValue("AuthenticationType", 0)
        sqlcmd1.Parameters.AddWithValue("AuthenticationPerSession", False)
        sqlcmd1.Parameters.AddWithValue("PreventExpiryDateModification", False)
        sqlcmd1.Parameters.AddWithValue("ResetExpiryDate", 0)
        sqlcmd1.Parameters.AddWithValue("PreventDragDrop", True)
        sqlcmd1.Parameters.AddWithValue("PreventBadPasswordUse", 1)
        sqlcmd1.Parameters.AddWithValue("ProvideAccessReason", 0)
        ' Only the exact string "True" turns both flags on. "true", "1" or an empty string all
        ' leave them False.
        If PropagatePermissions = "True" Then
            sqlcmd1.Parameters.AddWithValue("ManualFolderPermissions", True)
            sqlcmd1.Parameters.AddWithValue("PropagatePermissions", True)
        Else
            sqlcmd1.Parameters.AddWithValue("ManualFolderPermissions", False)
            sqlcmd1.Parameters.AddWithValue("PropagatePermissions", False)
        End If
        sqlcmd1.Parameters.AddWithValue("PasswordResetSchedule", "00:00")
        sqlcmd1.Parameters.AddWithValue("AddDaysToExpiryDate", 90)
        ' A single backslash is stored as the folder's tree path.
        sqlcmd1.Parameters.AddWithValue("TreePath", "\")

        Using sqlConnection1
            sqlConnection1.Open()
            ' ExecuteScalar returns the first column of the first row, which is the identity value
            ' selected after the insert.
            ReturnValue = CLng(sqlcmd1.ExecuteScalar)
            sqlConnection1.Close()
        End Using

        sqlcmd1.Dispose()
        sqlConnection1.Dispose()

        '
        ' After the list has been added, we generate a GUID for it
        '
        Dim sqlConnection11 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

        ' The GUID can only be written after the insert, because its input includes the new
        ' identity value.
        strSQL = "UPDATE [PasswordLists] SET GUID = ? WHERE (PasswordListID = ?)"

        Dim sqlcmd11 As New OleDbCommand(strSQL, sqlConnection11)

        ' The hash input is the new ID followed by a fixed sequence of literal values. For ID 42
        ' the string starts "42False" and then continues with the rest of the literals. It does
        ' not read the parameter values above, so changing a default there does not change this
        ' string.
        Dim strGUID As String = ReturnValue & "False" & "False" & "False" & "False" & "1" & "0" & "5" & "0" & "False" & "False" & "0" & "True" & "True" & "False"
        sqlcmd11.Parameters.AddWithValue("GUID", Passwordstate.Crypto.GenerateHMACHash(strGUID))
        sqlcmd11.Parameters.AddWithValue("PasswordListID", ReturnValue)

        Using sqlConnection11
            sqlConnection11.Open()
            sqlcmd11.ExecuteNonQuery()
            sqlConnection11.Close()
        End Using

        sqlcmd11.Dispose()
        sqlConnection11.Dispose()


        Return ReturnValue

    End Function

    ''' <summary>
    ''' Returns the access entries of one password list as a DataTable with fixed, typed columns,
    ''' ordered by the display name of the user or group.
    ''' </summary>
    Public Shared Function QueryPasswordListsACL(ByVal PasswordListID As String) As DataTable

        Dim _ReturnValue As DataTable

        Dim strSQL As String = ""

        Dim SelectArgs As New DataSourceSelectArguments(Nothing)
        Dim EntityView As DataView = Nothing

        Dim sdr1 As New SqlDataSource
        sdr1.ConnectionString = ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString
        Dim _dataTable1 As New DataTable


        ' This half covers user entries: the name is first name and surname joined by a space,
        ' with missing parts as "", and ADSecurityGroup is forced to 0. INNER JOIN drops entries
        ' whose UserID has no account.
        strSQL = "SELECT PasswordListsACL.*, COALESCE(UserAccounts.FirstName, '') + ' ' +  COALESCE(UserAccounts.Surname, '') AS UserSecurityGroup, 0 AS ADSecurityGroup "
        strSQL = strSQL & "FROM [PasswordListsACL] "
        strSQL = strSQL & "INNER JOIN [UserAccounts] ON PasswordListsACL.UserID = UserAccounts.UserID "
        strSQL = strSQL & "WHERE (PasswordListID = @PasswordListID) "
        strSQL = strSQL & "UNION ALL "
        ' This half covers group entries, named by SecurityGroupName and keeping the group's own
        ' ADSecurityGroup flag. UNION ALL keeps every row from both halves.
        strSQL = strSQL & "SELECT PasswordListsACL.*, SecurityGroups.SecurityGroupName AS UserSecurityGroup, ADSecurityGroup "
        strSQL = strSQL & "FROM [PasswordListsACL] "
        strSQL = strSQL & "INNER JOIN [SecurityGroups] ON PasswordListsACL.SecurityGroupID = SecurityGroups.SecurityGroupID "
        strSQL = strSQL & "WHERE (PasswordListID = @PasswordListID) "
        ' ORDER BY applies to the combined result, so users and groups are interleaved
        ' alphabetically.
        strSQL = strSQL & "ORDER BY UserSecurityGroup"

        sdr1.SelectParameters.Add("PasswordListID", PasswordListID)
        sdr1.SelectCommand = strSQL
        EntityView = sdr1.Select(SelectArgs)

        _dataTable1 = New DataTable

        ' The column order here must match the argument order of Rows.Add below, because that call
        ' fills columns by position.
        _dataTable1.Columns.Add("PasswordListACLID").DataType = GetType(System.Int32)
        _dataTable1.Columns.Add("Permissions")
        _dataTable1.Columns.Add("MobileAccess").DataType = GetType(System.Boolean)
        _dataTable1.Columns.Add("SecurityGroupID").DataType = GetType(System.Int32)
        _dataTable1.Columns.Add("UserID")
        _dataTable1.Columns.Add("PasswordListID").DataType = GetType(System.Int32)
        _dataTable1.Columns.Add("AccessExpiresAt")
        _dataTable1.Columns.Add("UserSecurityGroup")
        _dataTable1.Columns.Add("ADSecurityGroup").DataType = GetType(System.Boolean)
        _dataTable1.Columns.Add("AccessNotes")

        ' Values are copied out of the DataView into the typed table. A value that cannot convert
        ' to its column's type makes Rows.Add throw.
        For Each dr As DataRowView In EntityView
            _dataTable1.Rows.Add(dr("PasswordListACLID"), dr("Permissions"), dr("MobileAccess"), dr("SecurityGroupID"), dr("UserID"), dr("PasswordListID"), dr("AccessExpiresAt"), dr("UserSecurityGroup"), dr("ADSecurityGroup"), dr("AccessNotes"))
        Next

        EntityView.Dispose()
        sdr1.Dispose()

        _dataTable1.Dispose()

        _ReturnValue = _dataTable1

        Return _ReturnValue

    End Function

    ''' <summary>
    ''' Returns True if any row has Field1 equal to FieldValue1 and Field2 equal to FieldValue2. An
    ''' empty table gives False.
    ''' </summary>
    Public Shared Function QueryValueExistsInDataTable(ByVal DataTable As DataTable, ByVal Field1 As String, ByVal FieldValue1 As String, ByVal Field2 As String, ByVal FieldValue2 As String) As Boolean

        Dim _ValueExistsInDataTable As Boolean = False

        Dim result As Object

        ' The column type of Field1 alone decides the branch. Field2 is then read with the same
        ' type, so both columns must be strings or both integers.
        If DataTable.Columns(Field1).DataType Is System.Type.GetType("System.String") Then
            ' VB string equality treats Nothing as "". A NULL cell therefore matches a FieldValue
            ' of "".
            result = _
                From row In DataTable _
                Where row.Field(Of String)(Field1) = FieldValue1 _
                AndAlso row.Field(Of String)(Field2) = FieldValue2
        Else
            ' Here the string values are converted for a numeric comparison, so they must hold
            ' numbers.
            result = _
                From row In DataTable _
                Where row.Field(Of Integer)(Field1) = FieldValue1 _
                AndAlso row.Field(Of Integer)(Field2) = FieldValue2
        End If

        ' The loop only detects whether at least one row matched; it does not count matches.
        For Each foundRow As Object In result
            _ValueExistsInDataTable = True
        Next

        Return _ValueExistsInDataTable

    End Function


    ''' <summary>
    ''' Single-field form of the check above, with the same type rule and the same empty-table
    ''' result.
    ''' </summary>
    Public Shared Function QueryValueExistsInDataTable(ByVal DataTable As DataTable, ByVal Field1 As String, ByVal FieldValue1 As String) As Boolean

        Dim _ValueExistsInDataTable As Boolean = False

        Dim result As Object

        If DataTable.Columns(Field1).DataType Is System.Type.GetType("System.String") Then
            result = _
                From row In DataTable _
                Where row.Field(Of String)(Field1) = FieldValue1
        Else
            result = _
                From row In DataTable _
                Where row.Field(Of Integer)(Field1) = FieldValue1
        End If

        For Each foundRow As Object In result
            _ValueExistsInDataTable = True
        Next

        Return _ValueExistsInDataTable

    End Function


    ''' <summary>
    ''' Returns a new table sorted by colName in direction, for example "UserID DESC". As a side
    ''' effect, the sort also stays set on dt's DefaultView.
    ''' </summary>
    Public Shared Function SortDataTable(ByVal dt As DataTable, ByVal colName As String, ByVal direction As String) As DataTable

        dt.DefaultView.Sort = colName & " " & direction
        dt = dt.DefaultView.ToTable

        Return dt

    End Function

    ''' <summary>
    ''' Same query and copy as QueryPasswordListsACL, applied to password list template access
    ''' entries.
    ''' </summary>
    Public Shared Function QueryPasswordListTemplatesACL(ByVal PasswordListTemplateID As String) As DataTable

        Dim _ReturnValue As DataTable

        Dim strSQL As String = ""

        Dim SelectArgs As New DataSourceSelectArguments(Nothing)
        Dim EntityView As DataView = Nothing

        Dim sdr1 As New SqlDataSource
        sdr1.ConnectionString = ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString
        Dim _dataTable1 As New DataTable

        strSQL = "SELECT PasswordListTemplatesACL.*, COALESCE(UserAccounts.FirstName, '') + ' ' +  COALESCE(UserAccounts.Surname, '') AS UserSecurityGroup, 0 AS ADSecurityGroup "
        strSQL = strSQL & "FROM [PasswordListTemplatesACL] "
        strSQL = strSQL & "INNER JOIN [UserAccounts] ON PasswordListTemplatesACL.UserID = UserAccounts.UserID "
        strSQL = strSQL & "WHERE (PasswordListTemplateID = @PasswordListTemplateID) "
        strSQL = strSQL & "UNION ALL "
        strSQL = strSQL & "SELECT PasswordListTemplatesACL.*, SecurityGroups.SecurityGroupName AS UserSecurityGroup, ADSecurityGroup "
        strSQL = strSQL & "FROM [PasswordListTemplatesACL] "
        strSQL = strSQL & "INNER JOIN [SecurityGroups] ON PasswordListTemplatesACL.SecurityGroupID = SecurityGroups.SecurityGroupID "
        strSQL = strSQL & "WHERE (PasswordListTemplateID = @PasswordListTemplateID) "
        strSQL = strSQL & "ORDER BY UserSecurityGroup"

        sdr1.SelectParameters.Add("PasswordListTemplateID", PasswordListTemplateID)
        sdr1.SelectCommand = strSQL
        EntityView = sdr1.Select(SelectArgs)

        _dataTable1 = New DataTable

        ' This table holds the same set of columns as the list version but in a different order,
        ' and SecurityGroupID is untyped here. Callers should read columns by name.
        _dataTable1.Columns.Add("PasswordListTemplateACLID").DataType = GetType(System.Int32)
        _dataTable1.Columns.Add("Permissions")
        _dataTable1.Columns.Add("SecurityGroupID")
        _dataTable1.Columns.Add("UserID")
        _dataTable1.Columns.Add("PasswordListTemplateID").DataType = GetType(System.Int32)
        _dataTable1.Columns.Add("MobileAccess").DataType = GetType(System.Boolean)
        _dataTable1.Columns.Add("UserSecurityGroup")
        _dataTable1.Columns.Add("ADSecurityGroup").DataType = GetType(System.Boolean)
        _dataTable1.Columns.Add("AccessExpiresAt")
        _dataTable1.Columns.Add("AccessNotes")

        For Each dr As DataRowView In EntityView
            ' AccessExpiresAt and AccessNotes are not taken from the query but always set to "".
            ' Permissions copied from a template therefore carry no expiry and no notes.
            _dataTable1.Rows.Add(dr("PasswordListTemplateACLID"), dr("Permissions"), dr("SecurityGroupID"), dr("UserID"), dr("PasswordListTemplateID"), dr("MobileAccess"), dr("UserSecurityGroup"), dr("ADSecurityGroup"), "", "")
        Next

        EntityView.Dispose()
        sdr1.Dispose()

        _dataTable1.Dispose()

        _ReturnValue = _dataTable1

        Return _ReturnValue

    End Function


    ''' <summary>
    ''' Inserts a TreeViewState row linking PasswordListID to ParentListID. An ID of 0 inserts
    ''' nothing.
    ''' </summary>
    Public Shared Sub AddTreeViewStateRecord(ByVal PasswordListID As Integer, ByVal ParentListID As String)

        Dim strSQL As String = ""

        If PasswordListID <> 0 Then

            Dim sqlConnection111 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            strSQL = "INSERT INTO [TreeViewState] (PasswordListID, ParentListID) "
            strSQL = strSQL & "VALUES (?, ?)"

            Dim sqlcmd11 As New OleDbCommand(strSQL, sqlConnection111)
            sqlcmd11.Parameters.AddWithValue("PasswordListID", PasswordListID)
            sqlcmd11.Parameters.AddWithValue("ParentListID", ParentListID)

            Using sqlConnection111
                sqlConnection111.Open()
                sqlcmd11.ExecuteNonQuery()
                sqlConnection111.Close()
            End Using

            sqlcmd11.Dispose()
            sqlConnection111.Dispose()

        End If


    End Sub

    ''' <summary>
    ''' Copies every access entry of a list, or of a template when CopyFromTemplate is True, onto
    ''' ToPasswordListID by calling GrantListAccess once per row.
    ''' </summary>
    Public Shared Sub CopyPermissions(ByVal FromPasswordListID As Integer, ByVal ToPasswordListID As Integer, ByVal PasswordList As String, ByVal IsFolder As Boolean, ByVal CopyFromTemplate As Boolean)

        Dim PasswordListsACL_DataTable As New DataTable

        If CopyFromTemplate = False Then
            PasswordListsACL_DataTable = PasswordstateAPI.Common.QueryPasswordListsACL(FromPasswordListID)
        Else
            PasswordListsACL_DataTable = PasswordstateAPI.Common.QueryPasswordListTemplatesACL(FromPasswordListID)
        End If

        For Each row As DataRow In PasswordListsACL_DataTable.Rows

            ' An empty SecurityGroupID marks a user entry; DBNull also converts to "" here. Group
            ' entries are then split on the ADSecurityGroup flag into Active Directory groups and
            ' local groups.
            If row("SecurityGroupID").ToString = "" Then
                PasswordstateAPI.Common.GrantListAccess("User Account", row("UserID"), ToPasswordListID, PasswordList, "", row("Permissions"), row("AccessExpiresAt").ToString(), row("AccessNotes").ToString(), row("MobileAccess"), IsFolder, False)
            ElseIf (row("SecurityGroupID").ToString <> "") And (row("ADSecurityGroup") = True) Then
                PasswordstateAPI.Common.GrantListAccess("Active Directory Security Group", row("SecurityGroupID"), ToPasswordListID, PasswordList, row("UserSecurityGroup"), row("Permissions"), row("AccessExpiresAt").ToString(), row("AccessNotes").ToString(), row("MobileAccess"), IsFolder, False)
            Else
                PasswordstateAPI.Common.GrantListAccess("Local Security Group", row("SecurityGroupID"), ToPasswordListID, PasswordList, row("UserSecurityGroup"), row("Permissions"), row("AccessExpiresAt").ToString(), row("AccessNotes").ToString(), row("MobileAccess"), IsFolder, False)
            End If

        Next

        PasswordListsACL_DataTable.Dispose()

    End Sub

End Class
