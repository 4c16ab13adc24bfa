// Stand-in for Microsoft SQL Server (a test double, not part of the product).
// Engine.cs: databases (one SQLite file each), sessions, T-SQL batches, procedures, variables, results.
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using System.Threading;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn
{
    enum Kind { TinyInt, SmallInt, Int, BigInt, Bit, Decimal, Float, String, DateTime, Guid, Binary }

    class Column
    {
        public string Name = "";
        public Kind Kind = Kind.String;
        public byte Prec = 38, Scale;
        public int MaxLen = 4000;          // characters for String, bytes for Binary; -1 = max
        public string BaseTable, BaseCol;
        public bool IsKey, IsIdentity, Updatable, Nullable = true;
    }

    class ResultSet
    {
        public List<Column> Cols = new List<Column>();
        public List<object[]> Rows = new List<object[]>();
        public bool Browse;
    }

    abstract class Item { }
    class ResultItem : Item { public ResultSet Rs; }
    class DoneItem : Item { public byte Token = 0xFD; public ushort Status, Cmd; public long Count; }
    class ErrorItem : Item { public int Number; public byte Class; public string Message; }
    class EnvDbItem : Item { public string New, Old; }
    class EnvTxItem : Item { public byte Type; public long Desc; }
    class ReturnStatusItem : Item { public int Value; }
    class ReturnValueItem : Item { public int Ordinal; public string Name; public Column Col; public object Value; }

    class RpcParam { public string Name; public bool Output; public Column Col; public string Decl; public object Value; }

    static class Server
    {
        public static string DataDir, User, Password;
        public static int SchemaVersion;
        static long txCounter;
        static readonly object dbLock = new object();
        static readonly ConcurrentDictionary<string, (int ver, Schema s)> schemas = new ConcurrentDictionary<string, (int, Schema)>(StringComparer.OrdinalIgnoreCase);

        public static void Init(string dataDir, string user, string password)
        {
            DataDir = Path.GetFullPath(dataDir); User = user; Password = password;
            Directory.CreateDirectory(DataDir);
            if (DbName("master") == null) CreateFile("master");
        }

        public static long NextTx() => Interlocked.Increment(ref txCounter);
        public static void SchemaChanged() => Interlocked.Increment(ref SchemaVersion);

        public static List<string> Databases() =>
            Directory.GetFiles(DataDir, "*.sqlite").Select(Path.GetFileNameWithoutExtension).OrderBy(n => n, StringComparer.OrdinalIgnoreCase).ToList();

        // Canonical name of an existing database, or null.
        public static string DbName(string name) =>
            name == null ? null : Databases().FirstOrDefault(d => d.Equals(name.Trim(), StringComparison.OrdinalIgnoreCase));

        public static string DbPath(string name) => Path.Combine(DataDir, name + ".sqlite");

        public static void CreateDatabase(string name)
        {
            lock (dbLock)
            {
                if (DbName(name) != null) throw new SqlError(1801, $"Database '{name}' already exists. Choose a different database name.");
                if (name.Length == 0 || name.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 || name.StartsWith("."))
                    throw new SqlError(102, $"Incorrect syntax near '{name}'.");
                CreateFile(name);
            }
        }

        static void CreateFile(string name)
        {
            using var c = new SqliteConnection($"Data Source={DbPath(name)};Pooling=False");
            c.Open();
            using var cmd = c.CreateCommand();
            cmd.CommandText = "PRAGMA journal_mode=WAL; CREATE TABLE IF NOT EXISTS __standin_procs (name TEXT PRIMARY KEY COLLATE NOCASE, definition TEXT)";
            cmd.ExecuteNonQuery();
        }

        public static Schema GetSchema(string db, SqliteConnection conn)
        {
            int ver = SchemaVersion;
            if (schemas.TryGetValue(db, out var e) && e.ver == ver) return e.s;
            var s = LoadSchema(conn, "main");
            schemas[db] = (ver, s);
            return s;
        }

        public static Schema LoadSchema(SqliteConnection conn, string schemaName)
        {
            var s = new Schema();
            var names = new List<(string, bool)>();
            using (var cmd = conn.CreateCommand())
            {
                cmd.CommandText = $"SELECT name, type FROM \"{schemaName}\".sqlite_master WHERE type IN ('table','view') ORDER BY name";
                using var r = cmd.ExecuteReader();
                while (r.Read())
                {
                    string n = r.GetString(0);
                    if (n.StartsWith("sqlite_", StringComparison.OrdinalIgnoreCase) || n.StartsWith("__standin", StringComparison.OrdinalIgnoreCase)) continue;
                    names.Add((n, r.GetString(1) == "view"));
                }
            }
            foreach (var (n, view) in names)
            {
                var ti = new TableInfo { Name = n, IsView = view };
                try
                {
                    using var cmd = conn.CreateCommand();
                    cmd.CommandText = "SELECT name, type, \"notnull\", dflt_value, pk FROM pragma_table_info(@t, @s)";
                    cmd.Parameters.AddWithValue("@t", n);
                    cmd.Parameters.AddWithValue("@s", schemaName);
                    using var r = cmd.ExecuteReader();
                    while (r.Read())
                        ti.Cols.Add(new ColInfo { Name = r.GetString(0), Decl = r.IsDBNull(1) ? "" : r.GetString(1), NotNull = r.GetInt64(2) != 0, Default = r.IsDBNull(3) ? null : r.GetString(3), Pk = (int)r.GetInt64(4) });
                }
                catch (SqliteException) { continue; }   // a view whose tables are gone
                s.Tables[n] = ti;
            }
            s.Index();
            return s;
        }
    }

    class Var { public string Type; public object Value; }

    class Ctx
    {
        public Session S;
        public string Db;
        public Dictionary<string, Var> Vars = new Dictionary<string, Var>();
        public bool Top, InProc;
        public List<Item> Out;
        public int Depth;
        public string VarType(string n) => Vars.TryGetValue(n, out var v) ? v.Type : null;
    }

    class ReturnSignal : Exception { public int Value; public ReturnSignal(int v) { Value = v; } }

    // ---- parsed statements ---------------------------------------------------------

    abstract class Stmt { public List<Tok> T; }
    class SqlStmt : Stmt { public int S, E; }
    class BlockStmt : Stmt { public List<Stmt> Body = new List<Stmt>(); }
    class IfStmt : Stmt { public int S, E; public Stmt Then, Else; }
    class DeclareStmt : Stmt { public List<(string name, string type, int s, int e)> Items = new List<(string, string, int, int)>(); }
    class SetVarStmt : Stmt { public string Name, Op; public int S, E; }
    class SetOptStmt : Stmt { public string Opt; public bool On; }
    class ExecArg { public string Name; public int S, E; public bool Output; }
    class ExecStmt : Stmt { public string Proc, RetVar; public List<ExecArg> Args = new List<ExecArg>(); }
    class ExecDynStmt : Stmt { public int S, E; }
    class UseStmt : Stmt { public string Db; }
    class ReturnStmt : Stmt { public int S, E; }
    class TranStmt : Stmt { public string Kind; }
    class CreateProcStmt : Stmt { public string Name, Text; public bool Replace; }
    class DropProcStmt : Stmt { public List<string> Names = new List<string>(); public bool IfExists; }
    class CreateDbStmt : Stmt { public string Name; }
    class RaiseStmt : Stmt { public int S, E; }

    class ProcDef
    {
        public string Name;
        public List<(string name, string type, int ds, int de, bool output)> Params = new List<(string, string, int, int, bool)>();
        public List<Tok> T;
        public List<Stmt> Body;
    }

    class Parser
    {
        readonly List<Tok> t;
        readonly string src;
        int n;
        static readonly HashSet<string> Starters = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
        {
            "SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "ALTER", "DROP", "DECLARE", "SET", "IF", "ELSE", "BEGIN", "END",
            "EXEC", "EXECUTE", "USE", "PRINT", "RETURN", "COMMIT", "ROLLBACK", "TRUNCATE", "WHILE", "RAISERROR", "GO", "MERGE", "GRANT"
        };

        public Parser(string src) { this.src = src; t = Lexer.Lex(src); n = t.Count; }
        public Parser(List<Tok> toks, int end) { t = toks; n = end; src = null; }
        public List<Tok> Tokens => t;

        public List<Stmt> ParseAll(int i = 0)
        {
            var list = new List<Stmt>();
            while (i < n)
            {
                var s = ParseStmt(ref i);
                if (s != null) list.Add(s);
            }
            return list;
        }

        static SqlError Syntax(Tok k) => new SqlError(102, $"Incorrect syntax near '{k?.S}'.", 15);

        Stmt ParseStmt(ref int i)
        {
            while (i < n && t[i].O(";")) i++;
            if (i >= n) return null;
            var k = t[i];
            if (k.T != TT.Word) { int e0 = ScanEnd(i, "?"); var st0 = new SqlStmt { T = t, S = i, E = e0 }; i = Math.Max(e0, i + 1); return st0; }
            string kw = k.S.ToUpperInvariant();
            int i0 = i;
            Tok Next(int o) => i0 + o < n ? t[i0 + o] : null;
            switch (kw)
            {
                // GO is skipped as if it were a statement, whereas the SQL Server engine does not
                // know GO and reports a syntax error; there, only client tools split batches on
                // it.
                case "GO": i++; return null;
                case "BEGIN":
                    {
                        var nx = Next(1);
                        if (nx != null && (nx.W("TRAN") || nx.W("TRANSACTION")))
                        {
                            i += 2;
                            if (i < n && (t[i].T == TT.Var || (t[i].IsName && !Starters.Contains(t[i].S)))) i++;
                            return new TranStmt { T = t, Kind = "BEGIN" };
                        }
                        if (nx != null && (nx.W("TRY") || nx.W("CATCH") || nx.W("DISTRIBUTED"))) throw new SqlError(50000, "BEGIN " + nx.S + " is not supported by this stand-in.");
                        i++;
                        var b = new BlockStmt { T = t };
                        while (true)
                        {
                            while (i < n && t[i].O(";")) i++;
                            if (i >= n) throw new SqlError(102, "Incorrect syntax: BEGIN without END.", 15);
                            if (t[i].W("END")) { i++; break; }
                            var s = ParseStmt(ref i);
                            if (s != null) b.Body.Add(s);
                        }
                        return b;
                    }
                case "IF":
                    {
                        int cs = i + 1, ce = ScanEnd(cs, "COND");
                        if (ce == cs) throw Syntax(k);
                        i = ce;
                        var st = new IfStmt { T = t, S = cs, E = ce };
                        st.Then = ParseStmt(ref i);
                        int j = i;
                        while (j < n && t[j].O(";")) j++;
                        if (j < n && t[j].W("ELSE")) { i = j + 1; st.Else = ParseStmt(ref i); }
                        return st;
                    }
                case "ELSE": case "END": throw Syntax(k);
                case "WHILE": throw new SqlError(50000, "WHILE is not supported by this stand-in.");
                case "DECLARE":
                    {
                        int e = ScanEnd(i, kw);
                        var st = new DeclareStmt { T = t };
                        foreach (var r in Lexer.Split(t, i + 1, e))
                        {
                            int p = r.s;
                            string name = t[p].S; p++;
                            if (p < r.e && t[p].W("AS")) p++;
                            int ts = p;
                            while (p < r.e && !t[p].O("=")) p++;
                            string type = Lexer.Text(t, ts, p).Replace(" ", "");
                            if (type.Equals("TABLE", StringComparison.OrdinalIgnoreCase) || type.StartsWith("TABLE(", StringComparison.OrdinalIgnoreCase)) throw new SqlError(50000, "Table variables are not supported by this stand-in.");
                            st.Items.Add((name, type, p < r.e ? p + 1 : r.e, r.e));
                        }
                        i = e; return st;
                    }
                case "SET":
                    {
                        int e = ScanEnd(i, kw);
                        var nx = Next(1);
                        if (nx != null && nx.T == TT.Var && i + 2 < e)
                        {
                            var st = new SetVarStmt { T = t, Name = nx.S, Op = t[i + 2].S, S = i + 3, E = e };
                            i = e; return st;
                        }
                        var o = new SetOptStmt { T = t, Opt = nx?.S.ToUpperInvariant() ?? "", On = e > i + 2 && (t[e - 1].W("ON") || t[e - 1].S == "1") };
                        i = e; return o;
                    }
                case "EXEC": case "EXECUTE":
                    {
                        if (Next(1) != null && Next(1).O("("))
                        {
                            int m = Lexer.Match(t, i + 1, n);
                            var d = new ExecDynStmt { T = t, S = i + 2, E = m };
                            i = m + 1; return d;
                        }
                        int e = ScanEnd(i, kw);
                        var st = new ExecStmt { T = t };
                        int p = i + 1;
                        if (p + 1 < e && t[p].T == TT.Var && t[p + 1].O("=")) { st.RetVar = t[p].S; p += 2; }
                        int ns = p;
                        NameAt(p, out p);
                        st.Proc = Lexer.Text(t, ns, p);
                        foreach (var r in Lexer.Split(t, p, e))
                        {
                            var a = new ExecArg { S = r.s, E = r.e };
                            if (r.e - r.s >= 2 && t[r.s].T == TT.Var && t[r.s + 1].O("=")) { a.Name = t[r.s].S; a.S = r.s + 2; }
                            if (a.E > a.S && (t[a.E - 1].W("OUTPUT") || t[a.E - 1].W("OUT"))) { a.Output = true; a.E--; }
                            st.Args.Add(a);
                        }
                        i = e; return st;
                    }
                case "USE":
                    {
                        var nx = Next(1) ?? throw Syntax(k);
                        i += 2; return new UseStmt { T = t, Db = nx.S };
                    }
                // PRINT is parsed and dropped, so no informational message reaches the client,
                // whereas SQL Server sends the printed text as an info message.
                case "PRINT": { i = ScanEnd(i, kw); return null; }
                case "RETURN": { int e = ScanEnd(i, kw); var st = new ReturnStmt { T = t, S = i + 1, E = e }; i = e; return st; }
                case "RAISERROR": { int e = ScanEnd(i, kw); var st = new RaiseStmt { T = t, S = i + 1, E = e }; i = e; return st; }
                case "COMMIT": case "ROLLBACK":
                    {
                        i++;
                        if (i < n && (t[i].W("TRAN") || t[i].W("TRANSACTION") || t[i].W("WORK"))) i++;
                        // A transaction or savepoint name after COMMIT or ROLLBACK is read and
                        // ignored, so ROLLBACK TRAN with a savepoint name rolls back the whole
                        // transaction here, where SQL Server rolls back only to that savepoint.
                        if (i < n && (t[i].T == TT.Var || (t[i].IsName && !Starters.Contains(t[i].S)))) i++;
                        return new TranStmt { T = t, Kind = kw };
                    }
                case "CREATE": case "ALTER":
                    {
                        int p = i + 1;
                        bool replace = kw == "ALTER";
                        if (p + 1 < n && t[p].W("OR") && t[p + 1].W("ALTER")) { p += 2; replace = true; }
                        if (p < n && (t[p].W("PROC") || t[p].W("PROCEDURE")))
                        {
                            string name = NameAt(p + 1);
                            string text = src != null ? src.Substring(k.Pos, (n < t.Count ? t[n - 1].End : src.Length) - k.Pos) : Lexer.Text(t, i, n);
                            i = n;
                            return new CreateProcStmt { T = t, Name = name, Text = text, Replace = replace };
                        }
                        if (p < n && (t[p].W("FUNCTION") || t[p].W("TRIGGER") || t[p].W("TYPE") || t[p].W("SCHEMA")))
                            throw new SqlError(50000, $"CREATE {t[p].S} is not supported by this stand-in.");
                        if (kw == "CREATE" && p < n && t[p].W("DATABASE"))
                        {
                            var nm = Next(2) ?? throw Syntax(k);
                            i = ScanEnd(i, kw);
                            return new CreateDbStmt { T = t, Name = nm.S };
                        }
                        break;
                    }
                case "DROP":
                    {
                        var nx = Next(1);
                        if (nx != null && (nx.W("PROC") || nx.W("PROCEDURE")))
                        {
                            int e = ScanEnd(i, kw);
                            var st = new DropProcStmt { T = t };
                            int p = i + 2;
                            if (p + 1 < e && t[p].W("IF") && t[p + 1].W("EXISTS")) { st.IfExists = true; p += 2; }
                            foreach (var r in Lexer.Split(t, p, e)) st.Names.Add(t[r.e - 1].S);
                            i = e; return st;
                        }
                        if (nx != null && nx.W("DATABASE")) throw new SqlError(50000, "DROP DATABASE is not supported by this stand-in.");
                        break;
                    }
            }
            int end = ScanEnd(i, kw);
            var sq = new SqlStmt { T = t, S = i, E = end };
            i = Math.Max(end, i + 1);
            return sq;
        }

        // The last part of the dotted name starting at p (a.b.c, a..c); next is the index after it.
        string NameAt(int p) => NameAt(p, out _);
        string NameAt(int p, out int next)
        {
            string last = "";
            if (p < n && t[p].IsName) { last = t[p].S; p++; }
            while (p < n && t[p].O("."))
            {
                p++;
                if (p < n && t[p].IsName) { last = t[p].S; p++; }
            }
            next = p;
            return last;
        }

        // Index where the statement starting at s ends (T-SQL needs no semicolons).
        int ScanEnd(int s, string kind)
        {
            int d = 0, caseD = 0;
            bool sawSet = false, sawValues = false, sawSelect = false, sawMain = false;
            bool isView = (kind == "CREATE" || kind == "ALTER") && s + 1 < n && (t[s + 1].W("VIEW") || (s + 3 < n && t[s + 3].W("VIEW")));
            for (int i = kind == "COND" ? s : s + 1; i < n; i++)
            {
                var k = t[i];
                if (k.O("(")) { d++; continue; }
                if (k.O(")")) { d--; if (d < 0) return i; continue; }
                if (d > 0) continue;
                if (k.O(";")) return i;
                if (k.T != TT.Word) continue;
                if (k.W("CASE")) { caseD++; continue; }
                if (k.W("END")) { if (caseD > 0) { caseD--; continue; } return i; }
                if (k.W("ELSE")) { if (caseD > 0) continue; return i; }
                if (k.W("VALUES")) sawValues = true;
                if (!Starters.Contains(k.S)) continue;
                if (i == s) continue;
                var prev = t[i - 1];
                if (prev.W("ON") && (k.W("DELETE") || k.W("UPDATE"))) continue;
                if (k.W("SET") && (prev.W("DELETE") || prev.W("UPDATE"))) continue;
                if (k.W("ALTER") && prev.W("OR")) continue;
                if (k.W("IF") && (prev.W("TABLE") || prev.W("VIEW") || prev.W("PROCEDURE") || prev.W("PROC") || prev.W("INDEX") || prev.W("DATABASE"))) continue;
                if (k.W("SELECT"))
                {
                    if (prev.W("UNION") || prev.W("ALL") || prev.W("EXCEPT") || prev.W("INTERSECT")) continue;
                    if (kind == "INSERT" && !sawValues && !sawSelect) { sawSelect = true; continue; }
                    if (isView && prev.W("AS")) continue;
                }
                if (kind == "UPDATE" && k.W("SET") && !sawSet) { sawSet = true; continue; }
                if (kind == "WITH" && !sawMain && (k.W("SELECT") || k.W("INSERT") || k.W("UPDATE") || k.W("DELETE"))) { sawMain = true; continue; }
                return i;
            }
            return n;
        }

        // CREATE PROCEDURE header and body.
        public ProcDef ParseProc()
        {
            var p = new ProcDef { T = t };
            int i = 0;
            while (i < n && !(t[i].W("PROC") || t[i].W("PROCEDURE"))) i++;
            p.Name = NameAt(i + 1, out i);
            int ps = i, pe;
            bool paren = i < n && t[i].O("(");
            if (paren) { pe = Lexer.Match(t, i, n); ps = i + 1; }
            else { pe = i; while (pe < n && !t[pe].W("AS") && !t[pe].W("WITH")) pe++; }
            foreach (var r in Lexer.Split(t, ps, pe))
            {
                int q = r.s;
                if (t[q].T != TT.Var) continue;
                string name = t[q].S; q++;
                if (q < r.e && t[q].W("AS")) q++;
                int ts = q;
                while (q < r.e && !t[q].O("=") && !t[q].W("OUT") && !t[q].W("OUTPUT") && !t[q].W("READONLY") && !t[q].W("VARYING")) q++;
                string type = Lexer.Text(t, ts, q).Replace(" ", "");
                int ds = -1, de = -1;
                bool output = false;
                while (q < r.e)
                {
                    if (t[q].O("="))
                    {
                        ds = q + 1; de = ds + 1;
                        if (ds < r.e && t[ds].O("-")) de = ds + 2;
                        q = de; continue;
                    }
                    if (t[q].W("OUT") || t[q].W("OUTPUT")) output = true;
                    q++;
                }
                p.Params.Add((name, type, ds, de, output));
            }
            i = paren ? pe + 1 : pe;
            while (i < n && !t[i].W("AS")) i++;
            i++;
            p.Body = ParseAll(i);
            return p;
        }
    }

    // ---- sessions -------------------------------------------------------------------

    class Session : IDisposable
    {
        public string CurrentDb = "master", LoginDb = "master";
        readonly Dictionary<string, SqliteConnection> conns = new Dictionary<string, SqliteConnection>(StringComparer.OrdinalIgnoreCase);
        readonly Dictionary<SqliteConnection, HashSet<string>> attached = new Dictionary<SqliteConnection, HashSet<string>>();
        public string TxDb;
        public int TxDepth;
        public long TxId;
        public bool FmtOnly, NoBrowse;
        public long RowCount;

        public void Dispose()
        {
            foreach (var c in conns.Values) { try { c.Dispose(); } catch { } }
            conns.Clear();
        }

        public void Reset(bool keepTx)
        {
            if (!keepTx && TxDb != null) { try { Exec(Conn(TxDb), "ROLLBACK"); } catch { } TxDb = null; TxDepth = 0; Server.SchemaChanged(); }
            CurrentDb = LoginDb; FmtOnly = false; NoBrowse = false;
        }

        public SqliteConnection Conn(string db)
        {
            if (db != null && conns.TryGetValue(db, out var open)) return open;
            string name = Server.DbName(db) ?? throw new SqlError(911, $"Database '{db}' does not exist. Make sure that the name is entered correctly.");
            if (conns.TryGetValue(name, out var c)) return c;
            c = new SqliteConnection($"Data Source={Server.DbPath(name)};Pooling=False;Default Timeout=30");
            c.Open();
            c.CreateFunction<object, object, object>("normdate", (x, dateOnly) => NormDate(x, dateOnly), true);
            c.CreateFunction<object, object, object, object>("dateadd", (p, nn, d) => DateAdd(p, nn, d), true);
            c.CreateFunction<object, object, object, object>("datediff", (p, a, b) => DateDiff(p, a, b), true);
            c.CreateFunction<object, object, object>("datepart", (p, d) => DatePart(p, d), true);
            Exec(c, "PRAGMA legacy_alter_table=ON; PRAGMA busy_timeout=30000; CREATE TABLE IF NOT EXISTS __standin_procs (name TEXT PRIMARY KEY COLLATE NOCASE, definition TEXT)");
            conns[name] = c;
            attached[c] = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
            return c;
        }

        static void Exec(SqliteConnection c, string sql)
        {
            using var cmd = c.CreateCommand();
            cmd.CommandText = sql;
            cmd.ExecuteNonQuery();
        }

        // ---- date functions used by translated SQL ----
        static DateTime? D(object x) => x is string s ? Fmt.ToDate(s) : null;
        static object NormDate(object x, object dateOnly)
        {
            var d = D(x);
            if (d == null) return x is string ? throw new SqliteException($"Conversion failed when converting date and/or time from character string.", 1) : null;
            return Fmt.Date(Convert.ToInt64(dateOnly) != 0 ? d.Value.Date : d.Value);
        }
        static string Part(object p)
        {
            switch (((p as string) ?? "").ToLowerInvariant())
            {
                case "year": case "yy": case "yyyy": return "y";
                case "quarter": case "qq": case "q": return "q";
                case "month": case "mm": case "m": return "m";
                case "dayofyear": case "dy": case "y": return "dy";
                case "day": case "dd": case "d": return "d";
                case "week": case "wk": case "ww": return "wk";
                case "weekday": case "dw": return "dw";
                case "hour": case "hh": return "h";
                case "minute": case "mi": case "n": return "mi";
                case "second": case "ss": case "s": return "s";
                case "millisecond": case "ms": return "ms";
            }
            throw new SqliteException($"'{p}' is not a recognized datepart option.", 1);
        }
        static object DateAdd(object p, object n, object x)
        {
            var d = D(x);
            if (d == null || n == null || n is DBNull) return null;
            double v = Convert.ToDouble(n, CultureInfo.InvariantCulture);
            int iv = (int)Math.Truncate(v);
            DateTime r = Part(p) switch
            {
                "y" => d.Value.AddYears(iv), "q" => d.Value.AddMonths(3 * iv), "m" => d.Value.AddMonths(iv),
                "dy" or "d" or "dw" => d.Value.AddDays(iv), "wk" => d.Value.AddDays(7 * iv), "h" => d.Value.AddHours(iv),
                "mi" => d.Value.AddMinutes(iv), "s" => d.Value.AddSeconds(iv), _ => d.Value.AddMilliseconds(iv)
            };
            return Fmt.Date(r);
        }
        static object DateDiff(object p, object a, object b)
        {
            var x = D(a); var y = D(b);
            if (x == null || y == null) return null;
            DateTime d1 = x.Value, d2 = y.Value;
            return Part(p) switch
            {
                "y" => (long)(d2.Year - d1.Year),
                "q" => (long)((d2.Year * 12 + d2.Month - 1) / 3 - (d1.Year * 12 + d1.Month - 1) / 3),
                "m" => (long)(d2.Year * 12 + d2.Month - d1.Year * 12 - d1.Month),
                "dy" or "d" or "dw" => (long)(d2.Date - d1.Date).TotalDays,
                "wk" => (long)Math.Floor((d2.Date.AddDays(-(int)d2.DayOfWeek) - d1.Date.AddDays(-(int)d1.DayOfWeek)).TotalDays / 7),
                "h" => (long)(Trunc(d2, TimeSpan.TicksPerHour) - Trunc(d1, TimeSpan.TicksPerHour)),
                "mi" => (long)(Trunc(d2, TimeSpan.TicksPerMinute) - Trunc(d1, TimeSpan.TicksPerMinute)),
                "s" => (long)(Trunc(d2, TimeSpan.TicksPerSecond) - Trunc(d1, TimeSpan.TicksPerSecond)),
                _ => (long)(d2 - d1).TotalMilliseconds
            };
        }
        static long Trunc(DateTime d, long unit) => d.Ticks / unit;
        /// <summary>
        /// Weekday numbers and week boundaries here are fixed with Sunday as the first day; this
        /// matches SQL Server only while SET DATEFIRST is 7, and SET DATEFIRST is not read
        /// anywhere.
        /// </summary>
        static object DatePart(object p, object x)
        {
            var d = D(x);
            if (d == null) return null;
            var v = d.Value;
            return Part(p) switch
            {
                "y" => (long)v.Year, "q" => (long)((v.Month - 1) / 3 + 1), "m" => (long)v.Month, "dy" => (long)v.DayOfYear,
                "d" => (long)v.Day, "wk" => (long)(CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(v, CalendarWeekRule.FirstDay, DayOfWeek.Sunday)),
                "dw" => (long)v.DayOfWeek + 1, "h" => (long)v.Hour, "mi" => (long)v.Minute, "s" => (long)v.Second, _ => (long)v.Millisecond
            };
        }

        // ---- entry points ----

        public List<Item> ExecBatch(string sql)
        {
            var items = new List<Item>();
            var c = new Ctx { S = this, Db = CurrentDb, Top = true, Out = items };
            bool failed = false;
            // Any error ends the batch at the failing statement, and statements already run stay
            // done. SQL Server continues after statement-level errors such as a duplicate key, and
            // it rejects a batch that has a syntax error before running any of it.
            try { RunBlock(c, new Parser(sql).ParseAll()); }
            catch (ReturnSignal) { }
            catch (Exception ex) { AddError(items, ex); failed = true; }
            Finish(items, failed, 0xFD);
            return items;
        }

        public List<Item> ExecRpc(string name, int procId, List<RpcParam> ps)
        {
            var items = new List<Item>();
            var c = new Ctx { S = this, Db = CurrentDb, Top = false, InProc = true, Out = items };
            bool failed = false;
            try
            {
                int status = 0;
                var outs = new List<ReturnValueItem>();
                if (procId == 10 || (name != null && LastPart(name).Equals("sp_executesql", StringComparison.OrdinalIgnoreCase)))
                {
                    if (ps.Count == 0 || !(ps[0].Value is string stmt)) throw new SqlError(214, "Procedure expects parameter '@statement' of type 'ntext/nchar/nvarchar'.");
                    var declared = DeclareParams(c, ps.Count > 1 ? ps[1].Value as string : null);
                    for (int i = 2; i < ps.Count; i++)
                    {
                        string pn = (ps[i].Name ?? "").ToLowerInvariant();
                        if (pn == "" && i - 2 < declared.Count) pn = declared[i - 2];
                        if (!c.Vars.TryGetValue(pn, out var v)) throw new SqlError(8145, $"{ps[i].Name} is not a parameter for procedure sp_executesql.");
                        v.Value = Coerce(ToStorage(ps[i].Value), v.Type);
                    }
                    try { RunBlock(c, new Parser(stmt).ParseAll()); } catch (ReturnSignal) { }
                    for (int i = 2; i < ps.Count; i++)
                        if (ps[i].Output)
                        {
                            string pn = (ps[i].Name ?? "").ToLowerInvariant();
                            if (pn == "" && i - 2 < declared.Count) pn = declared[i - 2];
                            outs.Add(new ReturnValueItem { Ordinal = i, Name = ps[i].Name, Col = ps[i].Col, Value = ToNet(c.Vars[pn].Value, ps[i].Col.Kind) });
                        }
                }
                else
                {
                    var args = ps.Select(p => (name: string.IsNullOrEmpty(p.Name) ? null : p.Name.ToLowerInvariant(), value: ToStorage(p.Value), output: p.Output)).ToList();
                    var outVals = new Dictionary<string, object>();
                    status = RunProc(c, name, args, outVals);
                    for (int i = 0; i < ps.Count; i++)
                        if (ps[i].Output && ps[i].Name != null && outVals.TryGetValue(ps[i].Name.ToLowerInvariant(), out var ov))
                            outs.Add(new ReturnValueItem { Ordinal = i, Name = ps[i].Name, Col = ps[i].Col, Value = ToNet(ov, ps[i].Col.Kind) });
                }
                items.Add(new ReturnStatusItem { Value = status });
                items.AddRange(outs);
            }
            catch (Exception ex) { AddError(items, ex); failed = true; }
            Finish(items, failed, 0xFE);
            return items;
        }

        // Transaction manager request (BeginTransaction / Commit / Rollback of SqlTransaction).
        public List<Item> TxRequest(int type)
        {
            var items = new List<Item>();
            bool failed = false;
            try
            {
                if (type == 5) Begin(items, CurrentDb);
                else if (type == 7) Commit(items, true);
                else if (type == 8) Rollback(items);
                // 9 (save point) and others: nothing to do
            }
            catch (Exception ex) { AddError(items, ex); failed = true; }
            Finish(items, failed, 0xFD);
            return items;
        }

        void Begin(List<Item> items, string db)
        {
            if (TxDb == null)
            {
                // The transaction is a SQLite write transaction on the file of the database
                // current at BEGIN. It locks that whole file against other writers until COMMIT or
                // ROLLBACK. Statements run after USE of another database go through that
                // database's own connection outside it, whereas a SQL Server transaction covers
                // every database the session touches.
                Exec(Conn(db), "BEGIN IMMEDIATE");
                TxDb = Server.DbName(db); TxDepth = 1; TxId = Server.NextTx();
                items.Add(new EnvTxItem { Type = 8, Desc = TxId });
            }
            else TxDepth++;
        }

        void Commit(List<Item> items, bool all)
        {
            if (TxDb == null) throw new SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.");
            if (!all && TxDepth > 1) { TxDepth--; return; }
            Exec(Conn(TxDb), "COMMIT");
            TxDb = null; TxDepth = 0;
            Server.SchemaChanged();
            items.Add(new EnvTxItem { Type = 9, Desc = TxId });
        }

        void Rollback(List<Item> items)
        {
            if (TxDb == null) throw new SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.");
            Exec(Conn(TxDb), "ROLLBACK");
            TxDb = null; TxDepth = 0;
            Server.SchemaChanged();
            items.Add(new EnvTxItem { Type = 10, Desc = TxId });
        }

        static void AddError(List<Item> items, Exception ex)
        {
            if (ex is SqlError se) items.Add(new ErrorItem { Number = se.Number, Class = se.Class, Message = se.Message });
            else if (ex is SqliteException sq) items.Add(MapSqliteError(sq));
            else
            {
                Console.Error.WriteLine(ex);
                items.Add(new ErrorItem { Number = 50000, Class = 16, Message = ex.Message });
            }
        }

        static ErrorItem MapSqliteError(SqliteException e)
        {
            string m = e.Message;
            int p = m.IndexOf("Error " + e.SqliteErrorCode + ": '", StringComparison.Ordinal);
            if (p >= 0) { m = m.Substring(p + ("Error " + e.SqliteErrorCode + ": '").Length); m = m.TrimEnd('.').TrimEnd('\''); }
            int num = 50000;
            // Every UNIQUE failure becomes 2627, whereas SQL Server reports 2601 when the
            // duplicate hits a unique index rather than a constraint.
            if (m.StartsWith("no such table: ")) { num = 208; m = $"Invalid object name '{m.Substring(15).Replace("main.", "")}'."; }
            else if (m.StartsWith("no such column: ")) { num = 207; m = $"Invalid column name '{m.Substring(16)}'."; }
            else if (m.StartsWith("UNIQUE constraint failed")) { num = 2627; m = "Violation of PRIMARY KEY or UNIQUE KEY constraint. Cannot insert duplicate key. (" + m + ")"; }
            else if (m.StartsWith("NOT NULL constraint failed: ")) { num = 515; m = $"Cannot insert the value NULL into column '{m.Substring(28)}'; column does not allow nulls. INSERT fails."; }
            else if (m.Contains("already exists")) num = 2714;
            else if (m.Contains("syntax error")) num = 102;
            return new ErrorItem { Number = num, Class = 16, Message = m };
        }

        // Marks DONE_MORE on every DONE but the last and ends the reply with a DONE / DONEPROC.
        static void Finish(List<Item> items, bool failed, byte token)
        {
            var last = items.Count > 0 ? items[items.Count - 1] as DoneItem : null;
            if (failed || last == null || last.Token != token)
            {
                last = new DoneItem { Token = token, Status = (ushort)(failed ? 0x02 : 0), Cmd = (ushort)(token == 0xFE ? 0xE0 : 0) };
                items.Add(last);
            }
            foreach (var d in items.OfType<DoneItem>()) if (d != last) d.Status |= 0x01;
            last.Status &= 0xFFFE;
        }

        static string LastPart(string name)
        {
            var parts = name.Split('.');
            return parts[parts.Length - 1].Trim('[', ']', '"');
        }

        List<string> DeclareParams(Ctx c, string decl)
        {
            var names = new List<string>();
            if (string.IsNullOrWhiteSpace(decl)) return names;
            var t = Lexer.Lex(decl);
            foreach (var r in Lexer.Split(t, 0, t.Count))
            {
                if (t[r.s].T != TT.Var) continue;
                int e = r.e;
                while (e > r.s + 1 && (t[e - 1].W("OUTPUT") || t[e - 1].W("OUT") || t[e - 1].W("READONLY"))) e--;
                int ts = r.s + 1;
                if (ts < e && t[ts].W("AS")) ts++;
                c.Vars[t[r.s].S] = new Var { Type = Lexer.Text(t, ts, e).Replace(" ", "") };
                names.Add(t[r.s].S);
            }
            return names;
        }

        // ---- statement execution ----

        void RunBlock(Ctx c, List<Stmt> list)
        {
            foreach (var s in list) Run(c, s);
        }

        void Run(Ctx c, Stmt st)
        {
            switch (st)
            {
                case null: return;
                case BlockStmt b: RunBlock(c, b.Body); return;
                case SqlStmt s: RunSql(c, s.T, s.S, s.E); return;
                case IfStmt f:
                    {
                        var tr = NewTr(c);
                        string cond = tr.Expr(f.T, f.S, f.E);
                        var v = Scalar(c, "SELECT CASE WHEN " + cond + " THEN 1 ELSE 0 END", tr);
                        if (Convert.ToInt64(v) != 0) Run(c, f.Then); else Run(c, f.Else);
                        return;
                    }
                case DeclareStmt d:
                    foreach (var (name, type, s, e) in d.Items)
                    {
                        c.Vars[name] = new Var { Type = type };
                        if (e > s) c.Vars[name].Value = Coerce(Eval(c, d.T, s, e), type);
                    }
                    return;
                case SetVarStmt sv:
                    {
                        if (!c.Vars.TryGetValue(sv.Name, out var v)) throw new SqlError(137, $"Must declare the scalar variable \"{sv.Name}\".", 15);
                        object val = Eval(c, sv.T, sv.S, sv.E);
                        if (sv.Op == "+=") val = Fmt.Category(v.Type) == "char" ? (object)((v.Value as string) + Convert.ToString(val, CultureInfo.InvariantCulture)) : Scalar(c, "SELECT @a + @b", null, ("@a", v.Value), ("@b", val));
                        else if (sv.Op == "-=") val = Scalar(c, "SELECT @a - @b", null, ("@a", v.Value), ("@b", val));
                        v.Value = Coerce(val, v.Type);
                        return;
                    }
                case SetOptStmt o:
                    // NOCOUNT is ignored, so DONE items for SELECT and DML keep their row count
                    // and count flag, unlike SQL Server with NOCOUNT ON. SET DATEFIRST and the
                    // other options are also ignored.
                    if (o.Opt == "FMTONLY") FmtOnly = o.On;
                    else if (o.Opt == "NO_BROWSETABLE") NoBrowse = o.On;
                    return;   // NOCOUNT, ANSI_*, QUOTED_IDENTIFIER, IDENTITY_INSERT...: nothing to do
                case UseStmt u:
                    {
                        string db = Server.DbName(u.Db) ?? throw new SqlError(911, $"Database '{u.Db}' does not exist. Make sure that the name is entered correctly.");
                        if (c.Top && !db.Equals(CurrentDb, StringComparison.Ordinal))
                        {
                            c.Out.Add(new EnvDbItem { New = db, Old = CurrentDb });
                            CurrentDb = db;
                        }
                        c.Db = db;
                        return;
                    }
                case ReturnStmt r:
                    {
                        int v = 0;
                        if (r.E > r.S) { var o = Eval(c, r.T, r.S, r.E); if (o != null) v = Convert.ToInt32(o, CultureInfo.InvariantCulture); }
                        throw new ReturnSignal(v);
                    }
                case RaiseStmt rs:
                    {
                        int s = rs.S, e = rs.E;
                        if (s < e && rs.T[s].O("(")) { e = Lexer.Match(rs.T, s, e); s++; }
                        var a = Lexer.Split(rs.T, s, e);
                        string msg = a.Count > 0 ? Convert.ToString(Eval(c, rs.T, a[0].s, a[0].e), CultureInfo.InvariantCulture) : "";
                        int sev = a.Count > 1 ? Convert.ToInt32(Eval(c, rs.T, a[1].s, a[1].e)) : 16;
                        // The error number is always 50000, and the first argument is used as text
                        // with no substitution of its format arguments; state and WITH options are
                        // ignored. Severity above 10 ends the batch here, whereas SQL Server's
                        // RAISERROR outside TRY lets the batch go on, and severity 10 or less
                        // returns no message at all.
                        if (sev > 10) throw new SqlError(50000, msg, (byte)Math.Min(sev, 18));
                        return;
                    }
                case TranStmt ts:
                    if (ts.Kind == "BEGIN") Begin(c.Out, c.Db);
                    else if (ts.Kind == "COMMIT") Commit(c.Out, false);
                    else Rollback(c.Out);
                    return;
                case CreateDbStmt cd: Server.CreateDatabase(cd.Name); return;
                // Only the procedure text is stored, so syntax errors in the body appear at the
                // first EXEC rather than at CREATE as in SQL Server. ALTER of a procedure that
                // does not exist stores it, where SQL Server raises an error.
                case CreateProcStmt cp:
                    {
                        var conn = Conn(c.Db);
                        bool exists = ProcText(conn, cp.Name) != null;
                        if (exists && !cp.Replace) throw new SqlError(2714, $"There is already an object named '{cp.Name}' in the database.");
                        using var cmd = conn.CreateCommand();
                        cmd.CommandText = "INSERT OR REPLACE INTO __standin_procs (name, definition) VALUES (@n, @d)";
                        cmd.Parameters.AddWithValue("@n", cp.Name);
                        cmd.Parameters.AddWithValue("@d", cp.Text);
                        cmd.ExecuteNonQuery();
                        return;
                    }
                case DropProcStmt dp:
                    foreach (var name in dp.Names)
                    {
                        using var cmd = Conn(c.Db).CreateCommand();
                        cmd.CommandText = "DELETE FROM __standin_procs WHERE name = @n";
                        cmd.Parameters.AddWithValue("@n", name);
                        if (cmd.ExecuteNonQuery() == 0 && !dp.IfExists) throw new SqlError(3701, $"Cannot drop the procedure '{name}', because it does not exist or you do not have permission.", 11);
                    }
                    return;
                case ExecDynStmt ed:
                    {
                        string sql = Convert.ToString(Eval(c, ed.T, ed.S, ed.E), CultureInfo.InvariantCulture) ?? "";
                        if (c.Depth > 32) throw new SqlError(217, "Maximum nesting level exceeded (limit 32).");
                        var inner = new Ctx { S = this, Db = c.Db, Top = false, InProc = c.InProc, Out = c.Out, Depth = c.Depth + 1 };
                        try { RunBlock(inner, new Parser(sql).ParseAll()); } catch (ReturnSignal) { }
                        return;
                    }
                case ExecStmt ex: RunExec(c, ex); return;
            }
        }

        void RunExec(Ctx c, ExecStmt ex)
        {
            if (LastPart(ex.Proc).Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
            {
                if (ex.Args.Count == 0) throw new SqlError(201, "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied.");
                string sql = Convert.ToString(Eval(c, ex.T, ex.Args[0].S, ex.Args[0].E), CultureInfo.InvariantCulture);
                var inner = new Ctx { S = this, Db = c.Db, Top = false, InProc = c.InProc, Out = c.Out, Depth = c.Depth + 1 };
                var declared = DeclareParams(inner, ex.Args.Count > 1 ? Convert.ToString(Eval(c, ex.T, ex.Args[1].S, ex.Args[1].E), CultureInfo.InvariantCulture) : null);
                for (int i = 2; i < ex.Args.Count; i++)
                {
                    string pn = ex.Args[i].Name ?? (i - 2 < declared.Count ? declared[i - 2] : "");
                    if (!inner.Vars.TryGetValue(pn, out var v)) throw new SqlError(8145, $"{pn} is not a parameter for procedure sp_executesql.");
                    v.Value = Coerce(Eval(c, ex.T, ex.Args[i].S, ex.Args[i].E), v.Type);
                }
                try { RunBlock(inner, new Parser(sql).ParseAll()); } catch (ReturnSignal) { }
                for (int i = 2; i < ex.Args.Count; i++)
                {
                    string pn = ex.Args[i].Name ?? (i - 2 < declared.Count ? declared[i - 2] : "");
                    if (ex.Args[i].Output) AssignOut(c, ex.T, ex.Args[i], inner.Vars[pn].Value);
                }
                return;
            }
            var args = ex.Args.Select(a => (name: a.Name, value: Eval(c, ex.T, a.S, a.E), output: a.Output)).ToList();
            var outs = new Dictionary<string, object>();
            int status = RunProc(c, ex.Proc, args, outs);
            for (int i = 0; i < ex.Args.Count; i++)
                if (ex.Args[i].Output && outs.TryGetValue("#" + i, out var v)) AssignOut(c, ex.T, ex.Args[i], v);
            if (ex.RetVar != null)
            {
                if (!c.Vars.TryGetValue(ex.RetVar, out var rv)) throw new SqlError(137, $"Must declare the scalar variable \"{ex.RetVar}\".", 15);
                rv.Value = (long)status;
            }
        }

        void AssignOut(Ctx c, List<Tok> t, ExecArg a, object value)
        {
            if (a.E - a.S == 1 && t[a.S].T == TT.Var && c.Vars.TryGetValue(t[a.S].S, out var v)) v.Value = Coerce(value, v.Type);
        }

        static string ProcText(SqliteConnection conn, string name)
        {
            using var cmd = conn.CreateCommand();
            cmd.CommandText = "SELECT definition FROM __standin_procs WHERE name = @n";
            cmd.Parameters.AddWithValue("@n", name);
            return cmd.ExecuteScalar() as string;
        }

        // Runs a stored procedure; outputs get the values of OUTPUT parameters by name and by "#argument index".
        int RunProc(Ctx caller, string fullName, List<(string name, object value, bool output)> args, Dictionary<string, object> outs)
        {
            var parts = fullName.Split('.').Select(p => p.Trim().Trim('[', ']', '"')).ToList();
            string name = parts[parts.Count - 1];
            string db = parts.Count >= 3 && parts[0] != "" ? parts[0] : caller.Db;
            db = Server.DbName(db) ?? throw new SqlError(911, $"Database '{db}' does not exist. Make sure that the name is entered correctly.");
            string text = ProcText(Conn(db), name);
            // Any procedure not found in the target database is looked up in master, whereas SQL
            // Server does this only for names starting with sp_.
            if (text == null && !db.Equals("master", StringComparison.OrdinalIgnoreCase)) { text = ProcText(Conn("master"), name); if (text != null) db = "master"; }
            if (text == null) throw new SqlError(2812, $"Could not find stored procedure '{name}'.");
            if (caller.Depth > 32) throw new SqlError(217, "Maximum stored procedure nesting level exceeded (limit 32).");
            var parser = new Parser(text);
            var def = parser.ParseProc();
            var c = new Ctx { S = this, Db = db, Top = false, InProc = true, Out = caller.Out, Depth = caller.Depth + 1 };
            var given = new object[def.Params.Count];
            var isGiven = new bool[def.Params.Count];
            var argIndex = new int[def.Params.Count];
            for (int i = 0; i < args.Count; i++)
            {
                int pi = args[i].name == null ? i : def.Params.FindIndex(p => p.name == args[i].name);
                if (pi < 0 || pi >= def.Params.Count)
                {
                    if (args[i].name == null) throw new SqlError(8144, $"Procedure or function {name} has too many arguments specified.");
                    throw new SqlError(8145, $"{args[i].name} is not a parameter for procedure {name}.");
                }
                given[pi] = args[i].value; isGiven[pi] = true; argIndex[pi] = i;
            }
            for (int i = 0; i < def.Params.Count; i++)
            {
                var p = def.Params[i];
                object v;
                if (isGiven[i]) v = given[i];
                else if (p.ds >= 0) v = p.de - p.ds == 1 && def.T[p.ds].W("NULL") ? null : Eval(c, def.T, p.ds, p.de);
                else if (p.output) v = null;
                else throw new SqlError(201, $"Procedure or function '{name}' expects parameter '{p.name}', which was not supplied.");
                c.Vars[p.name] = new Var { Type = p.type, Value = Coerce(v, p.type) };
            }
            int status = 0;
            try { RunBlock(c, def.Body); }
            catch (ReturnSignal r) { status = r.Value; }
            for (int i = 0; i < def.Params.Count; i++)
                if (def.Params[i].output)
                {
                    outs[def.Params[i].name] = c.Vars[def.Params[i].name].Value;
                    if (isGiven[i]) outs["#" + argIndex[i]] = c.Vars[def.Params[i].name].Value;
                }
            return status;
        }

        Translator NewTr(Ctx c)
        {
            var conn = Conn(c.Db);
            var tr = new Translator(Server.GetSchema(c.Db, conn), c.VarType, c.Db);
            tr.ObjectId = n => ObjectId(conn, n);
            return tr;
        }

        static string ObjectId(SqliteConnection conn, string name)
        {
            var parts = name.Split('.');
            string n = parts[parts.Length - 1].Trim().Trim('[', ']', '"');
            using var cmd = conn.CreateCommand();
            cmd.CommandText = "SELECT rowid FROM sqlite_master WHERE name = @n COLLATE NOCASE AND type IN ('table','view') UNION ALL SELECT rowid + 1000000 FROM __standin_procs WHERE name = @n";
            cmd.Parameters.AddWithValue("@n", n);
            var v = cmd.ExecuteScalar();
            return v == null || v is DBNull ? "NULL" : Convert.ToString(v, CultureInfo.InvariantCulture);
        }

        // Evaluates a T-SQL expression.
        object Eval(Ctx c, List<Tok> t, int s, int e)
        {
            if (e - s == 1)
            {
                var k = t[s];
                if (k.T == TT.Str) return k.S;
                if (k.W("NULL")) return null;
                // A literal with a decimal point becomes a double here, while SQL Server types 1.5
                // as an exact numeric; only literals with an exponent are float there.
                if (k.T == TT.Num && !k.S.StartsWith("0x", StringComparison.OrdinalIgnoreCase))
                    return k.S.Contains('.') || k.S.Contains('e') || k.S.Contains('E') ? double.Parse(k.S, CultureInfo.InvariantCulture) : (object)long.Parse(k.S, CultureInfo.InvariantCulture);
                if (k.T == TT.Var && !k.S.StartsWith("@@"))
                {
                    if (!c.Vars.TryGetValue(k.S, out var v)) throw new SqlError(137, $"Must declare the scalar variable \"{k.S}\".", 15);
                    return v.Value;
                }
            }
            var tr = NewTr(c);
            return Scalar(c, "SELECT " + tr.Expr(t, s, e), tr);
        }

        object Scalar(Ctx c, string sql, Translator tr, params (string, object)[] extra)
        {
            var conn = Conn(c.Db);
            if (tr != null) Prepare(c, conn, tr);
            using var cmd = conn.CreateCommand();
            cmd.CommandText = sql;
            if (tr != null) Bind(c, cmd, tr.Vars);
            foreach (var (n, v) in extra) cmd.Parameters.AddWithValue(n, v ?? DBNull.Value);
            var r = cmd.ExecuteScalar();
            return r is DBNull ? null : r;
        }

        void Bind(Ctx c, SqliteCommand cmd, IEnumerable<string> vars)
        {
            foreach (var v in vars)
            {
                object val;
                // RowCount changes only after SELECT, SELECT assignment and INSERT, UPDATE, DELETE
                // or TRUNCATE, so @@ROWCOUNT keeps that value across SET, IF and other statements;
                // SQL Server resets it after nearly every statement.
                if (v == "@__rowcount") val = RowCount;
                else if (v == "@__trancount") val = (long)TxDepth;
                else if (c.Vars.TryGetValue(v, out var x)) val = x.Value;
                else throw new SqlError(137, $"Must declare the scalar variable \"{v}\".", 15);
                cmd.Parameters.AddWithValue(v, val ?? DBNull.Value);
            }
        }

        // Attaches other databases and fills the catalog tables a statement refers to.
        void Prepare(Ctx c, SqliteConnection conn, Translator tr)
        {
            foreach (var db in tr.Attach)
            {
                string name = Server.DbName(db) ?? throw new SqlError(911, $"Database '{db}' does not exist. Make sure that the name is entered correctly.");
                if (attached[conn].Contains(name)) continue;
                using var cmd = conn.CreateCommand();
                cmd.CommandText = $"ATTACH DATABASE @p AS \"{name}\"";
                cmd.Parameters.AddWithValue("@p", Server.DbPath(name));
                cmd.ExecuteNonQuery();
                attached[conn].Add(name);
            }
            if (tr.NeedSysDb)
            {
                Exec(conn, "DROP TABLE IF EXISTS temp.sysdatabases; CREATE TEMP TABLE sysdatabases (name nvarchar(128) COLLATE NOCASE, dbid smallint)");
                // Database ids follow the name order of the files, starting at 1, whereas SQL
                // Server gives master 1 and its other system databases the next fixed ids.
                int id = 1;
                foreach (var d in Server.Databases()) Insert(conn, "INSERT INTO temp.sysdatabases VALUES (@a, @b)", d, id++);
            }
            if (tr.NeedSysObj)
            {
                Exec(conn, "DROP TABLE IF EXISTS temp.sysobjects; CREATE TEMP TABLE sysobjects (name nvarchar(128) COLLATE NOCASE, id int, object_id int, xtype char(2) COLLATE NOCASE, type char(2) COLLATE NOCASE)");
                Exec(conn, "INSERT INTO temp.sysobjects SELECT name, rowid, rowid, CASE type WHEN 'view' THEN 'V' ELSE 'U' END, CASE type WHEN 'view' THEN 'V' ELSE 'U' END FROM main.sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite!_%' ESCAPE '!' AND name NOT LIKE '!_!_standin%' ESCAPE '!'");
                Exec(conn, "INSERT INTO temp.sysobjects SELECT name, rowid + 1000000, rowid + 1000000, 'P', 'P' FROM main.__standin_procs");
            }
            if (tr.NeedInfo)
            {
                string db = c.Db;
                var schema = Server.GetSchema(db, conn);
                Exec(conn, "DROP TABLE IF EXISTS temp.INFORMATION_SCHEMA_TABLES; DROP TABLE IF EXISTS temp.INFORMATION_SCHEMA_COLUMNS;" +
                    "CREATE TEMP TABLE INFORMATION_SCHEMA_TABLES (TABLE_CATALOG nvarchar(128) COLLATE NOCASE, TABLE_SCHEMA nvarchar(128) COLLATE NOCASE, TABLE_NAME nvarchar(128) COLLATE NOCASE, TABLE_TYPE varchar(10) COLLATE NOCASE);" +
                    "CREATE TEMP TABLE INFORMATION_SCHEMA_COLUMNS (TABLE_CATALOG nvarchar(128) COLLATE NOCASE, TABLE_SCHEMA nvarchar(128) COLLATE NOCASE, TABLE_NAME nvarchar(128) COLLATE NOCASE, COLUMN_NAME nvarchar(128) COLLATE NOCASE, ORDINAL_POSITION int, COLUMN_DEFAULT nvarchar(4000), IS_NULLABLE varchar(3) COLLATE NOCASE, DATA_TYPE nvarchar(128) COLLATE NOCASE, CHARACTER_MAXIMUM_LENGTH int, NUMERIC_PRECISION tinyint, NUMERIC_SCALE int)");
                foreach (var ti in schema.Tables.Values)
                {
                    Insert(conn, "INSERT INTO temp.INFORMATION_SCHEMA_TABLES VALUES (@a, 'dbo', @b, @c)", db, ti.Name, ti.IsView ? "VIEW" : "BASE TABLE");
                    int pos = 1;
                    foreach (var col in ti.Cols)
                    {
                        string ty = Schema.TSqlType(col.Decl);
                        string baseType = ty.Split('(')[0].Trim();
                        string arg = ty.Contains('(') ? ty.Substring(ty.IndexOf('(') + 1).TrimEnd(')') : null;
                        // TABLE_SCHEMA is always dbo and NUMERIC_PRECISION and NUMERIC_SCALE are
                        // filled only for decimal and numeric; SQL Server also fills them for the
                        // integer, float and money types.
                        object maxLen = null, prec = null, scale = null;
                        if (Fmt.Category(baseType) == "char")
                        {
                            if (baseType == "text") maxLen = 2147483647L; else if (baseType == "ntext") maxLen = 1073741823L;
                            else if (arg == null) maxLen = 1L; else if (arg.Equals("max", StringComparison.OrdinalIgnoreCase)) maxLen = -1L;
                            else if (long.TryParse(arg, out long ml)) maxLen = ml;
                        }
                        else if (baseType == "decimal" || baseType == "numeric")
                        {
                            var pa = (arg ?? "18,0").Split(',');
                            prec = long.Parse(pa[0]); scale = pa.Length > 1 ? long.Parse(pa[1]) : 0L;
                        }
                        Insert(conn, "INSERT INTO temp.INFORMATION_SCHEMA_COLUMNS VALUES (@a, 'dbo', @b, @c, @d, @e, @f, @g, @h, @i, @j)",
                            db, ti.Name, col.Name, (long)pos++, col.Default, (col.NotNull || col.Pk > 0) ? "NO" : "YES", baseType, maxLen, prec, scale);
                    }
                }
            }
        }

        static void Insert(SqliteConnection conn, string sql, params object[] vals)
        {
            using var cmd = conn.CreateCommand();
            cmd.CommandText = sql;
            for (int i = 0; i < vals.Length; i++) cmd.Parameters.AddWithValue("@" + (char)('a' + i), vals[i] ?? DBNull.Value);
            cmd.ExecuteNonQuery();
        }

        void RunSql(Ctx c, List<Tok> t, int s, int e)
        {
            if (e <= s) return;
            var f = t[s];
            string kind = f.T == TT.Word ? f.S.ToUpperInvariant() : "";
            if (kind == "WITH")
            {
                int d = 0;
                for (int i = s + 1; i < e; i++)
                {
                    if (t[i].O("(")) d++; else if (t[i].O(")")) d--;
                    else if (d == 0 && (t[i].W("SELECT") || t[i].W("INSERT") || t[i].W("UPDATE") || t[i].W("DELETE"))) { kind = t[i].S.ToUpperInvariant(); break; }
                }
            }
            // SELECT @v = expr, ... [FROM ...]
            if (kind == "SELECT")
            {
                int j = s + 1;
                if (j < e && (t[j].W("DISTINCT") || t[j].W("ALL"))) j++;
                if (j < e && t[j].W("TOP")) j = j + 1 < e && t[j + 1].O("(") ? Lexer.Match(t, j + 1, e) + 1 : j + 2;
                if (j + 1 < e && t[j].T == TT.Var && t[j + 1].O("=")) { SelectAssign(c, t, s, j, e); return; }
            }
            // Under FMTONLY, each SELECT here still runs and only its rows are dropped; SELECT
            // assignments, DECLARE, SET and the true branch of IF run as usual. SQL Server
            // executes nothing and returns the metadata of every branch.
            if (FmtOnly && kind != "SELECT") return;
            var tr = NewTr(c);
            var sqls = tr.Statement(t, s, e);
            var conn = Conn(c.Db);
            Prepare(c, conn, tr);
            bool ddl = kind == "CREATE" || kind == "ALTER" || kind == "DROP";
            try
            {
                if (tr.Rebuilds.Count > 0) Rebuild(c, conn, tr);
                foreach (var sql in sqls)
                {
                    using var cmd = conn.CreateCommand();
                    cmd.CommandText = sql;
                    Bind(c, cmd, tr.Vars);
                    if (kind == "SELECT")
                    {
                        using var r = cmd.ExecuteReader();
                        if (r.FieldCount == 0) continue;
                        var rs = ReadResult(c, conn, r);
                        if (FmtOnly) rs.Rows.Clear();
                        c.Out.Add(new ResultItem { Rs = rs });
                        c.Out.Add(new DoneItem { Token = c.InProc ? (byte)0xFF : (byte)0xFD, Status = 0x10, Cmd = 0xC1, Count = rs.Rows.Count });
                        RowCount = rs.Rows.Count;
                    }
                    else
                    {
                        int n = cmd.ExecuteNonQuery();
                        ushort cmdCode = kind switch { "INSERT" => 0xC3, "UPDATE" => 0xC5, "DELETE" => 0xC4, "TRUNCATE" => 0xC4, _ => 0 };
                        if (cmdCode != 0)
                        {
                            c.Out.Add(new DoneItem { Token = c.InProc ? (byte)0xFF : (byte)0xFD, Status = 0x10, Cmd = cmdCode, Count = Math.Max(n, 0) });
                            RowCount = Math.Max(n, 0);
                        }
                    }
                }
            }
            finally { if (ddl) Server.SchemaChanged(); }
        }

        // SELECT [TOP n] @a = expr, @b = expr [FROM ...]: the last row's values go into the variables.
        void SelectAssign(Ctx c, List<Tok> t, int s, int list, int e)
        {
            int d = 0, fromAt = e;
            for (int i = list; i < e; i++)
            {
                if (t[i].O("(")) d++; else if (t[i].O(")")) d--;
                else if (d == 0 && t[i].W("FROM")) { fromAt = i; break; }
            }
            var items = Lexer.Split(t, list, fromAt);
            var toks = new List<Tok>();
            for (int i = s; i < list; i++) toks.Add(t[i]);
            int head = toks.Count;
            var names = new List<string>();
            foreach (var it in items)
            {
                if (toks.Count > head) toks.Add(new Tok { T = TT.Op, S = "," });
                if (!(it.e - it.s >= 3 && t[it.s].T == TT.Var && t[it.s + 1].O("="))) throw new SqlError(141, "A SELECT statement that assigns a value to a variable must not be combined with data-retrieval operations.", 15);
                names.Add(t[it.s].S);
                for (int i = it.s + 2; i < it.e; i++) toks.Add(t[i]);
            }
            for (int i = fromAt; i < e; i++) toks.Add(t[i]);
            var tr = NewTr(c);
            string sql = tr.Statement(toks, 0, toks.Count)[0];
            var conn = Conn(c.Db);
            Prepare(c, conn, tr);
            using var cmd = conn.CreateCommand();
            cmd.CommandText = sql;
            Bind(c, cmd, tr.Vars);
            using var r = cmd.ExecuteReader();
            long rows = 0;
            while (r.Read())
            {
                rows++;
                for (int i = 0; i < names.Count; i++)
                {
                    if (!c.Vars.TryGetValue(names[i], out var v)) throw new SqlError(137, $"Must declare the scalar variable \"{names[i]}\".", 15);
                    v.Value = Coerce(r.IsDBNull(i) ? null : r.GetValue(i), v.Type);
                }
            }
            RowCount = rows;
        }

        // Table rebuild for ALTER TABLE changes SQLite cannot do in place.
        void Rebuild(Ctx c, SqliteConnection conn, Translator tr)
        {
            string table = tr.AlterTableName;
            var schema = Server.LoadSchema(conn, "main");
            if (!schema.Tables.TryGetValue(table, out var ti) || ti.IsView) throw new SqlError(4902, $"Cannot find the object \"{table}\" because it does not exist or you do not have permissions.");
            table = ti.Name;
            string createSql;
            using (var cmd = conn.CreateCommand())
            {
                cmd.CommandText = "SELECT sql FROM sqlite_master WHERE type = 'table' AND name = @n";
                cmd.Parameters.AddWithValue("@n", table);
                createSql = (string)cmd.ExecuteScalar();
            }
            bool autoinc = createSql.IndexOf("AUTOINCREMENT", StringComparison.OrdinalIgnoreCase) >= 0;
            var cols = ti.Cols.Select(ci =>
            {
                bool identity = (ci.Decl.Equals("INTEGER", StringComparison.OrdinalIgnoreCase) && ci.Pk > 0 && autoinc) || ci.Decl.EndsWith(" identity", StringComparison.OrdinalIgnoreCase);
                string ty = Schema.TSqlType(ci.Decl);
                return new Translator.ColDef { Name = ci.Name, Type = ty, Decl = ci.Decl.Equals("INTEGER", StringComparison.OrdinalIgnoreCase) ? "int" : ci.Decl, NotNull = ci.NotNull, Default = ci.Default == null ? null : "(" + ci.Default + ")", Pk = ci.Pk > 0, Identity = identity };
            }).ToList();
            var oldNames = cols.Select(x => x.Name).ToList();
            var pk = new List<string>();
            foreach (var (kind, col, target, list) in tr.Rebuilds)
            {
                switch (kind)
                {
                    case "add": cols.Add(col); break;
                    case "alter":
                        {
                            int i = cols.FindIndex(x => x.Name.Equals(col.Name, StringComparison.OrdinalIgnoreCase));
                            if (i < 0) throw new SqlError(4924, $"ALTER TABLE ALTER COLUMN failed because column '{col.Name}' does not exist in table '{table}'.");
                            col.Default = cols[i].Default; col.Pk = cols[i].Pk; col.Identity = cols[i].Identity;
                            cols[i] = col;
                            break;
                        }
                    case "default":
                        {
                            var x = cols.FirstOrDefault(y => y.Name.Equals(target, StringComparison.OrdinalIgnoreCase)) ?? throw new SqlError(1752, $"Column '{target}' in table '{table}' is invalid for creating a default constraint.");
                            x.Default = col.Default;
                            break;
                        }
                    case "pk":
                        foreach (var x in cols) x.Pk = list.Any(p => p.Equals(x.Name, StringComparison.OrdinalIgnoreCase));
                        break;
                }
            }
            var extra = new List<string>();
            using (var cmd = conn.CreateCommand())
            {
                cmd.CommandText = "SELECT sql FROM sqlite_master WHERE type IN ('index','trigger') AND tbl_name = @n AND sql IS NOT NULL AND name NOT LIKE '!_!_standin!_identity%' ESCAPE '!'";
                cmd.Parameters.AddWithValue("@n", table);
                using var r = cmd.ExecuteReader();
                while (r.Read()) extra.Add(r.GetString(0));
            }
            var create = Translator.CreateTableSql("__standin_new", cols, pk, new List<string>());
            var common = string.Join(", ", cols.Where(x => oldNames.Contains(x.Name, StringComparer.OrdinalIgnoreCase)).Select(x => "\"" + x.Name.Replace("\"", "\"\"") + "\""));
            bool ownTx = TxDb == null;
            if (ownTx) Exec(conn, "BEGIN IMMEDIATE");
            try
            {
                Exec(conn, "DROP TABLE IF EXISTS \"__standin_new\"");
                Exec(conn, create[0]);
                Exec(conn, $"INSERT INTO \"__standin_new\" ({common}) SELECT {common} FROM \"{table}\"");
                Exec(conn, $"DROP TABLE \"{table}\"");
                Exec(conn, $"ALTER TABLE \"__standin_new\" RENAME TO \"{table}\"");
                foreach (var x in create.Skip(1)) Exec(conn, x.Replace("\"__standin_identity___standin_new\"", $"\"__standin_identity_{table}\"").Replace("\"__standin_new\"", $"\"{table}\""));
                foreach (var x in extra) Exec(conn, x);
                if (ownTx) Exec(conn, "COMMIT");
            }
            catch { if (ownTx) Exec(conn, "ROLLBACK"); throw; }
        }

        // ---- results ----

        ResultSet ReadResult(Ctx c, SqliteConnection conn, SqliteDataReader r)
        {
            var rs = new ResultSet { Browse = NoBrowse };
            int n = r.FieldCount;
            DataTable st = null;
            try { st = r.GetSchemaTable(); } catch { }
            var decls = new string[n];
            var schemas = new Dictionary<string, Schema>(StringComparer.OrdinalIgnoreCase);
            for (int i = 0; i < n; i++)
            {
                var col = new Column { Name = r.GetName(i) };
                if (st != null && i < st.Rows.Count)
                {
                    var row = st.Rows[i];
                    string bt = row["BaseTableName"] as string, bc = row["BaseColumnName"] as string, bs = row["BaseSchemaName"] as string;
                    if (!string.IsNullOrEmpty(bt) && !string.IsNullOrEmpty(bc))
                    {
                        bs = string.IsNullOrEmpty(bs) ? "main" : bs;
                        if (!schemas.TryGetValue(bs, out var sch))
                            schemas[bs] = sch = bs == "main" ? Server.GetSchema(c.Db, conn) : Server.LoadSchema(conn, bs);
                        if (sch.Tables.TryGetValue(bt, out var ti) && ti.Col(bc) is ColInfo ci)
                        {
                            decls[i] = ci.Decl;
                            col.BaseTable = ti.Name; col.BaseCol = ci.Name;
                            col.IsKey = ci.Pk > 0;
                            col.Nullable = !(ci.NotNull || ci.Pk > 0);
                            col.IsIdentity = ci.Decl.EndsWith(" identity", StringComparison.OrdinalIgnoreCase) || (ci.Decl.Equals("INTEGER", StringComparison.OrdinalIgnoreCase) && ci.Pk > 0);
                            col.Updatable = !col.IsIdentity && bs != "temp";
                        }
                    }
                }
                // The blanking goes by the result name's text, so an alias that holds one of these
                // characters or looks like a number is also blanked, while SQL Server keeps every
                // alias.
                if (decls[i] == null && (col.Name.IndexOfAny(new[] { '(', '\'', '|', '*', '+', '@' }) >= 0 || double.TryParse(col.Name, NumberStyles.Float, CultureInfo.InvariantCulture, out _)))
                    col.Name = "";
                rs.Cols.Add(col);
            }
            var raw = new List<object[]>();
            while (r.Read())
            {
                var vals = new object[n];
                for (int i = 0; i < n; i++) vals[i] = r.IsDBNull(i) ? null : r.GetValue(i);
                raw.Add(vals);
            }
            for (int i = 0; i < n; i++)
            {
                var col = rs.Cols[i];
                if (!(decls[i] != null && TypeFromDecl(col, decls[i]))) TypeFromValues(col, raw, i);
                // values that do not fit the type make the column a string column
                try { foreach (var row in raw) ToNet(row[i], col.Kind); }
                catch { col.Kind = Kind.String; col.MaxLen = 4000; }
                if (raw.Any(x => x[i] == null)) col.Nullable = true;
                if (col.Kind == Kind.String && raw.Any(x => x[i] != null && ToNet(x[i], Kind.String) is string sv && sv.Length > 4000)) col.MaxLen = -1;
                if (col.Kind == Kind.Binary && raw.Any(x => x[i] is byte[] b && b.Length > 8000)) col.MaxLen = -1;
                if (col.Kind == Kind.Decimal && decls[i] == null)
                    col.Scale = (byte)Math.Min(10, raw.Where(x => x[i] != null).Select(x => (int)(decimal.GetBits((decimal)ToNet(x[i], Kind.Decimal))[3] >> 16 & 0xFF)).DefaultIfEmpty(0).Max());
            }
            foreach (var row in raw)
            {
                var vals = new object[n];
                for (int i = 0; i < n; i++) vals[i] = ToNet(row[i], rs.Cols[i].Kind);
                rs.Rows.Add(vals);
            }
            return rs;
        }

        static bool TypeFromDecl(Column c, string decl)
        {
            string d = decl.ToLowerInvariant().Trim();
            if (d == "integer") { c.Kind = Kind.Int; return true; }
            string ty = Schema.TSqlType(decl);
            string b = ty.Split('(')[0].Trim();
            string arg = ty.Contains('(') ? ty.Substring(ty.IndexOf('(') + 1).TrimEnd(')') : null;
            switch (b)
            {
                case "tinyint": c.Kind = Kind.TinyInt; return true;
                case "smallint": c.Kind = Kind.SmallInt; return true;
                case "int": c.Kind = Kind.Int; return true;
                case "bigint": c.Kind = Kind.BigInt; return true;
                case "bit": c.Kind = Kind.Bit; return true;
                case "float": case "real": c.Kind = Kind.Float; return true;
                case "money": c.Kind = Kind.Decimal; c.Prec = 19; c.Scale = 4; return true;
                case "smallmoney": c.Kind = Kind.Decimal; c.Prec = 10; c.Scale = 4; return true;
                case "decimal": case "numeric":
                    {
                        c.Kind = Kind.Decimal;
                        var pa = (arg ?? "18,0").Split(',');
                        c.Prec = byte.TryParse(pa[0], out var p) ? p : (byte)18;
                        c.Scale = pa.Length > 1 && byte.TryParse(pa[1], out var sc) ? sc : (byte)0;
                        return true;
                    }
                case "datetime": case "date": case "smalldatetime": case "datetime2": case "datetimeoffset": c.Kind = Kind.DateTime; return true;
                case "uniqueidentifier": c.Kind = Kind.Guid; return true;
                case "image": case "varbinary": case "binary": case "timestamp": case "rowversion": case "blob":
                    c.Kind = Kind.Binary; c.MaxLen = b == "image" || (arg ?? "").Equals("max", StringComparison.OrdinalIgnoreCase) ? -1 : 8000; return true;
            }
            if (Fmt.Category(b) == "char")
            {
                c.Kind = Kind.String;
                c.MaxLen = b == "text" || b == "ntext" || b == "xml" || (arg ?? "").Equals("max", StringComparison.OrdinalIgnoreCase) ? -1
                    : int.TryParse(arg, out int ml) && ml > 0 && ml <= 4000 ? ml : 4000;
                return true;
            }
            return false;
        }

        static void TypeFromValues(Column c, List<object[]> rows, int i)
        {
            var vals = rows.Select(x => x[i]).Where(v => v != null).ToList();
            // With no base column, the type is guessed from the values: an all-null column becomes
            // a string, and a mix of integers and doubles becomes decimal(38). SQL Server reports
            // the declared type of the expression even when no rows come back.
            if (vals.Count == 0) { c.Kind = Kind.String; return; }
            if (vals.All(v => v is long))
            {
                c.Kind = vals.All(v => (long)v >= int.MinValue && (long)v <= int.MaxValue) ? Kind.Int : Kind.BigInt;
                return;
            }
            if (vals.All(v => v is long || v is double)) { c.Kind = Kind.Decimal; c.Prec = 38; return; }
            if (vals.All(v => v is byte[])) { c.Kind = Kind.Binary; return; }
            if (vals.All(v => v is string s && Fmt.IsStoredDate(s))) { c.Kind = Kind.DateTime; return; }
            if (vals.All(v => v is string s && Fmt.IsStoredGuid(s))) { c.Kind = Kind.Guid; return; }
            c.Kind = Kind.String;
        }

        // ---- value conversions ----

        // Stored SQLite value -> .NET value of the column's type.
        public static object ToNet(object v, Kind k)
        {
            if (v == null || v is DBNull) return null;
            switch (k)
            {
                case Kind.TinyInt: return Convert.ToByte(Num(v));
                case Kind.SmallInt: return Convert.ToInt16(Num(v));
                case Kind.Int: return Convert.ToInt32(Num(v));
                case Kind.BigInt: return Convert.ToInt64(Num(v));
                case Kind.Bit:
                    if (v is string bs) return bs.Equals("true", StringComparison.OrdinalIgnoreCase) || (bs != "0" && !bs.Equals("false", StringComparison.OrdinalIgnoreCase) && Convert.ToDouble(bs, CultureInfo.InvariantCulture) != 0);
                    return Convert.ToDouble(v, CultureInfo.InvariantCulture) != 0;
                case Kind.Decimal:
                    if (v is double dd) return Convert.ToDecimal(dd);
                    if (v is long ll) return (decimal)ll;
                    return decimal.Parse(Convert.ToString(v, CultureInfo.InvariantCulture), NumberStyles.Float, CultureInfo.InvariantCulture);
                case Kind.Float: return Convert.ToDouble(v, CultureInfo.InvariantCulture);
                case Kind.DateTime:
                    if (v is string ds) return Fmt.ToDate(ds) ?? throw new FormatException("not a date");
                    throw new FormatException("not a date");
                case Kind.Guid:
                    if (v is byte[] gb && gb.Length == 16) return new Guid(gb);
                    return Guid.Parse(Convert.ToString(v, CultureInfo.InvariantCulture));
                case Kind.Binary:
                    if (v is byte[]) return v;
                    if (v is string bstr) return Encoding.UTF8.GetBytes(bstr);
                    throw new FormatException("not binary");
                default:
                    if (v is double d) return d.ToString("R", CultureInfo.InvariantCulture);
                    if (v is byte[] b) return Encoding.UTF8.GetString(b);
                    return Convert.ToString(v, CultureInfo.InvariantCulture);
            }
        }

        static object Num(object v)
        {
            if (v is string s)
            {
                if (long.TryParse(s, NumberStyles.Integer, CultureInfo.InvariantCulture, out long l)) return l;
                return Math.Truncate(double.Parse(s, NumberStyles.Float, CultureInfo.InvariantCulture));
            }
            if (v is double d) return Math.Truncate(d);
            return v;
        }

        // .NET value (from a parameter) -> stored form.
        public static object ToStorage(object v)
        {
            switch (v)
            {
                case null: return null;
                case DBNull _: return null;
                case bool b: return b ? 1L : 0L;
                case byte or short or int or long or sbyte or ushort or uint: return Convert.ToInt64(v);
                // Decimal parameters are stored as double, so they carry binary floating-point
                // rounding, unlike the exact decimal values of SQL Server.
                case decimal m: return (double)m;
                case float f: return (double)f;
                case double d: return d;
                case DateTime dt: return Fmt.Date(dt);
                case DateTimeOffset dto: return Fmt.Date(dto.DateTime);
                case TimeSpan ts: return ts.ToString();
                case Guid g: return Fmt.Guid(g);
                case string s: return Fmt.IsGuid(s) ? s.Trim('{', '}').ToUpperInvariant() : s;
                case byte[] bytes: return bytes;
            }
            return Convert.ToString(v, CultureInfo.InvariantCulture);
        }

        // Stored value -> stored form of a declared T-SQL type.
        public static object Coerce(object v, string type)
        {
            if (v == null || v is DBNull) return null;
            if (string.IsNullOrEmpty(type)) return v;
            string b = type.ToLowerInvariant().Split('(')[0].Trim();
            try
            {
                switch (b)
                {
                    // No range check follows, so 300 fits a tinyint here, where SQL Server raises
                    // an arithmetic overflow. A string such as '1.9' is cut to 1 through Num,
                    // where SQL Server fails the conversion.
                    case "int": case "bigint": case "smallint": case "tinyint":
                        return Convert.ToInt64(Num(v is string s0 ? s0.Trim() : v));
                    case "bit":
                        return (bool)ToNet(v, Kind.Bit) ? 1L : 0L;
                    // The value is kept as a double and not rounded to the declared scale, so a
                    // decimal(5,2) variable set to 1.234 keeps 1.234, where SQL Server stores
                    // 1.23.
                    case "decimal": case "numeric": case "money": case "smallmoney": case "float": case "real":
                        return Convert.ToDouble(v is string s1 ? s1.Trim() : v, CultureInfo.InvariantCulture);
                    case "datetime": case "smalldatetime": case "datetime2": case "datetimeoffset":
                        return v is string s2 ? Fmt.Date(Fmt.ToDate(s2) ?? throw new FormatException()) : throw new FormatException();
                    case "date":
                        return v is string s3 ? Fmt.Date((Fmt.ToDate(s3) ?? throw new FormatException()).Date) : throw new FormatException();
                    case "uniqueidentifier":
                        return Fmt.Guid(v is byte[] gb ? new Guid(gb) : Guid.Parse(Convert.ToString(v, CultureInfo.InvariantCulture)));
                    case "varbinary": case "binary": case "image":
                        return v is byte[] ? v : throw new FormatException();
                }
                // Values of a type that Fmt.Category puts in "char" are returned whole, so a
                // varchar(3) variable set to 'abcdef' keeps all six characters, where SQL Server
                // cuts it to 'abc'.
                if (Fmt.Category(b) == "char") return ToNet(v, Kind.String);
            }
            catch (Exception e) when (e is FormatException || e is InvalidCastException || e is OverflowException)
            {
                throw new SqlError(245, $"Conversion failed when converting the value '{ToNet(v, Kind.String)}' to data type {b}.");
            }
            return v;
        }
    }
}
