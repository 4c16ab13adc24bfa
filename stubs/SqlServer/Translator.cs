// Stand-in for Microsoft SQL Server (a test double, not part of the product).
// Translator.cs: T-SQL tokens -> SQLite SQL text, plus the storage formats of values.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;

namespace SqlServerStandIn
{
    /// <summary>
    /// Turns T-SQL text into SQLite SQL. Lexer cuts the text into Tok items, and Translator walks
    /// index ranges of that list to rewrite names, functions, literals and statements into SQLite
    /// text. While it does so, it records the variables, databases to attach and system views it
    /// referenced. How literals and '+' are treated depends on Schema, whose ColCat answers only
    /// after Index has run over Tables, and on the varType callback for declared variables. Fmt
    /// fixes the text forms values are stored in and parses date literals. Statement and Expr both
    /// reset the shared token list, and ALTER TABLE changes SQLite cannot apply in place are queued
    /// in Rebuilds rather than returned as SQL.
    /// </summary>
    enum TT { Word, QId, Str, Num, Var, Op }

    class Tok
    {
        public TT T;
        public string S;        // Word: text; QId: unquoted name; Str: value; Var: lower-case name with @
        public bool Sp;         // whitespace before it
        public int Pos, End;    // position in the source text
        public string Force;    // "date" / "bit": literal conversion decided by context
        public bool W(string kw) => T == TT.Word && string.Equals(S, kw, StringComparison.OrdinalIgnoreCase);
        public bool O(string op) => T == TT.Op && S == op;
        public bool IsName => T == TT.Word || T == TT.QId;
        public override string ToString() => S;
    }

