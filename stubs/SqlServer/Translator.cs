// SQL Server stand-in (stubs/SqlServer), T-SQL to PostgreSQL translator: splits a batch into
// statements (also where T-SQL needs no ';') and rewrites each for PostgreSQL. Identifiers become
// lower-case quoted names (the spelling is kept so result columns get their casing back); T-SQL
// functions and operators mostly map onto the functions/operators Program.cs creates at set-up.
using System.Text;

namespace SqlServerStandIn;

/// <summary>
/// Turns a T-SQL script into PostgreSQL text: SplitGo cuts the script at GO lines, Lex turns a
/// batch into tokens, Split groups the tokens into statements, and Translate rewrites each
/// statement into a Stmt. Translate records the parameters in $n order, the spellings of names,
/// blank select items of a UNION and the identifiers a CREATE TABLE declares. A SET statement is
/// only recorded as its option and value, not rewritten. Trigger handles CREATE TRIGGER by calling
/// Split and Translate again on the trigger's body.
/// </summary>
enum K { Word, QIdent, Str, Num, Param, Sym }

sealed record Tok(K Kind, string Text);

sealed class Stmt
{
    public string Sql = "", Verb = "";
    public string SetOption, SetValue;                        // SET <option> <value> statements
    public List<string> Params = new();                       // @names in $1.. order (lower case)
    public Dictionary<string, string> Names = new();          // lower -> spelling used in the query
    public List<(int Col, string Marker)> Blanks = new();     // '' select items of a UNION (typed later)
    public List<string> Created = new();                      // identifiers of a CREATE TABLE
}

static class Translator
{
    // words left bare in the output; any other word not followed by '(' is an identifier
    static readonly HashSet<string> Kw = new(StringComparer.OrdinalIgnoreCase) {
        "select", "from", "where", "and", "or", "not", "null", "is", "in", "between", "exists", "as", "on",
        "join", "inner", "left", "right", "full", "outer", "cross", "union", "except", "intersect", "all",
        "distinct", "order", "by", "group", "having", "asc", "desc", "case", "when", "then", "else", "end",
        "insert", "into", "values", "update", "set", "delete", "with", "over", "partition", "any", "some",
        "create", "table", "primary", "key", "default", "constraint", "unique", "references", "foreign",
        "check", "index", "drop", "alter", "add", "column", "if", "escape", "true", "false",
        "current_timestamp", "cast", "like" };
    static readonly HashSet<string> StmtStart = new() {
        "create", "drop", "alter", "truncate", "declare", "exec", "execute", "if", "begin", "commit",
        "rollback", "print", "use", "grant" };
    static readonly Dictionary<string, string> DateParts = new() {
        ["year"] = "year", ["yy"] = "year", ["yyyy"] = "year", ["quarter"] = "quarter", ["qq"] = "quarter",
        ["q"] = "quarter", ["month"] = "month", ["mm"] = "month", ["m"] = "month", ["day"] = "day",
        ["dd"] = "day", ["d"] = "day", ["dayofyear"] = "day", ["dy"] = "day", ["y"] = "day",
        ["weekday"] = "day", ["dw"] = "day", ["w"] = "day", ["week"] = "week", ["wk"] = "week",
        ["ww"] = "week", ["hour"] = "hour", ["hh"] = "hour", ["minute"] = "minute", ["mi"] = "minute",
        ["n"] = "minute", ["second"] = "second", ["ss"] = "second", ["s"] = "second",
        ["millisecond"] = "millisecond", ["ms"] = "millisecond" };

    static bool WordChar(char c) => char.IsLetterOrDigit(c) || c is '_' or '#' or '$' or '@';

