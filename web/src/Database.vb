''' <summary>
''' The site's connection to its database, named PasswordstateConnectionString in web.config.
''' </summary>
Partial Public Class Database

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

    Private Shared Function MakeCommand(ByVal connection As SqlConnection, ByVal strSQL As String, ByVal values() As Object) As SqlCommand
        Dim command As New SqlCommand(strSQL, connection)
        For i As Integer = 0 To values.Length - 1
            command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
        Return command
    End Function

End Class
