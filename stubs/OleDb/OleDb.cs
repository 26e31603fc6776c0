// Stand-in for System.Data.OleDb (Mono does not implement it): the OleDb classes the C# service
// calls, handing each command on to System.Data.SqlClient. The Provider= key is dropped from the
// connection string and the positional ? markers are bound in order as @p1..@pn.
using System.Collections.Generic;
using System.Data.Common;
using System.Data.SqlClient;
using System.Text;

namespace System.Data.OleDb
{
    public class OleDbConnection : IDisposable
    {
        internal readonly SqlConnection Sql;
        internal SqlDataReader ActiveReader;

        public OleDbConnection(string connectionString)
        {
            var b = new DbConnectionStringBuilder { ConnectionString = connectionString };
            b.Remove("Provider");
            Sql = new SqlConnection(b.ConnectionString);
        }

        public void Open() { Sql.Open(); }
        public void Close() { Sql.Close(); }
        public void Dispose() { Sql.Dispose(); }
    }

    public class OleDbParameter
    {
        public string ParameterName { get; set; }
        public object Value { get; set; }
    }

    public class OleDbParameterCollection
    {
        internal readonly List<OleDbParameter> Items = new List<OleDbParameter>();

        public OleDbParameter AddWithValue(string parameterName, object value)
        {
            var p = new OleDbParameter { ParameterName = parameterName, Value = value };
            Items.Add(p);
            return p;
        }
    }

    public class OleDbCommand : IDisposable
    {
        private readonly string _text;
        private readonly OleDbConnection _connection;
        public OleDbParameterCollection Parameters { get; } = new OleDbParameterCollection();

        public OleDbCommand(string cmdText, OleDbConnection connection)
        {
            _text = cmdText;
            _connection = connection;
        }

        public int ExecuteNonQuery()
        {
            using (var c = Build())
            {
                try { return c.ExecuteNonQuery(); }
                finally { if (c.Connection != _connection.Sql) c.Connection.Dispose(); }
            }
        }

        public OleDbDataReader ExecuteReader()
        {
            var c = Build();
            if (c.Connection != _connection.Sql) return new OleDbDataReader(c.ExecuteReader(CommandBehavior.CloseConnection));
            var r = c.ExecuteReader();
            _connection.ActiveReader = r;
            return new OleDbDataReader(r);
        }

        public void Dispose() { }

        // Like the SQL Server OLE DB provider, a command on a connection that is still busy with an
        // open reader runs on a second, implicit connection.
        private SqlCommand Build()
        {
            var conn = _connection.Sql;
            var busy = _connection.ActiveReader;
            if (busy != null && !busy.IsClosed)
            {
                conn = new SqlConnection(conn.ConnectionString);
                conn.Open();
            }
            var c = new SqlCommand(BindMarkers(_text), conn);
            for (int i = 0; i < Parameters.Items.Count; i++)
                c.Parameters.AddWithValue("@p" + (i + 1), Parameters.Items[i].Value ?? DBNull.Value);
            return c;
        }

        // Replaces each ? outside string literals, quoted or bracketed names and comments by @p1, @p2, ...
        internal static string BindMarkers(string sql)
        {
            var sb = new StringBuilder();
            int n = 0, i = 0;
            while (i < sql.Length)
            {
                char ch = sql[i];
                string closing = null;
                if (ch == '\'') closing = "'";
                else if (ch == '"') closing = "\"";
                else if (ch == '[') closing = "]";
                else if (ch == '-' && i + 1 < sql.Length && sql[i + 1] == '-') closing = "\n";
                else if (ch == '/' && i + 1 < sql.Length && sql[i + 1] == '*') closing = "*/";
                if (closing != null)
                {
                    int j = sql.IndexOf(closing, i + 1, StringComparison.Ordinal);
                    // a doubled quote or ]] inside the literal or name does not end it
                    while (j >= 0 && closing.Length == 1 && closing != "\n" && j + 1 < sql.Length && sql[j + 1] == closing[0])
                        j = sql.IndexOf(closing, j + 2, StringComparison.Ordinal);
                    int e = j < 0 ? sql.Length : j + closing.Length;
                    sb.Append(sql, i, e - i);
                    i = e;
                }
                else if (ch == '?') { sb.Append("@p").Append(++n); i++; }
                else { sb.Append(ch); i++; }
            }
            return sb.ToString();
        }
    }

    public class OleDbDataReader : IDisposable
    {
        private readonly SqlDataReader _reader;
        internal OleDbDataReader(SqlDataReader reader) { _reader = reader; }

        public bool HasRows => _reader.HasRows;
        public object this[string name] => _reader[name];
        public bool Read() => _reader.Read();
        public void Dispose() { _reader.Dispose(); }
    }
}