    public static List<Tok> Lex(string s)
    {
        var r = new List<Tok>();
        int i = 0, n = s.Length;
        while (i < n)
        {
            char c = s[i];
            int j = i + 1;
            if (char.IsWhiteSpace(c)) { }
            else if (c == '-' && j < n && s[j] == '-') { j = s.IndexOf('\n', i); if (j < 0) j = n; }
            else if (c == '/' && j < n && s[j] == '*') { j = s.IndexOf("*/", i + 2, StringComparison.Ordinal); j = j < 0 ? n : j + 2; }
            else if (c == '\'' || (c is 'N' or 'n' && j < n && s[j] == '\''))
                r.Add(new(K.Str, Quoted(s, c == '\'' ? i : i + 1, '\'', out j)));
            else if (c == '[') r.Add(new(K.QIdent, Quoted(s, i, ']', out j)));
            else if (c == '"') r.Add(new(K.QIdent, Quoted(s, i, '"', out j)));
            else if (c == '@')
            {
                if (j < n && s[j] == '@') j++;
                while (j < n && WordChar(s[j])) j++;
                r.Add(new(K.Param, s[i..j]));
            }
            else if (char.IsDigit(c) || (c == '.' && j < n && char.IsDigit(s[j])))
            {
                if (c == '0' && j < n && s[j] is 'x' or 'X') { j++; while (j < n && Uri.IsHexDigit(s[j])) j++; }
                else
                {
                    while (j < n && (char.IsDigit(s[j]) || s[j] == '.')) j++;
                    if (j + 1 < n && s[j] is 'e' or 'E' && (char.IsDigit(s[j + 1]) || (s[j + 1] is '+' or '-' && j + 2 < n && char.IsDigit(s[j + 2]))))
                    { j += 2; while (j < n && char.IsDigit(s[j])) j++; }
                }
                r.Add(new(K.Num, s[i..j]));
            }
            else if (char.IsLetter(c) || c is '_' or '#')
            {
                while (j < n && WordChar(s[j])) j++;
                r.Add(new(K.Word, s[i..j]));
            }
            else
            {
                string two = j < n ? s.Substring(i, 2) : "";
                if (two is "<>" or "!=" or ">=" or "<=" or "!<" or "!>") { r.Add(new(K.Sym, two)); j++; }
                else r.Add(new(K.Sym, c.ToString()));
            }
            i = j;
        }
        return r;
    }

    /// <summary>
    /// An unclosed quote or bracket is read to the end of the input and returned without an error,
    /// unlike SQL Server, which reports an unclosed quotation mark.
    /// </summary>
    static string Quoted(string s, int i, char close, out int end)
    {
        var sb = new StringBuilder();
        int j = i + 1;
        while (j < s.Length)
        {
            if (s[j] != close) { sb.Append(s[j++]); continue; }
            if (j + 1 < s.Length && s[j + 1] == close) { sb.Append(close); j += 2; continue; }
            end = j + 1;
            return sb.ToString();
        }
        end = s.Length;
        return sb.ToString();
    }

    // T-SQL lets statements follow each other without ';' (SET NOCOUNT ON INSERT ... SELECT @@IDENTITY)
    public static List<List<Tok>> Split(List<Tok> toks)
    {
        var res = new List<List<Tok>>();
        var cur = new List<Tok>();
        int depth = 0;
        string kind = null, prev = null;
        bool insSrc = false, updSet = false, withMain = false, trigger = false;
        void Flush()
        {
            if (cur.Count > 0) res.Add(cur);
            cur = new(); kind = prev = null; insSrc = updSet = withMain = false;
        }
        foreach (var t in toks)
        {
            if (trigger) { cur.Add(t); continue; }   // a CREATE TRIGGER runs to the end of its batch
            if (t.Kind == K.Sym && t.Text == "(") depth++;
            if (t.Kind == K.Sym && t.Text == ")") depth--;
            if (depth == 0 && t.Kind == K.Sym && t.Text == ";") { Flush(); continue; }
            if (depth == 0 && t.Kind == K.Word && kind != null)
            {
                string w = t.Text.ToLowerInvariant();
                bool start = false;
                if (w == "select")
                {
                    if (prev is "union" or "all" or "except" or "intersect") { }
                    else if (kind == "insert" && !insSrc) insSrc = true;
                    else if (kind == "with" && !withMain) withMain = true;
                    else start = true;
                }
                else if (w is "insert" or "update" or "delete")
                {
                    if (kind == "with" && !withMain) withMain = true;
                    else if (!(prev == "on" && kind is "create" or "alter")) start = true;   // not ON DELETE in DDL
                }
                else if (w == "set") { if (kind == "update" && !updSet) updSet = true; else start = true; }
                else if (w == "with") start = kind == "set";
                else if (w == "values" && kind == "insert") insSrc = true;
                else start = StmtStart.Contains(w);
                if (start) Flush();
            }
            kind ??= t.Kind == K.Word ? t.Text.ToLowerInvariant() : "?";
            cur.Add(t);
            trigger = kind == "create" && cur.Count == 2 && t.Text.Equals("trigger", StringComparison.OrdinalIgnoreCase);
            prev = t.Kind == K.Word ? t.Text.ToLowerInvariant() : t.Text;
        }
        Flush();
        return res;
    }

