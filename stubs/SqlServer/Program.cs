// SQL Server stand-in (stubs/SqlServer): a TDS server for the project's SqlClient callers. It takes
// SQL batches and sp_executesql RPCs, translates the T-SQL (Translator.cs) and runs it on a local
// PostgreSQL through Npgsql, answering with rows, row counts and errors as TDS (Tds.cs).
// Usage: SqlServer [--port 1433] [--host 127.0.0.1] [--database NAME] [--create-from FILE.sql]
//        [--pg "Host=/var/run/postgresql;Username=postgres"]
// Without --database the PostgreSQL database is the login's Initial Catalog in lower case.
// TDS_TRACE=1 in the environment logs every translated statement to stderr.
// --create-from creates the database (default name passwordstate) from a T-SQL file split on GO
// lines when it does not exist yet.
using System.Collections.Concurrent;
using System.Data;
using System.Net;
using System.Net.Sockets;
using System.Text;
using Npgsql;
using NpgsqlTypes;

namespace SqlServerStandIn;

static class Program
{
    static string pgBase = "Host=/var/run/postgresql;Username=postgres", fixedDb;
    static readonly ConcurrentDictionary<string, NpgsqlDataSource> sources = new();
    static readonly ConcurrentDictionary<string, ConcurrentDictionary<string, string>> nameMaps = new();
    public static readonly bool Trace = Environment.GetEnvironmentVariable("TDS_TRACE") == "1";   // log each translated statement

