' Adds, deletes and lists rows of the Hosts table over the Web API. Each endpoint first runs the
' same gate: the maintenance-mode check, a refusal of query-string keys when PreventAPIKeyQS is
' set, the allowed-IP check, and a comparison of the key with SystemSettings.HostsAPIKey. Post and
' Delete also refuse to write on a passive node. Post finds duplicates with QueryHostExists,
' inserts with AddHost and reads the new row back with QueryHostByID. Delete turns a host name
' into an ID with QueryHostByName, then DeleteHost clears that ID from the related tables. Reads
' use SqlClient with named parameters; writes use OleDb, whose ? placeholders bind in the order
' parameters are added.
Imports System.Net
Imports System.Net.Http
Imports System.Web.Http
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Configuration

Public Class HostsController
    Inherits System.Web.Http.ApiController

    ''' <summary>
    ''' Answers 201 Created with the host as read back from the database, so the caller sees the
    ''' values AddHost filled in, such as the default port, the connection type and the heartbeat
    ''' time, not just what was posted.
    ''' </summary>
    Function Post(MyHost As HostPost, Optional APIKey As String = "") As HttpResponseMessage
        ' Add a Host record using the API

        Dim HostID As Integer = 0
        Common.CheckMaintenanceMode()

        ' If(APIKey, "") treats a missing query-string key as empty, so this only fires when a key
        ' was actually supplied in the query string while PreventAPIKeyQS is on; a header key is
        ' not affected.
        If SystemSettings.PreventAPIKeyQS = True And If(APIKey, "") <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        ' A passive node is the high-availability copy; additions are refused there by the Else
        ' branch below, while GetHosts, being read-only, has no such check.
        If Common.PassiveNode = False Then

            If SystemSettings.ValidIPAddress = False Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
            End If

            Dim Key As String = ""
            ' A key in the query string takes precedence over the APIKey header when both are
            ' present.
            If APIKey <> "" Then
                Key = APIKey
            Else
                If Request.Headers.Contains("APIKey") = False Then Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the Hosts API Key. Please check if the System Wide Hosts API Key value has been specified, and is correct."), True)
                ' If the APIKey header is repeated, only its first value is used.
                Key = Request.Headers.GetValues("APIKey").FirstOrDefault()
            End If

            If SystemSettings.HostsAPIKey.ToString <> Key Then Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the Hosts API Key. Please check if the System Wide Hosts API Key value is correct."), True)

            If IsNothing(MyHost) Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The request body is missing or could not be read."), True)
            End If

            ' IsNothing only catches a field that was left out of the body; an empty string passes
            ' these checks and is inserted as given.
            If IsNothing(MyHost.HostName) = True Then Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The HostName field is mandatory and must have a value specified."), True)
            If IsNothing(MyHost.HostType) = True Then Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The HostType field is mandatory and must have a value specified."), True)
            If IsNothing(MyHost.OperatingSystem) = True Then Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The OperatingSystem is mandatory and must have a value specified."), True)
            ' The duplicate check uses the port AddHost will store. For example, a Windows host
            ' posted without a port is checked against "3389", and a Linux host against "22". So
            ' the same name on a different port is not treated as a duplicate.
            If QueryHostExists(MyHost.HostName, DefaultRemoteConnectionPort(MyHost.HostType, MyHost.RemoteConnectionPortNumber)) = True Then
                Common.ShowHttpResponseMessage(HttpStatusCode.BadRequest, String.Format("The Host Name '" & MyHost.HostName & "' already exists in the database - possibly set as Unmanaged."), True)
            Else
                HostID = AddHost(MyHost.HostName, MyHost.HostType, MyHost.OperatingSystem, MyHost.SQLServer, MyHost.MySQLServer, MyHost.OracleServer, MyHost.SQLInstanceName, MyHost.DatabasePortNumber, MyHost.RemoteConnectionType, MyHost.RemoteConnectionPortNumber, MyHost.RemoteConnectionParameters, MyHost.Tag)
            End If

            Dim _Host As New List(Of Host)

            ' QueryHostByID returns a list; the first element is the row just inserted, looked up
            ' by the ID that AddHost returned.
            _Host = QueryHostByID(HostID)

            ' If we get this far the data posted was good. Return a status of 201 along with the record that was added
            Dim resp As HttpResponseMessage = Request.CreateResponse(Of Host)(HttpStatusCode.Created, _Host(0))

            Return resp

        Else
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("Updates or additions to data are not allowed on the High Availability instance of Passwordstate."), True)
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Returns True when any Hosts row on the given port has a name that contains HostName. Only
    ''' HasRows is inspected, so the shortened name the SELECT produces is never read.
    ''' </summary>
    Public Shared Function QueryHostExists(ByVal HostName As String, ByVal RemoteConnectionPortNumber As String) As Boolean

        Dim sql As String = ""
        Dim _Exists As Boolean = False

        Using sqlConnection1 As New SqlClient.SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection1.Open()

            Dim sqlCommand1 As New SqlCommand

            ' CHARINDEX searches HostName + '.' so that names without a dot still have one to
            ' find. For example, "web01.corp.local" yields "web01", and "web01" yields "web01" as
            ' well.
            sql = "SELECT SUBSTRING(HostName,1,(CHARINDEX('.', HostName + '.')-1)) AS HostName "
            sql += "FROM [Hosts] "
            sql += "WHERE (HostName LIKE @HostName) AND (RemoteConnectionPortNumber = @RemoteConnectionPortNumber)"

            Dim command As New SqlCommand(sql, sqlConnection1)
            ' The % on both sides makes this a contains match: "db" matches both "db01" and
            ' "proddb".
            command.Parameters.AddWithValue("@HostName", "%" & HostName & "%")
            ' The port is compared as a string. For a HostType with no default port,
            ' DefaultRemoteConnectionPort gives "", so such hosts are matched against rows storing
            ' an empty port.
            command.Parameters.AddWithValue("@RemoteConnectionPortNumber", RemoteConnectionPortNumber)

            Dim sqlDataReader As SqlDataReader = command.ExecuteReader()

            If sqlDataReader.HasRows = True Then
                _Exists = True
            End If

        End Using

        Return _Exists

    End Function

    ' Gives the port AddHost stores: the supplied port, else the default for HostType.
    Private Shared Function DefaultRemoteConnectionPort(ByVal HostType As String, ByVal RemoteConnectionPortNumber As String) As String
        ' In VB a Nothing string compares equal to "", so a port left out of the request also
        ' falls through to the default below.
        If RemoteConnectionPortNumber <> "" Then Return RemoteConnectionPortNumber
        Select Case HostType
            Case "Linux", "Router", "Switch", "Unix"
                Return "22"
            Case "Windows"
                Return "3389"
        End Select
        ' An unknown HostType with no port gives "", which AddHost stores as an empty string
        ' rather than NULL.
        Return ""
    End Function

    ''' <summary>
    ''' Inserts a managed host with a random heartbeat time and returns the identity of the new row.
    ''' An audit entry for the addition is written after the insert, once the new ID is known.
    ''' </summary>
    Public Shared Function AddHost(ByVal HostName As String, ByVal HostType As String, ByVal OperatingSystem As String, ByVal SQLServer As Boolean, ByVal MySQLServer As Boolean, ByVal OracleServer As Boolean, ByVal SQLInstanceName As String, ByVal DatabasePortNumber As String, ByVal RemoteConnectionType As String, ByVal RemoteConnectionPortNumber As String, ByVal RemoteConnectionParameters As String, ByVal Tag As String) As Integer

        Dim sql As String = ""
        Dim _HostID As Integer = 0
        Dim _HeartbeatHour As Integer = 0
        Dim _HeartbeatMinute As Integer = 0

        ' The heartbeat value is split on ":" into hour and minute. Each part is converted to
        ' Integer implicitly, so a value without a colon or with a non-numeric part throws before
        ' any database work.
        Dim tempString As String() = Common.GenerateRandomHeartbeatTime(OperatingSystem).Split(":")
        _HeartbeatHour = tempString(0)
        _HeartbeatMinute = tempString(1)

        ' The SQLOLEDB provider is put in front of the same connection string that the SqlClient
        ' readers use, so both reach the same database.
        Using sqlConnection1 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

        ' NOCOUNT ON keeps the insert's row count from being returned ahead of the SELECT
        ' @@IDENTITY result, so ExecuteScalar reads the new ID.
        sql = "SET NOCOUNT ON "
        sql += "INSERT INTO [Hosts] (HostName, HostType, OperatingSystem, SQLServer, SQLInstanceName, MySQLServer, DatabasePortNumber, RemoteConnectionType, RemoteConnectionPortNumber, RemoteConnectionParameters, Unmanaged, OracleServer, Tag, HeartbeatHour, HeartbeatMinute) "
        sql += "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        sql += "SELECT @@IDENTITY "
        sql += "SET NOCOUNT OFF"

        ' OleDb ignores these parameter names and binds by position. The order of the AddWithValue
        ' calls below must follow the INSERT column list, where SQLInstanceName comes before
        ' MySQLServer and OracleServer comes after Unmanaged.
        Using command As New OleDbCommand(sql, sqlConnection1)
        command.Parameters.AddWithValue("HostName", HostName)
        command.Parameters.AddWithValue("HostType", HostType)
        command.Parameters.AddWithValue("OperatingSystem", OperatingSystem)
        command.Parameters.AddWithValue("SQLServer", SQLServer)

        ' Empty optional strings are stored as NULL. A Nothing value also compares equal to "", so
        ' an omitted field becomes NULL too.
        If SQLInstanceName = "" Then
            command.Parameters.AddWithValue("SQLInstanceName", DBNull.Value)
        Else
            command.Parameters.AddWithValue("SQLInstanceName", SQLInstanceName)
        End If

        command.Parameters.AddWithValue("MySQLServer", MySQLServer)

        If DatabasePortNumber = "" Then
            command.Parameters.AddWithValue("DatabasePortNumber", DBNull.Value)
        Else
            command.Parameters.AddWithValue("DatabasePortNumber", DatabasePortNumber)
        End If

        ' With no connection type given, the Linux, Router, Switch and Unix types get SSH and
        ' Windows gets RDP. Any other type keeps its empty value, and If(..., "") below turns
        ' Nothing into "".
        If RemoteConnectionType = "" Then
            Select Case HostType
                Case "Linux"
                    RemoteConnectionType = "SSH"
                Case "Router"
                    RemoteConnectionType = "SSH"
                Case "Switch"
                    RemoteConnectionType = "SSH"
                Case "Unix"
                    RemoteConnectionType = "SSH"
                Case "Windows"
                    RemoteConnectionType = "RDP"
            End Select
        End If
        command.Parameters.AddWithValue("RemoteConnectionType", If(RemoteConnectionType, ""))

        ' Uses the same helper as the duplicate check in Post, so the port that was checked is the
        ' port that gets stored.
        RemoteConnectionPortNumber = DefaultRemoteConnectionPort(HostType, RemoteConnectionPortNumber)
        command.Parameters.AddWithValue("RemoteConnectionPortNumber", If(RemoteConnectionPortNumber, ""))

        If RemoteConnectionParameters = "" Then
            command.Parameters.AddWithValue("RemoteConnectionParameters", DBNull.Value)
        Else
            command.Parameters.AddWithValue("RemoteConnectionParameters", RemoteConnectionParameters)
        End If

        ' Hosts added through this API are always inserted as managed.
        command.Parameters.AddWithValue("Unmanaged", False)
        command.Parameters.AddWithValue("OracleServer", OracleServer)
        ' Tag is sent as given, a missing Tag as an empty string; unlike the other optional
        ' text fields, an empty Tag is not turned into NULL.
        command.Parameters.AddWithValue("Tag", If(Tag, ""))
        command.Parameters.AddWithValue("HeartbeatHour", _HeartbeatHour)
        command.Parameters.AddWithValue("HeartbeatMinute", _HeartbeatMinute)

        sqlConnection1.Open()
        ' ExecuteScalar returns the @@IDENTITY value; CLng converts it, and assigning that to the
        ' Integer narrows it implicitly.
        _HostID = CLng(command.ExecuteScalar())
        sqlConnection1.Close()
        command.Dispose()
        sqlConnection1.Dispose()
        End Using
        End Using

        ' Auditing runs after both Using blocks have closed the connection, and refers to the row
        ' by the ID returned from the insert.
        Common.AddHostAuditing("Host Added", "The Web API (WebAPI) added a new Host called '" & HostName & "' of Type '" & HostType & "' and Operating System of '" & OperatingSystem & "'.", 0, 0, _HostID, 2, "WebAPI", "Web API", "Account")

        Return _HostID

    End Function

    ''' <summary>
    ''' Builds Host objects for the row with the given ID, taking HostID from the argument rather
    ''' than the column. When no row matches, a 404 is raised through
    ''' Common.ShowHttpResponseMessage.
    ''' </summary>
    Public Shared Function QueryHostByID(ByVal id As Integer) As IEnumerable(Of Host)

        Dim sql As String = ""
        Dim _Host As New List(Of Host)

        Using sqlConnection1 As New SqlClient.SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection1.Open()

            sql = "SELECT * "
            sql += "FROM [Hosts] "
            sql += "WHERE (HostID = @HostID)"

            Dim command As New SqlCommand(sql, sqlConnection1)
            command.Parameters.AddWithValue("@HostID", id)

            Dim sqlDataReader As SqlDataReader = command.ExecuteReader()

            If sqlDataReader.HasRows = True Then
                While sqlDataReader.Read()
                    Dim h As New Host

                    h.HostID = id
                    h.HostName = sqlDataReader("HostName").ToString
                    h.HostType = sqlDataReader("HostType").ToString
                    h.OperatingSystem = sqlDataReader("OperatingSystem").ToString
                    ' The SQLServer, MySQLServer and OracleServer columns are assigned without
                    ' ToString, so their values are converted implicitly; a NULL in one of them
                    ' would fail that conversion.
                    h.SQLServer = sqlDataReader("SQLServer")
                    h.SQLInstanceName = sqlDataReader("SQLInstanceName").ToString
                    h.MySQLServer = sqlDataReader("MySQLServer")
                    h.OracleServer = sqlDataReader("OracleServer")
                    h.DatabasePortNumber = sqlDataReader("DatabasePortNumber").ToString
                    h.RemoteConnectionType = sqlDataReader("RemoteConnectionType").ToString
                    h.RemoteConnectionPortNumber = sqlDataReader("RemoteConnectionPortNumber").ToString
                    h.RemoteConnectionParameters = sqlDataReader("RemoteConnectionParameters").ToString
                    h.Tag = sqlDataReader("Tag").ToString

                    _Host.Add(h)
                End While
            Else
                Common.ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("HostID '{0}' Not Found in the Database.", id), True)
            End If

            sqlDataReader.Dispose()
        End Using

        Return _Host

    End Function

    ''' <summary>
    ''' Looks the name up exactly, unlike the contains match in QueryHostExists. If several rows
    ''' share the name, the loop keeps the HostID of the last row read. The ID comes back as a
    ''' string.
    ''' </summary>
    Public Shared Function QueryHostByName(ByVal HostName As String) As String

        Dim sql As String = ""
        Dim _HostID As String = ""

        Using sqlConnection1 As New SqlClient.SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection1.Open()

            sql = "SELECT HostID "
            sql += "FROM [Hosts] "
            sql += "WHERE (HostName = @HostName)"

            Dim command As New SqlCommand(sql, sqlConnection1)
            command.Parameters.AddWithValue("@HostName", HostName)
            Dim sqlDataReader As SqlDataReader = command.ExecuteReader()

            If sqlDataReader.HasRows = True Then
                While sqlDataReader.Read()
                    _HostID = sqlDataReader("HostID").ToString
                End While
            Else
                Common.ShowHttpResponseMessage(HttpStatusCode.NotFound, String.Format("HostName '{0}' Not Found in the Database.", HostName), True)
            End If

            sqlDataReader.Dispose()
        End Using

        Return _HostID

    End Function

    ''' <summary>
    ''' The id segment is a host name, not a numeric HostID; it is resolved through QueryHostByName
    ''' before deletion, and success returns 204 No Content.
    ''' </summary>
    Function Delete(id As String, Optional APIKey As String = "") As HttpResponseMessage
        ' Routine for deleting a host record using the API

        Common.CheckMaintenanceMode()

        If SystemSettings.PreventAPIKeyQS = True And If(APIKey, "") <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If Common.PassiveNode = False Then

            If SystemSettings.ValidIPAddress = False Then
                Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
            End If

            Dim Key As String = ""
            If APIKey <> "" Then
                Key = APIKey
            Else
                If Request.Headers.Contains("APIKey") = False Then Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the Hosts API Key. Please check if the System Wide Hosts API Key value has been specified, and is correct."), True)
                Key = Request.Headers.GetValues("APIKey").FirstOrDefault()
            End If

            If SystemSettings.HostsAPIKey.ToString <> Key Then Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the Hosts API Key. Please check if the System Wide Hosts API Key value is correct."), True)

            ' The name is passed twice: QueryHostByName turns it into the HostID to delete, and
            ' the raw name goes to DeleteHost for the audit text.
            DeleteHost(QueryHostByName(id), id)

            Dim response As New HttpResponseMessage(HttpStatusCode.NoContent)
            Return response

        Else
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("Updates or additions to data are not allowed on the High Availability instance of Passwordstate."), True)
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Order matters here. Passwords are kept and only unlinked by setting their HostID to 0. The
    ''' rows in ResetTasks, ResetTasksQueue and Auditing that refer to the host are removed before
    ''' the Hosts row itself. The new "Host Deleted" audit entry is written last, after the Auditing
    ''' purge, so it is not removed along with the host's older entries.
    ''' </summary>
    Public Shared Sub DeleteHost(ByVal HostID As String, ByVal HostName As String)

        Dim sql As String = ""

        Using sqlConnection1 As New OleDbConnection("Provider=SQLOLEDB;" & ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)

            ' Update the Passwords table
            sql = "UPDATE [Passwords] SET HostID = 0 "
            sql += "WHERE (HostID = ?)"
            Dim command As New OleDbCommand(sql, sqlConnection1)

            ' HostID arrives as the string from QueryHostByName and is bound as that string to the
            ' single ? placeholder.
            command.Parameters.AddWithValue("HostID", HostID)

            sqlConnection1.Open()

            command.ExecuteNonQuery()
            sqlConnection1.Close()
            command.Dispose()

        End Using

        Common.CommonDeleteRoutine("ResetTasks", "HostID", HostID)
        Common.CommonDeleteRoutine("ResetTasksQueue", "HostID", HostID)
        Common.CommonDeleteRoutine("Auditing", "HostID", HostID)
        Common.CommonDeleteRoutine("Hosts", "HostID", HostID)

        Common.AddHostAuditing("Host Deleted", "The Web API (WebAPI) deleted the Host called '" & HostName & "'.", 0, 0, HostID, 2, "WebAPI", "Web API", "Account")

    End Sub

    ''' <summary>
    ''' Lists hosts, optionally filtered by name or tag, type, operating system and database-server
    ''' flags, and returns them ordered by name. The database flags are strings, and each defaults
    ''' to "False".
    ''' </summary>
    Function GetHosts(Optional ByVal HostName As String = "", Optional ByVal HostType As String = "", Optional ByVal OperatingSystem As String = "",
                    Optional ByVal SQLServer As String = "False", Optional ByVal MySQLServer As String = "False", Optional ByVal OracleServer As String = "False",
                    Optional ByVal APIKey As String = "") As IEnumerable(Of Host)

        ' Returns all Host records from the database

        Dim sql As String = ""
        Dim _Hosts As New List(Of Host)

        Common.CheckMaintenanceMode()

        If SystemSettings.PreventAPIKeyQS = True And If(APIKey, "") <> "" Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("API Keys are not allowed to be used in QueryStrings. Please include in the Header Request instead."), True)
        End If

        If SystemSettings.ValidIPAddress = False Then
            Common.ShowHttpResponseMessage(HttpStatusCode.Forbidden, String.Format("IP Address was not authorized to access the API (Allowed IP Ranges feature)."), True)
        End If

        Dim Key As String = ""
        If APIKey <> "" Then
            Key = APIKey
        Else
            If Request.Headers.Contains("APIKey") = False Then Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the Hosts API Key. Please check if the System Wide Hosts API Key value has been specified, and is correct."), True)
            Key = Request.Headers.GetValues("APIKey").FirstOrDefault()
        End If

        If SystemSettings.HostsAPIKey.ToString <> Key Then Common.ShowHttpResponseMessage(HttpStatusCode.Unauthorized, String.Format("An error has occurred trying to validate the Hosts API Key. Please check if the System Wide Hosts API Key value is correct."), True)

        Using sqlConnection1 As New SqlClient.SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            sqlConnection1.Open()

            Dim command As New SqlCommand

            ' Unmanaged = 0 OR Unmanaged = 1 takes both managed and unmanaged hosts. It also gives
            ' a base WHERE clause, so every later filter can start with AND.
            sql = "SELECT * FROM [Hosts] WHERE ((Unmanaged = 0) OR (Unmanaged = 1)) "

            ' One @HostName parameter serves both columns, so "web" matches hosts whose name or
            ' tag contains "web".
            If HostName <> "" Then sql += " AND (HostName LIKE @HostName OR Tag LIKE @HostName) "
            If HostType <> "" Then sql += " AND (HostType = @HostType) "
            If OperatingSystem <> "" Then sql += " AND (OperatingSystem = @OperatingSystem)"

            ' Each combination of "True" and "False" flags adds its own clause. With the defaults
            ' (all "False") the clause keeps any host not flagged as all three server types. With
            ' SQLServer="True" and the others "False", only SQL Server hosts are returned. A flag
            ' that is neither "True" nor "False" matches no line, and no database filter is added.
            If SQLServer = "False" And MySQLServer = "False" And OracleServer = "False" Then sql += " AND ((SQLServer = 0) OR (MySQLServer = 0) OR (OracleServer = 0)) "
            If SQLServer = "True" And MySQLServer = "True" And OracleServer = "True" Then sql += " AND ((SQLServer = 1) OR (MySQLServer = 1) OR (OracleServer = 1)) "
            If SQLServer = "True" And MySQLServer = "True" And OracleServer = "False" Then sql += " AND ((SQLServer = 1) OR (MySQLServer = 1)) "
            If SQLServer = "True" And MySQLServer = "False" And OracleServer = "True" Then sql += " AND ((SQLServer = 1) OR (OracleServer = 1)) "
            If SQLServer = "False" And MySQLServer = "True" And OracleServer = "True" Then sql += " AND ((MySQLServer = 1) OR (OracleServer = 1)) "
            If SQLServer = "True" And MySQLServer = "False" And OracleServer = "False" Then sql += " AND ((SQLServer = 1)) "
            If SQLServer = "False" And MySQLServer = "True" And OracleServer = "False" Then sql += " AND ((MySQLServer = 1)) "
            If SQLServer = "False" And MySQLServer = "False" And OracleServer = "True" Then sql += " AND ((OracleServer = 1)) "

            sql += "ORDER BY HostName"

            ' Parameters are added only when their clause was added above, so the query text and
            ' the parameter list stay in step.
            command = New SqlCommand(sql, sqlConnection1)
            If HostName <> "" Then command.Parameters.AddWithValue("@HostName", "%" & HostName & "%")
            If HostType <> "" Then command.Parameters.AddWithValue("@HostType", HostType)
            If OperatingSystem <> "" Then command.Parameters.AddWithValue("@OperatingSystem", OperatingSystem)

            Dim sqlDataReader As SqlDataReader = command.ExecuteReader()

            If sqlDataReader.HasRows = True Then
                While sqlDataReader.Read()
                    Dim h As New Host

                    ' Here HostID is read from the column, since many rows can come back, and it
                    ' is converted implicitly to the Host property type.
                    h.HostID = sqlDataReader("HostID").ToString
                    h.HostName = sqlDataReader("HostName").ToString
                    h.HostType = sqlDataReader("HostType").ToString
                    h.OperatingSystem = sqlDataReader("OperatingSystem").ToString
                    h.SQLServer = sqlDataReader("SQLServer")
                    h.SQLInstanceName = sqlDataReader("SQLInstanceName").ToString
                    h.MySQLServer = sqlDataReader("MySQLServer")
                    h.OracleServer = sqlDataReader("OracleServer")
                    h.DatabasePortNumber = sqlDataReader("DatabasePortNumber").ToString
                    h.RemoteConnectionType = sqlDataReader("RemoteConnectionType").ToString
                    h.RemoteConnectionPortNumber = sqlDataReader("RemoteConnectionPortNumber").ToString
                    h.RemoteConnectionParameters = sqlDataReader("RemoteConnectionParameters").ToString
                    h.Tag = sqlDataReader("Tag").ToString

                    _Hosts.Add(h)
                End While
            End If
            sqlDataReader.Close()
            command.Dispose()

        End Using

        ' When nothing matches, an empty list is returned rather than a 404, unlike the lookups by
        ' ID and by name.
        Return _Hosts

    End Function

End Class
