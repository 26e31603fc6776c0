' Manages access control entries in the PasswordListsACL table for password lists and folders.
' GrantListAccess inserts one entry for a user or security group. For a password list it then
' calls SynchronizeFolderAccess, which copies the list's entries onto ancestor folders through
' SynchronizeFolderAccessPermissions and PermissionsExistForFolder, and afterwards queues
' notification emails and writes audit records. UpdateTreePath recomputes the stored TreePath of a
' list and its descendants by calling QueryPasswordListPath once per list.
' ReturnHighestPermissionsNestedPasswordLists reduces the entries of all password lists nested
' below a folder to one row per user or group. Methods that touch the database open their own
' connections from the PasswordstateConnectionString setting, using OLE DB with positional ?
' parameters or SqlClient with named ones.
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Web
Imports System.Web.Mvc
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Collections.Generic
Imports System.DirectoryServices
Imports System.Data
Imports System.Security.Principal
Imports System.Runtime.InteropServices
Imports System.Security.Claims
Imports System.Web.Security

Partial Public Class Common

    ''' <summary>
    ''' MemberType "User Account" selects a user grant, and any other value is treated as a security
    ''' group. AccessExpiresAt is either empty, meaning no expiry, or text that CDate can parse.
    ''' </summary>
    Public Shared Sub GrantListAccess(ByVal MemberType As String, ByVal IDValue As String, ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal SecurityGroupName As String, ByVal Permission As String, ByVal AccessExpiresAt As String, ByVal AccessNotes As String, ByVal MobileAccess As Boolean, ByVal IsFolder As Boolean, ByVal PrivatePasswordList As Boolean)
        Dim SQL As String = ""
        Dim AccessExpires As Object = DBNull.Value
        Dim SecurityGroupID As Object = DBNull.Value

        ' An empty string leaves DBNull, so the column is stored as NULL. Otherwise CDate parses
        ' the text with the current culture and throws InvalidCastException if it is not a date.
        If AccessExpiresAt <> "" Then AccessExpires = CDate(AccessExpiresAt)

        Dim _Conn As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        Dim _Command As New OleDb.OleDbCommand(SQL, _Conn)

        ' A user grant puts IDValue in UserID and leaves SecurityGroupID NULL. The else branch
        ' swaps the two, so each inserted row has exactly one of them set.
        If MemberType = "User Account" Then
            SQL = "INSERT INTO [PasswordListsACL] (Permissions, SecurityGroupID, UserID, PasswordListID, AccessExpiresAt, GUID, AccessNotes, MobileAccess) "
            SQL &= "VALUES (?, ?, ?, ?, ?, ?, ?, ?)"

            _Command = New OleDb.OleDbCommand(SQL, _Conn)
            _Command.Parameters.AddWithValue("Permissions", Permission)
            _Command.Parameters.AddWithValue("SecurityGroupID", SecurityGroupID)
            _Command.Parameters.AddWithValue("UserID", IDValue)
            _Command.Parameters.AddWithValue("PasswordListID", PasswordListID)
            _Command.Parameters.AddWithValue("AccessExpiresAt", AccessExpires)
            ' The GUID column holds an HMAC of the concatenated values, and the Booleans
            ' concatenate as "True" or "False". For example, user "12", list 7, permission "V",
            ' private False and mobile True hash the text "127VFalseTrue".
            _Command.Parameters.AddWithValue("GUID", Passwordstate.Crypto.GenerateHMACHash(IDValue & PasswordListID & Permission & PrivatePasswordList & MobileAccess))
            If AccessNotes <> "" Then
                ' The suffix is appended only when notes are supplied. Left caps the text at 8000
                ' characters, so notes near that length lose part or all of the suffix.
                _Command.Parameters.AddWithValue("AccessNotes", Left(AccessNotes & vbCrLf & " (Added by Web API Account - WebAPI)", 8000))
            Else
                ' Empty notes are stored as an empty string, not as NULL.
                _Command.Parameters.AddWithValue("AccessNotes", Left(AccessNotes, 8000))
            End If
            _Command.Parameters.AddWithValue("MobileAccess", MobileAccess)
        Else
            SQL = "INSERT INTO [PasswordListsACL] (Permissions, SecurityGroupID, UserID, PasswordListID, AccessExpiresAt, GUID, AccessNotes, MobileAccess) "
            SQL &= "VALUES (?, ?, ?, ?, ?, ?, ?, ?)"

            _Command = New OleDb.OleDbCommand(SQL, _Conn)
            _Command.Parameters.AddWithValue("Permissions", Permission)
            ' In the group branch IDValue goes to SecurityGroupID and UserID gets the DBNull held
            ' in SecurityGroupID. The GUID input is the same as for users.
            _Command.Parameters.AddWithValue("SecurityGroupID", IDValue)
            _Command.Parameters.AddWithValue("UserID", SecurityGroupID)
            _Command.Parameters.AddWithValue("PasswordListID", PasswordListID)
            _Command.Parameters.AddWithValue("AccessExpiresAt", AccessExpires)
            _Command.Parameters.AddWithValue("GUID", Passwordstate.Crypto.GenerateHMACHash(IDValue & PasswordListID & Permission & PrivatePasswordList & MobileAccess))
            If AccessNotes <> "" Then
                _Command.Parameters.AddWithValue("AccessNotes", Left(AccessNotes & vbCrLf & " (Added by Web API Account - WebAPI)", 8000))
            Else
                _Command.Parameters.AddWithValue("AccessNotes", Left(AccessNotes, 8000))
            End If
            _Command.Parameters.AddWithValue("MobileAccess", MobileAccess)
        End If

        ' Finally disposes the command and connection even when the insert throws. The exception
        ' then propagates, so no synchronization, email or audit happens.
        Try
            _Conn.Open()
            _Command.ExecuteNonQuery()
            _Conn.Close()
        Finally
            _Command.Dispose()
            _Conn.Dispose()
        End Try

        ' If we're dealing with a Password List, not a Folder, and if we just granted access, need to Synchronize Folder Permissions here
        If IsFolder = False Then
            ' This runs after the insert has completed, so the new entry is among those read and
            ' copied to the ancestor folders.
            SynchronizeFolderAccess(PasswordListID)


            Dim Comments As String = ""
            Dim Access As String = ""

            ' Maps the single-letter code to text used in the emails and audit comments. Any other
            ' code leaves Access empty, which leaves a blank in both.
            Select Case Permission
                Case "G"
                    Access = "Guest Access"
                Case "V"
                    Access = "View Access"
                Case "M"
                    Access = "Modify Access"
                Case "A"
                    Access = "List Administrator Access"
            End Select


            If MemberType = "User Account" Then

                ' User branch: reads the grantee's name and email so one notification and one
                ' audit entry are produced per row returned.
                _Conn = New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                _Conn.Open()

                SQL = "SELECT FirstName, Surname, EmailAddress "
                SQL &= "FROM [UserAccounts] "
                SQL &= "WHERE UserID = ?"

                _Command = New OleDb.OleDbCommand(SQL, _Conn)
                _Command.Parameters.AddWithValue("@UserID", IDValue)

                Dim _DR As OleDb.OleDbDataReader

                _DR = _Command.ExecuteReader
                If _DR.HasRows Then
                    Do While _DR.Read
                        ' For DBNull (no expiry), AccessExpires.ToString yields an empty string.
                        ' Otherwise it yields the parsed date in its default string form.
                        QueueEmail("Access to Password List Granted", IDValue, _DR.Item("EmailAddress").ToString, _DR.Item("FirstName").ToString, PasswordList, "", Access, AccessExpires.ToString, "", "", PasswordListID, "", "Passwordstate", "Web API")

                        ' The reason is appended and a full stop is added unless the notes already
                        ' end with one. For example, notes "Project work" give "... - Reason:
                        ' Project work."
                        Comments = "Added by Web API Account (WebAPI) granted " & _DR.Item("FirstName").ToString & " " & _DR.Item("Surname").ToString & " " & Access & " to the Password List called '" & PasswordList & "'"
                        If AccessNotes <> "" Then
                            Comments = Comments & " - Reason: " & AccessNotes
                            If Right(AccessNotes, 1) <> "." Then Comments = Comments & "."
                        Else
                            Comments = Comments & "."
                        End If
                        AddAuditing("Access Granted", Comments, PasswordListID, 0, 2, "", "WebAPI", "Web API", "Account")
                    Loop
                End If

                _DR.Dispose()
                _Command.Dispose()
                _Conn.Dispose()

            Else

                _Conn = New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                _Conn.Open()

                ' Group branch: joins membership with the ACL row just inserted, which returns the
                ' group's members only while that entry exists on this list. Each member gets a
                ' separate email.
                SQL = "SELECT UserAccounts.UserID, UserAccounts.FirstName, UserAccounts.Surname, UserAccounts.EmailAddress "
                SQL &= "FROM [SecurityGroupsMembership] "
                SQL &= "INNER JOIN UserAccounts ON SecurityGroupsMembership.UserID = UserAccounts.UserID "
                SQL &= "INNER JOIN PasswordListsACL ON SecurityGroupsMembership.SecurityGroupID = PasswordListsACL.SecurityGroupID "
                SQL &= "WHERE (PasswordListsACL.SecurityGroupID = ?) AND (PasswordListsACL.PasswordListID = ?) AND (PasswordListsACL.SecurityGroupID IS NOT NULL)"

                _Command = New OleDb.OleDbCommand(SQL, _Conn)
                _Command.Parameters.AddWithValue("@SecurityGroupID", IDValue)
                _Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

                Dim _DR As OleDb.OleDbDataReader

                _DR = _Command.ExecuteReader
                If _DR.HasRows Then
                    Do While _DR.Read
                        QueueEmail("Access to Password List Granted", _DR.Item("UserID"), _DR.Item("EmailAddress").ToString, _DR.Item("FirstName").ToString, PasswordList, "", Access, AccessExpires.ToString, "", "", PasswordListID, "", "Passwordstate", "Web API")
                    Loop
                End If

                ' A single audit entry covers the whole group. It is written after the email loop
                ' even when the query returned no members.
                Comments = "Added by Web API Account (WebAPI) granted " & Access & " for the Security Group '" & SecurityGroupName & "' to the Password List called '" & PasswordList & "'"
                If AccessNotes <> "" Then
                    Comments = Comments & " - Reason: " & AccessNotes
                    If Right(AccessNotes, 1) <> "." Then Comments = Comments & "."
                Else
                    Comments = Comments & "."
                End If
                AddAuditing("Access Granted", Comments, PasswordListID, 0, 2, "", "WebAPI", "Web API", "Account")

                _DR.Dispose()
                _Command.Dispose()
                _Conn.Dispose()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Copies the ACL entries of one password list onto each inheriting ancestor folder. It first
    ''' snapshots the list's entries, then walks up the tree and hands that snapshot to
    ''' SynchronizeFolderAccessPermissions for each qualifying folder.
    ''' </summary>
    Public Shared Sub SynchronizeFolderAccess(ByVal PasswordListID As Integer)
        Dim SQL As String = ""

        ' IDs are held as strings, and NULL columns become "" through ToString.
        ' SynchronizeFolderAccessPermissions turns "" back into NULL when inserting.
        Dim ACLDataTable As New DataTable
        ACLDataTable.Columns.Add("PasswordListID").DataType = GetType(Integer)
        ACLDataTable.Columns.Add("Permissions")
        ACLDataTable.Columns.Add("SecurityGroupID")
        ACLDataTable.Columns.Add("UserID")

        ' The Using block closes the connection, and with it the open reader, before the second
        ' connection is opened.
        Using _Conn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            _Conn.Open()

            Dim _Command As New SqlCommand
            SQL = "SELECT PasswordListID, Permissions, SecurityGroupID, UserID "
            SQL &= "FROM [PasswordListsACL] "
            SQL &= "WHERE (PasswordListID = @PasswordListID)"

            _Command = New SqlCommand(SQL, _Conn)
            _Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            Dim _DR As SqlDataReader

            _DR = _Command.ExecuteReader
            If _DR.HasRows Then
                Do While _DR.Read
                    ACLDataTable.Rows.Add(_DR("PasswordListID"), _DR("Permissions").ToString, _DR("SecurityGroupID").ToString, _DR("UserID").ToString)
                Loop
            End If

            _Command.Dispose()

        End Using

        Dim _Conn2 As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        _Conn2.Open()

        ' The CTE walks upward. The anchor is the list itself, and each recursion step adds the
        ' parent of the previous row until no TreeViewState row exists for it. Only rows with
        ' Folder = 1 and ManualFolderPermissions = 0 are kept. MAXRECURSION 0 removes SQL Server's
        ' depth limit.
        SQL = ";WITH cteTreeViewState(PasswordListID, ParentListID, PasswordList, Folder, ManualFolderPermissions) AS ( SELECT TreeViewState.PasswordListID, TreeViewState.ParentListID, PasswordLists.PasswordList, PasswordLists.Folder, PasswordLists.ManualFolderPermissions FROM [TreeViewState] INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = TreeViewState.PasswordListID WHERE (TreeViewState.PasswordListID = ?) UNION ALL SELECT a.PasswordListID, a.ParentListID, PasswordLists.PasswordList, PasswordLists.Folder, PasswordLists.ManualFolderPermissions FROM [TreeViewState] AS a INNER JOIN [cteTreeViewState] AS T ON a.PasswordListID = T.ParentListID INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = a.PasswordListID ) SELECT DISTINCT PasswordListID, ParentListID, PasswordList FROM [cteTreeViewState] WHERE (Folder = 1) AND (ManualFolderPermissions = 0) OPTION (MAXRECURSION 0);"
        Dim _Command2 As New OleDb.OleDbCommand(SQL, _Conn2)
        ' A CommandTimeout of 0 lets the recursive query run without a time limit.
        _Command2.CommandTimeout = 0
        _Command2.Parameters.AddWithValue("PasswordListID", PasswordListID)

        Dim _DR2 As OleDb.OleDbDataReader

        _DR2 = _Command2.ExecuteReader
        If _DR2.HasRows Then
            Do While _DR2.Read
                ' The same snapshot of the list's entries is passed for every ancestor folder, so
                ' each folder is compared against the full set.
                SynchronizeFolderAccessPermissions(_DR2("PasswordListID"), ACLDataTable)
            Loop
        End If

        _DR2.Dispose()
        _Command2.Dispose()
        _Conn2.Dispose()

        ACLDataTable.Dispose()

    End Sub

    ''' <summary>
    ''' Refreshes the TreePath column for a list and everything below it. The CTE anchor is the list
    ''' itself and each step adds children of previous rows. Each row's path is rebuilt by
    ''' QueryPasswordListPath and written with its own UPDATE.
    ''' </summary>
    Public Shared Sub UpdateTreePath(ByVal PasswordListID As Integer)
        Dim SQL As String = ""

        Dim _Conn As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        _Conn.Open()

        SQL = ";WITH cteTreeViewState(PasswordListID, ParentListID) AS ( SELECT PasswordListID, ParentListID FROM [TreeViewState] WHERE (TreeViewState.PasswordListID = ?) UNION ALL SELECT n.PasswordListID, n.ParentListID FROM [TreeViewState] AS n INNER JOIN cteTreeViewState AS a ON n.ParentListID = a.PasswordListID ) SELECT DISTINCT cteTreeViewState.PasswordListID, cteTreeViewState.ParentListID, PasswordLists.PasswordList FROM [cteTreeViewState] LEFT OUTER JOIN [PasswordLists] ON cteTreeViewState.PasswordListID = PasswordLists.PasswordListID ORDER BY PasswordLists.PasswordList OPTION (MAXRECURSION 0);"
        Dim _Command As New OleDb.OleDbCommand(SQL, _Conn)
        _Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

        Dim _DR As OleDb.OleDbDataReader

        _DR = _Command.ExecuteReader
        If _DR.HasRows Then
            Do While _DR.Read

                ' The update uses a separate connection because _Conn is occupied by the open
                ' reader for the whole loop.
                Dim _Conn2 As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                SQL = "UPDATE [PasswordLists] SET TreePath = ? WHERE (PasswordListID = ?)"
                Dim _Command2 As New OleDb.OleDbCommand(SQL, _Conn2)
                ' QueryPasswordListPath opens a further connection per row. A subtree of n lists
                ' therefore costs n path queries plus n updates.
                _Command2.Parameters.AddWithValue("TreePath", QueryPasswordListPath(_DR("PasswordListID")))
                _Command2.Parameters.AddWithValue("PasswordListID", _DR("PasswordListID"))

                _Conn2.Open()
                _Command2.ExecuteNonQuery()
                _Conn2.Close()

                _Command2.Dispose()
                _Conn2.Dispose()

            Loop
        End If

        _DR.Dispose()
        _Command.Dispose()
        _Conn.Dispose()

    End Sub

    ''' <summary>
    ''' Builds the backslash-separated names of a list's ancestors, excluding the list's own name.
    ''' For example, with list 5 under "Mid" (3) under "Root" (1), whose parent is 0, the result is
    ''' "\Root\Mid". A top-level list or an unknown ID gives "\".
    ''' </summary>
    Public Shared Function QueryPasswordListPath(ByVal PasswordListID As Integer) As String
        Dim SQL As String = ""
        Dim counter As Integer = 0
        Dim counter2 As Integer = 0
        Dim ParentListID = 0
        Dim NewTreePath As String = ""

        Dim _Conn As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        _Conn.Open()

        ' This is the same upward CTE as in SynchronizeFolderAccess without the folder filter, so
        ' it returns the list and all its ancestors with their names.
        SQL = ";WITH cteTreeViewState(PasswordListID, ParentListID, PasswordList, Folder, ManualFolderPermissions) AS ( SELECT TreeViewState.PasswordListID, TreeViewState.ParentListID, PasswordLists.PasswordList, PasswordLists.Folder, PasswordLists.ManualFolderPermissions FROM [TreeViewState] INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = TreeViewState.PasswordListID WHERE (TreeViewState.PasswordListID = ?) UNION ALL SELECT a.PasswordListID, a.ParentListID, PasswordLists.PasswordList, PasswordLists.Folder, PasswordLists.ManualFolderPermissions FROM [TreeViewState] AS a INNER JOIN [cteTreeViewState] AS T ON a.PasswordListID = T.ParentListID INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = a.PasswordListID ) SELECT DISTINCT PasswordListID, ParentListID, PasswordList FROM [cteTreeViewState]OPTION (MAXRECURSION 0);"

        Dim _Command As New OleDb.OleDbCommand(SQL, _Conn)
        _Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

        Dim _DR As OleDb.OleDbDataReader

        Dim PasswordListPathList As New List(Of PasswordListPath)
        Dim PasswordListPathObject As PasswordListPath

        _DR = _Command.ExecuteReader
        If _DR.HasRows Then
            ' First store the data into a list
            Do While _DR.Read
                counter += 1

                PasswordListPathObject = New PasswordListPath
                PasswordListPathObject.PasswordListID = _DR("PasswordListID")
                PasswordListPathObject.PasswordList = _DR("PasswordList")
                PasswordListPathObject.ParentListID = _DR("ParentListID")
                PasswordListPathList.Add(PasswordListPathObject)

                ' The walk starts from the list's own parent, which is why the list's own name
                ' never appears in its path.
                If _DR("PasswordListID") = PasswordListID Then
                    ParentListID = _DR("ParentListID")
                End If
            Loop

            ' The rows arrive in no guaranteed order, so the full list is rescanned counter times.
            ' A pass can climb one or more levels. counter passes are enough to climb a chain of
            ' counter rows. Once ParentListID holds an ID not in the list, such as 0, nothing more
            ' matches.
            For counter2 = 0 To counter - 1
                For Each ListTreePath As PasswordListPath In PasswordListPathList
                    If ListTreePath.PasswordListID = ParentListID Then
                        ' Each ancestor found is prepended, so the nearest parent ends up last.
                        ' After "Mid" then "Root", the text is "Root\Mid\".
                        NewTreePath = ListTreePath.PasswordList + "\" + NewTreePath
                        ParentListID = ListTreePath.ParentListID
                    End If
                Next
            Next
        End If

        ' No ancestor found gives the root marker "\". Otherwise a leading backslash is added, for
        ' example "\Root\Mid\".
        If NewTreePath = "" Then
            NewTreePath = "\"
        Else
            NewTreePath = "\" & NewTreePath
        End If

        ' Some other clean-up on the trailing slash
        If NewTreePath.Length > 1 And Right(NewTreePath, 1) = "\" Then
            ' Drops the trailing backslash left by the last segment, turning "\Root\Mid\" into
            ' "\Root\Mid". The length check keeps the lone "\" intact.
            NewTreePath = Left(NewTreePath, Len(NewTreePath) - 1)
        End If

        _DR.Dispose()
        _Command.Dispose()
        _Conn.Dispose()

        Return NewTreePath

    End Function

    ''' <summary>
    ''' Inserts into one folder each entry of the given list's ACL table that the folder does not
    ''' already hold. The folder's current entries are loaded first, then each candidate is checked
    ''' with PermissionsExistForFolder.
    ''' </summary>
    Public Shared Sub SynchronizeFolderAccessPermissions(ByVal PasswordListID As Integer, ByVal PasswordListPermissionsDataTable As DataTable)
        Dim SQL As String = ""

        ' First grab a list of folder permissions and store into a datatable so we can do all comparisions for this folder
        Dim FolderPermissionsDataTable As New DataTable
        ' The folder's entries are stored in the same string form as the caller's table, so the
        ' ToString comparisons line up, with NULL and "" treated alike.
        FolderPermissionsDataTable.Columns.Add("PasswordListID")
        FolderPermissionsDataTable.Columns.Add("Permissions")
        FolderPermissionsDataTable.Columns.Add("SecurityGroupID")
        FolderPermissionsDataTable.Columns.Add("UserID")

        Using _Conn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            _Conn.Open()

            Dim _Command As New SqlCommand
            SQL = "SELECT PasswordListID, Permissions, SecurityGroupID, UserID, MobileAccess "
            SQL &= "FROM [PasswordListsACL] "
            SQL &= "WHERE (PasswordListID = @PasswordListID)"

            _Command = New SqlCommand(SQL, _Conn)
            _Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            Dim _DR As SqlDataReader

            _DR = _Command.ExecuteReader
            If _DR.HasRows Then
                Do While _DR.Read
                    FolderPermissionsDataTable.Rows.Add(_DR("PasswordListID"), _DR("Permissions").ToString, _DR("SecurityGroupID").ToString, _DR("UserID").ToString)
                Loop
            End If

            _Command.Dispose()

        End Using

        ' Now loop through all the permissions within the Password List we are processing, and see if permissions need to be added to any nested folder objects
        For Each row As DataRow In PasswordListPermissionsDataTable.Rows

            Dim CheckPermissions As String = row("Permissions").ToString
            Dim CheckSecurityGroupID As String = row("SecurityGroupID").ToString
            Dim CheckUserID As String = row("UserID").ToString

            ' The result is compared with the text "False" because PermissionsExistForFolder
            ' returns its Boolean as a string. A match needs the same permission letter, group and
            ' user. An entry whose letter differs from the folder's existing one for the same user
            ' or group is therefore added as an extra row.
            If PermissionsExistForFolder(FolderPermissionsDataTable, row("Permissions").ToString, row("SecurityGroupID").ToString, row("UserID").ToString) = "False" Then

                Dim _Conn As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                SQL = "INSERT INTO [PasswordListsACL] (Permissions, MobileAccess, SecurityGroupID, UserID, PasswordListID, GUID) "
                SQL &= "VALUES (?, ?, ?, ?, ?, ?)"

                Dim _Command As New OleDb.OleDbCommand(SQL, _Conn)
                _Command.Parameters.AddWithValue("Permissions", row("Permissions").ToString)
                ' Copied entries always get MobileAccess "True" and no expiry or notes, whatever
                ' the source entry held.
                _Command.Parameters.AddWithValue("MobileAccess", "True")
                ' Empty strings, produced from NULL columns by ToString, are stored back as NULL.
                If row("SecurityGroupID").ToString = "" Then
                    _Command.Parameters.AddWithValue("SecurityGroupID", DBNull.Value)
                Else
                    _Command.Parameters.AddWithValue("SecurityGroupID", row("SecurityGroupID").ToString)
                End If
                If row("UserID").ToString = "" Then
                    _Command.Parameters.AddWithValue("UserID", DBNull.Value)
                Else
                    _Command.Parameters.AddWithValue("UserID", row("UserID").ToString)
                End If
                _Command.Parameters.AddWithValue("PasswordListID", PasswordListID)

                ' The GUID hashes the group ID when there is no user ID, otherwise the user ID.
                ' The folder ID, the permission letter and the fixed text "False" and "1" follow.
                If row("UserID").ToString = "" Then
                    _Command.Parameters.AddWithValue("GUID", Passwordstate.Crypto.GenerateHMACHash(row("SecurityGroupID").ToString & PasswordListID & row("Permissions").ToString & "False" & "1"))
                Else
                    _Command.Parameters.AddWithValue("GUID", Passwordstate.Crypto.GenerateHMACHash(row("UserID").ToString & PasswordListID & row("Permissions").ToString & "False" & "1"))
                End If

                _Conn.Open()
                _Command.ExecuteNonQuery()
                _Conn.Close()

                _Command.Dispose()
                _Conn.Dispose()

            End If

        Next

        FolderPermissionsDataTable.Dispose()

        PasswordListPermissionsDataTable.Dispose()

    End Sub

    ''' <summary>
    ''' Scans every row and returns "True" if any row has the same user, group and permission
    ''' strings, otherwise "False". An empty table gives "False". The Boolean is returned converted
    ''' to its text form.
    ''' </summary>
    Public Shared Function PermissionsExistForFolder(ByVal FolderPermissionsDataTable As DataTable, ByVal Permissions As String, ByVal SecurityGroupID As String, ByVal UserID As String) As String
        Dim HasPermissions As Boolean = False

        For Each row As DataRow In FolderPermissionsDataTable.Rows
            If HasPermissions = False And row("UserID").ToString = UserID And row("SecurityGroupID").ToString = SecurityGroupID And row("Permissions").ToString = Permissions Then
                HasPermissions = True
            End If
        Next

        ' This clears only the local ByVal reference, and the caller's table is unaffected.
        FolderPermissionsDataTable = Nothing

        Return HasPermissions

    End Function

    ''' <summary>
    ''' Returns one row per user or security group holding access anywhere below a folder. The CTE
    ''' anchor is the folder's direct children and each step adds their children. Each row is one
    ''' ACL entry, and Folder = 0 keeps only password lists, not nested folders.
    ''' </summary>
    Public Shared Function ReturnHighestPermissionsNestedPasswordLists(ByVal PasswordListID As Integer) As DataTable
        Dim SQL As String = ""
        Dim Found As Boolean = False

        Dim Permissions As New DataTable
        Permissions.Columns.Add("ParentListID")
        Permissions.Columns.Add("Permissions")
        Permissions.Columns.Add("UserID")
        Permissions.Columns.Add("SecurityGroupID")

        ' Permissions2 is the result table and receives one row per distinct UserID and
        ' SecurityGroupID pair.
        Dim Permissions2 As New DataTable
        Permissions2.Columns.Add("ParentListID")
        Permissions2.Columns.Add("Permissions")
        Permissions2.Columns.Add("UserID")
        Permissions2.Columns.Add("SecurityGroupID")

        Dim _Conn As New OleDb.OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        _Conn.Open()

        SQL = ";WITH cteTreeViewState(PasswordListID, ParentListID, PasswordList, Folder, Permissions, UserID, SecurityGroupID) AS ( SELECT TreeViewState.PasswordListID, TreeViewState.ParentListID, PasswordLists.PasswordList, PasswordLists.Folder, PasswordListsACL.Permissions, PasswordListsACL.UserID, PasswordListsACL.SecurityGroupID FROM [TreeViewState] INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = TreeViewState.PasswordListID INNER JOIN [PasswordListsACL] ON PasswordListsACL.PasswordListID = TreeViewState.PasswordListID WHERE (TreeViewState.ParentListID = ?) UNION ALL SELECT a.PasswordListID, a.ParentListID, PasswordLists.PasswordList, PasswordLists.Folder, PasswordListsACL.Permissions, PasswordListsACL.UserID, PasswordListsACL.SecurityGroupID FROM [TreeViewState] AS a INNER JOIN [cteTreeViewState] AS T ON a.ParentListID = T.PasswordListID INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = a.PasswordListID INNER JOIN [PasswordListsACL] ON PasswordListsACL.PasswordListID = a.PasswordListID ) SELECT DISTINCT PasswordListID, ParentListID, PasswordList, Folder, Permissions, UserID, SecurityGroupID FROM [cteTreeViewState] WHERE (Folder = 0) ORDER BY UserID, SecurityGroupID OPTION (MAXRECURSION 0);"
        Dim _Command As New OleDb.OleDbCommand(SQL, _Conn)
        _Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

        Dim _DR As OleDb.OleDbDataReader

        _DR = _Command.ExecuteReader
        Do While _DR.Read
            Permissions.Rows.Add(_DR("ParentListID"), _DR("Permissions"), _DR("UserID"), _DR("SecurityGroupID"))
            Permissions.AcceptChanges()
        Loop

        _DR.Dispose()
        _Command.Dispose()
        _Conn.Dispose()


        ' For each entry, the result rows with equal user and group strings are searched. If
        ' AccessPermissionGreater returns True for the incoming letter over the stored one, the
        ' stored letter is replaced. For example, if it reports "M" over "V" for user 4's entries
        ' "V" then "M", the result holds "M".
        For Each row As DataRow In Permissions.Rows
            For Each row2 As DataRow In Permissions2.Rows
                If row2("UserID").ToString = row("UserID").ToString And row2("SecurityGroupID").ToString = row("SecurityGroupID").ToString Then
                    If AccessPermissionGreater(row("Permissions"), row2("Permissions")) = True Then
                        row2("Permissions") = row("Permissions")
                    End If
                    ' Found is set on any user and group match, whether or not the permission was
                    ' replaced, so a known pair is never appended twice. It is reset for the next
                    ' entry.
                    Found = True
                End If
            Next

            If Found = False Then
                ' The ParentListID kept is the one from the first entry seen for that pair. Later
                ' higher permissions update only the Permissions column.
                Permissions2.Rows.Add(row("ParentListID"), row("Permissions"), row("UserID"), row("SecurityGroupID"))
            End If
            Permissions2.AcceptChanges()
            Found = False
        Next

        Permissions = Nothing

        Return Permissions2

    End Function

End Class
