''' <summary>An open connection to a database named in web.config (name + "ConnectionString"), for readers the caller closes.</summary>
Partial Public Class clsDBConnections
    Implements IDisposable

    Private ReadOnly connection As SqlConnection

    Public Sub New(ByVal Name As String)
        ' Looks up Name plus "ConnectionString", ignoring case, so "Reports" finds
        ' "ReportsConnectionString". First throws when no entry matches.
        connection = New SqlConnection(ConfigurationManager.ConnectionStrings.Cast(Of ConnectionStringSettings)().First(Function(c) String.Equals(c.Name, Name & "ConnectionString", StringComparison.OrdinalIgnoreCase)).ConnectionString)
        ' Stays open until Dispose, and every reader shares it.
        connection.Open()
    End Sub

    Public Function GetDataReader(ByVal SQLQuery As String) As SqlDataReader
        Using command As New SqlCommand(SQLQuery, connection)
            ' The reader runs on the shared connection, so the caller closes it before requesting
            ' another.
            Return command.ExecuteReader()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        connection.Dispose()
    End Sub

End Class