    static class Lexer
    {
        public static List<Tok> Lex(string s)
        {
            var list = new List<Tok>();
            int i = 0, n = s.Length;
            bool sp = false;
            while (i < n)
            {
                char c = s[i];
                if (char.IsWhiteSpace(c)) { i++; sp = true; continue; }
                if (c == '-' && i + 1 < n && s[i + 1] == '-') { while (i < n && s[i] != '\n') i++; sp = true; continue; }
                if (c == '/' && i + 1 < n && s[i + 1] == '*')
                {
                    int depth = 0;
                    do
                    {
                        if (i + 1 < n && s[i] == '/' && s[i + 1] == '*') { depth++; i += 2; }
                        else if (i + 1 < n && s[i] == '*' && s[i + 1] == '/') { depth--; i += 2; }
                        else i++;
                    } while (i < n && depth > 0);
                    sp = true; continue;
                }
                var t = new Tok { Sp = sp, Pos = i };
                sp = false;
                if (c == '\'' || ((c == 'N' || c == 'n') && i + 1 < n && s[i + 1] == '\''))
                {
                    if (c != '\'') i++;
                    i++;
                    var sb = new StringBuilder();
                    while (i < n)
                    {
                        if (s[i] == '\'') { if (i + 1 < n && s[i + 1] == '\'') { sb.Append('\''); i += 2; continue; } i++; break; }
                        sb.Append(s[i++]);
                    }
                    t.T = TT.Str; t.S = sb.ToString();
                }
                else if (c == '[' || c == '"')
                {
                    char close = c == '[' ? ']' : '"';
                    i++;
                    var sb = new StringBuilder();
                    while (i < n)
                    {
                        if (s[i] == close) { if (i + 1 < n && s[i + 1] == close) { sb.Append(close); i += 2; continue; } i++; break; }
                        sb.Append(s[i++]);
                    }
                    t.T = TT.QId; t.S = sb.ToString();
                }
                else if (c == '@')
                {
                    int st = i; i++;
                    if (i < n && s[i] == '@') i++;
                    while (i < n && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '#' || s[i] == '$')) i++;
                    t.T = TT.Var; t.S = s.Substring(st, i - st).ToLowerInvariant();
                }
                else if (char.IsDigit(c) || (c == '.' && i + 1 < n && char.IsDigit(s[i + 1])))
                {
                    int st = i;
                    if (c == '0' && i + 1 < n && (s[i + 1] == 'x' || s[i + 1] == 'X'))
                    {
                        i += 2;
                        while (i < n && Uri.IsHexDigit(s[i])) i++;
                    }
                    else
                    {
                        while (i < n && (char.IsDigit(s[i]) || s[i] == '.')) i++;
                        if (i < n && (s[i] == 'e' || s[i] == 'E') && i + 1 < n && (char.IsDigit(s[i + 1]) || s[i + 1] == '-' || s[i + 1] == '+'))
                        {
                            i += 2;
                            while (i < n && char.IsDigit(s[i])) i++;
                        }
                    }
                    t.T = TT.Num; t.S = s.Substring(st, i - st);
                }
                else if (char.IsLetter(c) || c == '_' || c == '#')
                {
                    int st = i;
                    while (i < n && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '#' || s[i] == '$')) i++;
                    t.T = TT.Word; t.S = s.Substring(st, i - st);
                }
                else
                {
                    string two = i + 1 < n ? s.Substring(i, 2) : "";
                    if (two == "<=" || two == ">=" || two == "<>" || two == "!=" || two == "!<" || two == "!>" || two == "||" || two == "+=" || two == "-=")
                    { t.S = two; i += 2; }
                    else { t.S = c.ToString(); i++; }
                    t.T = TT.Op;
                }
                t.End = i;
                list.Add(t);
            }
            return list;
        }

        // Index of the ')' matching the '(' at index open (or end when unbalanced).
        public static int Match(List<Tok> t, int open, int end)
        {
            int d = 0;
            for (int i = open; i < end; i++)
            {
                if (t[i].O("(")) d++;
                else if (t[i].O(")")) { d--; if (d == 0) return i; }
            }
            return end;
        }

        // Ranges [s,e) split at depth-0 commas.
        public static List<(int s, int e)> Split(List<Tok> t, int s, int e)
        {
            var r = new List<(int, int)>();
            int d = 0, st = s;
            for (int i = s; i < e; i++)
            {
                if (t[i].O("(")) d++;
                else if (t[i].O(")")) d--;
                else if (d == 0 && t[i].O(",")) { r.Add((st, i)); st = i + 1; }
            }
            if (e > st) r.Add((st, e));
            return r;
        }

        public static string Text(List<Tok> t, int s, int e)
        {
            var sb = new StringBuilder();
            for (int i = s; i < e; i++)
            {
                if (i > s && t[i].Sp) sb.Append(' ');
                var k = t[i];
                sb.Append(k.T == TT.Str ? "'" + k.S.Replace("'", "''") + "'" : k.T == TT.QId ? k.S : k.S);
            }
            return sb.ToString();
        }
    }

    // Storage formats: datetime 'yyyy-MM-dd HH:mm:ss.fff', uniqueidentifier upper-case text, bit 0/1, decimal REAL.
    static class Fmt
    {
        public const string DateFmt = "yyyy-MM-dd HH:mm:ss.fff";
        public const string NowExpr = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')";
        public const string UtcExpr = "strftime('%Y-%m-%d %H:%M:%f','now')";
        public const string NewIdExpr = "upper(hex(randomblob(4))||'-'||hex(randomblob(2))||'-4'||substr(hex(randomblob(2)),2)||'-'||hex(randomblob(2))||'-'||hex(randomblob(6)))";
        static readonly Regex GuidRe = new Regex(@"^\{?[0-9a-fA-F]{8}-[0-9a-fA-F]{4}-[0-9a-fA-F]{4}-[0-9a-fA-F]{4}-[0-9a-fA-F]{12}\}?$");
        static readonly Regex StoredDateRe = new Regex(@"^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$");
        static readonly Regex UpperGuidRe = new Regex(@"^[0-9A-F]{8}-[0-9A-F]{4}-[0-9A-F]{4}-[0-9A-F]{4}-[0-9A-F]{12}$");
        static readonly Regex TimeRe = new Regex(@"^(\d{1,2}):(\d{2})(?::(\d{2})(?:\.(\d{1,7}))?)?\s*([AaPp][Mm])?$");

        public static bool IsGuid(string s) => s.Length >= 36 && s.Length <= 38 && GuidRe.IsMatch(s);
        public static bool IsStoredDate(string s) => s.Length == 23 && StoredDateRe.IsMatch(s);
        public static bool IsStoredGuid(string s) => s.Length == 36 && UpperGuidRe.IsMatch(s);
        public static string Guid(Guid g) => g.ToString("D").ToUpperInvariant();
        public static string Date(DateTime d) => d.ToString(DateFmt, CultureInfo.InvariantCulture);

        // Parses the date literal forms T-SQL code uses; hasTime tells whether a time part was given.
        public static DateTime? ParseDate(string s, out bool hasTime)
        {
            hasTime = false;
            s = s.Trim();
            if (s.Length < 6 || s.Length > 40) return null;
            string datePart = s, timePart = null;
            int sp = s.IndexOfAny(new[] { ' ', 'T' });
            if (sp > 0) { datePart = s.Substring(0, sp); timePart = s.Substring(sp + 1).Trim(); }
            int y, m, d;
            var g = Regex.Match(datePart, @"^(\d{4})(\d{2})(\d{2})$");
            if (!g.Success) g = Regex.Match(datePart, @"^(\d{4})[-/.](\d{1,2})[-/.](\d{1,2})$");
            if (g.Success) { y = int.Parse(g.Groups[1].Value); m = int.Parse(g.Groups[2].Value); d = int.Parse(g.Groups[3].Value); }
            else
            {
                g = Regex.Match(datePart, @"^(\d{1,2})/(\d{1,2})/(\d{4})$");
                if (!g.Success) return null;
                m = int.Parse(g.Groups[1].Value); d = int.Parse(g.Groups[2].Value); y = int.Parse(g.Groups[3].Value);
            }
            if (y < 1 || m < 1 || m > 12 || d < 1 || d > DateTime.DaysInMonth(y, m)) return null;
            var dt = new DateTime(y, m, d);
            if (!string.IsNullOrEmpty(timePart))
            {
                var t = TimeRe.Match(timePart);
                if (!t.Success) return null;
                int hh = int.Parse(t.Groups[1].Value), mi = int.Parse(t.Groups[2].Value);
                int ss = t.Groups[3].Success ? int.Parse(t.Groups[3].Value) : 0;
                double frac = t.Groups[4].Success ? double.Parse("0." + t.Groups[4].Value, CultureInfo.InvariantCulture) : 0;
                if (t.Groups[5].Success)
                {
                    if (hh < 1 || hh > 12) return null;
                    bool pm = char.ToUpperInvariant(t.Groups[5].Value[0]) == 'P';
                    hh = hh % 12 + (pm ? 12 : 0);
                }
                if (hh > 23 || mi > 59 || ss > 59) return null;
                dt = dt.AddHours(hh).AddMinutes(mi).AddSeconds(ss).AddMilliseconds(Math.Round(frac * 1000));
                hasTime = true;
            }
            return dt;
        }

        public static DateTime? ParseDate(string s) => ParseDate(s, out _);

        // Any text that holds a date (stored form or literal form) -> DateTime.
        public static DateTime? ToDate(string s)
        {
            if (IsStoredDate(s)) return DateTime.ParseExact(s, DateFmt, CultureInfo.InvariantCulture);
            var d = ParseDate(s);
            if (d != null) return d;
            if (DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, out var r)) return r;
            return null;
        }

        public static string Category(string type)
        {
            if (type == null) return null;
            string t = type.ToLowerInvariant();
            if (t.Contains("char") || t.Contains("text") || t == "xml" || t.StartsWith("sysname")) return "char";
            if (t.StartsWith("date") || t.StartsWith("smalldatetime") || t.StartsWith("time")) return "datetime";
            if (t.StartsWith("bit")) return "bit";
            if (t.StartsWith("uniqueidentifier")) return "guid";
            return "other";
        }
    }

    class ColInfo
    {
        public string Name, Decl, Default;
        public bool NotNull;
        public int Pk;
    }

    class TableInfo
    {
        public string Name;
        public bool IsView;
        public List<ColInfo> Cols = new List<ColInfo>();
        public ColInfo Col(string n) => Cols.FirstOrDefault(c => string.Equals(c.Name, n, StringComparison.OrdinalIgnoreCase));
    }

    // Table and column facts of one database, used for typing and for the literal heuristics.
    class Schema
    {
        public Dictionary<string, TableInfo> Tables = new Dictionary<string, TableInfo>(StringComparer.OrdinalIgnoreCase);
        readonly Dictionary<string, HashSet<string>> cats = new Dictionary<string, HashSet<string>>(StringComparer.OrdinalIgnoreCase);

        public void Index()
        {
            foreach (var t in Tables.Values)
                foreach (var c in t.Cols)
                {
                    if (!cats.TryGetValue(c.Name, out var set)) cats[c.Name] = set = new HashSet<string>();
                    set.Add(Fmt.Category(TSqlType(c.Decl)) ?? "other");
                }
        }

        // "char" / "datetime" / "bit" / "guid" / "other" for a column name, null when unknown or ambiguous.
        public string ColCat(string name)
        {
            if (!cats.TryGetValue(name, out var set)) return null;
            if (set.Contains("char")) return "char";
            return set.Count == 1 ? set.First() : null;
        }

        // The T-SQL type name (lower case, with its size) behind a stored declared type.
        public static string TSqlType(string decl)
        {
            if (string.IsNullOrEmpty(decl)) return "";
            string d = decl.Trim();
            if (d.Equals("INTEGER", StringComparison.OrdinalIgnoreCase)) return "int";
            d = Regex.Replace(d, @"\s+(real|identity)\b", "", RegexOptions.IgnoreCase).Replace("(-1)", "(max)");
            return d.ToLowerInvariant();
        }
    }

    class Translator
    {
        readonly Schema schema;
        readonly Func<string, string> varType;     // variable name -> declared T-SQL type (null if undeclared)
        readonly string curDb;
        public Func<string, string> ObjectId;      // object name -> id text or "NULL"
        public HashSet<string> Vars = new HashSet<string>();
        public HashSet<string> Attach = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        public bool NeedInfo, NeedSysDb, NeedSysObj;
        List<Tok> t;

        static readonly HashSet<string> CharTypes = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
            { "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname", "xml" };
        static readonly HashSet<string> StrFuncs = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
            { "SUBSTRING", "LEFT", "RIGHT", "LTRIM", "RTRIM", "UPPER", "LOWER", "REPLACE", "CHAR", "NCHAR", "STR", "SPACE", "REPLICATE", "DB_NAME" };
        // words SQLite reserves that T-SQL code may use as plain column names
        static readonly HashSet<string> SqliteWords = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
        {
            "ABORT", "AFTER", "ALWAYS", "ANALYZE", "ATTACH", "AUTOINCREMENT", "BEFORE", "CONFLICT", "DEFERRED", "DETACH", "DO", "EXCLUDE",
            "EXCLUSIVE", "FAIL", "FILTER", "FIRST", "GENERATED", "GLOB", "GROUPS", "IGNORE", "IMMEDIATE", "INDEXED", "INITIALLY", "INSTEAD",
            "LAST", "LIMIT", "MATCH", "MATERIALIZED", "NOTHING", "NOTNULL", "NULLS", "OTHERS", "PRAGMA", "QUERY", "RAISE", "RECURSIVE",
            "REGEXP", "REINDEX", "RELEASE", "RENAME", "REPLACE", "ROW", "SAVEPOINT", "TEMP", "TEMPORARY", "VACUUM", "VIRTUAL", "WINDOW", "WITHOUT", "ISNULL"
        };
        static readonly HashSet<string> Hints = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
            { "NOLOCK", "ROWLOCK", "UPDLOCK", "READPAST", "HOLDLOCK", "TABLOCK", "TABLOCKX", "READUNCOMMITTED", "READCOMMITTED", "PAGLOCK", "XLOCK", "NOWAIT", "SERIALIZABLE", "REPEATABLEREAD" };

        public Translator(Schema schema, Func<string, string> varType, string curDb)
        {
            this.schema = schema; this.varType = varType; this.curDb = curDb;
        }

        public string Expr(List<Tok> toks, int s, int e)
        {
            t = toks;
            var sb = new StringBuilder();
            Range(s, e, sb);
            return sb.ToString();
        }

        static string Q(string name) => "\"" + name.Replace("\"", "\"\"") + "\"";
        static string Lit(string v) => "'" + v.Replace("'", "''") + "'";

        void Emit(StringBuilder sb, string s)
        {
            if (sb.Length > 0 && s.Length > 0)
            {
                char a = sb[sb.Length - 1], b = s[0];
                if (!(a == '(' || a == ' ' || b == ')' || b == ',' || b == ' ' || (a == '.' && b != '.') || b == '.')) sb.Append(' ');
            }
            sb.Append(s);
        }

        string Sub(int s, int e) { var sb = new StringBuilder(); Range(s, e, sb); return sb.ToString(); }

        void Range(int s, int e, StringBuilder sb)
        {
            string pendingLimit = null;
            int i = s;
            while (i < e)
            {
                var k = t[i];
                if (k.W("SELECT"))
                {
                    Emit(sb, "SELECT");
                    int j = i + 1;
                    if (j < e && (t[j].W("DISTINCT") || t[j].W("ALL"))) { Emit(sb, t[j].S.ToUpperInvariant()); j++; }
                    if (j < e && t[j].W("TOP"))
                    {
                        if (j + 1 < e && t[j + 1].O("(")) { int m = Lexer.Match(t, j + 1, e); pendingLimit = "(" + Sub(j + 2, m) + ")"; j = m + 1; }
                        else { pendingLimit = Sub(j + 1, j + 2); j += 2; }
                        // TOP n PERCENT is read as a plain row count, so TOP 10 PERCENT becomes
                        // LIMIT 10, whereas SQL Server returns ten percent of the rows.
                        if (j < e && t[j].W("PERCENT")) j++;
                        // WITH TIES is dropped, so rows tied with the last one are cut off; SQL
                        // Server returns them as well.
                        if (j + 1 < e && t[j].W("WITH") && t[j + 1].W("TIES")) j += 2;
                    }
                    i = j; continue;
                }
                // A TOP in a SELECT before UNION, EXCEPT or INTERSECT is discarded here, so that
                // branch returns all its rows, whereas SQL Server limits just that branch.
                if ((k.W("UNION") || k.W("EXCEPT") || k.W("INTERSECT")) && pendingLimit != null) pendingLimit = null;
                if (k.O("("))
                {
                    int m = Lexer.Match(t, i, e);
                    if (IsHintGroup(i, m)) { i = m + 1; continue; }
                    Emit(sb, "(" + Sub(i + 1, m) + ")");
                    i = m + 1; continue;
                }
                if (k.W("WITH") && i + 1 < e && t[i + 1].O("("))
                {   // table hints and index options: dropped
                    i = Lexer.Match(t, i + 1, e) + 1; continue;
                }
                if (k.W("CLUSTERED") || k.W("NONCLUSTERED") || k.W("ROWGUIDCOL")) { i++; continue; }
                if ((k.W("ON") || k.W("TEXTIMAGE_ON")) && i + 1 < e && t[i + 1].IsName && t[i + 1].S.Equals("PRIMARY", StringComparison.OrdinalIgnoreCase)
                    && (t[i + 1].T == TT.QId || i + 2 >= e || !t[i + 2].W("KEY")))
                { i += 2; continue; }
                if (k.W("COLLATE") && i + 1 < e)
                {
                    Emit(sb, t[i + 1].S.IndexOf("_CS", StringComparison.OrdinalIgnoreCase) >= 0 ? "COLLATE BINARY" : "COLLATE NOCASE");
                    i += 2; continue;
                }
                if (k.W("CURRENT_TIMESTAMP")) { Emit(sb, Fmt.NowExpr); i++; continue; }
                if (k.W("AS") && i + 1 < e && t[i + 1].T == TT.Word && !t[i + 1].W("SELECT") && !(i + 2 < e && t[i + 2].O(".")))
                {   // column alias: quoted, as T-SQL allows words SQLite reserves
                    Emit(sb, "AS " + Q(t[i + 1].S));
                    i += 2; continue;
                }
                if (k.T == TT.Word && i + 1 < e && t[i + 1].O("(") && TryFunc(i, e, sb, out int next)) { i = next; continue; }
                if (k.IsName)
                {
                    int j = i;
                    var parts = new List<string> { k.S };
                    while (j + 1 < e && t[j + 1].O("."))
                    {
                        if (j + 2 < e && t[j + 2].IsName) { parts.Add(t[j + 2].S); j += 2; }
                        else if (j + 2 < e && t[j + 2].O(".")) { parts.Add(""); j += 1; }
                        else if (j + 2 < e && t[j + 2].O("*")) { parts.Add("*"); j += 2; break; }
                        else break;
                    }
                    Emit(sb, NameChain(parts, k));
                    i = j + 1; continue;
                }
                switch (k.T)
                {
                    case TT.Str: Emit(sb, Literal(i)); break;
                    case TT.Num:
                        Emit(sb, k.S.StartsWith("0x", StringComparison.OrdinalIgnoreCase) ? "X'" + (k.S.Length % 2 == 1 ? "0" : "") + k.S.Substring(2) + "'" : k.S);
                        break;
                    case TT.Var: Emit(sb, VarRef(k.S)); break;
                    case TT.Op:
                        if (k.S == "+" && (StrLeft(i - 1) || StrRight(i + 1))) Emit(sb, "||");
                        else if (k.S == "!<") Emit(sb, ">=");
                        else if (k.S == "!>") Emit(sb, "<=");
                        else if (k.S == ".") sb.Append('.');
                        else Emit(sb, k.S);
                        break;
                }
                i++;
            }
            if (pendingLimit != null) Emit(sb, "LIMIT " + pendingLimit);
        }

        bool IsHintGroup(int open, int close)
        {
            if (close <= open + 1) return false;
            for (int i = open + 1; i < close; i++)
                if (!(t[i].O(",") || (t[i].T == TT.Word && Hints.Contains(t[i].S)))) return false;
            return true;
        }

        string VarRef(string v)
        {
            switch (v)
            {
                case "@@identity": return "last_insert_rowid()";
                // @@ERROR always reads 0 here, while in SQL Server it holds the number of the
                // error raised by the last statement.
                case "@@error": return "0";
                // @@SPID is fixed at 1, while SQL Server gives the id of the current session.
                case "@@spid": return "1";
                case "@@version": return "'Microsoft SQL Server stand-in'";
                case "@@rowcount": Vars.Add("@__rowcount"); return "@__rowcount";
                case "@@trancount": Vars.Add("@__trancount"); return "@__trancount";
            }
            Vars.Add(v);
            return v;
        }

        string NameChain(List<string> parts, Tok first)
        {
            // [db].[schema].obj(.col) / db..obj / schema.obj / alias.col / obj
            string db = null;
            if (parts.Count >= 3 && (parts[1] == "" || parts[1].Equals("dbo", StringComparison.OrdinalIgnoreCase)) && !parts[0].Equals("dbo", StringComparison.OrdinalIgnoreCase))
            { db = parts[0]; parts.RemoveRange(0, 2); }
            else if (parts.Count >= 2 && (parts[0].Equals("dbo", StringComparison.OrdinalIgnoreCase) || parts[0].Equals("sys", StringComparison.OrdinalIgnoreCase) && parts.Count == 2))
            {
                if (parts[0].Equals("sys", StringComparison.OrdinalIgnoreCase)) parts[1] = "sys" + parts[1];
                parts.RemoveAt(0);
            }
            if (parts.Count == 2 && parts[0].Equals("INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase))
            {
                NeedInfo = true;
                return "temp." + Q("INFORMATION_SCHEMA_" + parts[1].ToUpperInvariant());
            }
            if (parts.Count == 1)
            {
                switch (parts[0].ToLowerInvariant())
                {
                    case "sysdatabases": NeedSysDb = true; return "temp.sysdatabases";
                    case "sysobjects": NeedSysObj = true; return "temp.sysobjects";
                }
            }
            var sb = new StringBuilder();
            if (db != null && !db.Equals(curDb, StringComparison.OrdinalIgnoreCase)) { Attach.Add(db); sb.Append(Q(db)).Append('.'); }
            for (int i = 0; i < parts.Count; i++)
            {
                if (i > 0) sb.Append('.');
                sb.Append(parts[i] == "*" ? "*" : (first.T == TT.Word && parts.Count == 1 && i == 0 && !NeedsQuote(parts[i]) && !SqliteWords.Contains(parts[i])) ? parts[i] : Q(parts[i]));
            }
            return sb.ToString();
        }

        static bool NeedsQuote(string w) => !Regex.IsMatch(w, "^[A-Za-z_][A-Za-z0-9_]*$");

        string Literal(int i)
        {
            var k = t[i];
            string v = k.S;
            if (k.Force == "bit" && IsBoolWord(v)) return BoolVal(v);
            if (k.Force == "date") { var d0 = Fmt.ParseDate(v); if (d0 != null) return Lit(Fmt.Date(d0.Value)); }
            if (Fmt.IsGuid(v)) return Lit(v.Trim('{', '}').ToUpperInvariant());
            var d = Fmt.ParseDate(v, out bool hasTime);
            if (d != null && (hasTime || OtherSideCat(i) == "datetime")) return Lit(Fmt.Date(d.Value));
            if (IsBoolWord(v) && OtherSideCat(i) == "bit") return BoolVal(v);
            return Lit(v);
        }

        static bool IsBoolWord(string v) => v.Equals("true", StringComparison.OrdinalIgnoreCase) || v.Equals("false", StringComparison.OrdinalIgnoreCase);
        static string BoolVal(string v) => v.Equals("true", StringComparison.OrdinalIgnoreCase) ? "1" : "0";

        static bool IsCmp(Tok k) => k.T == TT.Op && (k.S == "=" || k.S == "<>" || k.S == "!=" || k.S == "<" || k.S == ">" || k.S == "<=" || k.S == ">=");

        // Category of the operand compared with the literal at i ("datetime", "char", "bit", ...), or null.
        string OtherSideCat(int i)
        {
            if (i - 1 >= 0 && IsCmp(t[i - 1])) return CatEndingAt(i - 2);
            if (i - 1 >= 0 && t[i - 1].W("BETWEEN")) return CatEndingAt(i - 2);
            if (i - 3 >= 0 && t[i - 1].W("AND") && t[i - 3].W("BETWEEN")) return CatEndingAt(i - 4);
            if (i + 1 < t.Count && IsCmp(t[i + 1])) return CatStartingAt(i + 2);
            return null;
        }

        string CatEndingAt(int k)
        {
            if (k < 0) return null;
            var x = t[k];
            if (x.IsName) return schema.ColCat(x.S);
            if (x.T == TT.Var) return Fmt.Category(varType(x.S));
            if (x.O(")"))
            {
                int d = 0, p = k;
                for (; p >= 0; p--) { if (t[p].O(")")) d++; else if (t[p].O("(")) { d--; if (d == 0) break; } }
                if (p > 0 && t[p - 1].T == TT.Word) return FuncCat(p - 1);
            }
            return null;
        }

        string CatStartingAt(int k)
        {
            if (k >= t.Count) return null;
            var x = t[k];
            if (x.T == TT.Word && k + 1 < t.Count && t[k + 1].O("(")) return FuncCat(k);
            if (x.IsName)
            {
                while (k + 2 < t.Count && t[k + 1].O(".") && t[k + 2].IsName) k += 2;
                return schema.ColCat(t[k].S);
            }
            if (x.T == TT.Var) return Fmt.Category(varType(x.S));
            return null;
        }

        // Result category of the function call whose name is at index f.
        string FuncCat(int f)
        {
            string n = t[f].S.ToUpperInvariant();
            int open = f + 1, close = Lexer.Match(t, open, t.Count);
            switch (n)
            {
                case "GETDATE": case "DATEADD": case "GETUTCDATE": case "SYSDATETIME": return "datetime";
                case "CONVERT": return open + 1 < close ? Fmt.Category(t[open + 1].S) : null;
                case "CAST":
                    {
                        int d = 0;
                        for (int i = open + 1; i < close; i++)
                        {
                            if (t[i].O("(")) d++; else if (t[i].O(")")) d--;
                            else if (d == 0 && t[i].W("AS") && i + 1 < close) return Fmt.Category(t[i + 1].S);
                        }
                        return null;
                    }
            }
            if (StrFuncs.Contains(n)) return "char";
            return null;
        }

        bool IsStrGroup(int open, int close)
        {
            int d = 0;
            for (int i = open + 1; i < close; i++)
            {
                if (t[i].O("(")) d++; else if (t[i].O(")")) d--;
                else if (d == 0 && (t[i].T == TT.Str || (t[i].IsName && schema.ColCat(t[i].S) == "char") || (t[i].T == TT.Var && Fmt.Category(varType(t[i].S)) == "char"))) return true;
            }
            return false;
        }

        bool StrLeft(int k)
        {
            if (k < 0) return false;
            var x = t[k];
            if (x.T == TT.Str) return true;
            if (x.IsName) return schema.ColCat(x.S) == "char";
            if (x.T == TT.Var) return Fmt.Category(varType(x.S)) == "char";
            if (x.O(")"))
            {
                int d = 0, p = k;
                for (; p >= 0; p--) { if (t[p].O(")")) d++; else if (t[p].O("(")) { d--; if (d == 0) break; } }
                if (p < 0) return false;
                if (p > 0 && t[p - 1].T == TT.Word && t[p - 1].S.ToUpperInvariant() is string fn)
                {
                    if (fn == "ISNULL" || fn == "COALESCE") return IsStrGroup(p, k);
                    if (FuncCat(p - 1) == "char") return true;
                    if (fn != "IN" && fn != "AND" && fn != "OR" && fn != "SELECT" && fn != "WHERE") return false;
                }
                return IsStrGroup(p, k);
            }
            return false;
        }

        bool StrRight(int k)
        {
            if (k >= t.Count) return false;
            var x = t[k];
            if (x.T == TT.Str) return true;
            if (x.T == TT.Word && k + 1 < t.Count && t[k + 1].O("("))
            {
                string fn = x.S.ToUpperInvariant();
                int close = Lexer.Match(t, k + 1, t.Count);
                if (fn == "ISNULL" || fn == "COALESCE") return IsStrGroup(k + 1, close);
                return FuncCat(k) == "char";
            }
            if (x.IsName)
            {
                while (k + 2 < t.Count && t[k + 1].O(".") && t[k + 2].IsName) k += 2;
                return schema.ColCat(t[k].S) == "char";
            }
            if (x.T == TT.Var) return Fmt.Category(varType(x.S)) == "char";
            if (x.O("(")) return IsStrGroup(k, Lexer.Match(t, k, t.Count));
            return false;
        }

        bool TryFunc(int i, int e, StringBuilder sb, out int next)
        {
            string n = t[i].S.ToUpperInvariant();
            int open = i + 1, close = Lexer.Match(t, open, e);
            next = close + 1;
            var a = Lexer.Split(t, open + 1, close);
            string A(int x) => x < a.Count ? Sub(a[x].s, a[x].e) : "NULL";
            string Part(int x) => x < a.Count ? Lit(Lexer.Text(t, a[x].s, a[x].e).Trim('\'').ToLowerInvariant()) : "''";
            switch (n)
            {
                case "ISNULL": Emit(sb, "ifnull(" + A(0) + ", " + A(1) + ")"); return true;
                case "GETDATE": case "SYSDATETIME": Emit(sb, Fmt.NowExpr); return true;
                case "GETUTCDATE": case "SYSUTCDATETIME": Emit(sb, Fmt.UtcExpr); return true;
                case "NEWID": Emit(sb, Fmt.NewIdExpr); return true;
                case "LEN": Emit(sb, "length(rtrim(" + A(0) + "))"); return true;
                case "SUBSTRING": Emit(sb, "substr(" + A(0) + ", " + A(1) + ", " + A(2) + ")"); return true;
                // A third CHARINDEX argument, the start position SQL Server accepts, is ignored,
                // so the search always begins at the first character.
                case "CHARINDEX": Emit(sb, "instr(" + A(1) + ", " + A(0) + ")"); return true;
                case "LEFT": Emit(sb, "substr(" + A(0) + ", 1, " + A(1) + ")"); return true;
                case "RIGHT": Emit(sb, "substr(" + A(0) + ", -(" + A(1) + "))"); return true;
                case "YEAR": Emit(sb, "CAST(strftime('%Y', " + A(0) + ") AS INTEGER)"); return true;
                case "MONTH": Emit(sb, "CAST(strftime('%m', " + A(0) + ") AS INTEGER)"); return true;
                case "DAY": Emit(sb, "CAST(strftime('%d', " + A(0) + ") AS INTEGER)"); return true;
                case "DATEADD": Emit(sb, "dateadd(" + Part(0) + ", " + A(1) + ", " + DateArg(a, 2) + ")"); return true;
                case "DATEDIFF": Emit(sb, "datediff(" + Part(0) + ", " + DateArg(a, 1) + ", " + DateArg(a, 2) + ")"); return true;
                case "DATEPART": Emit(sb, "datepart(" + Part(0) + ", " + DateArg(a, 1) + ")"); return true;
                // IDENT_CURRENT's table argument is ignored and the last rowid inserted on this
                // connection is returned; SQL Server returns the last identity value generated for
                // the named table in any session.
                case "SCOPE_IDENTITY": case "IDENT_CURRENT": Emit(sb, "last_insert_rowid()"); return true;
                // DB_NAME with an id argument still returns the current database name, whereas SQL
                // Server returns the name of the database with that id.
                case "DB_NAME": Emit(sb, Lit(curDb)); return true;
                case "OBJECT_ID":
                    if (a.Count > 0 && a[0].e - a[0].s == 1 && t[a[0].s].T == TT.Str && ObjectId != null) { Emit(sb, ObjectId(t[a[0].s].S)); return true; }
                    return false;
                case "CONVERT":
                    if (a.Count < 2) return false;
                    Emit(sb, Convert(a[0].s, a[0].e, DateArg(a, 1), a.Count > 2 ? Lexer.Text(t, a[2].s, a[2].e) : null));
                    return true;
                case "CAST":
                    {
                        int d = 0;
                        for (int j = open + 1; j < close; j++)
                        {
                            if (t[j].O("(")) d++; else if (t[j].O(")")) d--;
                            else if (d == 0 && t[j].W("AS"))
                            {
                                string x = (j == open + 2 && t[open + 1].T == TT.Str) ? DateArgText(open + 1) : Sub(open + 1, j);
                                Emit(sb, Convert(j + 1, close, x, null));
                                return true;
                            }
                        }
                        return false;
                    }
            }
            return false;
        }

        // A date argument: a lone string literal is turned into the stored date form.
        string DateArg(List<(int s, int e)> a, int x)
        {
            if (x >= a.Count) return "NULL";
            if (a[x].e - a[x].s == 1 && t[a[x].s].T == TT.Str) return DateArgText(a[x].s);
            return Sub(a[x].s, a[x].e);
        }

        string DateArgText(int k)
        {
            var d = Fmt.ParseDate(t[k].S);
            return d != null ? Lit(Fmt.Date(d.Value)) : Lit(t[k].S);
        }

        // CONVERT(type, x[, style]) / CAST(x AS type) for the type tokens [ts,te).
        string Convert(int ts, int te, string x, string style)
        {
            string type = t[ts].S.ToLowerInvariant();
            string len = null; int scale = -1;
            if (ts + 1 < te && t[ts + 1].O("("))
            {
                var args = Lexer.Split(t, ts + 2, Lexer.Match(t, ts + 1, te));
                if (args.Count > 0) len = Lexer.Text(t, args[0].s, args[0].e);
                if (args.Count > 1 && int.TryParse(Lexer.Text(t, args[1].s, args[1].e), out int sc)) scale = sc;
            }
            if (CharTypes.Contains(type))
            {
                string r;
                string fmt = style == null ? null : style.Trim() switch
                {
                    "112" => "%Y%m%d", "111" => "%Y/%m/%d", "101" => "%m/%d/%Y", "103" => "%d/%m/%Y", "104" => "%d.%m.%Y",
                    "105" => "%d-%m-%Y", "108" => "%H:%M:%S", "120" or "20" => "%Y-%m-%d %H:%M:%S", "121" or "21" => "%Y-%m-%d %H:%M:%f",
                    "23" => "%Y-%m-%d", "126" => "%Y-%m-%dT%H:%M:%f", "102" => "%Y.%m.%d", "110" => "%m-%d-%Y", "114" => "%H:%M:%f",
                    _ => null
                };
                // Without a style, a datetime turned into text keeps the stored yyyy-MM-dd
                // HH:mm:ss.fff form, where SQL Server's default style gives mon dd yyyy hh:miAM.
                // Style 114 here puts a dot before the milliseconds, while SQL Server writes
                // hh:mi:ss:mmm with a colon.
                r = fmt != null ? "strftime('" + fmt + "', " + x + ")" : "CAST(" + x + " AS TEXT)";
                // A character type without a length is not cut, whereas SQL Server truncates CAST
                // or CONVERT to varchar without a length to 30 characters.
                if (len != null && int.TryParse(len, out int n)) r = "substr(" + r + ", 1, " + n + ")";
                return r;
            }
            switch (type)
            {
                case "date": return "normdate(" + x + ", 1)";
                case "datetime": case "smalldatetime": case "datetime2": case "datetimeoffset": return "normdate(" + x + ", 0)";
                // Text that is not a number becomes 0 under SQLite's CAST, where SQL Server raises
                // a conversion error.
                case "int": case "bigint": case "smallint": case "tinyint": return "CAST(" + x + " AS INTEGER)";
                // The strings 'true' and 'false' both give 0 here, since SQLite casts both to
                // integer 0; SQL Server converts 'TRUE' to 1.
                case "bit": return "(CAST(" + x + " AS INTEGER) <> 0)";
                case "decimal": case "numeric": case "money": case "smallmoney":
                    // Decimal and money values are computed as floating-point REAL rounded to the
                    // scale, not held as exact fixed-point numbers as in SQL Server.
                    return scale >= 0 ? "round(CAST(" + x + " AS REAL), " + scale + ")" : type.EndsWith("money") ? "round(CAST(" + x + " AS REAL), 4)" : "round(CAST(" + x + " AS REAL), 0)";
                case "float": case "real": return "CAST(" + x + " AS REAL)";
                case "uniqueidentifier": return "upper(" + x + ")";
                case "varbinary": case "binary": case "image": return "CAST(" + x + " AS BLOB)";
            }
            return x;
        }

        // ---- statements -------------------------------------------------------------

        public List<string> Statement(List<Tok> toks, int s, int e)
        {
            t = toks;
            var f = t[s];
            if (f.W("CREATE") && s + 1 < e && t[s + 1].W("TABLE")) return CreateTable(s, e);
            if (f.W("ALTER") && s + 1 < e && t[s + 1].W("TABLE")) return AlterTable(s, e);
            // TRUNCATE becomes a plain DELETE, so an INTEGER PRIMARY KEY AUTOINCREMENT column
            // keeps counting from its old high value; SQL Server's TRUNCATE TABLE resets the
            // identity to its seed.
            if (f.W("TRUNCATE") && s + 2 < e) return new List<string> { "DELETE FROM " + Sub(s + 2, e) };
            if (f.W("INSERT")) return new List<string> { Insert(s, e) };
            if (f.W("DELETE") && s + 1 < e && !t[s + 1].W("FROM")) return new List<string> { "DELETE FROM " + Sub(s + 1, e) };
            if (f.W("UPDATE")) return new List<string> { Update(s, e) };
            int v = s + 1;
            bool replace = f.W("ALTER");
            if (f.W("CREATE") && v + 1 < e && t[v].W("OR") && t[v + 1].W("ALTER")) { v += 2; replace = true; }
            if ((f.W("CREATE") || f.W("ALTER")) && v + 1 < e && t[v].W("VIEW"))
            {
                int asAt = v + 1;
                while (asAt < e && !t[asAt].W("AS")) asAt++;
                string name = Sub(v + 1, asAt);
                var r = new List<string> { "CREATE VIEW " + name + " AS " + Sub(asAt + 1, e) };
                if (replace) r.Insert(0, "DROP VIEW IF EXISTS " + name);
                return r;
            }
            return new List<string> { Sub(s, e) };
        }

        public string ObjName(int s, int e, out int next)
        {
            // reads a (multi-part) name starting at s; returns the object's own name
            var parts = new List<string>();
            int i = s;
            if (i < e && t[i].IsName) { parts.Add(t[i].S); i++; }
            while (i < e && t[i].O("."))
            {
                if (i + 1 < e && t[i + 1].IsName) { parts.Add(t[i + 1].S); i += 2; }
                else { parts.Add(""); i++; }
            }
            next = i;
            return parts.Count > 0 ? parts[parts.Count - 1] : "";
        }

        string Insert(int s, int e)
        {
            int i = s + 1;
            if (i < e && t[i].W("INTO")) i++;
            int nameStart = i;
            string table = ObjName(i, e, out i);
            string head = Sub(nameStart, i);
            TableInfo ti = null;
            schema.Tables.TryGetValue(table, out ti);
            var cols = new List<string>();
            int colEnd = i;
            if (i < e && t[i].O("("))
            {
                colEnd = Lexer.Match(t, i, e);
                foreach (var r in Lexer.Split(t, i + 1, colEnd)) cols.Add(t[r.e - 1].S);
                colEnd++;
            }
            else if (ti != null) cols = ti.Cols.Select(c => c.Name).ToList();
            // literal values for datetime / bit columns
            int v = colEnd;
            if (ti != null && v < e && t[v].W("VALUES"))
            {
                int j = v + 1;
                while (j < e && t[j].O("("))
                {
                    int m = Lexer.Match(t, j, e);
                    var vals = Lexer.Split(t, j + 1, m);
                    for (int x = 0; x < vals.Count && x < cols.Count; x++)
                    {
                        if (vals[x].e - vals[x].s != 1 || t[vals[x].s].T != TT.Str) continue;
                        var c = ti.Col(cols[x]);
                        string cat = c == null ? null : Fmt.Category(Schema.TSqlType(c.Decl));
                        if (cat == "datetime") t[vals[x].s].Force = "date";
                        else if (cat == "bit") t[vals[x].s].Force = "bit";
                    }
                    j = m + 1;
                    if (j < e && t[j].O(",")) j++;
                }
            }
            return "INSERT INTO " + head + (colEnd > i ? " " + Sub(i, colEnd) : "") + " " + Sub(colEnd, e);
        }

        // UPDATE t SET a.x = ... [FROM t [alias] JOIN ... ON ...] [WHERE ...]
        string Update(int s, int e)
        {
            int setAt = -1, fromAt = -1, whereAt = -1, d = 0;
            for (int i = s + 1; i < e; i++)
            {
                if (t[i].O("(")) d++; else if (t[i].O(")")) d--;
                else if (d == 0)
                {
                    if (setAt < 0 && t[i].W("SET")) setAt = i;
                    else if (setAt > 0 && fromAt < 0 && whereAt < 0 && t[i].W("FROM")) fromAt = i;
                    else if (setAt > 0 && whereAt < 0 && t[i].W("WHERE")) whereAt = i;
                }
            }
            if (setAt < 0) return Sub(s, e);
            int setEnd = fromAt > 0 ? fromAt : whereAt > 0 ? whereAt : e;
            var sets = new List<string>();
            foreach (var r in Lexer.Split(t, setAt + 1, setEnd))
            {
                int eq = r.s;
                while (eq < r.e && !t[eq].O("=") && !t[eq].O("+=") && !t[eq].O("-=")) eq++;
                if (eq >= r.e) { sets.Add(Sub(r.s, r.e)); continue; }
                string col = Q(t[eq - 1].S);
                // mark date / bit literals assigned to such columns
                if (eq + 2 == r.e && t[eq + 1].T == TT.Str)
                {
                    string cat = schema.ColCat(t[eq - 1].S);
                    if (cat == "datetime") t[eq + 1].Force = "date"; else if (cat == "bit") t[eq + 1].Force = "bit";
                }
                string rhs = Sub(eq + 1, r.e);
                if (t[eq].S == "+=") rhs = col + (StrRight(eq + 1) ? " || " : " + ") + "(" + rhs + ")";
                else if (t[eq].S == "-=") rhs = col + " - (" + rhs + ")";
                sets.Add(col + " = " + rhs);
            }
            string target = ObjName(s + 1, setAt, out _);
            string where = whereAt > 0 ? Sub(whereAt + 1, e) : null;
            if (fromAt < 0)
                return "UPDATE " + Sub(s + 1, setAt) + " SET " + string.Join(", ", sets) + (where != null ? " WHERE " + where : "");
            // FROM clause: find the target table (by name or alias) among the first table
            int fEnd = whereAt > 0 ? whereAt : e;
            int j = fromAt + 1;
            string firstTable = ObjName(j, fEnd, out int afterName);
            string firstText = Sub(j, afterName);
            string alias = null;
            int k = afterName;
            if (k < fEnd && t[k].W("AS")) k++;
            if (k < fEnd && t[k].IsName && !t[k].W("INNER") && !t[k].W("JOIN") && !t[k].W("LEFT") && !t[k].W("WITH")) { alias = t[k].S; k++; }
            if (k < fEnd && t[k].W("WITH") && k + 1 < fEnd && t[k + 1].O("(")) k = Lexer.Match(t, k + 1, fEnd) + 1;
            bool targetIsFirst = target.Equals(firstTable, StringComparison.OrdinalIgnoreCase) || (alias != null && target.Equals(alias, StringComparison.OrdinalIgnoreCase));
            if (!targetIsFirst)
                return "UPDATE " + Sub(s + 1, setAt) + " SET " + string.Join(", ", sets) + " FROM " + Sub(fromAt + 1, fEnd) + (where != null ? " WHERE " + where : "");
            string head = "UPDATE " + firstText + (alias != null ? " AS " + Q(alias) : "") + " SET " + string.Join(", ", sets);
            if (k >= fEnd) return head + (where != null ? " WHERE " + where : "");
            // [INNER] JOIN x [alias] ON cond [rest]: the first ON condition moves to WHERE
            if (t[k].W("INNER")) k++;
            if (t[k].O(",")) { return head + " FROM " + Sub(k + 1, fEnd) + (where != null ? " WHERE " + where : ""); }
            if (!t[k].W("JOIN")) return Sub(s, e);
            k++;
            int onAt = k; d = 0;
            while (onAt < fEnd && !(d == 0 && t[onAt].W("ON"))) { if (t[onAt].O("(")) d++; else if (t[onAt].O(")")) d--; onAt++; }
            int condEnd = onAt + 1; d = 0;
            while (condEnd < fEnd && !(d == 0 && (t[condEnd].W("JOIN") || t[condEnd].W("INNER") || t[condEnd].W("LEFT") || t[condEnd].W("RIGHT") || t[condEnd].W("CROSS")))) { if (t[condEnd].O("(")) d++; else if (t[condEnd].O(")")) d--; condEnd++; }
            string from = Sub(k, onAt) + (condEnd < fEnd ? " " + Sub(condEnd, fEnd) : "");
            string cond = Sub(onAt + 1, condEnd);
            return head + " FROM " + from + " WHERE (" + cond + ")" + (where != null ? " AND (" + where + ")" : "");
        }

        // ---- CREATE / ALTER TABLE --------------------------------------------------

        public class ColDef
        {
            public string Name, Type, Decl, Default;
            public bool NotNull, Pk, Identity, Unique;
            public long Seed = 1, Inc = 1;
            public string Extra = "";
        }

        ColDef ParseCol(int s, int e)
        {
            var c = new ColDef { Name = t[s].S };
            int i = s + 1;
            string type = i < e ? t[i].S.ToLowerInvariant() : "sql_variant";
            string args = "";
            i++;
            if (i < e && t[i].O("(")) { int m = Lexer.Match(t, i, e); args = "(" + Lexer.Text(t, i + 1, m).Replace(" ", "").ToLowerInvariant().Replace("max", "-1") + ")"; i = m + 1; }
            if (type == "as") { c.Type = "sql_variant"; c.Decl = ""; return c; }   // computed column: not supported, kept as plain column
            c.Type = type + args;
            string cat = Fmt.Category(type);
            bool dec = type == "decimal" || type == "numeric" || type == "money" || type == "smallmoney";
            c.Decl = dec ? type + " real" + args : type + args;
            while (i < e)
            {
                var k = t[i];
                if (k.W("IDENTITY"))
                {
                    c.Identity = true; i++;
                    if (i < e && t[i].O("("))
                    {
                        int m = Lexer.Match(t, i, e);
                        var a = Lexer.Split(t, i + 1, m);
                        if (a.Count == 2) { long.TryParse(Lexer.Text(t, a[0].s, a[0].e).Replace(" ", ""), out c.Seed); long.TryParse(Lexer.Text(t, a[1].s, a[1].e).Replace(" ", ""), out c.Inc); }
                        i = m + 1;
                    }
                }
                else if (k.W("NOT") && i + 1 < e && t[i + 1].W("NULL")) { c.NotNull = true; i += 2; }
                else if (k.W("NOT") && i + 2 < e && t[i + 1].W("FOR") && t[i + 2].W("REPLICATION")) i += 3;
                else if (k.W("NULL")) i++;
                else if (k.W("PRIMARY") && i + 1 < e && t[i + 1].W("KEY")) { c.Pk = true; i += 2; }
                else if (k.W("UNIQUE")) { c.Unique = true; i++; }
                else if (k.W("CONSTRAINT")) i += 2;
                else if (k.W("CLUSTERED") || k.W("NONCLUSTERED") || k.W("ROWGUIDCOL") || k.W("SPARSE") || k.W("ASC") || k.W("DESC")) i++;
                else if (k.W("COLLATE")) i += 2;
                else if (k.W("WITH") && i + 1 < e && t[i + 1].O("(")) i = Lexer.Match(t, i + 1, e) + 1;
                else if (k.W("ON") && i + 1 < e && t[i + 1].S.Equals("PRIMARY", StringComparison.OrdinalIgnoreCase)) i += 2;
                else if (k.W("DEFAULT"))
                {
                    int st = i + 1, en;
                    if (st < e && t[st].O("(")) en = Lexer.Match(t, st, e) + 1;
                    else if (st + 1 < e && t[st + 1].O("(")) en = Lexer.Match(t, st + 1, e) + 1;
                    else en = st + 1;
                    if (st < e && t[st].O("-")) en = st + 2;
                    for (int x = st; x < en; x++)
                        if (t[x].T == TT.Str) t[x].Force = cat == "bit" ? "bit" : cat == "datetime" ? "date" : null;
                    c.Default = Sub(st, en);
                    if (!c.Default.StartsWith("(")) c.Default = "(" + c.Default + ")";
                    i = en;
                }
                else if (k.W("REFERENCES") || k.W("CHECK") || k.W("FOREIGN"))
                {
                    int st = i; i++;
                    while (i < e && !t[i].W("CONSTRAINT") && !t[i].W("DEFAULT") && !t[i].W("NOT") && !t[i].W("NULL")) i++;
                    c.Extra += " " + Sub(st, i);
                }
                else i++;
            }
            return c;
        }

        public static string ColSql(ColDef c, string table, bool singlePk)
        {
            var sb = new StringBuilder(Q(c.Name));
            string cat = Fmt.Category(c.Type);
            // This AUTOINCREMENT column ignores Seed and Inc, because SQLite numbers it from 1 in
            // steps of 1, whereas SQL Server honours IDENTITY(seed, increment).
            if (c.Identity && c.Pk && singlePk) sb.Append(" INTEGER PRIMARY KEY AUTOINCREMENT");
            else
            {
                sb.Append(' ').Append(c.Identity ? c.Type.Split('(')[0] + " identity" : c.Decl);
                if (c.Pk && singlePk) sb.Append(" PRIMARY KEY");
                if (c.NotNull && !c.Identity) sb.Append(" NOT NULL");
            }
            if (c.Unique) sb.Append(" UNIQUE");
            if (c.Default != null) sb.Append(" DEFAULT ").Append(c.Default);
            if (cat == "char" || cat == "guid") sb.Append(" COLLATE NOCASE");
            sb.Append(c.Extra);
            return sb.ToString();
        }

        /// <summary>
        /// Each new identity is the current maximum plus Inc, or Seed when the table is empty (Seed
        /// - Inc + Inc). Deleting the highest rows therefore lets their values be handed out again,
        /// while SQL Server's identity counter does not go back.
        /// </summary>
        public static string IdentityTrigger(string table, ColDef c) =>
            $"CREATE TRIGGER {Q("__standin_identity_" + table)} AFTER INSERT ON {Q(table)} WHEN NEW.{Q(c.Name)} IS NULL BEGIN " +
            $"UPDATE {Q(table)} SET {Q(c.Name)} = (SELECT ifnull(max({Q(c.Name)}), {c.Seed - c.Inc}) + {c.Inc} FROM {Q(table)}) WHERE rowid = NEW.rowid; END";

        public static List<string> CreateTableSql(string table, List<ColDef> cols, List<string> pk, List<string> extras)
        {
            foreach (var c in cols) if (pk.Any(p => p.Equals(c.Name, StringComparison.OrdinalIgnoreCase))) c.Pk = true;
            var pkCols = cols.Where(c => c.Pk).ToList();
            bool single = pkCols.Count == 1;
            var items = cols.Select(c => ColSql(c, table, single)).ToList();
            if (pkCols.Count > 1) items.Add("PRIMARY KEY (" + string.Join(", ", pkCols.Select(c => Q(c.Name))) + ")");
            items.AddRange(extras);
            var r = new List<string> { "CREATE TABLE " + Q(table) + " (" + string.Join(", ", items) + ")" };
            foreach (var c in cols) if (c.Identity && !(c.Pk && single)) r.Add(IdentityTrigger(table, c));
            return r;
        }

        List<string> CreateTable(int s, int e)
        {
            int i = s + 2;
            string table = ObjName(i, e, out i);
            // Temporary #tables are refused with error 50000, while SQL Server creates them in
            // tempdb.
            if (table.StartsWith("#")) throw new SqlError(50000, "Temporary tables are not supported by this stand-in.");
            if (i >= e || !t[i].O("(")) throw new SqlError(102, "Incorrect syntax near '" + table + "'.");
            int m = Lexer.Match(t, i, e);
            var cols = new List<ColDef>();
            var pk = new List<string>();
            var extras = new List<string>();
            foreach (var r in Lexer.Split(t, i + 1, m))
            {
                int st = r.s;
                if (t[st].W("CONSTRAINT")) st += 2;
                if (t[st].W("PRIMARY") || t[st].W("UNIQUE") || t[st].W("FOREIGN") || t[st].W("CHECK"))
                {
                    if (t[st].W("PRIMARY"))
                    {
                        int o = st; while (o < r.e && !t[o].O("(")) o++;
                        int c = Lexer.Match(t, o, r.e);
                        foreach (var p in Lexer.Split(t, o + 1, c)) pk.Add(t[p.s].S);
                    }
                    else extras.Add(Sub(st, r.e));
                    continue;
                }
                cols.Add(ParseCol(st, r.e));
            }
            return CreateTableSql(table, cols, pk, extras);
        }

        // ALTER TABLE: ADD column(s) are returned as SQL; other changes are returned as "rebuild" requests.
        public List<(string kind, ColDef col, string target, List<string> cols)> Rebuilds = new List<(string, ColDef, string, List<string>)>();
        public string AlterTableName;

        List<string> AlterTable(int s, int e)
        {
            int i = s + 2;
            string table = ObjName(i, e, out i);
            AlterTableName = table;
            var r = new List<string>();
            if (i + 1 < e && t[i].W("WITH") && (t[i + 1].W("CHECK") || t[i + 1].W("NOCHECK"))) i += 2;
            if (i >= e) return r;
            if (t[i].W("ADD"))
            {
                foreach (var item in Lexer.Split(t, i + 1, e))
                {
                    int st = item.s;
                    if (t[st].W("COLUMN")) st++;
                    if (t[st].W("CONSTRAINT")) st += 2;
                    if (t[st].W("DEFAULT"))
                    {   // DEFAULT expr FOR col
                        int forAt = st + 1;
                        while (forAt < item.e && !t[forAt].W("FOR")) forAt++;
                        var cd = new ColDef { Default = Sub(st + 1, forAt) };
                        if (!cd.Default.StartsWith("(")) cd.Default = "(" + cd.Default + ")";
                        Rebuilds.Add(("default", cd, t[forAt + 1].S, null));
                    }
                    else if (t[st].W("PRIMARY"))
                    {
                        int o = st; while (o < item.e && !t[o].O("(")) o++;
                        int c = Lexer.Match(t, o, item.e);
                        Rebuilds.Add(("pk", null, null, Lexer.Split(t, o + 1, c).Select(p => t[p.s].S).ToList()));
                    }
                    else if (t[st].W("UNIQUE"))
                    {
                        int o = st; while (o < item.e && !t[o].O("(")) o++;
                        int c = Lexer.Match(t, o, item.e);
                        var cols = Lexer.Split(t, o + 1, c).Select(p => Q(t[p.s].S));
                        // This unique index lets many rows hold NULL in the columns, while a SQL
                        // Server UNIQUE constraint allows only one NULL.
                        r.Add("CREATE UNIQUE INDEX " + Q("UQ_" + table + "_" + string.Join("_", Lexer.Split(t, o + 1, c).Select(p => t[p.s].S))) + " ON " + Q(table) + " (" + string.Join(", ", cols) + ")");
                    }
                    else if (t[st].W("FOREIGN") || t[st].W("CHECK")) { /* not enforced by the stand-in */ }
                    else
                    {
                        var cd = ParseCol(st, item.e);
                        if (cd.Identity || cd.Pk || cd.Unique || (cd.Default != null && !IsConstDefault(cd.Default)))
                            Rebuilds.Add(("add", cd, null, null));
                        else
                            r.Add("ALTER TABLE " + Q(table) + " ADD COLUMN " + ColSql(cd, table, false));
                    }
                }
            }
            else if (t[i].W("ALTER") && i + 1 < e && t[i + 1].W("COLUMN"))
                Rebuilds.Add(("alter", ParseCol(i + 2, e), null, null));
            else if (t[i].W("DROP"))
            {
                int st = i + 1;
                if (t[st].W("COLUMN"))
                    foreach (var item in Lexer.Split(t, st + 1, e)) r.Add("ALTER TABLE " + Q(table) + " DROP COLUMN " + Q(t[item.s].S));
                // DROP CONSTRAINT: nothing to do
            }
            // NOCHECK/CHECK CONSTRAINT: nothing to do
            return r;
        }

        static bool IsConstDefault(string d) => Regex.IsMatch(d, @"^[\s(]*(-?\s*[\d.]+|'[^']*'|NULL)[\s)]*$", RegexOptions.IgnoreCase);
    }

    class SqlError : Exception
    {
        public int Number; public byte Class;
        public SqlError(int number, string msg, byte cls = 16) : base(msg) { Number = number; Class = cls; }
    }
}