    // a script's batches: text between lines that are just GO
    public static List<string> SplitGo(string script)
    {
        var res = new List<string>();
        var sb = new StringBuilder();
        foreach (var line in script.Split('\n'))
        {
            if (line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase)) { res.Add(sb.ToString()); sb.Clear(); }
            else sb.Append(line).Append('\n');
        }
        res.Add(sb.ToString());
        return res.Where(b => b.Trim().Length > 0).ToList();
    }

    static string Ident(string s) => "\"" + s.ToLowerInvariant().Replace("\"", "\"\"") + "\"";
    static string Quote(string s) => "'" + s.Replace("'", "''") + "'";

    static string PgType(string name, string args) => name.ToLowerInvariant() switch
    {
        "int" or "integer" => "integer",
        "bigint" => "bigint",
        "smallint" or "tinyint" => "smallint",
        "bit" => "boolean",
        "nvarchar" or "varchar" or "nchar" or "char" or "ntext" or "text" or "sysname" or "xml" => "citext",
        "datetime" or "datetime2" or "smalldatetime" => "timestamp",
        "date" => "date",
        "time" => "time",
        "uniqueidentifier" => "uuid",
        "varbinary" or "binary" or "image" => "bytea",
        "float" => "double precision",
        "real" => "real",
        "decimal" or "numeric" => args == null ? "numeric(18,0)" : $"numeric({args})",
        "money" => "numeric(19,4)",
        "smallmoney" => "numeric(10,4)",
        _ => throw new TdsError(2715, $"Column, parameter, or variable: cannot find data type {name}."),
    };

    // CREATE TRIGGER name ON table AFTER|FOR INSERT AS statements: a PostgreSQL statement-level trigger whose function
    // runs the statements, with the rows inserted as the transition table "inserted"
    static Stmt Trigger(List<Tok> t, Stmt st)
    {
        int body = t.FindIndex(x => x.Kind == K.Word && x.Text.Equals("as", StringComparison.OrdinalIgnoreCase));
        string when = string.Join(" ", t.Skip(5).Take(body - 5).Select(x => x.Text.ToLowerInvariant()));
        if (body < 0 || !t[3].Text.Equals("on", StringComparison.OrdinalIgnoreCase) || when is not ("after insert" or "for insert"))
            throw new TdsError(50000, "The stand-in carries CREATE TRIGGER name ON table AFTER INSERT AS statements only.");
        string name = Ident(t[2].Text), statements = string.Join("; ", Split(t.Skip(body + 1).ToList()).Select(s => Translate(s).Sql));
        st.Sql = $"CREATE FUNCTION {name}() RETURNS trigger LANGUAGE plpgsql AS $tds$BEGIN {statements}; RETURN NULL; END$tds$; " +
                 $"CREATE TRIGGER {name} AFTER INSERT ON {Ident(t[4].Text)} REFERENCING NEW TABLE AS inserted FOR EACH STATEMENT EXECUTE FUNCTION {name}()";
        return st;
    }

    public static Stmt Translate(List<Tok> t)
    {
        var st = new Stmt();
        string W(int i) => i >= 0 && i < t.Count && t[i].Kind == K.Word ? t[i].Text.ToLowerInvariant() : null;
        bool Is(int i, string sym) => i >= 0 && i < t.Count && t[i].Kind == K.Sym && t[i].Text == sym;
        int Match(int i)
        {
            for (int d = 0; i < t.Count; i++)
            {
                if (Is(i, "(")) d++;
                else if (Is(i, ")") && --d == 0) return i;
            }
            throw new TdsError(102, "Incorrect syntax: unbalanced parentheses.");
        }
        string TypeAt(ref int i)  // a type name at t[i] with its optional (args); i ends on its last token
        {
            string name = t[i].Text, args = null;
            if (Is(i + 1, "("))
            {
                int j = Match(i + 1);
                args = string.Join("", t.Skip(i + 2).Take(j - i - 2).Select(x => x.Text));
                i = j;
            }
            return PgType(name, args);
        }

        string Param(string name)   // @name -> $n, numbered in order of first use
        {
            name = name.ToLowerInvariant();
            if (!st.Params.Contains(name)) st.Params.Add(name);
            return "$" + (st.Params.IndexOf(name) + 1);
        }
        void Name(string n, bool alias)   // an alias's spelling wins over a column's
        {
            if (alias) st.Names[n.ToLowerInvariant()] = n;
            else st.Names.TryAdd(n.ToLowerInvariant(), n);
        }

        st.Verb = W(0) ?? "";
        if (st.Verb == "set" && t.Count > 1 && t[1].Kind == K.Word)
        {
            st.SetOption = W(1);
            st.SetValue = t.Count > 2 ? t[^1].Text.ToLowerInvariant() : "";
            return st;
        }
        if (st.Verb == "create" && W(1) == "trigger") return Trigger(t, st);
        bool ddl = st.Verb == "create" && W(1) == "table", hasUnion = false, unionOrder = false;
        var o = new List<string>();
        var limits = new Dictionary<int, string>();   // paren depth of a SELECT TOP -> LIMIT text
        var castAt = new HashSet<int>();              // depth inside CAST( where AS names a type
        var countAt = new Stack<int>();               // depth inside COUNT( (result cast to integer)
        var selItem = new Dictionary<int, int>();     // select-list item number per depth
        int depth = 0, datePartAt = -1, ddlItem = 0;
        for (int i = 0; i < t.Count; i++)
        {
            var tk = t[i];
            string w = tk.Kind == K.Word ? tk.Text.ToLowerInvariant() : null;
            string pw = W(i - 1);
            if (ddl && depth == 1 && (Is(i - 1, "(") || Is(i - 1, ",")) && !Is(i, ")")) ddlItem = 0;
            if (ddl && depth == 1 && ++ddlItem == 2 && !Kw.Contains(t[i - 1].Text) && tk.Kind is K.Word or K.QIdent)
            {
                o.Add(TypeAt(ref i));
                continue;
            }
            switch (tk.Kind)
            {
                case K.Sym when tk.Text == "(":
                    depth++;
                    o.Add("(");
                    continue;
                case K.Sym when tk.Text == ")":
                    if (limits.Remove(depth, out var lim)) o.Add("LIMIT " + lim);
                    castAt.Remove(depth);
                    selItem.Remove(depth);
                    o.Add(")");
                    if (countAt.Count > 0 && countAt.Peek() == depth)
                    {
                        countAt.Pop();
                        if (W(i + 1) != "over") o.Add("::integer");
                    }
                    depth--;
                    continue;
                case K.Sym when tk.Text == ",":
                    if (selItem.ContainsKey(depth)) selItem[depth]++;
                    o.Add(",");
                    continue;
                case K.Sym:
                    o.Add(tk.Text);
                    continue;
                case K.Num:
                    o.Add(tk.Text.StartsWith("0x", StringComparison.OrdinalIgnoreCase) ? $"'\\x{tk.Text[2..]}'::bytea" : tk.Text);
                    continue;
                case K.QIdent when tk.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) && Is(i + 1, "."):
                    i++;   // the default schema
                    continue;
                case K.QIdent when unionOrder && Is(i + 1, "."):
                    i++;   // ORDER BY of a UNION names output columns: drop table qualifiers
                    continue;
                case K.QIdent:
                    o.Add(Ident(tk.Text));
                    Name(tk.Text, pw == "as");
                    if (ddl) st.Created.Add(tk.Text);
                    continue;
                case K.Param:
                    if (tk.Text.StartsWith("@@"))
                    {
                        if (tk.Text.Equals("@@identity", StringComparison.OrdinalIgnoreCase)) { o.Add("scope_identity()"); continue; }
                        throw new TdsError(137, $"{tk.Text} is not supported by the stand-in.");
                    }
                    o.Add(Param(tk.Text));
                    continue;
                case K.Str:
                {
                    var prev = i > 0 ? t[i - 1] : null;
                    bool afterExpr = Is(i - 1, ")") || pw == "end" || prev?.Kind == K.QIdent || (prev?.Kind == K.Word && !Kw.Contains(prev.Text));
                    bool beforeEnd = i + 1 == t.Count || Is(i + 1, ",") || W(i + 1) == "from";
                    if (pw == "as" || (afterExpr && beforeEnd))
                    {
                        o.Add(Ident(tk.Text));
                        Name(tk.Text, true);
                    }
                    else if (tk.Text == "" && depth == 0 && selItem.ContainsKey(0) && (Is(i - 1, ",") || pw is "select" or "distinct" or "all")
                             && (beforeEnd || W(i + 1) == "as"))
                    {
                        string marker = $"tds_blank_{st.Blanks.Count}_";
                        st.Blanks.Add((selItem[0], marker));
                        o.Add(marker);
                    }
                    else o.Add(Quote(tk.Text));
                    continue;
                }
            }
            // words
            bool call = Is(i + 1, "(");
            if (i == datePartAt)
            {
                if (!DateParts.TryGetValue(w, out var part)) throw new TdsError(155, $"'{tk.Text}' is not a recognized datepart option.");
                o.Add(Quote(part));
                continue;
            }
            switch (w)
            {
                case "top" when pw is "select" or "distinct" or "all":
                {
                    int j = i + 1, end = j;
                    if (Is(j, "(")) { end = Match(j); j++; }
                    if (j >= t.Count || t[j].Kind is not (K.Num or K.Param) || (end != i + 1 && end != j + 1))
                        throw new TdsError(102, "TOP takes a number or a parameter in the stand-in.");
                    limits[depth] = t[j].Kind == K.Num ? t[j].Text : Param(t[j].Text);
                    i = end;
                    continue;
                }
                case "select":
                    selItem[depth] = 0;
                    o.Add(tk.Text);
                    continue;
                case "from" or "where" or "into" or "group" or "order" or "having" or "union" or "except" or "intersect":
                    selItem.Remove(depth);
                    if (w == "union" && depth == 0) hasUnion = true;
                    if (w == "order" && depth == 0 && hasUnion) unionOrder = true;
                    o.Add(tk.Text);
                    continue;
                case "with" when i == 0:
                    o.Add("WITH RECURSIVE");
                    continue;
                // OPTION (...) query hints are removed entirely, so they have no effect here,
                // unlike in SQL Server.
                case "option" when depth == 0 && call:
                    i = Match(i + 1);
                    continue;
                case "not" when W(i + 1) == "like":
                    o.Add("!~~~");
                    i++;
                    continue;
                case "like":
                    o.Add("~~~");
                    continue;
                // The collation name after COLLATE is skipped, so comparisons keep the
                // case-insensitive citext behaviour whatever collation is named.
                case "collate":
                    i++;
                    continue;
                case "clustered" or "nonclustered":
                    continue;
                case "identity" when ddl:
                {
                    string seed = "1", inc = "1";
                    if (call)
                    {
                        int j = Match(i + 1);
                        var parts = string.Join("", t.Skip(i + 2).Take(j - i - 2).Select(x => x.Text)).Split(',');
                        seed = parts[0];
                        if (parts.Length > 1) inc = parts[1];
                        i = j;
                    }
                    // BY DEFAULT accepts explicit values for the identity column, unlike SQL
                    // Server, which rejects them unless IDENTITY_INSERT is ON.
                    o.Add($"GENERATED BY DEFAULT AS IDENTITY (START WITH {seed} INCREMENT BY {inc})");
                    continue;
                }
                case "delete" when W(i + 1) != "from":
                    o.Add("DELETE FROM");
                    continue;
                case "insert" when W(i + 1) != "into":
                    o.Add("INSERT INTO");
                    continue;
                case "isnull" when call:
                    o.Add("coalesce");
                    continue;
                case "dateadd" or "datediff" when call:
                    datePartAt = i + 2;
                    o.Add(w);
                    continue;
                case "count" when call:
                    countAt.Push(depth + 1);
                    o.Add(tk.Text);
                    continue;
                case "cast" when call:
                    castAt.Add(depth + 1);
                    o.Add(tk.Text);
                    continue;
                case "as" when castAt.Contains(depth) && i + 1 < t.Count:
                    i++;
                    o.Add("AS " + TypeAt(ref i));
                    continue;
            }
            if ((w == "dbo" || (unionOrder && !Kw.Contains(w))) && Is(i + 1, ".")) { i++; continue; }
            if (Kw.Contains(w) || call) o.Add(tk.Text);
            else o.Add(Ident(tk.Text));
            if (!Kw.Contains(w) && !call)
            {
                Name(tk.Text, pw == "as");
                if (ddl) st.Created.Add(tk.Text);
            }
        }
        if (limits.Remove(0, out var top)) o.Add("LIMIT " + top);
        var sb = new StringBuilder();
        string last = "";
        foreach (var p in o)
        {
            if (sb.Length > 0 && p is not ("," or ")" or "." or "::integer") && last is not ("(" or ".")) sb.Append(' ');
            sb.Append(p);
            last = p;
        }
        st.Sql = sb.ToString();
        if (!hasUnion)
        {
            foreach (var (_, m) in st.Blanks) st.Sql = st.Sql.Replace(m, "''");
            st.Blanks.Clear();
        }
        return st;
    }
}