    static int Main(string[] args)
    {
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance);
        string host = "127.0.0.1", createFrom = null;
        int port = 1433;
        for (int i = 0; i + 1 < args.Length; i += 2)
            switch (args[i])
            {
                case "--port": port = int.Parse(args[i + 1]); break;
                case "--host": host = args[i + 1]; break;
                case "--database": fixedDb = args[i + 1]; break;
                case "--pg": pgBase = args[i + 1]; break;
                case "--create-from": createFrom = args[i + 1]; break;
                default: Console.Error.WriteLine($"unknown option {args[i]}"); return 2;
            }
        if (createFrom != null && !Create(fixedDb ?? "passwordstate", createFrom)) return 1;
        var listener = new TcpListener(IPAddress.Parse(host), port);
        listener.Start();
        Console.WriteLine($"SQL Server stand-in listening on {host}:{port} (PostgreSQL {pgBase}, database {fixedDb ?? "= Initial Catalog"})");
        while (true)
        {
            var client = listener.AcceptTcpClient();
            new Thread(() => Serve(client)) { IsBackground = true }.Start();
        }
    }

    public static NpgsqlConnection Open(string db)
    {
        string tz = TimeZoneInfo.Local.Id == "Local" ? "" : $";Timezone={TimeZoneInfo.Local.Id}";   // GETDATE() as the callers' clock
        var src = sources.GetOrAdd(db, d => NpgsqlDataSource.Create($"{pgBase};Database={d}{tz};Enlist=false"));
        return src.OpenConnection();
    }

    static bool Create(string db, string file)
    {
        using (var admin = Open("postgres"))
        {
            using var q = new NpgsqlCommand("SELECT 1 FROM pg_database WHERE datname = $1", admin);
            q.Parameters.Add(new NpgsqlParameter { Value = db });
            if (q.ExecuteScalar() != null) { Console.WriteLine($"database {db} exists; not recreated"); return true; }
            new NpgsqlCommand($"CREATE DATABASE \"{db}\" TEMPLATE template0 ENCODING 'UTF8'", admin).ExecuteNonQuery();
        }
        var s = new Session { Db = db, Pg = Open(db) };
        Setup(s.Pg, db);
        int errors = 0;
        foreach (var batch in Translator.SplitGo(File.ReadAllText(file)))
            if (!s.RunBatch(batch, new(), new TokenWriter(), false)) errors++;
        new NpgsqlCommand(Identities, s.Pg).ExecuteNonQuery();
        s.Pg.Dispose();
        if (errors == 0) { Console.WriteLine($"database {db} created from {file}"); return true; }
        using (var admin = Open("postgres"))   // not left half made: the next start tries again
            new NpgsqlCommand($"DROP DATABASE \"{db}\" WITH (FORCE)", admin).ExecuteNonQuery();
        Console.Error.WriteLine($"{errors} batches of {file} failed (see above); database {db} dropped");
        return false;
    }

    static readonly HashSet<string> setUp = new();

    static void Setup(NpgsqlConnection pg, string db)   // once per database and process
    {
        lock (setUp)
        {
            if (!setUp.Add(db)) return;
            new NpgsqlCommand(SetupSql, pg).ExecuteNonQuery();
            pg.ReloadTypes();
            var map = nameMaps.GetOrAdd(db, _ => new());
            using var r = new NpgsqlCommand("SELECT lname, name FROM tds_names", pg).ExecuteReader();
            while (r.Read()) map[r.GetString(0)] = r.GetString(1);
        }
    }

    public static void Remember(string db, NpgsqlConnection pg, List<string> names)
    {
        var map = nameMaps.GetOrAdd(db, _ => new());
        foreach (var n in names)
        {
            if (!map.TryAdd(n.ToLowerInvariant(), n)) continue;
            using var c = new NpgsqlCommand("INSERT INTO tds_names VALUES ($1, $2) ON CONFLICT DO NOTHING", pg);
            c.Parameters.Add(new NpgsqlParameter { Value = n.ToLowerInvariant() });
            c.Parameters.Add(new NpgsqlParameter { Value = n });
            c.ExecuteNonQuery();
        }
    }

    // transaction manager request after ALL_HEADERS: 5 begin, 7 commit, 8 rollback, run on the session's PostgreSQL connection
    static void Transaction(Session s, byte[] data, TokenWriter w)
    {
        ushort kind = BitConverter.ToUInt16(data, BitConverter.ToInt32(data, 0));
        // Only requests 5 and 7 are told apart. Every other transaction manager request, such as a
        // save point, runs ROLLBACK, and any isolation level or name it carries is ignored. SQL
        // Server acts on each request type.
        new NpgsqlCommand(kind switch { 5 => "BEGIN", 7 => "COMMIT", _ => "ROLLBACK" }, s.Pg).ExecuteNonQuery();
        w.EnvTransaction(kind switch { 5 => (byte)8, 7 => (byte)9, _ => (byte)10 });
        w.Done(0xFD, 0, 0, 0);
    }

    public static string MapName(string db, string pgName, Stmt st) =>
        st.Names.TryGetValue(pgName, out var n) ? n
        : nameMaps.TryGetValue(db, out var m) && m.TryGetValue(pgName, out n) ? n
        : pgName is "?column?" or "scope_identity" ? "" : pgName;

    static void Serve(TcpClient client)
    {
        Session s = null;
        try
        {
            client.NoDelay = true;
            var conn = new TdsConn(client.GetStream());
            while (conn.Read() is var (type, status, data))
            {
                var w = new TokenWriter();
                // A reset only turns NOCOUNT back off. The PostgreSQL session keeps its temporary
                // tables and settings, whereas SQL Server resets that session state.
                if (s != null && (status & 0x18) != 0) s.NoCount = false;   // RESETCONNECTION
                switch (type)
                {
                    case 0x12:
                        conn.Send(4, Tds.PreloginResponse());
                        continue;
                    case 0x10:
                        s = Login(data, w);
                        conn.Send(4, w.ToArray());
                        if (s == null) return;
                        continue;
                    case 0x01 when s != null:
                    {
                        bool ok = s.RunBatch(Tds.ParseBatch(data), new(), w, false);
                        w.Done(0xFD, ok ? (ushort)0 : Tds.DoneError, 0, 0);
                        break;
                    }
                    case 0x03 when s != null:
                        Rpc(s, data, w);
                        break;
                    case 0x0E when s != null:
                        Transaction(s, data, w);
                        break;
                    case 0x06:
                        // The attention is only acknowledged and nothing is cancelled, whereas SQL
                        // Server stops the request that is still running.
                        w.Done(0xFD, Tds.DoneAttn, 0, 0);
                        break;
                    default:
                        w.Error(50000, $"TDS message type {type} is not supported by the stand-in");
                        w.Done(0xFD, Tds.DoneError, 0, 0);
                        break;
                }
                conn.Send(4, w.ToArray());
            }
        }
        catch (IOException) { }
        catch (Exception e) { Console.Error.WriteLine($"connection error: {e}"); }
        finally
        {
            s?.Pg.Dispose();
            client.Dispose();
        }
    }

    static Session Login(byte[] data, TokenWriter w)
    {
        // Only the database and packet size are read from the login. User name and password are
        // never checked, so any login succeeds when its database opens, unlike SQL Server, which
        // authenticates it.
        var (catalog, packetSize) = Tds.ParseLogin(data);
        // An empty Initial Catalog opens passwordstate here, whereas SQL Server uses the login's
        // default database.
        string db = fixedDb ?? (catalog == "" ? "passwordstate" : catalog.ToLowerInvariant());
        Session s;
        try
        {
            s = new Session { Db = db, Pg = Open(db) };
            Setup(s.Pg, db);
        }
        catch (Exception e)
        {
            Console.Error.WriteLine($"login to database {db} failed: {e.Message}");
            w.Error(4060, $"Cannot open database \"{catalog}\" requested by the login. The login failed. ({e.Message})", 11);
            w.Done(0xFD, Tds.DoneError, 0, 0);
            return null;
        }
        w.EnvChange(1, catalog == "" ? db : catalog, "master");
        w.EnvCollation();
        w.EnvChange(2, "us_english", "");
        w.LoginAck();
        // The client's packet size is acknowledged as granted, yet TdsConn.Send always cuts
        // responses at 4096 bytes.
        w.EnvChange(4, packetSize.ToString(), "4096");
        w.Done(0xFD, 0, 0, 0);
        return s;
    }

    static void Rpc(Session s, byte[] data, TokenWriter w)
    {
        bool ok = false;
        try
        {
            var (proc, ps) = Tds.ParseRpc(data);
            // Only sp_executesql runs, by name or as procedure id 10. Any other procedure gets
            // error 2812 even when it exists, whereas SQL Server runs every existing stored
            // procedure.
            if (proc is not ("#10" or "sp_executesql" or "sys.sp_executesql") || ps.Count == 0 || ps[0].Value is not string sql)
                throw new TdsError(2812, $"Could not find stored procedure '{proc}' (the stand-in runs sp_executesql only).");
            var prms = new Dictionary<string, RpcParam>();
            // The second sp_executesql argument, the parameter declarations, is skipped. Each
            // parameter therefore takes its type from the value sent, not from its declaration as
            // in SQL Server.
            foreach (var p in ps.Skip(2)) prms[p.Name] = p;
            ok = s.RunBatch(sql, prms, w, true);
        }
        catch (TdsError e)
        {
            Console.Error.WriteLine($"rpc error: {e.Message}");
            w.Error(e.Number, e.Message);
        }
        w.ReturnStatus(ok ? 0 : -6);
        w.Done(0xFE, ok ? (ushort)0 : Tds.DoneError, 0xE0, 0);
    }

    // created (or brought up to date) in every database the stand-in serves
    const string SetupSql = """
        CREATE EXTENSION IF NOT EXISTS citext;
        CREATE TABLE IF NOT EXISTS tds_names (lname text PRIMARY KEY, name text NOT NULL);
        -- bit columns are boolean: 1/0 assign to them; compared with or next to an int (=, UNION, CASE) they
        -- turn int, as bit does in SQL Server
        UPDATE pg_cast SET castcontext = 'a' WHERE castsource = 'integer'::regtype AND casttarget = 'boolean'::regtype;
        UPDATE pg_cast SET castcontext = 'i' WHERE castsource = 'boolean'::regtype AND casttarget = 'integer'::regtype;
        UPDATE pg_type SET typcategory = 'N', typispreferred = false WHERE oid = 'boolean'::regtype;
        -- + on strings, LIKE without an escape character and case-insensitive
        CREATE OR REPLACE FUNCTION tds_cat(text, text) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT $1 || $2';
        CREATE OR REPLACE FUNCTION tds_cat(citext, citext) RETURNS citext LANGUAGE sql IMMUTABLE AS 'SELECT ($1::text || $2::text)::citext';
        CREATE OR REPLACE FUNCTION tds_like(text, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$SELECT $1 ILIKE replace($2, '\', '\\')$$;
        CREATE OR REPLACE FUNCTION tds_notlike(text, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$SELECT $1 NOT ILIKE replace($2, '\', '\\')$$;
        DO $$ BEGIN
          IF NOT EXISTS (SELECT FROM pg_operator WHERE oprname = '~~~') THEN
            CREATE OPERATOR + (LEFTARG = text, RIGHTARG = text, FUNCTION = tds_cat);
            CREATE OPERATOR + (LEFTARG = citext, RIGHTARG = citext, FUNCTION = tds_cat);
            CREATE OPERATOR ~~~ (LEFTARG = text, RIGHTARG = text, FUNCTION = tds_like);
            CREATE OPERATOR !~~~ (LEFTARG = text, RIGHTARG = text, FUNCTION = tds_notlike);
          END IF;
        END $$;
        -- T-SQL functions (date parts arrive as canonical names: 'day', 'month', ...)
        CREATE OR REPLACE FUNCTION getdate() RETURNS timestamp LANGUAGE sql STABLE AS 'SELECT localtimestamp';
        CREATE OR REPLACE FUNCTION newid() RETURNS uuid LANGUAGE sql VOLATILE AS 'SELECT gen_random_uuid()';
        CREATE OR REPLACE FUNCTION len(text) RETURNS integer LANGUAGE sql IMMUTABLE AS $$SELECT length(rtrim($1, ' '))$$;
        CREATE OR REPLACE FUNCTION charindex(text, text, integer DEFAULT 1) RETURNS integer LANGUAGE sql IMMUTABLE AS
          'SELECT CASE WHEN p = 0 THEN 0 ELSE p + s - 1 END FROM (SELECT greatest($3, 1) AS s) a, LATERAL (SELECT strpos(lower(substr($2, s)), lower($1)) AS p) b';
        CREATE OR REPLACE FUNCTION year(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(year FROM $1)::integer';
        CREATE OR REPLACE FUNCTION month(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(month FROM $1)::integer';
        CREATE OR REPLACE FUNCTION day(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(day FROM $1)::integer';
        CREATE OR REPLACE FUNCTION tds_dt(integer) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$SELECT timestamp '1900-01-01' + $1 * interval '1 day'$$;
        CREATE OR REPLACE FUNCTION dateadd(text, double precision, timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS
          $$SELECT $3 + trunc($2) * CASE $1 WHEN 'quarter' THEN interval '3 months' WHEN 'week' THEN interval '7 days' ELSE ('1 ' || $1)::interval END$$;
        CREATE OR REPLACE FUNCTION dateadd(text, double precision, integer) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT dateadd($1, $2, tds_dt($3))';
        CREATE OR REPLACE FUNCTION dateadd(text, double precision, text) RETURNS timestamp LANGUAGE sql STABLE AS 'SELECT dateadd($1, $2, $3::timestamp)';
        CREATE OR REPLACE FUNCTION datediff(text, timestamp, timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS $$SELECT (CASE $1
          WHEN 'year' THEN extract(year FROM $3) - extract(year FROM $2)
          WHEN 'quarter' THEN (extract(year FROM $3) - extract(year FROM $2)) * 4 + extract(quarter FROM $3) - extract(quarter FROM $2)
          WHEN 'month' THEN (extract(year FROM $3) - extract(year FROM $2)) * 12 + extract(month FROM $3) - extract(month FROM $2)
          WHEN 'day' THEN $3::date - $2::date
          WHEN 'week' THEN (($3::date - extract(dow FROM $3)::integer) - ($2::date - extract(dow FROM $2)::integer)) / 7
          WHEN 'millisecond' THEN (extract(epoch FROM $3) - extract(epoch FROM $2)) * 1000
          ELSE (extract(epoch FROM date_trunc($1, $3)) - extract(epoch FROM date_trunc($1, $2))) / extract(epoch FROM ('1 ' || $1)::interval)
          END)::integer$$;
        CREATE OR REPLACE FUNCTION datediff(text, integer, timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT datediff($1, tds_dt($2), $3)';
        CREATE OR REPLACE FUNCTION datediff(text, timestamp, integer) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT datediff($1, $2, tds_dt($3))';
        CREATE OR REPLACE FUNCTION datediff(text, text, timestamp) RETURNS integer LANGUAGE sql STABLE AS 'SELECT datediff($1, $2::timestamp, $3)';
        CREATE OR REPLACE FUNCTION datediff(text, timestamp, text) RETURNS integer LANGUAGE sql STABLE AS 'SELECT datediff($1, $2, $3::timestamp)';
        CREATE OR REPLACE FUNCTION datediff(text, text, text) RETURNS integer LANGUAGE sql STABLE AS 'SELECT datediff($1, $2::timestamp, $3::timestamp)';
        CREATE OR REPLACE FUNCTION scope_identity() RETURNS numeric LANGUAGE plpgsql VOLATILE AS
          'BEGIN RETURN lastval(); EXCEPTION WHEN others THEN RETURN NULL; END';
        """;

    // after a script: identity columns continue after the rows it inserted
    const string Identities = """
        DO $$ DECLARE r record; BEGIN
          FOR r IN SELECT table_name t, column_name c FROM information_schema.columns WHERE is_identity = 'YES' AND table_schema = 'public' LOOP
            EXECUTE format('SELECT setval(pg_get_serial_sequence(%L, %L), coalesce((SELECT max(%I) FROM %I), 0) + 1, false)', quote_ident(r.t), r.c, r.c, r.t);
          END LOOP;
        END $$;
        """;
}

