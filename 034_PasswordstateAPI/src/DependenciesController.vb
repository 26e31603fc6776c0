' Adds a reset-task dependency row that links a password record to a reset script and an optional
' host, then returns the stored values as JSON with status 201. A single Post action does the work
' in order: it checks maintenance mode and the caller's IP, refuses writes on a passive node,
' validates the body, and authorises with an API key scoped to the password's list. It then
' resolves the host name to an ID, confirms the script exists, and runs a parameterised insert.
' Helpers on Common and SystemSettings perform the checks and build the error responses.
Imports System.Web.Http
Imports System.Net
Imports System.Net.Http
Imports System.Data.SqlClient
Imports Moserware.Security.Cryptography
Imports System.Configuration

''' <summary>
''' ASP.NET Web API maps HTTP POST requests to the Post method by its name.
''' </summary>
Public Class DependenciesController
    Inherits System.Web.Http.ApiController

    Function Post(ByVal MyDependency As DependencyPost) As HttpResponseMessage
        Common.CheckMaintenanceMode()

        ' The IP check runs before the passive-node test, so it applies on every node.
        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        ' Omitted optional fields fall back to these defaults: empty type and name, and "0" for
        ' the host and script IDs.
        Dim Sql As String = ""
        Dim PasswordListID As Integer = 0
        Dim TasksID As Integer = 0
        Dim HostID As String = "0"
        Dim ScriptID As String = "0"
        Dim DependencyType As String = ""
        Dim DependencyName As String = ""
        Dim GeneratePasswords As New List(Of GeneratePassword)

        ' Only a non-passive node may write. Otherwise the else branch sends a Forbidden message
        ' and returns Nothing.
        If Common.PassiveNode = False Then

            If IsNothing(MyDependency) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The request body is missing or could not be read."), True)
            End If

            If IsNothing(MyDependency.PasswordID) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The PasswordID value is missing and must be specified."), True)
            End If

            If IsNothing(MyDependency.ScriptID) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The ScriptID value is missing and must be specified."), True)
            End If

            ' API keys are checked per password list, so the password's list ID is looked up
            ' first.
            PasswordListID = Common.QueryPasswordListID(CInt(MyDependency.PasswordID))

            ' A key in the APIKey header takes precedence, and the body's APIKey is used only when
            ' that header is absent. A result of 0 from ValidateAPIKey is treated as rejection.
            If Request.Headers.Contains("APIKey") Then
                Dim APIKey As String = Request.Headers.GetValues("APIKey").FirstOrDefault()
                If Common.ValidateAPIKey(CStr(PasswordListID), APIKey) = 0 Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordID and API Key values have been specified, and are correct.", PasswordListID), True)
                End If
            Else
                If Common.ValidateAPIKey(CStr(PasswordListID), MyDependency.APIKey) = 0 Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the API Key for PasswordListID '{0}'. Please check the PasswordID and API Key values have been specified, and are correct.", PasswordListID), True)
                End If
            End If

            If IsNothing(MyDependency.DependencyType) = False Then
                DependencyType = MyDependency.DependencyType
            End If

            If IsNothing(MyDependency.DependencyName) = False Then
                DependencyName = MyDependency.DependencyName
            End If

            ' A found host name becomes its ID, and an empty string from the lookup means no
            ' match. When no name is sent, "0" is stored.
            If IsNothing(MyDependency.HostName) = False Then
                HostID = Common.QueryHostID(MyDependency.HostName)
                If HostID = "" Then
                    Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Host Name was not found in the database."), True)
                End If
            Else
                HostID = "0"
            End If

            ' ScriptID was already required above, so this branch normally runs and verifies that
            ' the script exists before the insert.
            If IsNothing(MyDependency.ScriptID) = False Then
                Common.CheckResetScriptExists(MyDependency.ScriptID)
                ScriptID = MyDependency.ScriptID
            End If

            ' NOCOUNT ON suppresses row-count messages so that ExecuteScalar reads the trailing
            ' SELECT @@IDENTITY value, which is the new row's identity.
            Sql = "SET NOCOUNT ON "
            Sql = Sql & "INSERT INTO [ResetTasks] "
            Sql = Sql & "(DependencyType, DependencyName, HostID, PasswordID, ScriptID, OrderIndex) "
            Sql = Sql & "VALUES (@DependencyType, @DependencyName, @HostID, @PasswordID, @ScriptID, @OrderIndex)"
            Sql = Sql & "SELECT @@IDENTITY "
            Sql = Sql & "SET NOCOUNT OFF"

            Dim MySqlConnection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            Dim MySqlCommand As New SqlCommand(Sql, MySqlConnection)

            MySqlCommand.Parameters.AddWithValue("@DependencyType", DependencyType)
            MySqlCommand.Parameters.AddWithValue("@DependencyName", DependencyName)
            MySqlCommand.Parameters.AddWithValue("@HostID", HostID)
            MySqlCommand.Parameters.AddWithValue("@PasswordID", MyDependency.PasswordID)
            MySqlCommand.Parameters.AddWithValue("@ScriptID", ScriptID)
            ' Every new task is inserted with OrderIndex 0.
            MySqlCommand.Parameters.AddWithValue("@OrderIndex", "0")

            ' The Using block disposes the connection after the scalar read, even if the query
            ' throws.
            Using (MySqlConnection)
                MySqlConnection.Open()
                ' @@IDENTITY returns a numeric value, which is narrowed through CLng and then
                ' CInt. For example, 57 becomes TaskID "57". An identity above 2147483647 would
                ' raise an OverflowException at CInt.
                TasksID = CInt(CLng(MySqlCommand.ExecuteScalar()))
            End Using

            'Create the object that we will serialize then return as JSON
            Dim Dependencies As New List(Of Dependency)
            ' The response echoes the request's HostName rather than the resolved HostID.
            Dim Dependency As New Dependency() With
                {
                    .TaskID = CStr(TasksID),
                    .DependencyType = DependencyType,
                    .DependencyName = DependencyName,
                    .HostName = MyDependency.HostName,
                    .PasswordID = MyDependency.PasswordID,
                    .ScriptID = ScriptID
                }
            Dependencies.Add(Dependency)

            ' The single element is returned as one object with status 201 Created.
            Return Request.CreateResponse(HttpStatusCode.Created, Dependencies(0))
        Else
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("Updates or additions to data are not allowed on the High Availability instance of Passwordstate."), True)
            Return Nothing
        End If

    End Function

End Class
