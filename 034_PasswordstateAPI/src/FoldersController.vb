Imports System.Net
Imports System.Net.Http
Imports System.Linq
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Web.Http
Imports System.Web.Http.Description

''' <summary>
''' Web API controller for folders: Post creates one folder and sets up its permissions and its
''' place in the tree, while GetFolders lists folders that match optional name, description and path
''' fragments.
''' </summary>
Public Class FoldersController
    Inherits ApiController

    ' POST api/folders
    Function Post(ByVal MyFolder As FolderPost) As HttpResponseMessage

        ' This runs before the PassiveNode test, so maintenance mode is checked on every node,
        ' whether or not it accepts writes.
        Common.CheckMaintenanceMode()

        ' Only a node whose PassiveNode flag is False may create folders; any other node goes to
        ' the Forbidden response in the Else branch at the end.
        If Common.PassiveNode = False Then

            If Not (SystemSettings.ValidIPAddress) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
            End If

            Dim NewFolderID As Integer = 0

            Dim GeneratePasswords As New List(Of GeneratePassword)

            ' A request body that could not be bound arrives as Nothing, and every later step
            ' reads fields of MyFolder.
            If IsNothing(MyFolder) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The request body is missing or could not be read."), True)
            End If

            ' An APIKey header takes precedence, and the key in the body is read only when no
            ' header is present. Both go to the same system-wide check, where a result of 0 is
            ' treated as rejection.
            If Request.Headers.Contains("APIKey") Then
                ' If the header is repeated, only its first value is validated.
                Dim HeaderAPIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()

                If Common.ValidateAPIKey("", HeaderAPIKey) = 0 Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the System Wide API Key. Please check the API Key has been specified and is correct."), True)
                End If
            Else
                If Common.ValidateAPIKey("", MyFolder.APIKey) = 0 Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the System Wide API Key. Please check the API Key has been specified and is correct."), True)
                End If
            End If

            ' These two locals carry the result of the parent lookup forward to the permission
            ' step, which runs after the folder exists.
            Dim HasParentFolderIDAProp As Boolean = False
            Dim NestUnderFolderIDAParentFolderID As Integer = 0
            Dim AddTempDT As New DataTable

            ' When NestUnderFolderID is the string "0", the parent lookup is skipped and both
            ' locals keep their defaults of False and 0.
            If MyFolder.NestUnderFolderID <> "0" Then
                AddTempDT = Common.QueryParentFolderPropagatingPermissions(MyFolder.NestUnderFolderID, True)
                If AddTempDT.Rows.Count <> 0 Then
                    ' If the lookup returns several rows, each one overwrites the two locals, so
                    ' the values from the last row are the ones used.
                    For Each Row As DataRow In AddTempDT.Rows
                        HasParentFolderIDAProp = Row("PropagatePermissions")
                        NestUnderFolderIDAParentFolderID = Row("PasswordListID")
                    Next
                End If
                AddTempDT.Dispose()
            End If

            ' Refuses a request that both sits under a parent with PropagatePermissions set and
            ' names a password list or template to copy permissions from, because such a folder
            ' takes its permissions from the parent instead.
            If (Not IsNothing(MyFolder.PropagatePermissions) AndAlso MyFolder.NestUnderFolderID <> "0" AndAlso HasParentFolderIDAProp = True) And (MyFolder.CopyPermissionsFromPasswordListID <> "" Or MyFolder.CopyPermissionsFromTemplateID <> "") Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("You cannot specify permissions for this Folder if it is inheriting permissions from an upper-level Folder."), True)
            End If

            ' A name of "" or Nothing is refused here; a name made only of spaces passes this
            ' test.
            If String.IsNullOrEmpty(MyFolder.FolderName) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Folder Name field is mandatory and must have a value specified."), True)
            End If

            If IsNothing(MyFolder.FolderName) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Folder Name field is mandatory and must have a value specified."), True)
            End If

            ' The ID returned here is the key that every following call uses to attach
            ' permissions, tree position and path to the new folder.
            NewFolderID = Common.AddFolder(MyFolder.FolderName, MyFolder.Description, MyFolder.PropagatePermissions)

            ' At most one permission source is applied, in this priority order: inheritance from a
            ' propagating parent, then copying from a password list, then copying from a template.
            ' With none of them, no permission call is made here.
            If HasParentFolderIDAProp = True Then
                Common.SetPasswordListInheritPermissions(NewFolderID) ' By default we need to set the newly folder to inherit its access from the upper level folder
                Common.CloneFolderPermissions(NestUnderFolderIDAParentFolderID, MyFolder.FolderName, NewFolderID) ' Clone Permissions from the folder that is being propagating, rather than go any further up the folder tree. This is done incase 2 upper folders are not inheriting permissions
            ElseIf MyFolder.CopyPermissionsFromPasswordListID <> "" Then
                ' The two copy calls differ only in which ID they pass and in the final Boolean,
                ' which is True only for the template source.
                Common.CopyPermissions(MyFolder.CopyPermissionsFromPasswordListID, NewFolderID, MyFolder.FolderName, True, False)
            ElseIf MyFolder.CopyPermissionsFromTemplateID <> "" Then
                Common.CopyPermissions(MyFolder.CopyPermissionsFromTemplateID, NewFolderID, MyFolder.FolderName, True, True)
            End If

            ' These run after the permission step and in this order: the folder is placed under
            ' NestUnderFolderID in the tree, its access is synchronized, and then its stored tree
            ' path is updated.
            Common.AddTreeViewStateRecord(NewFolderID, MyFolder.NestUnderFolderID)
            Common.SynchronizeFolderAccess(NewFolderID)
            Common.UpdateTreePath(NewFolderID)

            ' Now construct our return result
            Dim returnList As New List(Of Folder)

            Dim FoldersModel As New Folder
            FoldersModel.FolderID = NewFolderID ' sets the return parameter we pass to the response message for display
            FoldersModel.FolderName = MyFolder.FolderName ' sets the return parameter we pass to the response message for display
            FoldersModel.Description = MyFolder.Description  ' sets the return parameter we pass to the response message for display
            ' The path is read back only after UpdateTreePath has run for the new folder, so the
            ' response carries the path as it stands after that update.
            Dim TreePath As String = Common.QueryPasswordListPath(NewFolderID)
            FoldersModel.TreePath = TreePath

            returnList.Add(FoldersModel)

            ' Answers 201 Created, with the single Folder built above as the body.
            Return Request.CreateResponse(Of Folder)(HttpStatusCode.Created, returnList(0)) ' returnList(0) just moves the returnList variable to be of type Folder
        Else
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("Updates or additions to data are not allowed on the High Availability instance of Passwordstate."), True)
        End If

    End Function


    ' GET api/folders
    Public Function GetFolders(Optional ByVal FolderName As String = "", Optional ByVal Description As String = "", Optional ByVal TreePath As String = "", Optional ByVal APIKey As String = "") As IEnumerable(Of Folder)

        ' GetFolders reads folder rows directly with ADO.NET. Each optional argument that is
        ' non-empty narrows the result with a contains-match, and omitting all of them returns
        ' every folder, sorted by name.
        Dim SqlQuery As String = ""
        Dim returnList As New List(Of Folder)
        Dim FoldersModel As Folder
        Dim HeaderAPIKey As String = ""

        Common.CheckMaintenanceMode()

        If Not (SystemSettings.ValidIPAddress) Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        ' A key given in the query string wins over the header. It is refused with 403 when
        ' PreventAPIKeyQS is set; otherwise it is validated exactly like a header key.
        If APIKey <> "" Then
            If SystemSettings.PreventAPIKeyQS And APIKey <> "" Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
            End If
            HeaderAPIKey = APIKey
        Else

            ' When there is no query-string key, the APIKey header is required, and only its first
            ' value is used.
            If Not (Request.Headers.Contains("APIKey")) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key as specified in the 'System Settings' section of Passwordstate. Please check the API Key value has been specified, and is correct."), True)
            End If
            HeaderAPIKey = Request.Headers.GetValues("APIKey").FirstOrDefault()
        End If

        If Common.ValidateAPIKey("", HeaderAPIKey) = 0 Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key as specified in the 'System Settings' section of Passwordstate. Please check the API Key value has been specified, and is correct."), True)
        End If

        ' Each call opens its own connection from the PasswordstateConnectionString entry, and the
        ' Using block closes it even if the query throws.
        Using sqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            sqlConnection.Open()
            Dim sqlCommand As New SqlCommand

            ' Each filter below is appended as an AND clause that starts with a space, and the
            ' base text ends in a space, so the clauses and the final ORDER BY stay separated. For
            ' example, FolderName "Web" alone gives "...WHERE (Folder = 1)  AND (PasswordList LIKE
            ' @PasswordList) ORDER BY PasswordList".
            SqlQuery = "SELECT * FROM [PasswordLists] WHERE (Folder = 1) "

            If FolderName <> "" Then
                SqlQuery = SqlQuery & " AND (PasswordList LIKE @PasswordList) "
            End If
            If Description <> "" Then
                SqlQuery = SqlQuery & " AND (Description LIKE @Description) "
            End If
            If TreePath <> "" Then
                ' The path filter matches against the parent path joined to the folder's own name.
                ' For example, the fragment "Ops\Web" finds folder Web stored under TreePath
                ' "\Ops".
                SqlQuery = SqlQuery & " AND (TreePath + '\' + PasswordList LIKE @TreePath) "
            End If

            SqlQuery = SqlQuery & "ORDER BY PasswordList"

            sqlCommand = New SqlCommand(SqlQuery, sqlConnection)

            ' Parameters are added under the same conditions as their clauses, so every
            ' placeholder in the text has a value. Wrapping each value in % makes it a
            ' contains-match, and any % or _ in the caller's text also acts as a LIKE wildcard.
            If FolderName <> "" Then
                sqlCommand.Parameters.AddWithValue("@PasswordList", "%" & FolderName & "%")
            End If
            If Description <> "" Then
                sqlCommand.Parameters.AddWithValue("@Description", "%" & Description & "%")
            End If
            If TreePath <> "" Then
                sqlCommand.Parameters.AddWithValue("@TreePath", "%" & TreePath & "%")
            End If

            Dim sqlDataReader As SqlDataReader = sqlCommand.ExecuteReader()

            ' When no rows match, returnList stays empty and an empty list is returned rather than
            ' an error.
            If sqlDataReader.HasRows Then

                While sqlDataReader.Read

                    FoldersModel = New Folder
                    FoldersModel.FolderID = sqlDataReader("PasswordListID").ToString()
                    FoldersModel.FolderName = sqlDataReader("PasswordList").ToString()
                    FoldersModel.Description = sqlDataReader("Description").ToString()

                    ' Combine the Tree Path and Name into a new TreePath property
                    Dim TreePathPlusName As String = ""
                    ' For example, TreePath "\" with name Web gives "\Web", while TreePath "\Ops"
                    ' gives "\Ops\Web"; handling the root separately avoids a doubled backslash.
                    If sqlDataReader("TreePath").ToString() = "\" Then
                        TreePathPlusName = sqlDataReader("TreePath").ToString() + sqlDataReader("PasswordList").ToString()
                    Else
                        TreePathPlusName = sqlDataReader("TreePath").ToString() + "\" + sqlDataReader("PasswordList").ToString()
                    End If

                    FoldersModel.TreePath = TreePathPlusName
                    returnList.Add(FoldersModel)
                End While

            End If

            ' Reader and command are released here, inside the Using, before the connection is
            ' closed.
            sqlDataReader.Close()
            sqlCommand.Dispose()

        End Using

        Return returnList

    End Function

End Class