// one client connection: its PostgreSQL session and T-SQL session settings
sealed class Session
{
    public string Db;
    public NpgsqlConnection Pg;
    public bool NoCount;

    // runs every statement of a batch; stops at the first error (returns false)
    public bool RunBatch(string text, Dictionary<string, RpcParam> prms, TokenWriter w, bool inProc)
    {
        byte done = (byte)(inProc ? 0xFF : 0xFD);
        Stmt st = null;
        try
        {
            if (Pg.FullState.HasFlag(ConnectionState.Broken) || Pg.State == ConnectionState.Closed)
            {
                Pg.Dispose();   // PostgreSQL went away and came back: new session
                Pg = Program.Open(Db);
            }
            var backup = System.Text.RegularExpressions.Regex.Match(text, @"^\s*BACKUP\s+DATABASE\s+\[?([^\]\s]+)\]?\s+TO\s+DISK\s*=\s*(?:'([^']*)'|(@\w+))", System.Text.RegularExpressions.RegexOptions.IgnoreCase);
            if (backup.Success)
            {
                // BACKUP DATABASE: a dump of the database, written to the file named
                string file = backup.Groups[2].Success ? backup.Groups[2].Value : prms[backup.Groups[3].Value].Value as string;
                // The backup is a pg_dump custom-format archive of the PostgreSQL database, not a
                // SQL Server backup file, and any WITH options after the disk name are ignored.
                var dump = System.Diagnostics.Process.Start("pg_dump", new[] { "-Fc", "-h", "/var/run/postgresql", "-f", file, backup.Groups[1].Value.ToLowerInvariant() });
                dump.WaitForExit();
                if (dump.ExitCode != 0) throw new TdsError(3201, $"Cannot open backup device '{file}'.");
                w.Done(done, 0, 0, 0);
                return true;
            }
            foreach (var toks in Translator.Split(Translator.Lex(text)))
            {
                st = Translator.Translate(toks);
                if (Program.Trace) Console.Error.WriteLine($"trace: {st.SetOption ?? st.Sql}");
                if (st.SetOption != null)
                {
                    // Only SET NOCOUNT changes anything. Every other SET option is acknowledged
                    // and has no effect, unlike SQL Server.
                    if (st.SetOption == "nocount") NoCount = st.SetValue == "on";
                    w.Done(done, Tds.DoneMore, 0xC1, 0);
                    continue;
                }
                Exec(st, prms, w, done);
            }
            return true;
        }
        catch (Exception e)
        {
            // Only these PostgreSQL states map to SQL Server error numbers. Every other failure
            // reports 50000, so a caller that matches on any other SQL Server number sees 50000
            // instead.
            int number = e is TdsError te ? te.Number : e is PostgresException pe ? pe.SqlState switch
            {
                "42P01" => 208, "42703" => 207, "23505" => 2627, "23502" => 515, "23503" => 547,
                "42601" => 102, "22P02" => 245, "42883" => 402, "22001" => 8152, "40P01" => 1205, _ => 50000,
            } : 50000;
            string msg = e is PostgresException p ? p.MessageText : e.Message;
            Console.Error.WriteLine($"error {number}: {msg}\n  T-SQL: {text.Trim()}\n  PostgreSQL: {st?.Sql}");
            w.Error(number, msg);
            w.Done(done, Tds.DoneError, 0, 0);
            return false;
        }
    }

