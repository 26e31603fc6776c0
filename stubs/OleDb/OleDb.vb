' Stand-in for System.Data.OleDb (Mono does not implement it): the OleDb classes the project's
' VB code calls, handing each command on to System.Data.SqlClient. The Provider= key is dropped
' from the connection string and the positional ? markers are bound in order as @p1..@pn.
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Text

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Sql As SqlConnection
        Friend ActiveReader As SqlDataReader

        Public Sub New(connectionString As String)
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = connectionString
            b.Remove("Provider")
            Sql = New SqlConnection(b.ConnectionString)
        End Sub

        Public Sub Open()
            Sql.Open()
        End Sub

        Public Sub Close()
            Sql.Close()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Sql.BeginTransaction())
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Sql.Dispose()
        End Sub
    End Class

    Public Class OleDbTransaction
        Implements IDisposable

        Friend ReadOnly Sql As SqlTransaction

        Friend Sub New(transaction As SqlTransaction)
            Sql = transaction
        End Sub

        Public Sub Commit()
            Sql.Commit()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sql.Dispose()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Items As New List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Items.Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly _text As String
        Private ReadOnly _connection As OleDbConnection
        Private ReadOnly _transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection()
        Public Property CommandTimeout As Integer = 30

        Public Sub New(cmdText As String, connection As OleDbConnection)
            _text = cmdText
            _connection = connection
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection, transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            _transaction = transaction
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using c = Build()
                Try
                    Return c.ExecuteNonQuery()
                Finally
                    If c.Connection IsNot _connection.Sql Then c.Connection.Dispose()
                End Try
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using c = Build()
                Try
                    Return c.ExecuteScalar()
                Finally
                    If c.Connection IsNot _connection.Sql Then c.Connection.Dispose()
                End Try
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim c = Build()
            If c.Connection IsNot _connection.Sql Then Return New OleDbDataReader(c.ExecuteReader(CommandBehavior.CloseConnection))
            Dim r = c.ExecuteReader()
            _connection.ActiveReader = r
            Return New OleDbDataReader(r)
        End Function

        ''' <summary>
        ''' Disposing does nothing in this stub, whereas the real OleDbCommand releases its provider
        ''' command.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ' Like the SQL Server OLE DB provider, a command on a connection that is still busy with an
        ' open reader runs on a second, implicit connection.
        Private Function Build() As SqlCommand
            Dim conn = _connection.Sql
            Dim busy = _connection.ActiveReader
            If busy IsNot Nothing AndAlso Not busy.IsClosed Then
                conn = New SqlConnection(conn.ConnectionString)
                conn.Open()
            End If
            Dim c As New SqlCommand(BindMarkers(_text), conn, If(conn Is _connection.Sql, _transaction?.Sql, Nothing))
            c.CommandTimeout = CommandTimeout
            For i = 0 To Parameters.Items.Count - 1
                ' A Nothing value is bound as DBNull here; System.Data.OleDb sends no value for a
                ' parameter whose Value is Nothing, and the command fails for that missing
                ' parameter.
                c.Parameters.AddWithValue("@p" & (i + 1), If(Parameters.Items(i).Value, DBNull.Value))
            Next
            Return c
        End Function

        ' Replaces each ? outside string literals, quoted or bracketed names and comments by @p1, @p2, ...
        Friend Shared Function BindMarkers(sql As String) As String
            Dim sb As New StringBuilder()
            Dim n = 0, i = 0
            While i < sql.Length
                Dim ch = sql(i)
                Dim closing As String = Nothing
                If ch = "'"c Then
                    closing = "'"
                ElseIf ch = """"c Then
                    closing = """"
                ElseIf ch = "["c Then
                    closing = "]"
                ElseIf ch = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                    closing = vbLf
                ElseIf ch = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                    closing = "*/"
                End If
                If closing IsNot Nothing Then
                    Dim j = sql.IndexOf(closing, i + 1, StringComparison.Ordinal)
                    ' a doubled quote or ]] inside the literal or name does not end it
                    While j >= 0 AndAlso closing.Length = 1 AndAlso closing <> vbLf AndAlso j + 1 < sql.Length AndAlso sql(j + 1) = closing(0)
                        j = sql.IndexOf(closing, j + 2, StringComparison.Ordinal)
                    End While
                    Dim e = If(j < 0, sql.Length, j + closing.Length)
                    sb.Append(sql, i, e - i)
                    i = e
                ElseIf ch = "?"c Then
                    n += 1
                    sb.Append("@p").Append(n)
                    i += 1
                Else
                    sb.Append(ch)
                    i += 1
                End If
            End While
            Return sb.ToString()
        End Function
    End Class

    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly _reader As SqlDataReader

        Friend Sub New(reader As SqlDataReader)
            _reader = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return _reader.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return _reader(name)
            End Get
        End Property

        Public Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            _reader.Dispose()
        End Sub
    End Class

End Namespace
