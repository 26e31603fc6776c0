''' <summary>
''' The site's connection to its database, named PasswordstateConnectionString in web.config.
''' </summary>
Partial Public Class Database

    ''' <summary>The user's own security groups, for queries whose @p0 is the signed-in user.</summary>
    Friend Const UserGroups As String = "(SELECT SecurityGroupID FROM [SecurityGroupsMembership] WHERE UserID = @p0)"

    Public Shared Function OpenConnection() As SqlConnection
        Dim connection As New SqlConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
        connection.Open()
        Return connection
    End Function

    ''' <summary>Runs a parameterised query (@p0, @p1, ... in order) and returns its rows.</summary>
    Public Shared Function Query(ByVal strSQL As String, ParamArray values() As Object) As DataTable
        Dim table As New DataTable()
        Using connection As SqlConnection = OpenConnection(), command As SqlCommand = MakeCommand(connection, strSQL, values)
            table.Load(command.ExecuteReader())
        End Using
        Return table
    End Function

    Public Shared Function Execute(ByVal strSQL As String, ParamArray values() As Object) As Integer
        Using connection As SqlConnection = OpenConnection(), command As SqlCommand = MakeCommand(connection, strSQL, values)
            Return command.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>The markers @pN, @pN+1, ... for a list of values bound after the first N.</summary>
    Friend Shared Function Markers(ByVal first As Integer, ByVal count As Integer) As String
        Return If(count = 0, "NULL", String.Join(", ", Enumerable.Range(first, count).Select(Function(i) "@p" & i)))
    End Function

    ''' <summary>The signed-in user, then the given values: the parameters of a query that starts with @p0 = UserID.</summary>
    Friend Shared Function ForUser(ParamArray values() As Object) As Object()
        Return New Object() {HttpContext.Current.Session("UserID")}.Concat(values).ToArray()
    End Function

    Private Shared Function MakeCommand(ByVal connection As SqlConnection, ByVal strSQL As String, ByVal values() As Object) As SqlCommand
        Dim command As New SqlCommand(strSQL, connection)
        For i As Integer = 0 To values.Length - 1
            command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
        Return command
    End Function

End Class