    NpgsqlCommand Command(string sql, Stmt st, Dictionary<string, RpcParam> prms, bool untyped, string[] blanks = null)
    {
        var c = new NpgsqlCommand(sql, Pg) { CommandTimeout = 0 };
        for (int i = 0; i < st.Params.Count; i++)
        {
            if (!prms.TryGetValue(st.Params[i], out var p)) throw new TdsError(137, $"Must declare the scalar variable \"{st.Params[i]}\".");
            var (type, value) = (p.Type == NpgsqlDbType.Unknown && untyped ? NpgsqlDbType.Text : p.Type, p.Value ?? DBNull.Value);
            if (blanks != null && p.Type == NpgsqlDbType.Unknown && value is string s && s.Trim() == "")
            {
                // SQL Server reads '' as 0 for numbers and bit, 1900-01-01 for dates
                (type, value) = blanks[i] switch
                {
                    "smallint" or "integer" or "bigint" or "real" or "double precision" => (NpgsqlDbType.Integer, 0),
                    "boolean" => (NpgsqlDbType.Boolean, false),
                    "timestamp without time zone" or "date" => (NpgsqlDbType.Timestamp, Tds.Base1900),
                    _ => (type, value),
                };
            }
            c.Parameters.Add(new NpgsqlParameter { NpgsqlDbType = type, Value = value });
        }
        return c;
    }

