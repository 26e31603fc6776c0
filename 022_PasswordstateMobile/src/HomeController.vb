' Serves signed-in users a home view and a JSON list of the password lists they may open from a
' mobile device. The listing reads the user ID and a record cap from session state, queries the
' database through the configured connection string, and turns each row into a PasswordList
' object. Both session values must be set before the listing is requested.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.Mvc
Public Class HomeController
    Inherits System.Web.Mvc.Controller

    <Authorize> _
    Function Index() As ActionResult
        Return View()
    End Function


    <Authorize> _
    <ActionName("PasswordLists")> _
    Function GetPasswordList(filter As FilterContainer) As ActionResult

        Dim strSQL As String = ""
        Dim j As New JsonResponse()
        Dim counter As Integer = 1
        Dim PasswordLists As New List(Of PasswordList)

        Using conn As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn.Open()

            Dim cmd As New SqlCommand(strSQL, conn)

            ' Folders are excluded, and a list must allow mobile access. It must also be granted
            ' to the user directly or through a security group the user belongs to. GROUP BY
            ' collapses the duplicate rows produced when several grants match.
            strSQL += "SELECT TOP (@MaxRecords) PasswordLists.PasswordListID, PasswordLists.PasswordList, CAST(CASE WHEN LEN(TreePath) = 1 THEN '\' + PasswordList ELSE TreePath  END AS VARCHAR(MAX)) as CombinedTreePath, PasswordLists.TreePath, PasswordLists.Description, PasswordLists.ImageFileName "
            strSQL += "FROM [PasswordListsACL] "
            strSQL += "INNER JOIN PasswordLists ON PasswordListsACL.PasswordListID = PasswordLists.PasswordListID "
            strSQL += "LEFT OUTER JOIN SecurityGroupsMembership ON PasswordListsACL.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
            strSQL += "LEFT OUTER JOIN SecurityGroups ON SecurityGroups.SecurityGroupID = SecurityGroupsMembership.SecurityGroupID "
            strSQL += "WHERE (PasswordLists.Folder = 0) AND (PasswordListsACL.MobileAccess = 1) AND ((PasswordListsACL.UserID = @UserID) OR (SecurityGroupsMembership.UserID = @UserID)) "
            strSQL += "AND ((PasswordLists.PasswordList LIKE @SearchValue) OR (PasswordLists.TreePath LIKE @SearchValue)) "
            strSQL += "GROUP BY PasswordLists.PasswordListID, PasswordList, PasswordLists.TreePath, PasswordLists.Description, PasswordLists.ImageFileName "
            strSQL += "ORDER BY CombinedTreePath"

            cmd = New SqlCommand(strSQL, conn)
            ' If the session holds no cap, CInt yields 0 and TOP (0) returns no rows.
            cmd.Parameters.AddWithValue("@MaxRecords", CInt(Session("MobileMaxRecords")))
            cmd.Parameters.AddWithValue("@UserID", Session("UserID"))

            ' Only the first filter's value is used, and it is wrapped in wildcards to match
            ' anywhere in the name or tree path.
            If filter.logic IsNot Nothing Then
                cmd.Parameters.AddWithValue("@SearchValue", "%" & filter.filters(0).value.ToString() & "%")
            Else
                cmd.Parameters.AddWithValue("@SearchValue", "%%")
            End If


            Dim reader As SqlDataReader = cmd.ExecuteReader()

            If reader.HasRows Then

                Do While reader.Read()
                    Dim combined As String = ""
                    ' A root path is not given a second separator: TreePath "\" with list "Web"
                    ' gives "\Web", while "\Servers" gives "\Servers\Web".
                    If reader("TreePath").ToString() = "\" Then
                        combined = reader("TreePath").ToString() & reader("PasswordList").ToString()
                    Else
                        combined = reader("TreePath").ToString() & "\" & reader("PasswordList").ToString()
                    End If

                    Dim pwdList As New PasswordList()
                    pwdList.PasswordListID = CInt(reader("PasswordListID"))
                    pwdList.PasswordList = reader("PasswordList").ToString()
                    pwdList.Description = reader("Description").ToString()
                    pwdList.CombinedTreePath = combined
                    pwdList.ImageFileName = reader("ImageFileName").ToString()
                    PasswordLists.Add(pwdList)
                    counter = counter + 1

                Loop
            End If

            reader.Dispose()
        End Using


        j.Success = True
        j.Message = ""
        ' AllowGet lets a GET request receive the JSON array of lists.
        Return Json(PasswordLists, JsonRequestBehavior.AllowGet)

    End Function


End Class
