Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Math
Imports System.Collections.Generic
Imports System.Configuration
Imports System.Configuration.AppSettingsSection
Imports System.Data.SQLite
Imports Microsoft.VisualBasic  
Imports System.Security.Cryptography
Imports System.Web.Mvc
Imports System.Web.Configuration
Imports System.Web.UI
Imports System.Net
Imports System.Net.Http
Imports System.Web
Imports System.Linq
Imports System.Linq.Enumerable
Imports System.Net.Http.Formatting
Imports System.Net.WebRequestMethods
Imports System.Web.Mvc.ActionResult
Imports System.Web.Http.ModelBinding
Imports System.Web.UI.WebControls
imports System.Drawing
Imports System.Data.DataTable
Imports System.Security.Claims
Imports System.Security.Principal
imports System.DirectoryServices.AccountManagement
imports System.Security.AccessControl
Imports System.ComponentModel.DescriptionAttribute
Imports System.Data.DataSet
Imports System.Web.HttpContext
Imports System.Web.Http
Imports System.Web.Http.Results
Imports Moserware.Security.Cryptography


Partial Public Class Common

    #Region "API Specific Functions"

    ''' <summary>
    ''' Rewrites the ACL row of one user or one security group on a password list. An empty UserID
    ''' string selects the group, and any other value selects the user. UserID is turned into text
    ''' with ToString, so it must not be Nothing.
    ''' </summary>
    Public Shared Sub UpdateFolderSyncPermissions(ByVal Permissions As String, ByVal UserID As Object, ByVal SecurityGroupID As Object, ByVal PasswordListID As Integer, ByVal MobileAccess As Boolean)

        Dim SqlCmd As String = ""
        Dim SqlConn As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

        ' OLE DB binds the ? markers by position and ignores the names given to AddWithValue. The
        ' parameters below must therefore be added in exactly this order: the six SET values
        ' first, then the list ID and the user or group ID for the WHERE clause.
        SqlCmd = "UPDATE [PasswordListsACL] SET Permissions = ?, MobileAccess = ?, UserID = ?, SecurityGroupID = ?, PasswordListID = ?, GUID = ? "
        
        If UserID.ToString = "" Then
            SqlCmd = SqlCmd & "WHERE (PasswordListID = ?) AND (SecurityGroupID = ?)"
        Else
            SqlCmd = SqlCmd & "WHERE (PasswordListID = ?) AND (UserID = ?)"
        End If
        Dim cmdUpdate As New OleDbCommand(SqlCmd, SqlConn)
        cmdUpdate.Parameters.AddWithValue("Permissions", Permissions)
        cmdUpdate.Parameters.AddWithValue("MobileAccess", MobileAccess)

        cmdUpdate.Parameters.AddWithValue("UserID", UserID)
        cmdUpdate.Parameters.AddWithValue("SecurityGroupID", SecurityGroupID)
        cmdUpdate.Parameters.AddWithValue("PasswordListID", PasswordListID)
        ' The GUID column holds an HMAC over the row's owner, list, permissions, a fixed "False"
        ' and the mobile flag, all joined as text. For UserID 5, list 12, permissions "V" and
        ' MobileAccess True, the hashed input is "512VFalseTrue". The choice between user and
        ' group made here must agree with the one made for the WHERE clause.
        If UserID.ToString <> "" Then
            cmdUpdate.Parameters.AddWithValue("GUID", PasswordstateAPI.Passwordstate.Crypto.GenerateHMACHash(UserID & PasswordListID & Permissions & "False" & MobileAccess))
        Else
            cmdUpdate.Parameters.AddWithValue("GUID", PasswordstateAPI.Passwordstate.Crypto.GenerateHMACHash(SecurityGroupID & PasswordListID & Permissions & "False" & MobileAccess))
        End If
        ' These two values fill the WHERE markers, so they must be added after the GUID.
        cmdUpdate.Parameters.AddWithValue("PasswordListID", PasswordListID)
        If UserID.ToString = "" Then
            cmdUpdate.Parameters.AddWithValue("SecurityGroupID", SecurityGroupID)
        Else
            cmdUpdate.Parameters.AddWithValue("UserID", UserID)
        End If
        SqlConn.Open()
        cmdUpdate.ExecuteNonQuery()
        SqlConn.Close()

    End Sub


    ''' <summary>
    ''' Deletes each ACL row on the list whose user and group pair does not appear in
    ''' highestPermissionsDataTable. That table must have UserID and SecurityGroupID columns.
    ''' </summary>
    Public Shared Sub RemoveErroneousFolderPermissions(ByVal PasswordListID As Integer, ByVal highestPermissionsDataTable As DataTable)
        Dim SqlCmd As String = ""
        Dim postedInList As Boolean = False
        Dim SqlConn As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        SqlConn.Open()


        ' Lets remove any folder permissions for users or security groups that no longer have any other rights to the password list now.
        SqlCmd = "SELECT PasswordListACLID, Permissions, UserID, SecurityGroupID "
        SqlCmd += "FROM [PasswordListsACL] "
        SqlCmd += "WHERE (PasswordListID = ?)"

        Dim cmd3 As New OleDbCommand(SqlCmd, SqlConn)

        cmd3.Parameters.AddWithValue("@PasswordListID", PasswordListID)

        Dim UsersDR3 As OleDbDataReader = cmd3.ExecuteReader()
        While UsersDR3.Read()

            ' A row is kept only when both IDs match as text. A DBNull column reads as "", so a
            ' user row with no group matches a table row whose SecurityGroupID is also empty.
            For Each row1 As DataRow In highestPermissionsDataTable.Rows
                If row1("UserID").ToString = UsersDR3("UserID").ToString And row1("SecurityGroupID").ToString = UsersDR3("SecurityGroupID").ToString Then
                    postedInList = True
                End If
            Next


            If postedInList = False Then

                ' The delete runs on its own connection because the first one is still reading
                ' through UsersDR3.
                Dim SqlConn2 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
                SqlCmd = "DELETE FROM [PasswordListsACL] WHERE (PasswordListACLID = ?)"
                Dim cmdDelete As New OleDbCommand(SqlCmd, SqlConn2)

                cmdDelete.Parameters.AddWithValue("PasswordListACLID", UsersDR3("PasswordListACLID"))

                SqlConn2.Open()
                cmdDelete.ExecuteNonQuery()
                SqlConn2.Close()
                cmdDelete.Dispose()
                SqlConn2.Dispose()


            End If
            ' The flag is reset so that each ACL row is judged only by its own scan of the table.
            postedInList = False
        End While

        UsersDR3.Dispose()
        cmd3.Dispose()
        SqlConn.Dispose()

    End Sub


    ''' <summary>
    ''' Ranks permissions G &lt; V &lt; M &lt; A by their place in myArray. The result is True only
    ''' when PermissionA ranks strictly higher, so equal codes give False. A code not in the array
    ''' has index -1 and ranks below G: ("V", "X") gives True and ("X", "G") gives False. Matching
    ''' is case-sensitive.
    ''' </summary>
    Public Shared Function AccessPermissionGreater(ByVal PermissionA As String, ByVal PermissionB As String) As Boolean

        Dim intResult As Boolean = False
        Dim CheckB As Integer = 0
        Dim LowestB As Integer = 0
        Dim myArray() As String = {"G", "V", "M", "A"}

        CheckB = Array.IndexOf(myArray, PermissionA)
        LowestB = Array.IndexOf(myArray, PermissionB)

        If CheckB > LowestB Then
            intResult = True
        End If

        Return intResult

    End Function


    ''' <summary>
    ''' Loads one password document, with its password and list details, into a new table whose
    ''' column order matches the Rows.Add call below. When no row matches DocumentID, the result is
    ''' an empty table that still has all its columns.
    ''' </summary>
    Public Shared Function QueryPasswordDocument(ByVal id As String) As DataTable
        Dim SqlCmd As String 
        Dim authorized As Boolean = True
        Dim APIAllowedIPRanges As String = ""

        Dim myTable As New DataTable
        myTable = New DataTable
        myTable.Columns.Add("DocumentID").DataType = GetType(Integer)
        myTable.Columns.Add("DocumentName")
        myTable.Columns.Add("DocumentDescription")
        myTable.Columns.Add("DocumentContent").DataType = GetType(Object)
        myTable.Columns.Add("PasswordListID")
        myTable.Columns.Add("PasswordList")
        myTable.Columns.Add("PasswordID")
        myTable.Columns.Add("Title")

        ' Lets check if the user is able to access the requested Password
        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            con.Open()

            SqlCmd = "SELECT PasswordDocuments.*, Passwords.PasswordListID, Passwords.Title, Passwords.PasswordID, PasswordLists.PasswordList, PasswordLists.APIAllowedIPRanges "
            SqlCmd += "FROM [PasswordDocuments] "
            SqlCmd += "INNER JOIN [Passwords] ON Passwords.PasswordID = PasswordDocuments.PasswordID "
            SqlCmd += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = Passwords.PasswordListID "
            SqlCmd += "WHERE (DocumentID = @DocumentID) "

            Dim cmd As New SqlCommand(SqlCmd, con)

            cmd.Parameters.AddWithValue("@DocumentID", id)

            Dim UsersDR As SqlDataReader = cmd.ExecuteReader()
            If UsersDR.HasRows Then
                While UsersDR.Read()

                    ' The list's allowed IP ranges are stored encrypted. An empty value after
                    ' decryption leaves authorized True, so the document is returned whatever the
                    ' caller's address.
                    APIAllowedIPRanges = PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(CheckNullByte(UsersDR("APIAllowedIPRanges")))

                    If APIAllowedIPRanges <> "" Then
                        If AuthorizeIPAddressAttribute.IsIpAddressValidForPasswordList(APIAllowedIPRanges) = True Then
                            authorized = True
                        Else
                            authorized = False
                        End If
                    Else
                        authorized = True
                    End If

                    ' The Forbidden response goes through ShowHttpResponseMessage. The authorized
                    ' flag is worked out again for every row read.
                    If authorized = False Then
                        ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
                    End If


                    ' Only DocumentContent is decrypted, and its column is typed Object, so the
                    ' value from AES_Decrypt goes in without conversion. DocumentID must convert
                    ' to Integer.
                    myTable.Rows.Add(UsersDR("DocumentID"), UsersDR("DocumentName"), UsersDR("DocumentDescription").ToString, Passwordstate.Crypto.AES_Decrypt(UsersDR("DocumentContent")), UsersDR("PasswordListID"), UsersDR("PasswordList").ToString, UsersDR("PasswordID"), UsersDR("Title").ToString)
                End While
            End If

            UsersDR.Dispose()

        End Using

        Return myTable

    End Function


    ''' <summary>
    ''' Follows the same steps as QueryPasswordDocument, but for documents attached directly to a
    ''' password list. It has one join and no PasswordID or Title columns.
    ''' </summary>
    Public Shared Function QueryPasswordListDocument(ByVal id As String) As DataTable
        Dim SqlCmd As String 
        Dim authorized As Boolean = True
        Dim APIAllowedIPRanges As String = ""

        Dim myTable As New DataTable
        myTable = New DataTable
        myTable.Columns.Add("DocumentID").DataType = GetType(Integer)
        myTable.Columns.Add("DocumentName")
        myTable.Columns.Add("DocumentDescription")
        myTable.Columns.Add("DocumentContent").DataType = GetType(Object)
        myTable.Columns.Add("PasswordListID")
        myTable.Columns.Add("PasswordList")

        ' Lets check if the user is able to access the requested Password
        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            con.Open()

            SqlCmd = "SELECT PasswordListDocuments.*, PasswordLists.PasswordListID, PasswordLists.PasswordList, PasswordLists.APIAllowedIPRanges "
            SqlCmd += "FROM [PasswordListDocuments] "
            SqlCmd += "INNER JOIN [PasswordLists] ON PasswordLists.PasswordListID = PasswordListDocuments.PasswordListID "
            SqlCmd += "WHERE (DocumentID = @DocumentID) "

            Dim cmd As New SqlCommand(SqlCmd, con)

            cmd.Parameters.AddWithValue("@DocumentID", id)

            Dim UsersDR As SqlDataReader = cmd.ExecuteReader()
            If UsersDR.HasRows Then
                While UsersDR.Read()

                    ' As in QueryPasswordDocument, an empty decrypted range list allows any
                    ' address. Otherwise the caller's address is checked against the ranges.
                    APIAllowedIPRanges = PasswordstateAPI.Passwordstate.Crypto.AES_Decrypt(CheckNullByte(UsersDR("APIAllowedIPRanges")))

                    If APIAllowedIPRanges <> "" Then
                        If AuthorizeIPAddressAttribute.IsIpAddressValidForPasswordList(APIAllowedIPRanges) = True Then
                            authorized = True
                        Else
                            authorized = False
                        End If
                    Else
                        authorized = True
                    End If

                    If authorized = False Then
                        ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
                    End If


                    ' The values must line up, in order, with the six columns added above.
                    myTable.Rows.Add(UsersDR("DocumentID"), UsersDR("DocumentName"), UsersDR("DocumentDescription").ToString, Passwordstate.Crypto.AES_Decrypt(UsersDR("DocumentContent")), UsersDR("PasswordListID"), UsersDR("PasswordList").ToString)
                End While
            End If

            UsersDR.Dispose()

        End Using

        Return myTable

    End Function

    #End Region

End Class