    NpgsqlDataReader Execute(string sql, Stmt st, Dictionary<string, RpcParam> prms, CommandBehavior b = CommandBehavior.Default)
    {
        try { return Command(sql, st, prms, false).ExecuteReader(b); }
        catch (PostgresException e) when (e.SqlState == "42P18") { return Command(sql, st, prms, true).ExecuteReader(b); }   // type of a string parameter unknown: text
        catch (PostgresException e) when (e.SqlState is "22P02" or "22007" && e.MessageText.EndsWith(": \"\""))
        {
            // '' bound to a number, bit or date: learn the parameter types PostgreSQL infers
            new NpgsqlCommand("PREPARE tds_types AS " + sql, Pg).ExecuteNonQuery();
            var types = (string[])new NpgsqlCommand("SELECT parameter_types::text[] FROM pg_prepared_statements WHERE name = 'tds_types'", Pg).ExecuteScalar();
            new NpgsqlCommand("DEALLOCATE tds_types", Pg).ExecuteNonQuery();
            return Command(sql, st, prms, false, types).ExecuteReader(b);
        }
    }

    void Exec(Stmt st, Dictionary<string, RpcParam> prms, TokenWriter w, byte done)
    {
        string sql = st.Sql;
        if (st.Blanks.Count > 0)
        {
            // '' items of a UNION take the column's type as in SQL Server ('' -> 0 for numbers)
            string probe = st.Blanks.Aggregate(sql, (q, b) => q.Replace(b.Marker, "NULL"));
            using var r = Execute(probe, st, prms, CommandBehavior.SchemaOnly);
            foreach (var (col, m) in st.Blanks)
            {
                var t = r.GetFieldType(col);
                sql = sql.Replace(m, t == typeof(bool) ? "false" : t == typeof(string) || t == typeof(byte[]) ? "''" : t == typeof(DateTime) ? "'1900-01-01'" : "0");
            }
        }
        using (var r = Execute(sql, st, prms))
        {
            ushort count = NoCount ? (ushort)0 : Tds.DoneCount;
            if (r.FieldCount > 0)
            {
                int n = r.FieldCount;
                var names = new string[n];
                var types = new Type[n];
                var scales = new int[n];
                var schema = r.GetColumnSchema();
                for (int i = 0; i < n; i++)
                {
                    names[i] = Program.MapName(Db, r.GetName(i), st);
                    types[i] = r.GetFieldType(i);
                    scales[i] = schema[i].NumericScale ?? 0;
                }
                var rows = new List<object[]>();
                while (r.Read())
                {
                    var row = new object[n];
                    for (int i = 0; i < n; i++) row[i] = r.IsDBNull(i) ? null : r.GetValue(i);
                    rows.Add(row);
                }
                w.Result(names, types, rows, scales);
                w.Done(done, (ushort)(Tds.DoneMore | count), 0xC1, rows.Count);
            }
            else
            {
                int n = r.RecordsAffected;
                ushort cmd = st.Verb switch { "insert" => 0xC3, "delete" => 0xC4, "update" => 0xC5, _ => 0xC6 };
                w.Done(done, (ushort)(Tds.DoneMore | (n >= 0 ? count : 0)), cmd, Math.Max(n, 0));
            }
        }
        if (st.Created.Count > 0) Program.Remember(Db, Pg, st.Created);
    }
}
