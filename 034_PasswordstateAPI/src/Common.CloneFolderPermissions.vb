' Copies the permissions of a source password list or folder onto a destination node, and also
' offers two small queries about permission propagation. CloneFolderPermissions drives the copy.
' CFP_GetPermissions reads the source's non-guest ACL rows and labels each one with a member type.
' CFP_QueryNestedNodesToProcess returns the destination node or nodes with their Folder flag.
' CFP_ProcessAdds then tries every pair of permission row and node, sending each match to
' CFP_GrantFolderAccess or CFP_GrantListAccess; both insert a PasswordListsACL row, and the list
' variant also queues emails and writes an audit entry. Nothing is shared between calls except the
' configured connection string, and each method opens and closes its own connections.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.DirectoryServices
Imports System.DirectoryServices.AccountManagement
Imports Moserware.SecretSplitter
Imports System.Text.RegularExpressions
Imports System.Configuration

Partial Public Class Common
    
#Region "Queries"

    ''' <summary>
    ''' Reads a list's PropagatePermissions flag. When IDIsFromParent is True, the given ID is
    ''' looked up directly; otherwise the ID is treated as a child, and its ParentListID in
    ''' TreeViewState is looked up instead. An ID with no match returns an empty table that still
    ''' has its three columns.
    ''' </summary>
    Public Shared Function QueryParentFolderPropagatingPermissions(PasswordListID As Integer, IDIsFromParent As Boolean) As DataTable

        Dim sql As String = ""
        Dim dtPasswordList As New DataTable

        dtPasswordList = New DataTable
        dtPasswordList.Columns.Add("PasswordListID")
        dtPasswordList.Columns.Add("PasswordList")
        ' PropagatePermissions is typed Boolean so callers can test it directly; the other two
        ' columns are untyped and so hold strings.
        dtPasswordList.Columns.Add("PropagatePermissions").DataType = GetType(Boolean)

        ' The OleDb methods need the SQLOLEDB provider put in front of the shared connection
        ' string, while the SqlClient methods use that string as it is.
        Dim dbConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Using dbConnection
        dbConnection.Open()
         
        If IDIsFromParent Then

            sql = "SELECT PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.Folder, PasswordLists.PropagatePermissions "
            sql += "FROM [PasswordLists] "
            sql += "WHERE PasswordListID = ?"

        Else

            ' The subquery resolves the parent through TreeViewState, so for child 42 whose
            ' ParentListID is 7, the row returned describes list 7.
            sql = "SELECT PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.Folder, PasswordLists.PropagatePermissions "
            sql += "FROM [PasswordLists] "
            sql += "WHERE PasswordListID = (SELECT ParentListID FROM [TreeViewState] WHERE PasswordListID = ?)"

        End If
         
        Dim result As OleDb.OleDbDataReader
        Dim command As New OleDb.OleDbCommand(sql, dbConnection)
        ' A timeout of zero lets the query run without a time limit.
        command.CommandTimeout = 0
        ' OleDb binds parameters to each ? by position, so the name given here plays no part in
        ' matching.
        command.Parameters.AddWithValue("@PasswordListID", PasswordListID)
        result = command.ExecuteReader

        If result.HasRows Then

            While result.Read()

                ' Folder is selected, but only the three declared columns are filled.
                dtPasswordList.Rows.Add(result("PasswordListID"), result("PasswordList").ToString(), result("PropagatePermissions"))

            End While

        End If

        result.Dispose()
        command.Dispose()
        dbConnection.Dispose()
        End Using

        Return dtPasswordList

    End Function

    ''' <summary>
    ''' Turns on PropagatePermissions for one list. The command can be built before the connection
    ''' opens because it only runs after Open inside the Using block. An ID that matches no row
    ''' updates nothing and raises no error.
    ''' </summary>
    Public Shared Sub SetPasswordListInheritPermissions(PasswordListID As Integer)

        Dim SQL As String = ""
        Dim dbConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

        SQL = "UPDATE [PasswordLists] SET PropagatePermissions = 1 WHERE (PasswordListID = ?)"

        Dim command As New OleDb.OleDbCommand(SQL, dbConnection)
        command.Parameters.AddWithValue("PasswordListID", PasswordListID)

        Using dbConnection

            dbConnection.Open()
            command.ExecuteNonQuery()

        End Using

    End Sub  

#End Region

#Region "Clone Folder Permissions"

    ''' <summary>
    ''' FolderID picks the list whose ACL rows are read, and DestestinationPasswordListID picks the
    ''' node that receives them.
    ''' </summary>
    Public Shared Sub CloneFolderPermissions(FolderID As Integer, FolderName As String, DestestinationPasswordListID As String)

        Dim dtNestedFoldersToProcess As New DataTable
        Dim dtFolderPermissions As DataTable
        Dim nestedNodesToProcess As New DataTable 

        ' The query filters out Guest ('G') entries, so they are never copied.
        dtFolderPermissions = CFP_GetPermissions(CStr(FolderID))

        ' An empty FolderID sends CFP_QueryNestedNodesToProcess down its single-row branch, so
        ' only the destination itself is returned, not anything below it.
        nestedNodesToProcess = CFP_QueryNestedNodesToProcess("", DestestinationPasswordListID)

        ' With P permission rows and N nodes this tries P × N grants; for 3 rows and the single
        ' destination node, that is up to 3 inserts.
        CFP_ProcessAdds(dtFolderPermissions, nestedNodesToProcess)

        nestedNodesToProcess.Dispose()
        dtFolderPermissions.Dispose()

    End Sub

    ''' <summary>
    ''' Builds one row per ACL entry on the given list, combining entries for users and entries for
    ''' groups. Each row is tagged with a MemberType that CFP_ProcessAdds switches on.
    ''' </summary>
    Public Shared Function CFP_GetPermissions(PasswordListID As String) As DataTable

        Dim sql As String = ""
        Dim dtPasswordListPermissions As New DataTable

        dtPasswordListPermissions = New DataTable
        ' These columns are added without a type, so they hold strings. A NULL UserID or
        ' SecurityGroupID stays DBNull and reads back as an empty string through ToString.
        dtPasswordListPermissions.Columns.Add("PasswordListACLID")
        dtPasswordListPermissions.Columns.Add("Permissions")
        dtPasswordListPermissions.Columns.Add("SecurityGroupID")
        dtPasswordListPermissions.Columns.Add("UserID")
        dtPasswordListPermissions.Columns.Add("PasswordListID")
        dtPasswordListPermissions.Columns.Add("PasswordList")
        dtPasswordListPermissions.Columns.Add("UserSecurityGroup")
        dtPasswordListPermissions.Columns.Add("ADSecurityGroup")
        dtPasswordListPermissions.Columns.Add("MemberType")

        Using dbConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            dbConnection.Open()

            ' The first half covers ACL rows tied to a user account. The display name is built
            ' from first name and surname, and ADSecurityGroup is fixed to bit 0 so both halves
            ' have the same columns.
            sql += "SELECT PasswordListsACL.*, PasswordLists.PasswordList, COALESCE(UserAccounts.FirstName, '''') + '' +  COALESCE(UserAccounts.Surname, '''') AS UserSecurityGroup, CAST(0 AS bit) AS ADSecurityGroup "
            sql += "FROM [PasswordListsACL] "
            sql += "INNER JOIN [UserAccounts] ON PasswordListsACL.UserID = UserAccounts.UserID "
            sql += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID "
            ' Both halves exclude Guest permission and share @PasswordListID. UNION ALL keeps the
            ' rows of both, since one half matches on UserID and the other on SecurityGroupID.
            sql += "WHERE (PasswordListsACL.PasswordListID = @PasswordListID) AND (PasswordListsACL.Permissions <> 'G') "
            sql += "UNION ALL "
            ' The second half covers rows tied to a security group, taking the group's name and
            ' its ADSecurityGroup flag from SecurityGroups.
            sql += "SELECT PasswordListsACL.*, PasswordLists.PasswordList, SecurityGroups.SecurityGroupName AS UserSecurityGroup, ADSecurityGroup "
            sql += "FROM [PasswordListsACL] "
            sql += "INNER JOIN [SecurityGroups] ON PasswordListsACL.SecurityGroupID = SecurityGroups.SecurityGroupID "
            sql += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = PasswordListsACL.PasswordListID "
            sql += "WHERE (PasswordListsACL.PasswordListID = @PasswordListID) AND (PasswordListsACL.Permissions <> 'G')"

            Dim result As SqlDataReader
            Dim command As New SqlCommand(sql, dbConnection)

            command.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            result = command.ExecuteReader

            If result.HasRows Then
                While result.Read()

                    ' A non-empty UserID decides first; otherwise the flag decides. For example, a
                    ' row with a NULL UserID and ADSecurityGroup True becomes 'Active Directory
                    ' Security Group', and one with False becomes 'Local Security Group'.
                    Dim memberType As String = ""
                    If result("UserID").ToString() <> "" Then
                        memberType = "User Account"
                    ElseIf result("ADSecurityGroup").ToString() = "True" Then
                        memberType = "Active Directory Security Group"
                    Else
                        memberType = "Local Security Group"
                    End If

                    dtPasswordListPermissions.Rows.Add(result("PasswordListACLID"), result("Permissions"), result("SecurityGroupID"), result("UserID"), result("PasswordListID"), result("PasswordList"), result("UserSecurityGroup"), result("ADSecurityGroup"), memberType)

                End While
            End If

            result.Dispose()

        End Using

        Return dtPasswordListPermissions

    End Function

    ''' <summary>
    ''' Returns the nodes that should receive permissions, with a Boolean Folder flag that decides
    ''' between a folder grant and a list grant. A non-empty FolderID walks the tree below that
    ''' folder; an empty one returns only the row for PasswordListID.
    ''' </summary>
    Public Shared Function CFP_QueryNestedNodesToProcess(FolderID As String, PasswordListID As String) As DataTable

        Dim sql As String = ""
        Dim dtFolders As New DataTable

        dtFolders = New DataTable
        dtFolders.Columns.Add("PasswordListID")
        dtFolders.Columns.Add("PasswordList")
        dtFolders.Columns.Add("Folder").DataType = GetType(Boolean)

        If FolderID <> "" Then

            Using dbConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                dbConnection.Open()

                ' The recursive CTE starts at FolderID and keeps adding TreeViewState rows whose
                ' ParentListID is an ID already found. The result is the folder plus everything
                ' below it: for example, 10 with children 11 and 12, and 13 under 12, yields 10,
                ' 11, 12 and 13.
                sql += ";WITH cteTreeViewState(PasswordListID, ParentListID) AS "
                sql += "( "
                sql += "SELECT PasswordListID, ParentListID "
                sql += "FROM [TreeViewState] "
                sql += "WHERE (TreeViewState.PasswordListID = @PasswordListID) "
                sql += "UNION ALL "
                sql += "SELECT n.PasswordListID, n.ParentListID "
                sql += "FROM [TreeViewState] AS n "
                sql += "INNER JOIN cteTreeViewState AS a ON n.ParentListID = a.PasswordListID  "
                sql += ") "
                ' DISTINCT folds a node reached more than once into a single row.
                sql += "SELECT DISTINCT cteTreeViewState.PasswordListID, cteTreeViewState.ParentListID, PasswordLists.PasswordList, PasswordLists.Folder "
                sql += "FROM [cteTreeViewState]"
                sql += "LEFT OUTER JOIN [PasswordLists] ON cteTreeViewState.PasswordListID = PasswordLists.PasswordListID "
                ' Because PrivatePasswordList is tested on the outer-joined table, rows with no
                ' PasswordLists match are dropped as well as private lists.
                sql += "WHERE (PasswordLists.PrivatePasswordList = 0) "
                ' MAXRECURSION 0 removes SQL Server's default limit of 100 recursion levels, so
                ' deep trees are walked to the bottom.
                sql += "OPTION (MAXRECURSION 0);"

                Dim result As SqlDataReader
                Dim command As New SqlCommand(sql, dbConnection)

                command.Parameters.AddWithValue("@PasswordListID", FolderID)
                result = command.ExecuteReader()

                If result.HasRows Then

                    While result.Read()

                        dtFolders.Rows.Add(result("PasswordListID"), result("PasswordList"), result("Folder"))

                    End While

                End If

                result.Dispose()

            End Using

        Else

            Using dbConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                dbConnection.Open()

                ' This single-row lookup runs when FolderID is empty. An unknown ID returns an
                ' empty table, and CFP_ProcessAdds then makes no grants.
                sql += "SELECT PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.Folder "
                sql += "FROM [PasswordLists] "
                sql += "WHERE (PasswordLists.PasswordListID = @PasswordListID)"

                Dim result As SqlDataReader
                Dim command As New SqlCommand(sql, dbConnection)

                command.Parameters.AddWithValue("@PasswordListID", PasswordListID)
                result = command.ExecuteReader()

                If result.HasRows Then

                    While result.Read()

                        dtFolders.Rows.Add(result("PasswordListID"), result("PasswordList"), result("Folder"))

                    End While

                End If

                result.Dispose()

            End Using

        End If

        Return dtFolders

    End Function

    ''' <summary>
    ''' For each permission row and each node, the code chooses a call based on two tests: whether
    ''' the row belongs to a user and whether the node is a folder. Folders go to
    ''' CFP_GrantFolderAccess, and lists go to CFP_GrantListAccess with the system mobile-access
    ''' default. Expiry and notes are passed empty here, so copied entries get no expiry date and no
    ''' reason.
    ''' </summary>
    Public Shared Sub CFP_ProcessAdds(FolderPermissions As DataTable, NestedNodesToProcess As DataTable)

        For Each folderPermissionRow As DataRow In FolderPermissions.Rows

            For Each nestedNode As DataRow In NestedNodesToProcess.Rows

                ' A non-empty UserID marks a user entry; CFP_GetPermissions labels such rows 'User
                ' Account', so the single Case below matches them.
                If folderPermissionRow("UserID").ToString() <> "" Then

                    If nestedNode("Folder").ToString() = "True" Then

                        Select Case folderPermissionRow("MemberType").ToString()

                            Case "User Account"

                                CFP_GrantFolderAccess("User Account", folderPermissionRow("UserID").ToString(), CInt(nestedNode("PasswordListID")), CStr(nestedNode("PasswordList")), "", folderPermissionRow("Permissions").ToString(), "", "")

                        End Select

                    Else

                        Select Case folderPermissionRow("MemberType").ToString()

                            Case "User Account"

                                CFP_GrantListAccess("User Account", folderPermissionRow("UserID").ToString(), CInt(nestedNode("PasswordListID")), CStr(nestedNode("PasswordList")), "", folderPermissionRow("Permissions").ToString(), "", "", CBool(SystemSettings.MobileAccessPermissionsDefault))

                        End Select

                    End If

                Else

                    ' Group entries pass the group's ID and name. AD groups and local groups make
                    ' the same call with a different member type string, and the grant methods
                    ' only compare that string with 'User Account'.
                    If nestedNode("Folder").ToString() = "True" Then

                        Select Case folderPermissionRow("MemberType").ToString()

                            Case "Active Directory Security Group"

                                CFP_GrantFolderAccess("Active Directory Security Group", folderPermissionRow("SecurityGroupID").ToString(), CInt(nestedNode("PasswordListID")), CStr(nestedNode("PasswordList")), folderPermissionRow("UserSecurityGroup").ToString(), folderPermissionRow("Permissions").ToString(), "", "")

                            Case "Local Security Group"

                                CFP_GrantFolderAccess("Local Security Group", folderPermissionRow("SecurityGroupID").ToString(), CInt(nestedNode("PasswordListID")), CStr(nestedNode("PasswordList")), folderPermissionRow("UserSecurityGroup").ToString(), folderPermissionRow("Permissions").ToString(), "", "")

                        End Select

                    Else

                        Select Case folderPermissionRow("MemberType").ToString()

                            Case "Active Directory Security Group"

                                CFP_GrantListAccess("Active Directory Security Group", folderPermissionRow("SecurityGroupID").ToString(), CInt(nestedNode("PasswordListID")), CStr(nestedNode("PasswordList")), folderPermissionRow("UserSecurityGroup").ToString(), folderPermissionRow("Permissions").ToString(), "", "", CBool(SystemSettings.MobileAccessPermissionsDefault))

                            Case "Local Security Group"

                                CFP_GrantListAccess("Local Security Group", folderPermissionRow("SecurityGroupID").ToString(), CInt(nestedNode("PasswordListID")), CStr(nestedNode("PasswordList")), folderPermissionRow("UserSecurityGroup").ToString(), folderPermissionRow("Permissions").ToString(), "", "", CBool(SystemSettings.MobileAccessPermissionsDefault))

                        End Select

                    End If

                End If

            Next

            FolderPermissions.Dispose()

        Next

    End Sub

    ''' <summary>
    ''' Inserts one PasswordListsACL row that grants Permission on a folder to a user or group, with
    ''' MobileAccess taken from the system default. Unlike CFP_GrantListAccess, it sends no email
    ''' and writes no audit entry.
    ''' </summary>
    Public Shared Sub CFP_GrantFolderAccess(MemberType As String, IDValue As String, PasswordListID As Integer, PasswordList As String, SecurityGroupName As String, Permission As String, AccessExpiresAt As String, AccessNotes As String)

        Dim AccessRevoked As Boolean = False

        Dim sql As String = ""
        ' DBNull fills whichever of UserID or SecurityGroupID does not apply, and also
        ' AccessExpiresAt when no date is given.
        Dim expires As Object = DBNull.Value
        Dim SecurityGroupID As Object = DBNull.Value

        ' A non-empty string must be one CDate can parse; otherwise an InvalidCastException is
        ' raised before any insert.
        If AccessExpiresAt <> "" Then
            expires = CDate(AccessExpiresAt)
        End If

        Dim dbConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        ' This first command has empty text and is replaced in both branches below.
        Dim command As New OleDb.OleDbCommand(sql, dbConnection)

        ' A user fills UserID and leaves SecurityGroupID NULL; a group does the reverse, so each
        ' row names exactly one member.
        If MemberType = "User Account" Then

            sql = "INSERT INTO [PasswordListsACL] (Permissions, SecurityGroupID, UserID, PasswordListID, AccessExpiresAt, GUID, MobileAccess) "
            sql += "VALUES (?, ?, ?, ?, ?, ?, ?)"

            command = New OleDb.OleDbCommand(sql, dbConnection)

            ' The AddWithValue order must match the column order in the INSERT, because OleDb
            ' binds the ? placeholders by position.
            command.Parameters.AddWithValue("Permissions", Permission)
            command.Parameters.AddWithValue("SecurityGroupID", SecurityGroupID)
            command.Parameters.AddWithValue("UserID", IDValue)
            command.Parameters.AddWithValue("PasswordListID", PasswordListID)
            command.Parameters.AddWithValue("AccessExpiresAt", expires)
            ' GUID stores an HMAC of the entry's key fields joined as text. For example, user 15,
            ' list 42, 'V' and revoked False give '1542VFalse' followed by the mobile-access
            ' default. Changing the fields or their order changes the stored hash.
            command.Parameters.AddWithValue("GUID", Passwordstate.Crypto.GenerateHMACHash(IDValue & CStr(PasswordListID) & Permission & CStr(AccessRevoked) & SystemSettings.MobileAccessPermissionsDefault))
            command.Parameters.AddWithValue("MobileAccess", SystemSettings.MobileAccessPermissionsDefault)

        Else

            sql = "INSERT INTO [PasswordListsACL] (Permissions, SecurityGroupID, UserID, PasswordListID, AccessExpiresAt, GUID, MobileAccess) "
            sql += "VALUES (?, ?, ?, ?, ?, ?, ?)"

            command = New OleDb.OleDbCommand(sql, dbConnection)

            command.Parameters.AddWithValue("Permissions", Permission)
            ' In the group branch the ID goes to SecurityGroupID and the DBNull goes to UserID,
            ' the reverse of the branch above.
            command.Parameters.AddWithValue("SecurityGroupID", IDValue)
            command.Parameters.AddWithValue("UserID", SecurityGroupID)
            command.Parameters.AddWithValue("PasswordListID", PasswordListID)
            command.Parameters.AddWithValue("AccessExpiresAt", expires)
            command.Parameters.AddWithValue("GUID", Passwordstate.Crypto.GenerateHMACHash(IDValue & CStr(PasswordListID) & Permission & CStr(AccessRevoked) & SystemSettings.MobileAccessPermissionsDefault))
            command.Parameters.AddWithValue("MobileAccess", SystemSettings.MobileAccessPermissionsDefault)

        End If

        Using dbConnection
            dbConnection.Open()
            command.ExecuteNonQuery()
            dbConnection.Close()
        End Using

        command.Dispose()
        dbConnection.Dispose()

    End Sub

    ''' <summary>
    ''' Does the same insert as CFP_GrantFolderAccess, but MobileAccess comes from the caller.
    ''' Afterwards it queues emails to the affected users and records an audit entry naming the
    ''' member, the permission and the list.
    ''' </summary>
    Public Shared Sub CFP_GrantListAccess(MemberType As String, IDValue As String, PasswordListID As Integer, PasswordList As String, SecurityGroupName As String, Permission As String, AccessExpiresAt As String, AccessNotes As String, MobileAccess As Boolean)

        Dim AccessRevoked As Boolean = False

        Dim sql As String = ""
        Dim expires As Object = DBNull.Value
        Dim SecurityGroupID As Object = DBNull.Value

        If AccessExpiresAt <> "" Then
            expires = CDate(AccessExpiresAt)
        End If

        Dim dbConnection As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim command As New OleDb.OleDbCommand(sql, dbConnection)

        If MemberType = "User Account" Then

            sql = "INSERT INTO [PasswordListsACL] (Permissions, SecurityGroupID, UserID, PasswordListID, AccessExpiresAt, GUID, MobileAccess) "
            sql += "VALUES (?, ?, ?, ?, ?, ?, ?)"

            command = New OleDb.OleDbCommand(sql, dbConnection)

            command.Parameters.AddWithValue("Permissions", Permission)
            command.Parameters.AddWithValue("SecurityGroupID", SecurityGroupID)
            command.Parameters.AddWithValue("UserID", IDValue)
            command.Parameters.AddWithValue("PasswordListID", PasswordListID)
            command.Parameters.AddWithValue("AccessExpiresAt", expires)
            ' Here the hash ends with CStr(MobileAccess), which is 'True' or 'False' and matches
            ' the value stored in the MobileAccess column.
            command.Parameters.AddWithValue("GUID", Passwordstate.Crypto.GenerateHMACHash(IDValue & CStr(PasswordListID) & Permission & CStr(AccessRevoked) & CStr(MobileAccess)))
            command.Parameters.AddWithValue("MobileAccess", MobileAccess)

        Else

            sql = "INSERT INTO [PasswordListsACL] (Permissions, SecurityGroupID, UserID, PasswordListID, AccessExpiresAt, GUID, MobileAccess) "
            sql += "VALUES (?, ?, ?, ?, ?, ?, ?)"

            command = New OleDb.OleDbCommand(sql, dbConnection)

            command.Parameters.AddWithValue("Permissions", Permission)
            command.Parameters.AddWithValue("SecurityGroupID", IDValue)
            command.Parameters.AddWithValue("UserID", SecurityGroupID)
            command.Parameters.AddWithValue("PasswordListID", PasswordListID)
            command.Parameters.AddWithValue("AccessExpiresAt", expires)
            command.Parameters.AddWithValue("GUID", Passwordstate.Crypto.GenerateHMACHash(IDValue & CStr(PasswordListID) & Permission & CStr(AccessRevoked) & CStr(MobileAccess)))
            command.Parameters.AddWithValue("MobileAccess", MobileAccess)

        End If

        Using dbConnection
            dbConnection.Open()
            command.ExecuteNonQuery()
            dbConnection.Close()
        End Using

        command.Dispose()
        dbConnection.Dispose()

        '----------------------------------------------------------------------

        Dim Description As String = ""
        Dim PermissionDescription As String = ""

        ' Maps the permission letter to the wording used in the email and audit text; any other
        ' letter leaves the wording empty.
        Select Case Permission
            Case "G"
                PermissionDescription = "Guest Access"
            Case "V"
                PermissionDescription = "View Access"
            Case "M"
                PermissionDescription = "Modify Access"
            Case "A"
                PermissionDescription = "List Administrator Access"
        End Select

        Dim dataReader As OleDb.OleDbDataReader

        ' Notification opens a new connection, because the one used for the insert has already
        ' been disposed.
        If MemberType = "User Account" Then

            dbConnection = New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Using dbConnection
            dbConnection.Open()

            sql = "SELECT FirstName, Surname, EmailAddress "
            sql += "FROM [UserAccounts] "
            sql += "WHERE UserID = ?"

            command = New OleDb.OleDbCommand(sql, dbConnection)
            command.Parameters.AddWithValue("@UserID", IDValue)
            dataReader = command.ExecuteReader()

            ' For a user, the lookup is by UserID, and each matching row queues one email and
            ' writes one audit entry.
            If dataReader.HasRows Then

                While dataReader.Read()

                    ' expires.ToString() gives an empty string when no expiry was set, since
                    ' DBNull converts to empty text.
                    QueueEmail("Access to Password List Granted", IDValue, dataReader("EmailAddress").ToString(), dataReader("FirstName").ToString(), PasswordList, "", PermissionDescription, expires.ToString(), "", "", CStr(PasswordListID), "", "Passwordstate", "Web API")

                    Description = "The Web API (WebAPI) granted " & dataReader("FirstName").ToString() & " " & dataReader("Surname").ToString() & " " & PermissionDescription & " to the Password List called '" & PasswordList & "'"

                    ' The reason is added after ' - Reason: ', followed by a full stop unless it
                    ' already ends with one. Notes 'rotation' give '... - Reason: rotation.',
                    ' while notes 'done.' stay as they are; with no notes, the sentence just gets
                    ' a full stop.
                    If AccessNotes <> "" Then
                        Description = Description + " - Reason: " & AccessNotes
                        If Microsoft.VisualBasic.Right(AccessNotes, 1) <> "." Then
                            Description = Description + "."
                        End If
                    Else
                        Description = Description + "."
                    End If

                    AddAuditing("Access Granted", Description, PasswordListID, 0, 2, "", "WebAPI", "Web API", "Account")

                End While

            End If

            dataReader.Dispose()
            command.Dispose()
            dbConnection.Dispose()
            End Using

        Else

            dbConnection = New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Using dbConnection
            dbConnection.Open()

            ' This joins group membership to the ACL on the group ID. For a group with no earlier
            ' entry on this list, it depends on the row just inserted; run before the insert, it
            ' would find nobody to email.
            sql = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
            sql += "FROM [SecurityGroupsMembership] "
            sql += "INNER JOIN UserAccounts ON SecurityGroupsMembership.UserID = UserAccounts.UserID "
            sql += "INNER JOIN PasswordListsACL ON SecurityGroupsMembership.SecurityGroupID = PasswordListsACL.SecurityGroupID "
            sql += "WHERE (PasswordListsACL.SecurityGroupID = ?) AND (PasswordListsACL.PasswordListID = ?) AND (PasswordListsACL.SecurityGroupID IS NOT NULL)"

            command = New OleDb.OleDbCommand(sql, dbConnection)
            command.Parameters.AddWithValue("@SecurityGroupID", IDValue)
            command.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            dataReader = command.ExecuteReader()

            If dataReader.HasRows Then

                While dataReader.Read()

                    ' Each group member gets an email keyed to their own UserID, but no audit
                    ' entry is written per member.
                    QueueEmail("Access to Password List Granted", CStr(dataReader("UserID")), dataReader("EmailAddress").ToString(), dataReader("FirstName").ToString(), PasswordList, "", PermissionDescription, expires.ToString(), "", "", CStr(PasswordListID), "", "Passwordstate", "Web API")

                End While

            End If

            dataReader.Dispose()
            command.Dispose()
            dbConnection.Dispose()
            End Using

            ' The group audit entry is written once, after all the emails, and names the group by
            ' the SecurityGroupName passed in; no name is looked up here.
            Description = "The Web API (WebAPI) granted " & PermissionDescription & " for the Security Group '" & SecurityGroupName & "' to the Password List called '" & PasswordList & "'"

            If AccessNotes <> "" Then
                Description = Description + " - Reason: " & AccessNotes
                If Microsoft.VisualBasic.Right(AccessNotes, 1) <> "." Then
                    Description = Description + "."
                End If
            Else
                Description = Description + "."
            End If

            AddAuditing("Access Granted", Description, PasswordListID, 0, 2, "", "WebAPI", "Web API", "Account")

        End If

    End Sub

#End Region

End Class
