Imports System.Data
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Runtime.Serialization.Json
Imports System.Web.Mvc
Imports System.Globalization
Imports System.Web.Security.Membership
Imports System.Web.Security.Roles
Imports System.Linq.Expressions
Imports System.Configuration
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Converters
Imports System.Web.Script.Serialization

''' <summary>
''' Backs the mobile password pages with two kinds of action: some return views and some return JSON
''' for those views. Index and ViewPassword store the chosen list and password IDs in session.
''' QueryPasswords and QueryPassword read those IDs back from session instead of taking them as
''' arguments, so the view action has to run first, or the JSON call works on whatever IDs an
''' earlier request left. SearchPasswords does not restrict its queries to one list. Every action
''' method carries Authorize, so unauthenticated requests are rejected before any body runs.
''' </summary>
Public Class PasswordsController
    Inherits System.Web.Mvc.Controller
    '
    ' GET: /Passwords/

    <Authorize()> _
    Function Index(ByVal id As Integer) As ActionResult
        ' The list ID is written to session before the permission check. A request that ends on
        ' NoAccessList therefore still replaces the ID that QueryPasswords reads later.
        ' QueryPasswords does not repeat this check; it limits rows by the user's ACL entries in
        ' its SQL.
        Session("PasswordListID") = id

        ' Common.QueryIfUserHasPermissions only chooses which view is rendered. A denied user
        ' still gets an HTML page, the NoAccessList view, rather than an HTTP error status.
        If Common.QueryIfUserHasPermissions(id) Then
            Return View()
        Else
            Return View("NoAccessList")
        End If

    End Function


    '
    ' GET: /Passwords/Search/

    <Authorize()> _
    Function Search() As ActionResult

        ' Renders the search page only. The matching records are fetched afterwards by
        ' SearchPasswords, which needs no list or password ID from this action.
        Return View()

    End Function


    ' GET: /Passwords/ViewPassword?id=

    <Authorize()> _
    Function ViewPassword(ByVal id As Integer, PasswordID As Integer) As ActionResult
        ' Both IDs go into session for QueryPassword, which reads them back and repeats the list
        ' permission check itself. The check here only picks between the password view and the
        ' NoAccess view.
        Session("PasswordListID") = id
        Session("PasswordID") = PasswordID

        If Common.QueryIfUserHasPermissions(id) Then
            Return View()
        Else
            Return View("NoAccess")
        End If

    End Function


    '
    ' GET: /Passwords/_PasswordsGrid

    <Authorize()> _
    <ActionName("QueryPasswords")> _
    Function QueryPasswords(ByVal filter As FilterContainer) As ActionResult

        ' Returns the passwords of the list stored by Index in four passes: list-level direct
        ' grants, a group fallback, password-level direct grants and password-level group grants.
        ' The passes merge by PasswordID into a temporary table, which is then capped and sorted
        ' by title. The list comes only from session, never from the request, and is bound as a
        ' string parameter in every query.
        Dim PasswordListID As String = Session("PasswordListID")

        Dim JsonResponse = New JsonResponse
        Dim SQL As String = ""
        Dim IsDuplicate As Boolean = False
        ' MobileAccessList is the running highest list-level permission code. It starts at "G" and
        ' is replaced only when Common.AccessPermissionGreater reports an incoming code as
        ' greater, so with no ACL rows it stays "G". Every row added by the list-level passes
        ' shares this single value.
        Dim MobileAccessList As String = "G"

        Dim PasswordSearchList = New List(Of PasswordSearch)

        ' Query for all permissions that user has access to this Password List
        Dim PasswordsTempTable As New DataTable

        ' Filters initialisations
        Dim FilterValue As String = ""
        Dim Matchall As Boolean = False

        ' Check what filters have been applied
        If Not filter.logic Is Nothing Then
            ' Only the first filter's value is used; filter.logic is tested just to see whether
            ' any filter was sent. With no filter, FilterValue stays empty, Matchall stays False,
            ' and no search clause is added to any query below.
            FilterValue = filter.filters(0).value.ToString()

            ' A value wrapped in double quotes switches to exact matching. For example, the quoted
            ' input "web server" becomes web server and is compared with = against each field.
            ' TrimStart and TrimEnd remove every leading and trailing quote, not just one. A lone
            ' quote character satisfies both tests and leaves an empty string to match exactly.
            If Strings.Left(FilterValue, 1) = Chr(34) And Strings.Right(FilterValue, 1) = Chr(34) Then
                Matchall = True
                FilterValue = FilterValue.TrimStart(CChar(""""))
                FilterValue = FilterValue.TrimEnd(CChar(""""))
            End If

        End If

        ' One connection serves all the queries in sequence. End Using closes it even if a query
        ' throws. The DataTable is declared outside the block, so it outlives the connection and
        ' is read after it closes.
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            connection.Open()

            '##################################################################################################################
            '### Querying for Password List level permissions
            SQL = "SELECT PasswordLists.PasswordListID, PasswordListsACL.Permissions, NULL AS SecurityGroupID "
            ' The first half of the UNION ALL reads ACL rows granted to the user directly and
            ' emits NULL as SecurityGroupID. The second half reads rows granted through the user's
            ' security groups and keeps the group ID, which is how the loop below tells the two
            ' apart. Both halves require MobileAccess = 1. The inner join to Passwords means a
            ' list with no passwords yields no rows at all.
            SQL &= "FROM [PasswordListsACL] "
            SQL &= "INNER JOIN [Passwords] ON PasswordListsACL.PasswordListID = Passwords.PasswordListID "
            SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            SQL &= "WHERE (PasswordListsACL.UserID = @UserID) AND (Passwords.PasswordListID = @PasswordListID) AND (PasswordListsACL.MobileAccess = 1) "
            SQL &= "GROUP BY PasswordLists.PasswordListID, PasswordListsACL.Permissions "
            SQL &= "UNION ALL "
            SQL &= "SELECT PasswordLists.PasswordListID, PasswordListsACL.Permissions, PasswordListsACL.SecurityGroupID "
            SQL &= "FROM [PasswordListsACL] "
            SQL &= "INNER JOIN [Passwords] ON PasswordListsACL.PasswordListID = Passwords.PasswordListID "
            SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            SQL &= "LEFT OUTER JOIN [SecurityGroupsMembership] ON PasswordListsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
            SQL &= "WHERE (SecurityGroupsMembership.UserID = @UserID) AND (Passwords.PasswordListID = @PasswordListID) AND (PasswordListsACL.MobileAccess = 1) "
            SQL &= "GROUP BY PasswordLists.PasswordListID, PasswordListsACL.Permissions, PasswordListsACL.SecurityGroupID"

            Dim Command As New SqlCommand(SQL, connection)
            Command.Parameters.AddWithValue("@UserID", Session("UserID"))
            Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            ' ExecuteReader leaves this reader open on the connection. It has to be disposed
            ' before the next command executes, because a connection allows only one open reader
            ' unless its connection string enables multiple active result sets.
            Dim DataReader As SqlDataReader = Command.ExecuteReader

            If DataReader.HasRows Then
                While (DataReader.Read())

                    ' if Security Group is null then the permission was applied directly to user account
                    If DataReader.Item("SecurityGroupID").ToString = "" Then

                        ' Only wanted permissions which are higher than what we have already retrieved
                        If Common.AccessPermissionGreater(DataReader.Item("Permissions"), MobileAccessList) Then
                            MobileAccessList = DataReader.Item("Permissions")
                        End If

                    Else
                        ' The permission was applied through a Security Group
                        ' Only wanted one permission which is higher than what we have already retrieved
                        If Common.AccessPermissionGreater(DataReader.Item("Permissions"), MobileAccessList) Then
                            MobileAccessList = DataReader.Item("Permissions")
                        End If

                    End If

                End While
            End If

            DataReader.Dispose()

            ' Setup temp table
            PasswordsTempTable.Columns.Add("PasswordListID").DataType = GetType(Integer)
            ' The two ID columns are typed Integer so the merge loops compare PasswordIDs as
            ' numbers; the other columns default to String. Rows.Add below relies on this column
            ' order. The Permissions column is compared during merging but is not copied into the
            ' returned PasswordSearch objects.
            PasswordsTempTable.Columns.Add("PasswordID").DataType = GetType(Integer)
            PasswordsTempTable.Columns.Add("Title")
            PasswordsTempTable.Columns.Add("Description")
            PasswordsTempTable.Columns.Add("Permissions")
            PasswordsTempTable.Columns.Add("ImageFileName")
            PasswordsTempTable.Columns.Add("PasswordList")


            '########################################################################################################################################
            '#### Now we query again for all Passwords below this Password List, but only the ones a user has access to through Password List level permissions
            SQL = "SELECT Passwords.PasswordListID, Passwords.PasswordID, Passwords.Title, Passwords.Description, PasswordLists.ImageFileName, PasswordLists.PasswordList "
            ' List-level pass: every non-deleted password in the list is added when the user holds
            ' a direct ACL row on the list with mobile access and a permission other than "G". The
            ' outer joins to AccountTypes, ADDomains and Hosts add no output columns. They are
            ' there so the search conditions can refer to those tables.
            SQL &= "FROM [PasswordListsACL] "
            SQL &= "INNER JOIN [Passwords] ON PasswordListsACL.PasswordListID = Passwords.PasswordListID "
            SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            SQL &= "FULL OUTER JOIN [AccountTypes] ON Passwords.AccountTypeID = AccountTypes.AccountTypeID "
            SQL &= "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
            SQL &= "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
            SQL &= "WHERE (PasswordListsACL.UserID = @UserID) AND (Passwords.PasswordListID = @PasswordListID) AND (PasswordListsACL.Permissions <> 'G') AND (Passwords.Deleted = 0) AND (PasswordListsACL.MobileAccess = 1) "

            ' If filters are applied, add those filters in here
            If Not filter.logic Is Nothing Then
                ' Exact mode binds one @SearchValue and ORs an equality test over title, user
                ' name, description, the ten generic fields, notes, URL, domain NetBIOS name and
                ' host name. Otherwise BuildSearchPhrase supplies one LIKE clause per word, joined
                ' with AND; the parameters for those clauses are added after the command is
                ' created.
                If Matchall Then
                    SQL &= "AND ((Passwords.Title = @SearchValue) OR (Passwords.UserName = @SearchValue) OR (Passwords.Description = @SearchValue) OR (Passwords.GenericField1 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField2 = @SearchValue) OR (Passwords.GenericField3 = @SearchValue) OR (Passwords.GenericField4 = @SearchValue) OR (Passwords.GenericField5 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField6 = @SearchValue) OR (Passwords.GenericField7 = @SearchValue) OR (Passwords.GenericField8 = @SearchValue) OR (Passwords.GenericField9 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField10 = @SearchValue) OR (Passwords.Notes = @SearchValue) OR (Passwords.URL = @SearchValue) OR (ADDomains.ADDomainNetBIOS = @SearchValue) OR (Hosts.HostName = @SearchValue)) "
                Else
                    SQL &= "AND (" & BuildSearchPhrase(FilterValue) & ") "
                End If
            End If

            ' GROUP BY collapses duplicates produced by the joins, such as several ACL rows for
            ' the same user and list. Each password therefore appears once from this pass.
            SQL &= "GROUP BY Passwords.PasswordListID, Passwords.PasswordID, Passwords.Title, Passwords.Description, PasswordLists.ImageFileName, PasswordLists.PasswordList "

            ' A new SqlCommand is built for each query because the SQL text and its placeholders
            ' differ. The search parameters are added after the two fixed ones and must cover
            ' every placeholder the text now contains, or execution fails.
            Command = New SqlCommand(SQL, connection)
            Command.Parameters.AddWithValue("@UserID", Session("UserID"))
            Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            If Not filter.logic Is Nothing Then
                If Matchall Then
                    Command.Parameters.AddWithValue("@SearchValue", FilterValue)
                Else
                    ' The split must use the same separator and RemoveEmptyEntries as
                    ' BuildSearchPhrase so that @SearchValue0, @SearchValue1 and so on line up
                    ' with the clauses it wrote. For the input db  backup (two spaces), both
                    ' produce two words, bound as %db% and %backup%. An empty or all-space value
                    ' gives no words, so no parameters are added and the phrase is 1=1.
                    Dim FilterValues() As String = FilterValue.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)

                    For i As Integer = 0 To FilterValues.Length - 1
                        Dim ParamName As String = ""
                        ParamName = "@SearchValue" & i.ToString()
                        Command.Parameters.AddWithValue(ParamName, "%" & FilterValues(i) & "%")
                    Next
                End If
            End If

            DataReader = Command.ExecuteReader

            If DataReader.HasRows Then
                While (DataReader.Read())
                    ' Every row from this pass takes MobileAccessList as its permission rather
                    ' than a per-row value. Title, Description and the list fields go through
                    ' ToString, so NULL columns become empty strings.
                    PasswordsTempTable.Rows.Add(DataReader.Item("PasswordListID"), DataReader.Item("PasswordID"), DataReader.Item("Title").ToString, DataReader.Item("Description").ToString, MobileAccessList, DataReader.Item("ImageFileName").ToString, DataReader.Item("PasswordList").ToString)
                End While
            End If

            DataReader.Dispose()


            '########################################################################################################################################
            '#### 2nd try of querying at Password List Level - one of these rows above never seems to have worked, so adding this extra check in here
            If PasswordsTempTable.Rows.Count = 0 Then
                ' This pass runs only when the direct list-level pass found nothing. It repeats
                ' that pass with the ACL row matched through SecurityGroupsMembership instead of
                ' the user's own row. If the direct pass found even one password, group-granted
                ' list access adds nothing more. Rows again take MobileAccessList as their
                ' permission.
                SQL = "SELECT Passwords.PasswordListID, Passwords.PasswordID, Passwords.Title, Passwords.Description, PasswordLists.ImageFileName, PasswordLists.PasswordList "
                SQL &= "FROM [PasswordListsACL] "
                SQL &= "INNER JOIN [Passwords] ON PasswordListsACL.PasswordListID = Passwords.PasswordListID "
                SQL &= "LEFT OUTER JOIN [SecurityGroupsMembership] ON PasswordListsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
                SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                SQL &= "FULL OUTER JOIN [AccountTypes] ON Passwords.AccountTypeID = AccountTypes.AccountTypeID "
                SQL &= "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
                SQL &= "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
                SQL &= "WHERE (SecurityGroupsMembership.UserID = @UserID) AND (Passwords.PasswordListID = @PasswordListID) AND (PasswordListsACL.Permissions <> 'G') AND (Passwords.Deleted = 0) AND (PasswordListsACL.MobileAccess = 1) "

                ' If filters are applied, add those filters in here
                If Not filter.logic Is Nothing Then
                    If Matchall Then
                        SQL &= "AND ((Passwords.Title = @SearchValue) OR (Passwords.UserName = @SearchValue) OR (Passwords.Description = @SearchValue) OR (Passwords.GenericField1 = @SearchValue) "
                        SQL &= "OR (Passwords.GenericField2 = @SearchValue) OR (Passwords.GenericField3 = @SearchValue) OR (Passwords.GenericField4 = @SearchValue) OR (Passwords.GenericField5 = @SearchValue) "
                        SQL &= "OR (Passwords.GenericField6 = @SearchValue) OR (Passwords.GenericField7 = @SearchValue) OR (Passwords.GenericField8 = @SearchValue) OR (Passwords.GenericField9 = @SearchValue) "
                        SQL &= "OR (Passwords.GenericField10 = @SearchValue) OR (Passwords.Notes = @SearchValue) OR (Passwords.URL = @SearchValue) OR (ADDomains.ADDomainNetBIOS = @SearchValue) OR (Hosts.HostName = @SearchValue)) "
                    Else
                        SQL &= "AND (" & BuildSearchPhrase(FilterValue) & ") "
                    End If
                End If

                SQL &= "GROUP BY Passwords.PasswordListID, Passwords.PasswordID, Passwords.Title, Passwords.Description, PasswordLists.ImageFileName, PasswordLists.PasswordList "

                Command = New SqlCommand(SQL, connection)
                Command.Parameters.AddWithValue("@UserID", Session("UserID"))
                Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

                If Not filter.logic Is Nothing Then
                    If Matchall Then
                        Command.Parameters.AddWithValue("@SearchValue", FilterValue)
                    Else
                        Dim FilterValues() As String = FilterValue.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)

                        For i As Integer = 0 To FilterValues.Length - 1
                            Dim ParamName As String = ""
                            ParamName = "@SearchValue" & i.ToString()
                            Command.Parameters.AddWithValue(ParamName, "%" & FilterValues(i) & "%")
                        Next
                    End If
                End If

                DataReader = Command.ExecuteReader

                If DataReader.HasRows Then
                    While (DataReader.Read())
                        PasswordsTempTable.Rows.Add(DataReader.Item("PasswordListID"), DataReader.Item("PasswordID"), DataReader.Item("Title").ToString, DataReader.Item("Description").ToString, MobileAccessList, DataReader.Item("ImageFileName").ToString, DataReader.Item("PasswordList").ToString)
                    End While
                End If

                DataReader.Dispose()
            End If


            '########################################################################################################################################
            '#### Now we query again for all Passwords below this Password List, but only the ones a user has access to through Password Level permissions
            SQL = "SELECT Passwords.PasswordListID, Passwords.PasswordID, Passwords.Title, Passwords.Description, PasswordsACL.Permissions, PasswordLists.ImageFileName, PasswordLists.PasswordList "
            ' Password-level pass: reads the user's own PasswordsACL rows, each with its own
            ' permission code. The inner join to PasswordListsACL with UserID and MobileAccess = 1
            ' means a direct password grant is picked up only when the user also has a direct list
            ' ACL row with mobile access on the same list. That list row is not required to differ
            ' from "G", because this query does not exclude it.
            SQL &= "FROM [PasswordsACL] "
            SQL &= "INNER JOIN [Passwords] ON PasswordsACL.PasswordID = Passwords.PasswordID "
            SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            SQL &= "INNER JOIN [PasswordListsACL] ON PasswordListsACL.PasswordListID = Passwords.PasswordListID "
            SQL &= "FULL OUTER JOIN [AccountTypes] ON Passwords.AccountTypeID = AccountTypes.AccountTypeID "
            SQL &= "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
            SQL &= "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
            SQL &= "WHERE (PasswordsACL.UserID = @UserID) AND (Passwords.PasswordListID = @PasswordListID) AND (Passwords.Deleted = 0) AND (PasswordListsACL.UserID = @UserID) AND (PasswordListsACL.MobileAccess = 1) "

            ' If filters are applied, add those filters in here
            If Not filter.logic Is Nothing Then
                If Matchall Then
                    SQL &= "AND ((Passwords.Title = @SearchValue) OR (Passwords.UserName = @SearchValue) OR (Passwords.Description = @SearchValue) OR (Passwords.GenericField1 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField2 = @SearchValue) OR (Passwords.GenericField3 = @SearchValue) OR (Passwords.GenericField4 = @SearchValue) OR (Passwords.GenericField5 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField6 = @SearchValue) OR (Passwords.GenericField7 = @SearchValue) OR (Passwords.GenericField8 = @SearchValue) OR (Passwords.GenericField9 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField10 = @SearchValue) OR (Passwords.Notes = @SearchValue) OR (Passwords.URL = @SearchValue) OR (ADDomains.ADDomainNetBIOS = @SearchValue) OR (Hosts.HostName = @SearchValue)) "
                Else
                    SQL &= "AND (" & BuildSearchPhrase(FilterValue) & ") "
                End If
            End If

            ' Permissions is part of the GROUP BY, so a password with two different password-level
            ' codes for this user comes back as two rows. The merge loop below reconciles them
            ' into one.
            SQL &= "GROUP BY Passwords.PasswordListID, Passwords.PasswordID, Passwords.Title, Passwords.Description, PasswordsACL.Permissions, PasswordLists.ImageFileName, PasswordLists.PasswordList "

            Command = New SqlCommand(SQL, connection)
            Command.Parameters.AddWithValue("@UserID", Session("UserID"))
            Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            If Not filter.logic Is Nothing Then
                If Matchall Then
                    Command.Parameters.AddWithValue("@SearchValue", FilterValue)
                Else
                    Dim FilterValues() As String = FilterValue.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)
                    For i As Integer = 0 To FilterValues.Length - 1
                        Dim ParamName As String = ""
                        ParamName = "@SearchValue" & i.ToString()
                        Command.Parameters.AddWithValue(ParamName, "%" & FilterValues(i) & "%")
                    Next
                End If
            End If

            DataReader = Command.ExecuteReader

            If DataReader.HasRows Then
                While (DataReader.Read())

                    ' Linear-scan merge. When the PasswordID is already in the table, the existing
                    ' row is upgraded if this row's code ranks higher, and no new row is added.
                    ' For example, a password added by the list pass with MobileAccessList and
                    ' found here again keeps whichever of the two codes
                    ' Common.AccessPermissionGreater prefers. The scan walks the whole table once
                    ' per reader row.
                    For Each r As DataRow In PasswordsTempTable.Rows

                        If r("PasswordID") = DataReader.Item("PasswordID") Then
                            If Common.AccessPermissionGreater(DataReader.Item("Permissions"), r("Permissions")) Then
                                r.Item("Permissions") = DataReader.Item("Permissions")
                            End If

                            IsDuplicate = True
                        End If

                    Next

                    If Not IsDuplicate Then
                        PasswordsTempTable.Rows.Add(DataReader.Item("PasswordListID"), DataReader.Item("PasswordID"), DataReader.Item("Title").ToString, DataReader.Item("Description").ToString, DataReader.Item("Permissions").ToString, DataReader.Item("ImageFileName").ToString, DataReader.Item("PasswordList").ToString)
                    End If

                    ' AcceptChanges commits added and modified rows back to the Unchanged state.
                    ' It does not change which rows exist or their values.
                    PasswordsTempTable.AcceptChanges()

                    ' IsDuplicate must be reset for every reader row. Left True, it would cause
                    ' every later, genuinely new password to be skipped.
                    IsDuplicate = False
                End While
            End If

            DataReader.Dispose()


            '########################################################################################################################################
            '#### Now we query again for all Passwords below this Password List, but only the ones a user has access to through Password Level permissions assigned via Security Groups
            SQL = "SELECT Passwords.PasswordListID, Passwords.PasswordID, PasswordsACL.SecurityGroupID, Passwords.Title, Passwords.Description, PasswordsACL.Permissions, PasswordLists.ImageFileName, PasswordLists.PasswordList "
            ' Group password-level pass: PasswordsACL rows reached through the user's
            ' security-group memberships. Unlike the earlier passes, this SQL has no MobileAccess
            ' condition. Mobile access for these rows is decided per row below by
            ' Common.QuerySecurityGroupGuestMobileAccess. SecurityGroupID is selected and grouped
            ' so that call receives the granting group.
            SQL &= "FROM [PasswordsACL] "
            SQL &= "INNER JOIN [Passwords] ON PasswordsACL.PasswordID = Passwords.PasswordID "
            SQL &= "LEFT OUTER JOIN [SecurityGroupsMembership] ON PasswordsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
            SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            SQL &= "FULL OUTER JOIN [AccountTypes] ON Passwords.AccountTypeID = AccountTypes.AccountTypeID "
            SQL &= "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
            SQL &= "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
            SQL &= "WHERE (SecurityGroupsMembership.UserID = @UserID) AND (Passwords.PasswordListID = @PasswordListID) AND (Passwords.Deleted = 0) "

            ' If filters are applied, add those filters in here
            If Not filter.logic Is Nothing Then
                If Matchall Then
                    SQL &= "AND ((Passwords.Title = @SearchValue) OR (Passwords.UserName = @SearchValue) OR (Passwords.Description = @SearchValue) OR (Passwords.GenericField1 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField2 = @SearchValue) OR (Passwords.GenericField3 = @SearchValue) OR (Passwords.GenericField4 = @SearchValue) OR (Passwords.GenericField5 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField6 = @SearchValue) OR (Passwords.GenericField7 = @SearchValue) OR (Passwords.GenericField8 = @SearchValue) OR (Passwords.GenericField9 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField10 = @SearchValue) OR (Passwords.Notes = @SearchValue) OR (Passwords.URL = @SearchValue) OR (ADDomains.ADDomainNetBIOS = @SearchValue) OR (Hosts.HostName = @SearchValue)) "
                Else
                    SQL &= "AND (" & BuildSearchPhrase(FilterValue) & ") "
                End If
            End If

            SQL &= "GROUP BY Passwords.PasswordListID, Passwords.PasswordID, PasswordsACL.SecurityGroupID, Passwords.Title, Passwords.Description, PasswordsACL.Permissions, PasswordLists.ImageFileName, PasswordLists.PasswordList "

            Command = New SqlCommand(SQL, connection)
            Command.Parameters.AddWithValue("@UserID", Session("UserID"))
            Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)

            If Not filter.logic Is Nothing Then
                If Matchall Then
                    Command.Parameters.AddWithValue("@SearchValue", FilterValue)
                Else
                    Dim FilterValues() As String = FilterValue.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)
                    For i As Integer = 0 To FilterValues.Length - 1
                        Dim ParamName As String = ""
                        ParamName = "@SearchValue" & i.ToString()
                        Command.Parameters.AddWithValue(ParamName, "%" & FilterValues(i) & "%")
                    Next
                End If
            End If

            DataReader = Command.ExecuteReader

            If DataReader.HasRows Then
                While (DataReader.Read())

                    ' If we have a GUEST Password List Permissions, then this user would have a Security Group that has been assigned to a Password List, and we need to check if they are assigned any mobile or API access
                    If Common.QuerySecurityGroupGuestMobileAccess(DataReader.Item("PasswordListID"), DataReader.Item("SecurityGroupID")) = "True" Then

                        For Each r As DataRow In PasswordsTempTable.Rows

                            If r("PasswordID") = DataReader.Item("PasswordID") Then
                                If Common.AccessPermissionGreater(DataReader.Item("Permissions"), r("Permissions")) Then
                                    r.Item("Permissions") = DataReader.Item("Permissions")
                                End If

                                IsDuplicate = True
                            End If

                        Next


                        If Not IsDuplicate Then
                            PasswordsTempTable.Rows.Add(DataReader.Item("PasswordListID"), DataReader.Item("PasswordID"), DataReader.Item("Title").ToString, DataReader.Item("Description").ToString, DataReader.Item("Permissions").ToString, DataReader.Item("ImageFileName").ToString, DataReader.Item("PasswordList").ToString)
                        End If

                        PasswordsTempTable.AcceptChanges()

                        ' The reset sits inside the If because IsDuplicate can only have been set
                        ' there.
                        IsDuplicate = False


                    End If
                End While

            End If

            DataReader.Dispose()

        End Using

        ' Commits the final merged state once more before the table is read into the result list.
        PasswordsTempTable.AcceptChanges()

        ' Limit the number of password records being returned to the configured mobile maximum
        Dim PasswordRecordCount As Integer = 0

        ' Loop through all the PasswordsTemp Table records and now add the appropriate records to the returned records
        For Each PasswordTempRow As DataRow In PasswordsTempTable.Rows

            ' Cap on returned rows: the counter rises for every table row, but objects are built
            ' only while it is below Session("MobileMaxRecords"). With a limit of 50 and 70 merged
            ' rows, the first 50 in table order are kept, meaning list-level rows come before
            ' password-level ones. The OrderBy below sorts only those 50.
            If PasswordRecordCount < Session("MobileMaxRecords") Then
                Dim PasswordSearch As New PasswordSearch
                PasswordSearch.PasswordListID = PasswordTempRow.Item("PasswordListID")
                PasswordSearch.PasswordID = PasswordTempRow.Item("PasswordID")
                PasswordSearch.Title = PasswordTempRow.Item("Title").ToString
                PasswordSearch.Description = PasswordTempRow.Item("Description").ToString
                PasswordSearch.ImageFileName = PasswordTempRow.Item("ImageFileName").ToString
                PasswordSearch.PasswordList = PasswordTempRow.Item("PasswordList").ToString
                ' CombinedTreePath is left empty because every query here filters on the one
                ' stored list, so all results share the same folder.
                PasswordSearch.CombinedTreePath = ""
                PasswordSearchList.Add(PasswordSearch)

            End If

            PasswordRecordCount = PasswordRecordCount + 1

        Next

        PasswordsTempTable.Dispose()
        PasswordsTempTable = Nothing

        ' Sorts by Title alone using the default string comparer, which compares by the current
        ' culture. The sort is deferred and runs when the Json result serializes the sequence.
        Dim PasswordSearchResults = PasswordSearchList.OrderBy(Function(s) s.Title)

        JsonResponse.Success = True
        JsonResponse.Message = ""

        ' AllowGet is needed because MVC refuses JSON results on GET requests by default. The
        ' response body is the sorted array of PasswordSearch objects, not the JsonResponse whose
        ' fields are set just before.
        Return Json(PasswordSearchResults, JsonRequestBehavior.AllowGet)

    End Function


    ''' <summary>
    ''' Searches every list the user can reach on mobile, not one stored list. It runs the same four
    ''' passes and merge as QueryPasswords without the PasswordListID condition, and adds each
    ''' result's folder path. It queries only when a filter is sent; without one, it returns an
    ''' empty JSON array. Results are capped by MobileMaxRecords and sorted by path, then title.
    ''' </summary>
    <Authorize()> _
    <ActionName("SearchPasswords")> _
    Function SearchPasswords(ByVal filter As FilterContainer) As ActionResult

        Dim PasswordListID As String = Session("PasswordListID")

        Dim JsonResponse = New JsonResponse
        Dim SQL As String = ""
        Dim IsDuplicate As Boolean = False
        ' Starts at "G" and becomes the highest list-level code across every list the user
        ' reaches, because the permission query below has no list condition. All list-level rows
        ' in the results share that single value, whichever list they come from.
        Dim MobileAccessList As String = "G"

        Dim PasswordSearchList = New List(Of PasswordSearch)
        Dim PasswordSearchResults As IOrderedEnumerable(Of PasswordSearch)


        ' Check what filters have been applied
        If Not filter.logic Is Nothing Then

            ' Filters initialisations
            Dim Matchall As Boolean = False
            Dim FilterValue As String = ""

            ' Parsed the same way as in QueryPasswords: first filter value only, and surrounding
            ' double quotes switch to exact matching. Matchall and FilterValue are declared inside
            ' this If, so everything that uses them is nested here too.
            FilterValue = filter.filters(0).value.ToString

            If Strings.Left(FilterValue, 1) = Chr(34) And Strings.Right(FilterValue, 1) = Chr(34) Then
                Matchall = True
                FilterValue = FilterValue.TrimStart(CChar(""""))
                FilterValue = FilterValue.TrimEnd(CChar(""""))
            End If

            ' Query for all permissions that user has access to
            Dim PasswordsTempTable As New DataTable

            ' Scratch variable that is reset and recomputed for each reader row before that row is
            ' added.
            Dim CombinedTreePath As String = ""

            Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

                connection.Open()

                '##################################################################################################################
                '### Querying for Password List level permissions
                SQL = "SELECT PasswordLists.PasswordListID, PasswordListsACL.Permissions, NULL AS SecurityGroupID "
                SQL &= "FROM [PasswordListsACL] "
                SQL &= "INNER JOIN [Passwords] ON PasswordListsACL.PasswordListID = Passwords.PasswordListID "
                SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                ' No PasswordListID condition: the permission scan spans every list where the user
                ' has mobile access, directly or through groups.
                SQL &= "WHERE (PasswordListsACL.UserID = @UserID) AND (PasswordListsACL.MobileAccess = 1) "
                SQL &= "GROUP BY PasswordLists.PasswordListID, PasswordListsACL.Permissions "
                SQL &= "UNION ALL "
                SQL &= "SELECT PasswordLists.PasswordListID, PasswordListsACL.Permissions, PasswordListsACL.SecurityGroupID "
                SQL &= "FROM [PasswordListsACL] "
                SQL &= "INNER JOIN [Passwords] ON PasswordListsACL.PasswordListID = Passwords.PasswordListID "
                SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                SQL &= "LEFT OUTER JOIN [SecurityGroupsMembership] ON PasswordListsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
                SQL &= "WHERE (SecurityGroupsMembership.UserID = @UserID) AND (PasswordListsACL.MobileAccess = 1) "
                SQL &= "GROUP BY PasswordLists.PasswordListID, PasswordListsACL.Permissions, PasswordListsACL.SecurityGroupID"

                Dim Command As New SqlCommand(SQL, connection)
                Command.Parameters.AddWithValue("@UserID", Session("UserID"))

                Dim DataReader As SqlDataReader = Command.ExecuteReader

                If DataReader.HasRows Then
                    While (DataReader.Read())

                        ' if Security Group is null then the permission was applied directly to user account
                        If DataReader.Item("SecurityGroupID").ToString = "" Then

                            ' Only wanted permissions which are higher than what we have already retrieved
                            If Common.AccessPermissionGreater(DataReader.Item("Permissions"), MobileAccessList) Then
                                MobileAccessList = DataReader.Item("Permissions")
                            End If

                        Else
                            ' The permission was applied through a Security Group
                            ' Only wanted one permission which is higher than what we have already retrieved
                            If Common.AccessPermissionGreater(DataReader.Item("Permissions"), MobileAccessList) Then
                                MobileAccessList = DataReader.Item("Permissions")
                            End If

                        End If

                    End While
                End If

                DataReader.Dispose()

                ' Setup temp table
                PasswordsTempTable.Columns.Add("PasswordListID").DataType = GetType(Integer)
                PasswordsTempTable.Columns.Add("PasswordID").DataType = GetType(Integer)
                PasswordsTempTable.Columns.Add("Title")
                PasswordsTempTable.Columns.Add("Description")
                PasswordsTempTable.Columns.Add("Permissions")
                PasswordsTempTable.Columns.Add("ImageFileName")
                PasswordsTempTable.Columns.Add("PasswordList")
                ' Extra column holding the folder path shown in search results; it also drives the
                ' final sort.
                PasswordsTempTable.Columns.Add("CombinedTreePath")


                '########################################################################################################################################
                '#### Now we query again for all Passwords, but only the ones a user has access to through Password List level permissions
                SQL = "SELECT Passwords.PasswordListID, Passwords.PasswordID, Passwords.Title, Passwords.Description, PasswordLists.ImageFileName, PasswordLists.PasswordList, "
                ' The query also computes a CombinedTreePath column in SQL. The value stored in
                ' the table, however, is built in VB from TreePath and PasswordList after each
                ' read. TreePath is selected and grouped so that VB step can read it.
                SQL &= "CAST(CASE WHEN LEN(PasswordLists.TreePath) = 1 THEN '\' + PasswordLists.PasswordList ELSE PasswordLists.TreePath  END AS VARCHAR(MAX)) as CombinedTreePath, PasswordLists.TreePath "
                SQL &= "FROM [PasswordListsACL] "
                SQL &= "INNER JOIN [Passwords] ON PasswordListsACL.PasswordListID = Passwords.PasswordListID "
                SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                SQL &= "FULL OUTER JOIN [AccountTypes] ON Passwords.AccountTypeID = AccountTypes.AccountTypeID "
                SQL &= "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
                SQL &= "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
                SQL &= "WHERE (PasswordListsACL.UserID = @UserID) AND (PasswordListsACL.Permissions <> 'G') AND (Passwords.Deleted = 0) AND (PasswordListsACL.MobileAccess = 1) "

                ' Add the filters in here
                If Matchall Then
                    SQL &= "AND ((Passwords.Title = @SearchValue) OR (Passwords.UserName = @SearchValue) OR (Passwords.Description = @SearchValue) OR (Passwords.GenericField1 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField2 = @SearchValue) OR (Passwords.GenericField3 = @SearchValue) OR (Passwords.GenericField4 = @SearchValue) OR (Passwords.GenericField5 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField6 = @SearchValue) OR (Passwords.GenericField7 = @SearchValue) OR (Passwords.GenericField8 = @SearchValue) OR (Passwords.GenericField9 = @SearchValue) "
                    ' In this exact-match list, PasswordLists.TreePath is compared as well.
                    ' Quoting a list's full tree path therefore returns every matching password in
                    ' lists whose TreePath equals that text.
                    SQL &= "OR (Passwords.GenericField10 = @SearchValue) OR (Passwords.Notes = @SearchValue) OR (Passwords.URL = @SearchValue) OR (PasswordLists.TreePath = @SearchValue) OR (ADDomains.ADDomainNetBIOS = @SearchValue) OR (Hosts.HostName = @SearchValue)) "
                Else
                    SQL &= "AND (" & BuildSearchPhrase(FilterValue) & ") "
                End If

                SQL &= "GROUP BY Passwords.PasswordListID, Passwords.PasswordID, Passwords.Title, Passwords.Description, PasswordLists.ImageFileName, PasswordLists.PasswordList, PasswordLists.TreePath "

                Command = New SqlCommand(SQL, connection)
                Command.Parameters.AddWithValue("@UserID", Session("UserID"))

                If Matchall Then
                    Command.Parameters.AddWithValue("@SearchValue", FilterValue)
                Else
                    ' Parameters are bound per word as in QueryPasswords. Their indexes have to
                    ' follow BuildSearchPhrase's split of the same FilterValue.
                    Dim FilterValues() As String = FilterValue.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)

                    For i As Integer = 0 To FilterValues.Length - 1
                        Dim ParamName As String = ""
                        ParamName = "@SearchValue" & i.ToString()
                        Command.Parameters.AddWithValue(ParamName, "%" & FilterValues(i) & "%")
                    Next
                End If

                DataReader = Command.ExecuteReader

                If DataReader.HasRows Then
                    While (DataReader.Read())

                        CombinedTreePath = ""

                        ' A root-level list has TreePath "\" and gets no extra separator, so a
                        ' list named Servers gives \Servers. A list with TreePath \Infra\Prod and
                        ' the name Servers gives \Infra\Prod\Servers.
                        If DataReader.Item("TreePath").ToString = "\" Then
                            CombinedTreePath = DataReader.Item("TreePath").ToString & DataReader.Item("PasswordList").ToString
                        Else
                            CombinedTreePath = DataReader.Item("TreePath").ToString & "\" & DataReader.Item("PasswordList").ToString
                        End If

                        ' List-level rows take MobileAccessList as their permission, plus the path
                        ' just computed.
                        PasswordsTempTable.Rows.Add(DataReader.Item("PasswordListID"), DataReader.Item("PasswordID"), DataReader.Item("Title").ToString, DataReader.Item("Description").ToString, MobileAccessList, DataReader.Item("ImageFileName").ToString, DataReader.Item("PasswordList").ToString, CombinedTreePath)
                    End While
                End If

                DataReader.Dispose()


                '########################################################################################################################################
                '#### 2nd try of querying at Password List Level - one of these rows above never seems to have worked, so adding this extra check in here
                If PasswordsTempTable.Rows.Count = 0 Then
                    ' Runs only if the direct list-level pass found nothing in any list. The test
                    ' covers the whole table, so one direct list-level hit anywhere suppresses
                    ' this group pass for all lists.
                    SQL = "SELECT Passwords.PasswordListID, Passwords.PasswordID, Passwords.Title, Passwords.Description, PasswordLists.ImageFileName, PasswordLists.PasswordList, "
                    SQL &= "CAST(CASE WHEN LEN(PasswordLists.TreePath) = 1 THEN '\' + PasswordLists.PasswordList ELSE PasswordLists.TreePath  END AS VARCHAR(MAX)) as CombinedTreePath, PasswordLists.TreePath "
                    SQL &= "FROM [PasswordListsACL] "
                    SQL &= "INNER JOIN [Passwords] ON PasswordListsACL.PasswordListID = Passwords.PasswordListID "
                    SQL &= "LEFT OUTER JOIN [SecurityGroupsMembership] ON PasswordListsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
                    SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                    SQL &= "FULL OUTER JOIN [AccountTypes] ON Passwords.AccountTypeID = AccountTypes.AccountTypeID "
                    SQL &= "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
                    SQL &= "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
                    SQL &= "WHERE (SecurityGroupsMembership.UserID = @UserID) AND (PasswordListsACL.Permissions <> 'G') AND (Passwords.Deleted = 0) AND (PasswordListsACL.MobileAccess = 1) "

                    ' Add the filters in here
                    If Matchall Then
                        SQL &= "AND ((Passwords.Title = @SearchValue) OR (Passwords.UserName = @SearchValue) OR (Passwords.Description = @SearchValue) OR (Passwords.GenericField1 = @SearchValue) "
                        SQL &= "OR (Passwords.GenericField2 = @SearchValue) OR (Passwords.GenericField3 = @SearchValue) OR (Passwords.GenericField4 = @SearchValue) OR (Passwords.GenericField5 = @SearchValue) "
                        SQL &= "OR (Passwords.GenericField6 = @SearchValue) OR (Passwords.GenericField7 = @SearchValue) OR (Passwords.GenericField8 = @SearchValue) OR (Passwords.GenericField9 = @SearchValue) "
                        SQL &= "OR (Passwords.GenericField10 = @SearchValue) OR (Passwords.Notes = @SearchValue) OR (Passwords.URL = @SearchValue) OR (PasswordLists.TreePath = @SearchValue) OR (ADDomains.ADDomainNetBIOS = @SearchValue) OR (Hosts.HostName = @SearchValue)) "
                    Else
                        SQL &= "AND (" & BuildSearchPhrase(FilterValue) & ") "
                    End If

                    SQL &= "GROUP BY Passwords.PasswordListID, Passwords.PasswordID, Passwords.Title, Passwords.Description, PasswordLists.ImageFileName, PasswordLists.PasswordList, PasswordLists.TreePath "

                    Command = New SqlCommand(SQL, connection)
                    Command.Parameters.AddWithValue("@UserID", Session("UserID"))

                    If Matchall Then
                        Command.Parameters.AddWithValue("@SearchValue", FilterValue)
                    Else
                        Dim FilterValues() As String = FilterValue.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)

                        For i As Integer = 0 To FilterValues.Length - 1
                            Dim ParamName As String = ""
                            ParamName = "@SearchValue" & i.ToString()
                            Command.Parameters.AddWithValue(ParamName, "%" & FilterValues(i) & "%")
                        Next
                    End If

                    DataReader = Command.ExecuteReader

                    If DataReader.HasRows Then
                        While (DataReader.Read())
                            CombinedTreePath = ""

                            If DataReader.Item("TreePath").ToString = "\" Then
                                CombinedTreePath = DataReader.Item("TreePath").ToString & DataReader.Item("PasswordList").ToString
                            Else
                                CombinedTreePath = DataReader.Item("TreePath").ToString & "\" & DataReader.Item("PasswordList").ToString
                            End If

                            PasswordsTempTable.Rows.Add(DataReader.Item("PasswordListID"), DataReader.Item("PasswordID"), DataReader.Item("Title").ToString, DataReader.Item("Description").ToString, MobileAccessList, DataReader.Item("ImageFileName").ToString, DataReader.Item("PasswordList").ToString, CombinedTreePath)
                        End While
                    End If

                    DataReader.Dispose()
                End If


                '########################################################################################################################################
                '#### Now we query again for all Passwords, but only the ones a user has access to through Password Level permissions
                SQL = "SELECT Passwords.PasswordListID, Passwords.PasswordID, Passwords.Title, Passwords.Description, PasswordsACL.Permissions, PasswordLists.ImageFileName, PasswordLists.PasswordList, "
                SQL &= "CAST(CASE WHEN LEN(PasswordLists.TreePath) = 1 THEN '\' + PasswordLists.PasswordList ELSE PasswordLists.TreePath  END AS VARCHAR(MAX)) as CombinedTreePath, PasswordLists.TreePath "
                SQL &= "FROM [PasswordsACL] "
                SQL &= "INNER JOIN [Passwords] ON PasswordsACL.PasswordID = Passwords.PasswordID "
                SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                SQL &= "INNER JOIN [PasswordListsACL] ON PasswordListsACL.PasswordListID = Passwords.PasswordListID "
                SQL &= "FULL OUTER JOIN [AccountTypes] ON Passwords.AccountTypeID = AccountTypes.AccountTypeID "
                SQL &= "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
                SQL &= "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
                ' As in QueryPasswords, a direct password grant counts only when the user also
                ' holds a direct list ACL row with mobile access on that password's list.
                SQL &= "WHERE (PasswordsACL.UserID = @UserID) AND (Passwords.Deleted = 0) AND (PasswordListsACL.UserID = @UserID) AND (PasswordListsACL.MobileAccess = 1) "

                ' Add the filters in here
                If Matchall Then
                    SQL &= "AND ((Passwords.Title = @SearchValue) OR (Passwords.UserName = @SearchValue) OR (Passwords.Description = @SearchValue) OR (Passwords.GenericField1 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField2 = @SearchValue) OR (Passwords.GenericField3 = @SearchValue) OR (Passwords.GenericField4 = @SearchValue) OR (Passwords.GenericField5 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField6 = @SearchValue) OR (Passwords.GenericField7 = @SearchValue) OR (Passwords.GenericField8 = @SearchValue) OR (Passwords.GenericField9 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField10 = @SearchValue) OR (Passwords.Notes = @SearchValue) OR (Passwords.URL = @SearchValue)) "
                Else
                    SQL &= "AND (" & BuildSearchPhrase(FilterValue) & ") "
                End If

                SQL &= "GROUP BY Passwords.PasswordListID, Passwords.PasswordID, Passwords.Title, Passwords.Description, PasswordsACL.Permissions, PasswordLists.ImageFileName, PasswordLists.PasswordList, PasswordLists.TreePath "

                Command = New SqlCommand(SQL, connection)
                Command.Parameters.AddWithValue("@UserID", Session("UserID"))

                If Matchall Then
                    Command.Parameters.AddWithValue("@SearchValue", FilterValue)
                Else
                    Dim FilterValues() As String = FilterValue.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)
                    For i As Integer = 0 To FilterValues.Length - 1
                        Dim ParamName As String = ""
                        ParamName = "@SearchValue" & i.ToString()
                        Command.Parameters.AddWithValue(ParamName, "%" & FilterValues(i) & "%")
                    Next
                End If

                DataReader = Command.ExecuteReader

                If DataReader.HasRows Then
                    While (DataReader.Read())

                        ' An existing row may only have its permission raised and keeps its path.
                        ' The path is computed only when a new row is added.
                        For Each r As DataRow In PasswordsTempTable.Rows
                            If r("PasswordID") = DataReader.Item("PasswordID") Then
                                If Common.AccessPermissionGreater(DataReader.Item("Permissions"), r("Permissions")) Then
                                    r.Item("Permissions") = DataReader.Item("Permissions")
                                End If

                                IsDuplicate = True
                            End If
                        Next

                        If Not IsDuplicate Then

                            CombinedTreePath = ""

                            If DataReader.Item("TreePath").ToString = "\" Then
                                CombinedTreePath = DataReader.Item("TreePath").ToString & DataReader.Item("PasswordList").ToString
                            Else
                                CombinedTreePath = DataReader.Item("TreePath").ToString & "\" & DataReader.Item("PasswordList").ToString
                            End If

                            PasswordsTempTable.Rows.Add(DataReader.Item("PasswordListID"), DataReader.Item("PasswordID"), DataReader.Item("Title").ToString, DataReader.Item("Description").ToString, DataReader.Item("Permissions").ToString, DataReader.Item("ImageFileName").ToString, DataReader.Item("PasswordList").ToString, CombinedTreePath)
                        End If

                        PasswordsTempTable.AcceptChanges()

                        IsDuplicate = False
                    End While
                End If

                DataReader.Dispose()


                '########################################################################################################################################
                '#### Now we query again for all Passwords, but only the ones a user has access to through Password Level permissions assigned via Security Groups
                SQL = "SELECT Passwords.PasswordListID, Passwords.PasswordID, PasswordsACL.SecurityGroupID, Passwords.Title, Passwords.Description, PasswordsACL.Permissions, PasswordLists.ImageFileName, PasswordLists.PasswordList, "
                SQL &= "CAST(CASE WHEN LEN(PasswordLists.TreePath) = 1 THEN '\' + PasswordLists.PasswordList ELSE PasswordLists.TreePath  END AS VARCHAR(MAX)) as CombinedTreePath, PasswordLists.TreePath "
                SQL &= "FROM [PasswordsACL] "
                SQL &= "INNER JOIN [Passwords] ON PasswordsACL.PasswordID = Passwords.PasswordID "
                SQL &= "LEFT OUTER JOIN [SecurityGroupsMembership] ON PasswordsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
                SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
                SQL &= "FULL OUTER JOIN [AccountTypes] ON Passwords.AccountTypeID = AccountTypes.AccountTypeID "
                SQL &= "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
                SQL &= "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
                ' No MobileAccess condition in this SQL. Group-granted password rows are instead
                ' admitted one by one through Common.QuerySecurityGroupGuestMobileAccess below.
                SQL &= "WHERE (SecurityGroupsMembership.UserID = @UserID) AND (Passwords.Deleted = 0) "

                ' Add the filters in here
                If Matchall Then
                    SQL &= "AND ((Passwords.Title = @SearchValue) OR (Passwords.UserName = @SearchValue) OR (Passwords.Description = @SearchValue) OR (Passwords.GenericField1 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField2 = @SearchValue) OR (Passwords.GenericField3 = @SearchValue) OR (Passwords.GenericField4 = @SearchValue) OR (Passwords.GenericField5 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField6 = @SearchValue) OR (Passwords.GenericField7 = @SearchValue) OR (Passwords.GenericField8 = @SearchValue) OR (Passwords.GenericField9 = @SearchValue) "
                    SQL &= "OR (Passwords.GenericField10 = @SearchValue) OR (Passwords.Notes = @SearchValue) OR (Passwords.URL = @SearchValue) OR (PasswordLists.TreePath = @SearchValue) OR (ADDomains.ADDomainNetBIOS = @SearchValue) OR (Hosts.HostName = @SearchValue)) "
                Else
                    SQL &= "AND (" & BuildSearchPhrase(FilterValue) & ") "
                End If

                SQL &= "GROUP BY Passwords.PasswordListID, Passwords.PasswordID, PasswordsACL.SecurityGroupID, Passwords.Title, Passwords.Description, PasswordsACL.Permissions, PasswordLists.ImageFileName, PasswordLists.PasswordList, PasswordLists.TreePath "

                Command = New SqlCommand(SQL, connection)
                Command.Parameters.AddWithValue("@UserID", Session("UserID"))

                If Matchall Then
                    Command.Parameters.AddWithValue("@SearchValue", FilterValue)
                Else
                    Dim FilterValues() As String = FilterValue.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)
                    For i As Integer = 0 To FilterValues.Length - 1
                        Dim ParamName As String = ""
                        ParamName = "@SearchValue" & i.ToString()
                        Command.Parameters.AddWithValue(ParamName, "%" & FilterValues(i) & "%")
                    Next
                End If

                DataReader = Command.ExecuteReader

                If DataReader.HasRows Then
                    While (DataReader.Read())

                        ' If we have a GUEST Password List Permissions, then this user would have a Security Group that has been assigned to a Password List, and we need to check if they are assigned any mobile or API access
                        If Common.QuerySecurityGroupGuestMobileAccess(DataReader.Item("PasswordListID"), DataReader.Item("SecurityGroupID")) = "True" Then

                            For Each r As DataRow In PasswordsTempTable.Rows
                                If r("PasswordID") = DataReader.Item("PasswordID") Then
                                    If Common.AccessPermissionGreater(DataReader.Item("Permissions"), r("Permissions")) Then
                                        r.Item("Permissions") = DataReader.Item("Permissions")
                                    End If

                                    IsDuplicate = True
                                End If
                            Next


                            If Not IsDuplicate Then

                                CombinedTreePath = ""

                                If DataReader.Item("TreePath").ToString = "\" Then
                                    CombinedTreePath = DataReader.Item("TreePath").ToString & DataReader.Item("PasswordList").ToString
                                Else
                                    CombinedTreePath = DataReader.Item("TreePath").ToString & "\" & DataReader.Item("PasswordList").ToString
                                End If

                                PasswordsTempTable.Rows.Add(DataReader.Item("PasswordListID"), DataReader.Item("PasswordID"), DataReader.Item("Title").ToString, DataReader.Item("Description").ToString, DataReader.Item("Permissions").ToString, DataReader.Item("ImageFileName").ToString, DataReader.Item("PasswordList").ToString, CombinedTreePath)
                            End If

                            PasswordsTempTable.AcceptChanges()

                            IsDuplicate = False


                        End If
                    End While

                End If

                DataReader.Dispose()

            End Using

            PasswordsTempTable.AcceptChanges()

            ' Limit the number of password records being returned to the configured mobile maximum
            Dim PasswordRecordCount As Integer = 0

            ' Loop through all the PasswordsTemp Table records and now add the appropriate records to the returned records
            For Each PasswordTempRow As DataRow In PasswordsTempTable.Rows

                ' Same cap as QueryPasswords. Rows beyond the limit are counted but not returned,
                ' and the cut happens before the sort, so the kept rows follow table order rather
                ' than path order.
                If PasswordRecordCount < Session("MobileMaxRecords") Then
                    Dim PasswordSearch As New PasswordSearch
                    PasswordSearch.PasswordListID = PasswordTempRow.Item("PasswordListID")
                    PasswordSearch.PasswordID = PasswordTempRow.Item("PasswordID")
                    PasswordSearch.Title = PasswordTempRow.Item("Title").ToString
                    PasswordSearch.Description = PasswordTempRow.Item("Description").ToString
                    PasswordSearch.ImageFileName = PasswordTempRow.Item("ImageFileName").ToString
                    PasswordSearch.PasswordList = PasswordTempRow.Item("PasswordList").ToString
                    PasswordSearch.CombinedTreePath = PasswordTempRow.Item("CombinedTreePath").ToString
                    PasswordSearchList.Add(PasswordSearch)

                End If

                PasswordRecordCount = PasswordRecordCount + 1

            Next

            PasswordsTempTable.Dispose()
            PasswordsTempTable = Nothing
        End If

        ' Without a filter, the list is empty and the client receives []. Sorting by path, then
        ' title, groups results by folder: \Infra\Servers entries come before \Web entries, and
        ' titles are ordered within each path.
        PasswordSearchResults = PasswordSearchList.OrderBy(Function(s) s.CombinedTreePath).ThenBy(Function(s) s.Title)

        JsonResponse.Success = True
        JsonResponse.Message = ""

        Return Json(PasswordSearchResults, JsonRequestBehavior.AllowGet)

    End Function

    '
    ' GET: /Passwords/QueryPassword
    <Authorize()> _
    <ActionName("QueryPassword")> _
    Function QueryPassword() As ActionResult

        ' Loads one password record for the view screen. It checks list permission, reads the
        ' list's column settings into visibility flags and labels, then reads the password row and
        ' decrypts and formats its fields. It then audits and notifies the view, and returns the
        ' record in a JSON array. Both IDs come from session as stored by ViewPassword; if that
        ' never ran, both convert to 0.
        Dim PasswordListID As Integer = Session("PasswordListID")
        Dim PasswordID As Integer = Session("PasswordID")
        Dim PasswordList As String = ""
        Dim SQL As String = ""
        Dim JsonResponse = New JsonResponse
        Dim CultureInfo As New CultureInfo(SystemSettings.CultureInfo)

        ' A failed check returns a JsonResponse with Success False instead of the array the caller
        ' otherwise receives, so the client has to tell the two shapes apart.
        If Not Common.QueryIfUserHasPermissions(PasswordListID) Then
            JsonResponse.Success = False
            JsonResponse.Message = ""
            Return Json(JsonResponse, JsonRequestBehavior.AllowGet)
        End If

        ' SystemSettings.CultureInfo is the default. A non-empty per-user culture in session
        ' replaces it, and that culture formats every date returned; for example, en-US puts the
        ' month first and en-GB the day first in the short date pattern.
        If Not Session("UserCultureInfo").ToString = "" Then
            CultureInfo = New CultureInfo(Session("UserCultureInfo").ToString)
        End If

        ' Defaults so that index lookups succeed when the list has no settings row. Standard
        ' fields are read only at position 0, so seven empty slots suffice. Generic fields are
        ' read at positions 0, 2, 3 and 7, hence eight. With no settings row, the visibility and
        ' label assignments in the loop are never reached.
        Dim UserName_Settings() As String = New String() {"", "", "", "", "", "", ""}
        Dim Description_Settings() As String = New String() {"", "", "", "", "", "", ""}
        Dim AccountType_Settings() As String = New String() {"", "", "", "", "", "", ""}
        Dim URL_Settings() As String = New String() {"", "", "", "", "", "", ""}
        Dim Password_Settings() As String = New String() {"", "", "", "", "", "", ""}
        Dim ExpiryDate_Settings() As String = New String() {"", "", "", "", "", "", ""}
        Dim Notes_Settings() As String = New String() {"", "", "", "", "", "", ""}

        Dim GenericField1_Settings() As String = New String() {"", "", "", "", "", "", "", ""}
        Dim GenericField2_Settings() As String = New String() {"", "", "", "", "", "", "", ""}
        Dim GenericField3_Settings() As String = New String() {"", "", "", "", "", "", "", ""}
        Dim GenericField4_Settings() As String = New String() {"", "", "", "", "", "", "", ""}
        Dim GenericField5_Settings() As String = New String() {"", "", "", "", "", "", "", ""}
        Dim GenericField6_Settings() As String = New String() {"", "", "", "", "", "", "", ""}
        Dim GenericField7_Settings() As String = New String() {"", "", "", "", "", "", "", ""}
        Dim GenericField8_Settings() As String = New String() {"", "", "", "", "", "", "", ""}
        Dim GenericField9_Settings() As String = New String() {"", "", "", "", "", "", "", ""}
        Dim GenericField10_Settings() As String = New String() {"", "", "", "", "", "", "", ""}

        Dim PasswordsList As New List(Of Password)

        Dim Record As New Password

        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            ' Querying PasswordLists Column Settings
            connection.Open()

            SQL = "SELECT * "
            SQL &= "FROM [PasswordListColumnSettings] "
            SQL &= "WHERE (PasswordListID = @PasswordListID)"

            Dim Command As New SqlCommand(SQL, connection)
            Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            Dim DataReader As SqlDataReader = Command.ExecuteReader

            If DataReader.HasRows Then
                While (DataReader.Read())
                    ' Each stored setting is a semicolon-separated string. Position 0 is compared
                    ' with "True" for visibility, and for generic fields position 2 holds a custom
                    ' label. A stored generic setting must split into at least eight parts,
                    ' because positions 3 and 7 are read later; fewer parts raise
                    ' IndexOutOfRangeException at that point.
                    UserName_Settings = DataReader.Item("UserName_Settings").Split(CChar(";"))
                    Description_Settings = DataReader.Item("Description_Settings").Split(CChar(";"))
                    AccountType_Settings = DataReader.Item("AccountType_Settings").Split(CChar(";"))
                    URL_Settings = DataReader.Item("URL_Settings").Split(CChar(";"))
                    Password_Settings = DataReader.Item("Password_Settings").Split(CChar(";"))
                    ExpiryDate_Settings = DataReader.Item("ExpiryDate_Settings").Split(CChar(";"))
                    Notes_Settings = DataReader.Item("Notes_Settings").Split(CChar(";"))

                    GenericField1_Settings = DataReader.Item("GenericField1_Settings").Split(CChar(";"))
                    GenericField2_Settings = DataReader.Item("GenericField2_Settings").Split(CChar(";"))
                    GenericField3_Settings = DataReader.Item("GenericField3_Settings").Split(CChar(";"))
                    GenericField4_Settings = DataReader.Item("GenericField4_Settings").Split(CChar(";"))
                    GenericField5_Settings = DataReader.Item("GenericField5_Settings").Split(CChar(";"))
                    GenericField6_Settings = DataReader.Item("GenericField6_Settings").Split(CChar(";"))
                    GenericField7_Settings = DataReader.Item("GenericField7_Settings").Split(CChar(";"))
                    GenericField8_Settings = DataReader.Item("GenericField8_Settings").Split(CChar(";"))
                    GenericField9_Settings = DataReader.Item("GenericField9_Settings").Split(CChar(";"))
                    GenericField10_Settings = DataReader.Item("GenericField10_Settings").Split(CChar(";"))

                    ' Visibility is turned into a CSS display value, "block" or "none", so the
                    ' view can show or hide each field. Any text other than "True" in position 0
                    ' hides the field.
                    If UserName_Settings(0) = "True" Then
                        Record.UserName_Visible = "block"
                    Else
                        Record.UserName_Visible = "none"
                    End If

                    If Description_Settings(0) = "True" Then
                        Record.Description_Visible = "block"
                    Else
                        Record.Description_Visible = "none"
                    End If

                    If AccountType_Settings(0) = "True" Then
                        Record.AccountType_Visible = "block"
                    Else
                        Record.AccountType_Visible = "none"
                    End If

                    If URL_Settings(0) = "True" Then
                        Record.URL_Visible = "block"
                    Else
                        Record.URL_Visible = "none"
                    End If

                    If Password_Settings(0) = "True" Then
                        Record.Password_Visible = "block"
                    Else
                        Record.Password_Visible = "none"
                    End If

                    If ExpiryDate_Settings(0) = "True" Then
                        Record.ExpiryDate_Visible = "block"
                    Else
                        Record.ExpiryDate_Visible = "none"
                    End If

                    If Notes_Settings(0) = "True" Then
                        Record.Notes_Visible = "block"
                    Else
                        Record.Notes_Visible = "none"
                    End If

                    If GenericField1_Settings(0) = "True" Then
                        Record.GenericField1_Visible = "block"
                    Else
                        Record.GenericField1_Visible = "none"
                    End If

                    If GenericField2_Settings(0) = "True" Then
                        Record.GenericField2_Visible = "block"
                    Else
                        Record.GenericField2_Visible = "none"
                    End If

                    If GenericField3_Settings(0) = "True" Then
                        Record.GenericField3_Visible = "block"
                    Else
                        Record.GenericField3_Visible = "none"
                    End If

                    If GenericField4_Settings(0) = "True" Then
                        Record.GenericField4_Visible = "block"
                    Else
                        Record.GenericField4_Visible = "none"
                    End If

                    If GenericField5_Settings(0) = "True" Then
                        Record.GenericField5_Visible = "block"
                    Else
                        Record.GenericField5_Visible = "none"
                    End If

                    If GenericField6_Settings(0) = "True" Then
                        Record.GenericField6_Visible = "block"
                    Else
                        Record.GenericField6_Visible = "none"
                    End If

                    If GenericField7_Settings(0) = "True" Then
                        Record.GenericField7_Visible = "block"
                    Else
                        Record.GenericField7_Visible = "none"
                    End If

                    If GenericField8_Settings(0) = "True" Then
                        Record.GenericField8_Visible = "block"
                    Else
                        Record.GenericField8_Visible = "none"
                    End If

                    If GenericField9_Settings(0) = "True" Then
                        Record.GenericField9_Visible = "block"
                    Else
                        Record.GenericField9_Visible = "none"
                    End If

                    If GenericField10_Settings(0) = "True" Then
                        Record.GenericField10_Visible = "block"
                    Else
                        Record.GenericField10_Visible = "none"
                    End If

                    ' An empty position 2 falls back to a default label. A setting whose third
                    ' part is Server IP labels the field Server IP, while an empty third part
                    ' gives Generic Field 1.
                    If GenericField1_Settings(2) = "" Then
                        Record.GenericField1_Label = "Generic Field 1"
                    Else
                        Record.GenericField1_Label = GenericField1_Settings(2)
                    End If

                    If GenericField2_Settings(2) = "" Then
                        Record.GenericField2_Label = "Generic Field 2"
                    Else
                        Record.GenericField2_Label = GenericField2_Settings(2)
                    End If

                    If GenericField3_Settings(2) = "" Then
                        Record.GenericField3_Label = "Generic Field 3"
                    Else
                        Record.GenericField3_Label = GenericField3_Settings(2)
                    End If

                    If GenericField4_Settings(2) = "" Then
                        Record.GenericField4_Label = "Generic Field 4"
                    Else
                        Record.GenericField4_Label = GenericField4_Settings(2)
                    End If

                    If GenericField5_Settings(2) = "" Then
                        Record.GenericField5_Label = "Generic Field 5"
                    Else
                        Record.GenericField5_Label = GenericField5_Settings(2)
                    End If

                    If GenericField6_Settings(2) = "" Then
                        Record.GenericField6_Label = "Generic Field 6"
                    Else
                        Record.GenericField6_Label = GenericField6_Settings(2)
                    End If

                    If GenericField7_Settings(2) = "" Then
                        Record.GenericField7_Label = "Generic Field 7"
                    Else
                        Record.GenericField7_Label = GenericField7_Settings(2)
                    End If

                    If GenericField8_Settings(2) = "" Then
                        Record.GenericField8_Label = "Generic Field 8"
                    Else
                        Record.GenericField8_Label = GenericField8_Settings(2)
                    End If

                    If GenericField9_Settings(2) = "" Then
                        Record.GenericField9_Label = "Generic Field 9"
                    Else
                        Record.GenericField9_Label = GenericField9_Settings(2)
                    End If

                    If GenericField10_Settings(2) = "" Then
                        Record.GenericField10_Label = "Generic Field 10"
                    Else
                        Record.GenericField10_Label = GenericField10_Settings(2)
                    End If

                End While
            End If

            DataReader.Dispose()

        End Using


        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            ' Querying Passwords
            connection.Open()

            SQL = "SELECT Passwords.*, AccountTypes.AccountType, AccountTypes.ImageFileName, PasswordLists.PasswordList, PasswordListColumnSettings.GenericField1_Settings, PasswordListColumnSettings.GenericField2_Settings, PasswordListColumnSettings.GenericField3_Settings, "
            SQL &= "PasswordListColumnSettings.GenericField4_Settings, PasswordListColumnSettings.GenericField5_Settings, PasswordListColumnSettings.GenericField6_Settings, PasswordListColumnSettings.GenericField7_Settings, "
            SQL &= "PasswordListColumnSettings.GenericField8_Settings, PasswordListColumnSettings.GenericField9_Settings, PasswordListColumnSettings.GenericField10_Settings, ADDomains.ADDomainNetBIOS, Hosts.HostName "
            SQL &= "FROM [Passwords] "
            SQL &= "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            ' The FULL OUTER JOIN brings the generic settings in again. When the list has no
            ' settings row, those columns are NULL, ToString gives empty text, and the arrays keep
            ' what the first query or the defaults set.
            SQL &= "FULL OUTER JOIN [PasswordListColumnSettings] ON PasswordListColumnSettings.PasswordListID = Passwords.PasswordListID "
            SQL &= "FULL OUTER JOIN [AccountTypes] ON Passwords.AccountTypeID = AccountTypes.AccountTypeID "
            SQL &= "LEFT OUTER JOIN [ADDomains] ON ADDomains.ADDomainID = Passwords.ADDomainID "
            SQL &= "LEFT OUTER JOIN [Hosts] ON Hosts.HostID = Passwords.HostID "
            ' Both IDs must match, so a password ID that belongs to a different list returns no
            ' row. A record is returned only from the list whose permission was checked.
            SQL &= "WHERE (Passwords.PasswordListID = @PasswordListID) AND (Passwords.PasswordID = @PasswordID) "

            Dim Command As New SqlCommand(SQL, connection)
            Command.Parameters.AddWithValue("@PasswordListID", PasswordListID)
            Command.Parameters.AddWithValue("@PasswordID", PasswordID)
            Dim DataReader As SqlDataReader = Command.ExecuteReader

            If DataReader.HasRows Then
                While (DataReader.Read())


                    ' ####### This is to load the PasswordList this password record belongs to, for use by functions further down below
                    PasswordList = DataReader.Item("PasswordList").ToString


                    ' ##### We need to extract the GenericField settings out here, for later use when extracting out Encrypted data
                    If Not DataReader.Item("GenericField1_Settings").ToString = "" Then
                        ' A generic setting is re-split only when the joined column is non-empty.
                        ' An empty value keeps the array from the first query or the eight-slot
                        ' default.
                        GenericField1_Settings = DataReader.Item("GenericField1_Settings").ToString.Split(CChar(";"))
                    End If

                    If Not DataReader.Item("GenericField2_Settings").ToString = "" Then
                        GenericField2_Settings = DataReader.Item("GenericField2_Settings").ToString.Split(CChar(";"))
                    End If

                    If Not DataReader.Item("GenericField3_Settings").ToString = "" Then
                        GenericField3_Settings = DataReader.Item("GenericField3_Settings").ToString.Split(CChar(";"))
                    End If

                    If Not DataReader.Item("GenericField4_Settings").ToString = "" Then
                        GenericField4_Settings = DataReader.Item("GenericField4_Settings").ToString.Split(CChar(";"))
                    End If

                    If Not DataReader.Item("GenericField5_Settings").ToString = "" Then
                        GenericField5_Settings = DataReader.Item("GenericField5_Settings").ToString.Split(CChar(";"))
                    End If

                    If Not DataReader.Item("GenericField6_Settings").ToString = "" Then
                        GenericField6_Settings = DataReader.Item("GenericField6_Settings").ToString.Split(CChar(";"))
                    End If

                    If Not DataReader.Item("GenericField7_Settings").ToString = "" Then
                        GenericField7_Settings = DataReader.Item("GenericField7_Settings").ToString.Split(CChar(";"))
                    End If

                    If Not DataReader.Item("GenericField8_Settings").ToString = "" Then
                        GenericField8_Settings = DataReader.Item("GenericField8_Settings").ToString.Split(CChar(";"))
                    End If

                    If Not DataReader.Item("GenericField9_Settings").ToString = "" Then
                        GenericField9_Settings = DataReader.Item("GenericField9_Settings").ToString.Split(CChar(";"))
                    End If

                    If Not DataReader.Item("GenericField10_Settings").ToString = "" Then
                        GenericField10_Settings = DataReader.Item("GenericField10_Settings").ToString.Split(CChar(";"))
                    End If


                    Record.PasswordID = DataReader.Item("PasswordID")
                    Record.Title = DataReader.Item("Title").ToString

                    ' The user name is prefixed with a backslash and the domain NetBIOS name, or
                    ' failing that the host name. Domain CORP and user admin give CORP\admin; host
                    ' DB01 and the same user give DB01\admin; with neither, the result is admin
                    ' alone. The domain wins when both are set.
                    If Not DataReader.Item("ADDomainNetBIOS").ToString = "" Then
                        Record.UserName = DataReader.Item("ADDomainNetBIOS").ToString & "\" & DataReader.Item("UserName").ToString
                    ElseIf Not DataReader.Item("HostName").ToString = "" Then
                        Record.UserName = DataReader.Item("HostName").ToString & "\" & DataReader.Item("UserName").ToString
                    Else
                        Record.UserName = DataReader.Item("UserName").ToString
                    End If

                    Record.Description = DataReader.Item("Description").ToString

                    ' Each generic value is passed to Common.ExtractGenericFieldValue with the
                    ' password ID, its default display name and setting position 7. The result
                    ' replaces the raw column value and is what the date formatting further down
                    ' parses.
                    Record.GenericField1 = Common.ExtractGenericFieldValue(DataReader.Item("PasswordID"), DataReader.Item("GenericField1").ToString, "Generic Field 1", GenericField1_Settings(7))
                    Record.GenericField2 = Common.ExtractGenericFieldValue(DataReader.Item("PasswordID"), DataReader.Item("GenericField2").ToString, "Generic Field 2", GenericField2_Settings(7))
                    Record.GenericField3 = Common.ExtractGenericFieldValue(DataReader.Item("PasswordID"), DataReader.Item("GenericField3").ToString, "Generic Field 3", GenericField3_Settings(7))
                    Record.GenericField4 = Common.ExtractGenericFieldValue(DataReader.Item("PasswordID"), DataReader.Item("GenericField4").ToString, "Generic Field 4", GenericField4_Settings(7))
                    Record.GenericField5 = Common.ExtractGenericFieldValue(DataReader.Item("PasswordID"), DataReader.Item("GenericField5").ToString, "Generic Field 5", GenericField5_Settings(7))
                    Record.GenericField6 = Common.ExtractGenericFieldValue(DataReader.Item("PasswordID"), DataReader.Item("GenericField6").ToString, "Generic Field 6", GenericField6_Settings(7))
                    Record.GenericField7 = Common.ExtractGenericFieldValue(DataReader.Item("PasswordID"), DataReader.Item("GenericField7").ToString, "Generic Field 7", GenericField7_Settings(7))
                    Record.GenericField8 = Common.ExtractGenericFieldValue(DataReader.Item("PasswordID"), DataReader.Item("GenericField8").ToString, "Generic Field 8", GenericField8_Settings(7))
                    Record.GenericField9 = Common.ExtractGenericFieldValue(DataReader.Item("PasswordID"), DataReader.Item("GenericField9").ToString, "Generic Field 9", GenericField9_Settings(7))
                    Record.GenericField10 = Common.ExtractGenericFieldValue(DataReader.Item("PasswordID"), DataReader.Item("GenericField10").ToString, "Generic Field 10", GenericField10_Settings(7))

                    Record.Notes = DataReader.Item("Notes").ToString
                    Record.URL = DataReader.Item("URL").ToString

                    ' An AccountTypeID of 0 blanks both the account type name and its image
                    ' instead of reading them from the outer-joined AccountTypes row.
                    If Not DataReader.Item("AccountTypeID").ToString = "0" Then
                        Record.AccountType = DataReader.Item("AccountType").ToString
                        Record.ImageFileName = DataReader.Item("ImageFileName").ToString
                    Else
                        Record.AccountType = ""
                        Record.ImageFileName = ""
                    End If

                    ' A non-empty stored password goes through three steps in order:
                    ' Common.CheckNullByte on the raw column, Passwordstate.Crypto.AES_Decrypt on
                    ' that result, then Common.ExtractPasswordValue with the table, key column, ID
                    ' and column name. An empty column skips all three and yields an empty string.
                    If Not DataReader.Item("Password").ToString = "" Then
                        Record.Password = Common.ExtractPasswordValue("Passwords", "PasswordID", DataReader.Item("PasswordID"), "Password", Passwordstate.Crypto.AES_Decrypt(Common.CheckNullByte(DataReader.Item("Password"))))
                    Else
                        Record.Password = ""
                    End If

                    ' ###############################################
                    ' ### Formatting Dates accordingly
                    Dim DateValue As Date

                    ' ExpiryDate is turned into text and parsed back with CDate, which reads it in
                    ' the thread's current culture. It is then written with the short date pattern
                    ' "d" of the chosen CultureInfo.
                    If Not DataReader.Item("ExpiryDate").ToString = "" Then
                        DateValue = CDate(DataReader.Item("ExpiryDate").ToString)
                        Record.ExpiryDate = DateValue.ToString("d", CultureInfo)
                    Else
                        Record.ExpiryDate = ""
                    End If

                    ' Emptiness is tested on the raw column, but the date parse uses the extracted
                    ' value already in Record. When position 3 of the field's settings is "6", the
                    ' value is reformatted as a short date; any other setting leaves it as
                    ' extracted. An empty raw column forces an empty result whatever the
                    ' extraction returned. Non-date text under setting "6" makes CDate throw
                    ' InvalidCastException.
                    If Not DataReader.Item("GenericField1").ToString = "" Then
                        If GenericField1_Settings(3).ToString = "6" Then
                            DateValue = CDate(Record.GenericField1)
                            Record.GenericField1 = DateValue.ToString("d", CultureInfo)
                        End If
                    Else
                        Record.GenericField1 = ""
                    End If

                    If Not DataReader.Item("GenericField2").ToString = "" Then
                        If GenericField2_Settings(3).ToString = "6" Then
                            DateValue = CDate(Record.GenericField2)
                            Record.GenericField2 = DateValue.ToString("d", CultureInfo)
                        End If
                    Else
                        Record.GenericField2 = ""
                    End If

                    If Not DataReader.Item("GenericField3").ToString = "" Then
                        If GenericField3_Settings(3).ToString = "6" Then
                            DateValue = CDate(Record.GenericField3)
                            Record.GenericField3 = DateValue.ToString("d", CultureInfo)
                        End If
                    Else
                        Record.GenericField3 = ""
                    End If

                    If Not DataReader.Item("GenericField4").ToString = "" Then
                        If GenericField4_Settings(3).ToString = "6" Then
                            DateValue = CDate(Record.GenericField4)
                            Record.GenericField4 = DateValue.ToString("d", CultureInfo)
                        End If
                    Else
                        Record.GenericField4 = ""
                    End If

                    If Not DataReader.Item("GenericField5").ToString = "" Then
                        If GenericField5_Settings(3).ToString = "6" Then
                            DateValue = CDate(Record.GenericField5)
                            Record.GenericField5 = DateValue.ToString("d", CultureInfo)
                        End If
                    Else
                        Record.GenericField5 = ""
                    End If

                    If Not DataReader.Item("GenericField6").ToString = "" Then
                        If GenericField6_Settings(3).ToString = "6" Then
                            DateValue = CDate(Record.GenericField6)
                            Record.GenericField6 = DateValue.ToString("d", CultureInfo)
                        End If
                    Else
                        Record.GenericField6 = ""
                    End If

                    If Not DataReader.Item("GenericField7").ToString = "" Then
                        If GenericField7_Settings(3).ToString = "6" Then
                            DateValue = CDate(Record.GenericField7)
                            Record.GenericField7 = DateValue.ToString("d", CultureInfo)
                        End If
                    Else
                        Record.GenericField7 = ""
                    End If

                    If Not DataReader.Item("GenericField8").ToString = "" Then
                        If GenericField8_Settings(3).ToString = "6" Then
                            DateValue = CDate(Record.GenericField8)
                            Record.GenericField8 = DateValue.ToString("d", CultureInfo)
                        End If
                    Else
                        Record.GenericField8 = ""
                    End If

                    If Not DataReader.Item("GenericField9").ToString = "" Then
                        If GenericField9_Settings(3).ToString = "6" Then
                            DateValue = CDate(Record.GenericField9)
                            Record.GenericField9 = DateValue.ToString("d", CultureInfo)
                        End If
                    Else
                        Record.GenericField9 = ""
                    End If

                    If Not DataReader.Item("GenericField10").ToString = "" Then
                        If GenericField10_Settings(3).ToString = "6" Then
                            DateValue = CDate(Record.GenericField10)
                            Record.GenericField10 = DateValue.ToString("d", CultureInfo)
                        End If
                    Else
                        Record.GenericField10 = ""
                    End If

                    ' Record is a single instance created before the loop. The query filters on
                    ' both IDs, and each row read adds that same instance to the list.
                    PasswordsList.Add(Record)

                End While
            End If

        End Using


        Dim SearchDescription As String = ""
        ' SearchPassword holds the record's description, which is appended to the audit text under
        ' the Description label.
        Dim SearchTitle As String = Record.Title
        Dim SearchPassword As String = Record.Description
        Dim SearchUserName As String = Record.UserName
        Dim SearchURL As String = ""

        ' Built from the session name and user ID plus the title and list name. For title Web
        ' Server, user admin and an empty description, the detail part reads (Title = Web Server,
        ' UserName = admin). An empty user name or description is left out of that part. The user
        ' name here already carries any domain or host prefix.
        SearchDescription = Session("FirstName") & " " & Session("Surname") & " (" & Session("UserID") & ") opened the View Password screen for password '" & SearchTitle & "' (" & PasswordList & ") - viewing the value of the password is possible on this screen. "

        Dim SearchDetails = "(Title = " & SearchTitle
        If SearchUserName <> "" Then SearchDetails = SearchDetails & ", UserName = " & SearchUserName
        If SearchPassword <> "" Then SearchDetails = SearchDetails & ", Description = " & SearchPassword
        SearchDescription = SearchDescription & SearchDetails & ")."

        ' Auditing, subscriber notification and the one-time-access check all run once the record
        ' has been read, even when no row matched. In that case the title and list name they
        ' receive are empty.
        Common.AddAuditing("Password Screen Opened", SearchDescription, PasswordListID, PasswordID, 1)

        ' Notify subscribers via email, that this password record was viewed
        Common.NotifySubscribers("Password Viewed", PasswordListID, PasswordList, PasswordID, SearchTitle, SearchDescription)

        ' If this password record was set to be one time access, then reset all the important fields on this password
        Common.CheckIfOneTimeAccess(PasswordID, SearchTitle, PasswordListID, PasswordList)

        ' Record was filled before Common.CheckIfOneTimeAccess ran, so the response carries the
        ' fields as they were read when the screen opened.
        JsonResponse.Success = True
        JsonResponse.Message = ""

        ' The body is a JSON array of the Password objects read, empty when no row matched.
        ' AllowGet lets the view fetch it with a GET request.
        Return Json(PasswordsList, JsonRequestBehavior.AllowGet)

    End Function

    Public Shared Function BuildSearchPhrase(ByVal SearchValue As String) As String
        Dim Value As String = ""
        Dim Filters() As String = SearchValue.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)
        ' An empty or all-space input returns 1=1. This keeps the caller's AND ( ... ) valid while
        ' matching every row, and matches the caller binding no word parameters.
        If Filters.Length = 0 Then Return "1=1"

        For i As Integer = 0 To Filters.Length - 1
            ' For sql prod the result is two clauses, (joined LIKE @SearchValue0) AND (joined LIKE
            ' @SearchValue1). With %sql% and %prod% bound, a record titled SQL Server whose notes
            ' mention prod matches under a case-insensitive collation.
            Value = Value & "((Passwords.Title + ' ' + ISNULL(Passwords.UserName, '') + ' ' + ISNULL(Passwords.Description, '') + ' ' + ISNULL(Passwords.GenericField1, '') + ' ' + ISNULL(Passwords.GenericField2, '') + ' ' + ISNULL(Passwords.GenericField3, '') + ' ' + ISNULL(Passwords.GenericField4, '') + ' ' + ISNULL(Passwords.GenericField5, '') + ' ' + ISNULL(Passwords.GenericField6, '') + ' ' + ISNULL(Passwords.GenericField7, '') + ' ' "
            Value = Value & "+ ISNULL(Passwords.GenericField8, '') + ' ' + ISNULL(Passwords.GenericField9, '') + ' ' + ISNULL(Passwords.GenericField10, '') + ' ' + ISNULL(Passwords.Notes, '') + ' ' + ISNULL(Passwords.URL, '') + ' ' + ISNULL(PasswordLists.TreePath, '') + ' ' + ISNULL(AccountTypes.AccountType, '') + ' ' + ISNULL(ADDomains.ADDomainNetBIOS, '') + ' ' + ISNULL(Hosts.HostName, ''))  LIKE @SearchValue" & i.ToString() & ")"

            ' AND is written only between terms, so a single word produces one clause and no
            ' trailing operator.
            If i < Filters.Length - 1 Then
                Value = Value & " AND "
            End If
        Next

        Return Value
    End Function


End Class
