Imports System.Net.Sockets

''' <summary>Hosts: the machines passwords are reset on and remote sessions are opened to.</summary>
Partial Public Class Host

    ''' <summary>Turns a comma-separated list into markers bound from @pN on, adding its values to the parameters.</summary>
    Private Shared Function InList(ByVal csv As String, ByVal values As List(Of Object)) As String
        Dim items As String() = csv.Split({","c}, StringSplitOptions.RemoveEmptyEntries)
        Dim first As Integer = values.Count
        values.AddRange(items)
        Return Database.Markers(first, items.Length)
    End Function

    ''' <summary>
    ''' Hosts by ID, or by name (part of it), type, operating systems (comma-separated) and, when any
    ''' is ticked, the database servers they run (SQL Server, MySQL, Oracle). Unmanaged hosts are left
    ''' out of a search unless all hosts are asked for.
    ''' </summary>
    Public Shared Function QueryHosts(ByVal HostID As String, ByVal HostName As String, ByVal HostType As String, ByVal OperatingSystems As String, ByVal SQLServer As String, ByVal MySQLServer As String, ByVal OracleServer As String, ByVal ShowAllHosts As String) As DataTable
        If HostID <> "" Then Return Database.Query("SELECT * FROM [Hosts] WHERE HostID = @p0", CInt(HostID))
        Dim values As New List(Of Object) From {"%" & HostName & "%", If(HostType.StartsWith("All"), "", HostType)}
        Dim condition As String = "HostName LIKE @p0 AND (@p1 = '' OR HostType = @p1)"
        If OperatingSystems <> "" Then condition &= " AND OperatingSystem IN (" & InList(OperatingSystems, values) & ")"
        Dim servers As String() = {If(SQLServer = "True", "SQLServer = 1", ""), If(MySQLServer = "True", "MySQLServer = 1", ""), If(OracleServer = "True", "OracleServer = 1", "")}.Where(Function(s) s <> "").ToArray()
        If servers.Length > 0 Then condition &= " AND (" & String.Join(" OR ", servers) & ")"
        If ShowAllHosts <> "True" Then condition &= " AND Unmanaged = 0"
        Return Database.Query("SELECT * FROM [Hosts] WHERE " & condition & " ORDER BY HostName", values.ToArray())
    End Function

    ''' <summary>The hosts the user opened remote sessions to in the last 30 days.</summary>
    Public Shared Function QueryRecentHosts() As DataTable
        Return Database.Query("SELECT * FROM [Hosts] WHERE HostID IN (SELECT HostID FROM [Auditing] WHERE UserID = @p0 AND Activity = 'Remote Session Connection' AND AuditDate > DATEADD(day, -30, GETDATE())) ORDER BY HostName", Database.ForUser())
    End Function

    ''' <summary>The hosts a remote-session credential's filter covers: name (* as wildcard), types and operating systems (comma-separated), connection type and port.</summary>
    Public Shared Function QueryRemoteSessionHosts(ByVal HostName As String, ByVal HostTypes As String, ByVal OperatingSystems As String, ByVal RemoteConnectionType As String, ByVal RemoteConnectionPortNumber As String) As DataTable
        Dim values As New List(Of Object) From {If(HostName = "", "%", HostName.Replace("*", "%")), RemoteConnectionType, CInt(Val(RemoteConnectionPortNumber))}
        Dim condition As String = "HostName LIKE @p0 AND (@p1 = '' OR RemoteConnectionType = @p1) AND (@p2 = 0 OR RemoteConnectionPortNumber = @p2)"
        If HostTypes <> "" Then condition &= " AND HostType IN (" & InList(HostTypes, values) & ")"
        If OperatingSystems <> "" Then condition &= " AND OperatingSystem IN (" & InList(OperatingSystems, values) & ")"
        Return Database.Query("SELECT * FROM [Hosts] WHERE " & condition & " ORDER BY HostName", values.ToArray())
    End Function

    ''' <summary>Saves a host; the database type is "SQLServer:MySQL:Oracle" as True/False.</summary>
    Public Shared Sub UpdateHost(ByVal HostID As String, ByVal HostName As String, ByVal HostType As String, ByVal OperatingSystem As String, ByVal DatabaseType As String, ByVal SQLInstanceName As String, ByVal DatabasePortNumber As String,
                                 ByVal RemoteConnectionType As String, ByVal RemoteConnectionPortNumber As String, ByVal RemoteConnectionParameters As String, ByVal Tag As String, ByVal HeartbeatHour As String, ByVal HeartbeatMinute As String)
        Dim servers As String() = DatabaseType.Split(":"c)
        Database.Execute("UPDATE [Hosts] SET HostName = @p1, HostType = @p2, OperatingSystem = @p3, SQLServer = @p4, MySQLServer = @p5, OracleServer = @p6, SQLInstanceName = @p7, DatabasePortNumber = @p8, RemoteConnectionType = @p9, RemoteConnectionPortNumber = @p10, RemoteConnectionParameters = @p11, Tag = @p12, HeartbeatHour = @p13, HeartbeatMinute = @p14 WHERE HostID = @p0",
                         CInt(HostID), HostName, HostType, OperatingSystem, servers(0) = "True", servers(1) = "True", servers(2) = "True", SQLInstanceName, If(DatabasePortNumber = "", Nothing, CObj(CInt(DatabasePortNumber))), RemoteConnectionType, CInt(Val(RemoteConnectionPortNumber)), RemoteConnectionParameters, Tag, CInt(Val(HeartbeatHour)), CInt(Val(HeartbeatMinute)))
        Audit.AddHostAuditing("Host Updated", "The Host '" & HostName & "' was updated.", 0, 0, HostID)
    End Sub

    ''' <summary>Whether the host accepts a connection on the port within five seconds.</summary>
    Public Shared Function HostOnline(ByVal HostName As String, ByVal Port As String) As Boolean
        Try
            Using client As New TcpClient()
                Return client.ConnectAsync(HostName, CInt(Port)).Wait(5000) AndAlso client.Connected
            End Using
        Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is AggregateException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException
            Return False
        End Try
    End Function

    ''' <summary>A host that answers is recorded as online now; one that does not keeps its last time online.</summary>
    Public Shared Sub ReportSuccessfulHeartbeat(ByVal HostID As String)
        Database.Execute("UPDATE [Hosts] SET LastOnline = GETDATE() WHERE HostID = @p0", CInt(HostID))
        Audit.AddHostAuditing("Host Heartbeat Succeeded", "A heartbeat request reached the Host.", 0, 0, HostID)
    End Sub

    Public Shared Sub ReportFailedHeartbeat(ByVal HostID As String)
        Audit.AddHostAuditing("Host Heartbeat Failed", "A heartbeat request did not reach the Host.", 0, 0, HostID)
    End Sub

    Public Shared Sub ToggleManagedStatusForHost(ByVal HostID As String, ByVal HostName As String, ByVal Unmanaged As String)
        Database.Execute("UPDATE [Hosts] SET Unmanaged = @p1 WHERE HostID = @p0", CInt(HostID), Unmanaged <> "True")
        Audit.AddHostAuditing("Host Updated", "The Host '" & HostName & "' is now " & If(Unmanaged = "True", "managed", "unmanaged") & ".", 0, 0, HostID)
    End Sub

    ''' <summary>Whether a password or a reset task still refers to the host.</summary>
    Public Shared Function HostInUse(ByVal HostID As String) As Boolean
        Return Database.Query("SELECT HostID FROM [Passwords] WHERE HostID = @p0 UNION SELECT HostID FROM [ResetTasks] WHERE HostID = @p0", CInt(HostID)).Rows.Count > 0
    End Function

    Public Shared Sub DeleteHost(ByVal HostID As String, ByVal HostName As String)
        Database.Execute("DELETE FROM [Hosts] WHERE HostID = @p0", CInt(HostID))
        Audit.AddAuditing("Host Deleted", "The Host '" & HostName & "' was deleted.", 0, 0)
    End Sub

End Class
