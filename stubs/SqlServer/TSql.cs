// Stand-in for Microsoft SQL Server: T-SQL tokens, statement parsing and translation to SQLite SQL.
using System.Text;

namespace SqlServer;

enum K { Word, Str, Num, Var, Quoted, Op }

record Tok(K Kind, string Text)
{
    public string Up => Text.ToUpperInvariant();
    public bool Is(string w) => (Kind == K.Word || Kind == K.Op) && string.Equals(Text, w, StringComparison.OrdinalIgnoreCase);
    public string Name => Kind == K.Quoted ? Text.Substring(1, Text.Length - 2).Replace("]]", "]") : Text;
    public override string ToString() => Text;
}

/// <summary>A parsed statement: its tokens.</summary>
class Stmt
{
    public List<Tok> Toks = new();
}

static class TSql
{
    public static List<Tok> Lex(string s)
    {
        var r = new List<Tok>();
        int i = 0, n = s.Length;
        while (i < n)
        {
            char c = s[i];
            int st = i;
            if (char.IsWhiteSpace(c)) { i++; continue; }
            if (c == '-' && i + 1 < n && s[i + 1] == '-') { while (i < n && s[i] != '\n') i++; continue; }
            // A block comment ends at the first closing mark, so nested comments, which SQL Server
            // allows, end early. An unclosed one runs to the end of the text here, where SQL
            // Server reports an error.
            if (c == '/' && i + 1 < n && s[i + 1] == '*') { int e = s.IndexOf("*/", i + 2); i = e < 0 ? n : e + 2; continue; }
            // The N prefix is dropped, so Unicode and plain string literals become the same string
            // token, unlike SQL Server, where the prefix makes the literal nvarchar rather than
            // varchar.
            if ((c == 'N' || c == 'n') && i + 1 < n && s[i + 1] == '\'') { i++; st = i; c = '\''; }
            if (c == '\'' || c == '[' || c == '"')
            {
                char close = c == '[' ? ']' : c;
                i++;
                while (i < n) { if (s[i] == close) { if (i + 1 < n && s[i + 1] == close) i += 2; else break; } else i++; }
                i = Math.Min(i + 1, n);
                r.Add(new Tok(c == '\'' ? K.Str : K.Quoted, s.Substring(st, i - st)));
                continue;
            }
            if (c == '@')
            {
                i++; if (i < n && s[i] == '@') i++;
                while (i < n && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '#' || s[i] == '$')) i++;
                r.Add(new Tok(K.Var, s.Substring(st, i - st)));
                continue;
            }
            if (char.IsDigit(c) || (c == '.' && i + 1 < n && char.IsDigit(s[i + 1])))
            {
                if (c == '0' && i + 1 < n && (s[i + 1] == 'x' || s[i + 1] == 'X')) { i += 2; while (i < n && Uri.IsHexDigit(s[i])) i++; }
                else
                {
                    while (i < n && (char.IsDigit(s[i]) || s[i] == '.')) i++;
                    if (i + 1 < n && (s[i] == 'e' || s[i] == 'E') && (char.IsDigit(s[i + 1]) || s[i + 1] == '-' || s[i + 1] == '+')) { i += 2; while (i < n && char.IsDigit(s[i])) i++; }
                }
                r.Add(new Tok(K.Num, s.Substring(st, i - st)));
                continue;
            }
            if (char.IsLetter(c) || c == '_' || c == '#')
            {
                while (i < n && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '#' || s[i] == '$')) i++;
                r.Add(new Tok(K.Word, s.Substring(st, i - st)));
                continue;
            }
            string two = i + 1 < n ? s.Substring(i, 2) : "";
            if (two is "<>" or "!=" or ">=" or "<=" or "||" or "!<" or "!>" or "+=" or "-=") { r.Add(new Tok(K.Op, two)); i += 2; continue; }
            r.Add(new Tok(K.Op, c.ToString())); i++;
        }
        return r;
    }

    static readonly HashSet<string> Starts = new(StringComparer.OrdinalIgnoreCase) { "SELECT", "INSERT", "UPDATE", "DELETE", "SET", "CREATE" };

    /// <summary>Splits tokens into statements; T-SQL needs no semicolons between them.</summary>
    public static List<Stmt> Parse(List<Tok> t)
    {
        int i = 0;
        var list = new List<Stmt>();
        while (i < t.Count) { var s = ParseOne(t, ref i); if (s != null) list.Add(s); }
        return list;
    }

    static Stmt ParseOne(List<Tok> t, ref int i)
    {
        if (t[i].Is(";")) { i++; return null; }
        var st = new Stmt();
        string first = t[i].Up;
        bool whole = first == "CREATE" && i + 1 < t.Count && t[i + 1].Up is "PROC" or "PROCEDURE" or "VIEW";
        int d = 0, cases = 0; bool sawValues = false, sawSelect = false, sawSet = false;
        while (i < t.Count)
        {
            var k = t[i];
            if (!whole && d == 0 && st.Toks.Count > 0)
            {
                if (k.Is(";")) break;
                // A new statement starts only at one of the six words in Starts. Other statement
                // keywords, such as EXEC, IF or DROP, run on into the statement before them
                // instead of standing alone as in SQL Server.
                if (k.Kind == K.Word && cases == 0 && Starts.Contains(k.Text))
                {
                    string prev = st.Toks[^1].Up, u = k.Up;
                    bool cont = false;
                    if (u == "SELECT") cont = prev is "UNION" or "ALL" or "EXCEPT" or "INTERSECT" || (first == "INSERT" && !sawValues && !sawSelect);
                    else if (u == "SET") cont = first == "UPDATE" && !sawSet;
                    if (!cont) break;
                    if (u == "SELECT") sawSelect = true;
                    if (u == "SET") sawSet = true;
                }
            }
            if (k.Is("(")) d++; else if (k.Is(")")) d--;
            else if (k.Is("CASE")) cases++; else if (k.Is("END") && cases > 0) cases--;
            else if (k.Is("VALUES")) sawValues = true;
            st.Toks.Add(k);
            i++;
        }
        return st;
    }

    // ---- translation of one statement's tokens into SQLite text ----

    public static bool CharType(string ty) { ty = ty.ToLowerInvariant(); return ty.Contains("char") || ty.Contains("text") || ty == "sysname" || ty.Contains("xml"); }

    public static string Translate(List<Tok> src, Func<string, bool> stringVar)
    {
        var t = src;
        if (t.Count > 1 && t[0].Is("CREATE") && t[1].Is("TABLE")) t = CreateTable(t);
        var tr = new Tr { T = t, StringVar = stringVar };
        return tr.Run(0, t.Count) + tr.After(t.Count);
    }

    class Tr
    {
        public List<Tok> T;
        public Func<string, bool> StringVar;
        readonly Dictionary<int, string> before = new();
        public string After(int k) => before.TryGetValue(k, out var s) ? s : "";

        int Match(int open) { int d = 0; for (int j = open; j < T.Count; j++) { if (T[j].Is("(")) d++; else if (T[j].Is(")") && --d == 0) return j; } return T.Count - 1; }
        bool At(int k, string w) => k >= 0 && k < T.Count && T[k].Is(w);
        /// <summary>Whether the operand at k is text: a literal or a text variable.</summary>
        bool Stringy(int k)
        {
            if (k < 0 || k >= T.Count) return false;
            if (T[k].Kind == K.Str) return true;
            return T[k].Kind == K.Var && !T[k].Text.StartsWith("@@") && StringVar(T[k].Text);
        }

        public string Run(int from, int to)
        {
            var o = new StringBuilder();
            void Emit(string s) { if (o.Length > 0) o.Append(' '); o.Append(s); }
            for (int i = from; i < to; i++)
            {
                if (before.TryGetValue(i, out var ins)) o.Append(ins);
                var k = T[i]; string u = k.Up;
                bool call = At(i + 1, "(");
                if (k.Kind == K.Word || k.Kind == K.Quoted)
                {
                    // schema and database prefixes: dbo.X, db.dbo.X, db..X
                    if (At(i + 1, ".") && i + 2 < to && (T[i + 2].Name.Equals("dbo", StringComparison.OrdinalIgnoreCase) || T[i + 2].Is(".")) && At(i + 3, ".")) { i += 3; continue; }
                    if (k.Name.Equals("dbo", StringComparison.OrdinalIgnoreCase) && At(i + 1, ".")) { i++; continue; }
                }
                if (k.Kind == K.Var)
                {
                    Emit(u == "@@IDENTITY" ? "last_insert_rowid()" : k.Text.ToLowerInvariant());
                    continue;
                }
                if (k.Kind == K.Op && k.Text == "+" && (Stringy(i - 1) || Stringy(i + 1))) { Emit("||"); continue; }
                if (k.Kind != K.Word) { Emit(k.Text); continue; }
                if (u == "TOP" && i > 0 && T[i - 1].Is("SELECT"))
                {
                    int d = 0, e = i + 2;
                    for (; e < T.Count; e++) { if (T[e].Is("(")) d++; else if (T[e].Is(")") && --d < 0) break; else if (d == 0 && T[e].Is(";")) break; }
                    before[e] = (before.TryGetValue(e, out var b) ? b : "") + " LIMIT " + T[i + 1].Text;
                    i++; continue;
                }
                if (u is "ISNULL" && call) { Emit("ifnull"); continue; }
                if (u == "SCOPE_IDENTITY" && call) { Emit("last_insert_rowid()"); i = Match(i + 1); continue; }
                if (u == "CONVERT" && call)
                {
                    int m = Match(i + 1), c1 = Comma(i + 2, m);
                    string ty = string.Join("", T.Skip(i + 2).Take(c1 - i - 2).Select(x => x.Name));
                    int c2 = Comma(c1 + 1, m);
                    Emit("tsql_convert('" + ty + "', " + Run(c1 + 1, c2) + ", " + Run(c2 + 1, m) + ")");
                    i = m; continue;
                }
                Emit(k.Text);
            }
            return o.ToString();
        }

        int Comma(int from, int end)
        {
            int d = 0;
            for (int j = from; j < end; j++) { if (T[j].Is("(")) d++; else if (T[j].Is(")")) d--; else if (d == 0 && T[j].Is(",")) return j; }
            return end;
        }
    }

    /// <summary>CREATE TABLE: an IDENTITY column becomes INTEGER PRIMARY KEY AUTOINCREMENT, text columns compare NOCASE.</summary>
    static List<Tok> CreateTable(List<Tok> t)
    {
        int open = t.FindIndex(x => x.Is("("));
        if (open < 0) return t;
        var parts = new List<List<Tok>>(); var cur = new List<Tok>(); int d = 0, close = t.Count;
        for (int j = open + 1; j < t.Count; j++)
        {
            if (t[j].Is("(")) d++;
            else if (t[j].Is(")")) { if (d == 0) { close = j; break; } d--; }
            if (d == 0 && t[j].Is(",")) { parts.Add(cur); cur = new(); continue; }
            cur.Add(t[j]);
        }
        parts.Add(cur);
        var outp = new List<List<Tok>>();
        foreach (var p in parts)
        {
            if (p.Count == 0) continue;
            if (p.Any(x => x.Is("IDENTITY")))
            {
                // Only the column name is kept. The declared type, the IDENTITY seed and increment
                // and any other constraints are dropped, whereas SQL Server starts and steps the
                // identity by the given seed and increment.
                var q = new List<Tok> { p[0], new(K.Word, "INTEGER"), new(K.Word, "PRIMARY"), new(K.Word, "KEY"), new(K.Word, "AUTOINCREMENT") };
                outp.Add(q); continue;
            }
            var col = p.ToList();
            int ti = 1, te = 2;
            if (col.Count > 2 && col[2].Is("(")) { te = col.FindIndex(2, x => x.Is(")")) + 1; }
            string ty = string.Join("", col.Skip(ti).Take(te - ti).Select(x => x.Name)).ToLowerInvariant().Replace("(max)", "_max");
            col.RemoveRange(ti, te - ti); col.Insert(ti, new Tok(K.Word, ty));
            // SQLite's NOCASE folds only ASCII letters, so accented and other non-ASCII text
            // compares case-sensitively, unlike SQL Server's case-insensitive collations.
            if (CharType(ty)) col.AddRange(new[] { new Tok(K.Word, "COLLATE"), new Tok(K.Word, "NOCASE") });
            outp.Add(col);
        }
        var r = t.Take(open + 1).ToList();
        for (int j = 0; j < outp.Count; j++) { if (j > 0) r.Add(new Tok(K.Op, ",")); r.AddRange(outp[j]); }
        r.Add(new Tok(K.Op, ")"));
        return r;
    }
}
