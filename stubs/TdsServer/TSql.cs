// Part of the SQL Server stand-in (see Program.cs): turns the T-SQL that TelreRio sends into SQLite statements.
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;

namespace TdsServer;

/// <summary>
/// Tokenizes a T-SQL batch, splits it into statements at semicolons or statement keywords, and
/// rewrites each one into SQLite syntax; Ddl does the same for a CREATE TABLE script with regular
/// expressions.
/// </summary>
enum Tk { Space, Word, Param, Str, Num, Sym }

record Token(Tk Kind, string Text)
{
    public bool Is(string w) => Kind == Tk.Word && Text.Equals(w, StringComparison.OrdinalIgnoreCase);
}

// One statement ready for SQLite: its text, the DONE "current command" code and whether it is only accepted (no-op).
record Stmt(string Sql, ushort CurCmd, bool NoOp);

static class TSql
{
    static readonly Regex Lex = new(@"\G(?:(?<sp>\s+|--[^\n]*|/\*.*?\*/)|(?<str>[Nn]?'(?:[^']|'')*')|(?<w>\[[^\]]*\]|""[^""]*""|[A-Za-z_#][\w#$]*)|(?<p>@@?[\w#$]+)|(?<n>\d+(?:\.\d*)?(?:[eE][-+]?\d+)?|\.\d+)|(?<sym><>|<=|>=|!=|\|\||.))", RegexOptions.Singleline | RegexOptions.Compiled);
    static readonly Regex DmyDate = new(@"^'(\d{1,2})/(\d{1,2})/(\d{4})(?: (\d{1,2}):(\d{2})(?::(\d{2}))?)?'$", RegexOptions.Compiled);
    static readonly HashSet<string> Starters = new(StringComparer.OrdinalIgnoreCase)
        { "SELECT", "INSERT", "UPDATE", "DELETE", "ALTER", "DBCC", "CREATE", "DROP", "TRUNCATE", "USE", "BEGIN", "COMMIT", "ROLLBACK" };

    public static List<Token> Tokenize(string sql)
    {
        var list = new List<Token>();
        for (var m = Lex.Match(sql); m.Success && m.Length > 0; m = m.NextMatch())
        {
            if (m.Groups["sp"].Success) list.Add(new Token(Tk.Space, " "));
            else if (m.Groups["str"].Success) list.Add(new Token(Tk.Str, m.Value.TrimStart('N', 'n')));
            else if (m.Groups["w"].Success) list.Add(new Token(Tk.Word, m.Value));
            else if (m.Groups["p"].Success) list.Add(new Token(Tk.Param, m.Value));
            else if (m.Groups["n"].Success) list.Add(new Token(Tk.Num, m.Value));
            else list.Add(new Token(Tk.Sym, m.Value));
        }
        return list;
    }

    static string Bare(string word) => word.Trim('[', ']', '"');

    // Splits a batch into statements (";" or a new statement keyword at depth 0) and translates each one.
    public static List<Stmt> Translate(string sql)
    {
        var stmts = new List<List<Token>>();
        var cur = new List<Token>();
        int depth = 0;
        foreach (var t in Tokenize(sql))
        {
            if (t.Kind == Tk.Space) { if (cur.Count > 0) cur.Add(t); continue; }
            if (t.Text == "(") depth++;
            if (t.Text == ")") depth--;
            if (depth == 0 && t.Text == ";") { Flush(); continue; }
            if (depth == 0 && t.Kind == Tk.Word && cur.Count > 0 && StartsStatement(t, cur)) Flush();
            cur.Add(t);
        }
        Flush();
        return stmts.Select(Convert).ToList();

        void Flush() { if (cur.Any(x => x.Kind != Tk.Space)) stmts.Add(cur); cur = new List<Token>(); }
    }

    static bool StartsStatement(Token t, List<Token> cur)
    {
        if (!Starters.Contains(t.Text)) return false;
        var sig = cur.Where(x => x.Kind != Tk.Space).ToList();
        var prev = sig[^1];
        if (prev.Is("ON") || prev.Is("WITH") || prev.Is("UNION") || prev.Is("ALL") || prev.Is("EXCEPT") || prev.Is("INTERSECT")) return false;
        if ((t.Is("ALTER") || t.Is("DROP")) && sig[0].Is("ALTER") && sig.Count <= 3) return false; // ALTER TABLE t ALTER/DROP COLUMN
        if (t.Is("SELECT") && sig[0].Is("INSERT") && !sig.Any(x => x.Is("VALUES"))) return false; // INSERT ... SELECT
        return true;
    }

    static Stmt Convert(List<Token> toks)
    {
        var sig = toks.Where(x => x.Kind != Tk.Space).ToList();
        string first = sig[0].Text.ToUpperInvariant();
        // SET, USE, DBCC, ALTER DATABASE and ALTER TABLE ... ALTER COLUMN are reported as done but
        // never run, whereas SQL Server carries them out, so SET options such as DATEFORMAT have
        // no effect here.
        bool noop = first is "DBCC" or "SET" or "USE"
            || (first == "ALTER" && sig.Count > 1 && sig[1].Is("DATABASE"))
            || (first == "ALTER" && sig.Any(x => x.Is("COLUMN")) && sig.Count(x => x.Is("ALTER")) > 1);
        ushort curCmd = first switch { "SELECT" => 0xC1, "INSERT" => 0xC3, "DELETE" => 0xC4, "UPDATE" => 0xC5, _ => 0 };
        if (noop) return new Stmt("", curCmd, true);

        var o = new List<Token>();
        for (int i = 0; i < toks.Count; i++)
        {
            var t = toks[i];
            int NextAt(int from) { for (int j = from; j < toks.Count; j++) if (toks[j].Kind != Tk.Space) return j; return toks.Count; }
            Token Prev() { for (int j = o.Count - 1; j >= 0; j--) if (o[j].Kind != Tk.Space) return o[j]; return null; }
            int nxAt = NextAt(i + 1);
            var nx = nxAt < toks.Count ? toks[nxAt] : null;
            if (t.Kind == Tk.Word && Bare(t.Text).Equals("dbo", StringComparison.OrdinalIgnoreCase) && nx?.Text == ".") { i = nxAt; continue; }
            if (t.Is("SCOPE_IDENTITY") || t.Kind == Tk.Param && t.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase))
            {
                // SQLite's last_insert_rowid() is per connection and gives 0 when nothing was
                // inserted, while SQL Server's SCOPE_IDENTITY is limited to the current scope and
                // gives NULL, and @@IDENTITY also counts inserts made by triggers.
                o.Add(new Token(Tk.Word, "last_insert_rowid()"));
                if (nx?.Text == "(") i = NextAt(nxAt + 1);          // skip "( )"
                continue;
            }
            if (t.Kind == Tk.Param && !t.Text.StartsWith("@@")) { o.Add(new Token(Tk.Param, t.Text.ToLowerInvariant())); continue; }
            // Literals like '3/4/2024' are always read day first, unlike SQL Server, where the
            // reading depends on the session's DATEFORMAT and language.
            if (t.Kind == Tk.Str) { o.Add(new Token(Tk.Str, DateLiteral(t.Text))); continue; }
            if (t.Text == "+")
            {
                var pv = Prev();
                if (pv != null && pv.Is("LIKE")) continue;                       // LIKE + '%' + @p
                if (pv?.Kind == Tk.Str || nx?.Kind == Tk.Str) { o.Add(new Token(Tk.Sym, "||")); continue; }
            }
            if (t.Is("TOP") && nx != null && (Prev()?.Is("SELECT") == true || Prev()?.Is("DISTINCT") == true))
            {
                // TOP (n) / TOP n: dropped here, LIMIT n added where this SELECT ends.
                string n = nx.Text;
                i = nxAt;
                if (nx.Text == "(") { int numAt = NextAt(nxAt + 1); n = toks[numAt].Text; i = NextAt(numAt + 1); }
                o.Add(new Token(Tk.Sym, "\u0001LIMIT " + n));     // marker, placed below
                continue;
            }
            o.Add(t);
        }
        PlaceLimits(o);
        if (first == "UPDATE") o = UpdateFrom(o);
        var sb = new StringBuilder();
        foreach (var t in o) sb.Append(t.Text);
        return new Stmt(sb.ToString().Trim(), curCmd, false);
    }

    // Moves each LIMIT marker to the end of its SELECT (the closing parenthesis of its level, or the statement's end).
    static void PlaceLimits(List<Token> o)
    {
        for (int i = 0; i < o.Count; i++)
        {
            if (!o[i].Text.StartsWith('\u0001')) continue;
            var lim = new Token(Tk.Sym, " " + o[i].Text[1..] + " ");
            o.RemoveAt(i);
            int depth = 0, j = i;
            for (; j < o.Count; j++)
            {
                if (o[j].Text == "(") depth++;
                else if (o[j].Text == ")") { if (depth == 0) break; depth--; }
            }
            o.Insert(j, lim);
        }
    }

    // T-SQL "UPDATE t SET ... FROM a JOIN t ON c WHERE w" -> SQLite "UPDATE t SET ... FROM a WHERE (c) AND (w)".
    static List<Token> UpdateFrom(List<Token> o)
    {
        var at = TopLevel(o);
        int set = at.FindIndex(i => o[i].Is("SET")), from = at.FindIndex(i => o[i].Is("FROM"));
        if (set < 0 || from < 0) return o;
        int where = at.FindIndex(from, i => o[i].Is("WHERE"));
        int fromAt = at[from], whereAt = where < 0 ? o.Count : at[where];
        string target = Bare(string.Concat(o.Skip(1).Take(at[set] - 1).Select(t => t.Text)).Trim());

        // from-clause: item0 (JOIN item ON cond)*
        var items = new List<Item> { new() };
        string kw = ""; int depth = 0;
        for (int i = fromAt + 1; i < whereAt; i++)
        {
            var t = o[i];
            if (t.Text == "(") depth++;
            if (t.Text == ")") depth--;
            if (depth == 0 && (t.Is("INNER") || t.Is("LEFT") || t.Is("RIGHT") || t.Is("FULL") || t.Is("OUTER") || t.Is("CROSS") || t.Is("JOIN")))
            {
                kw += t.Text.ToUpperInvariant() + " ";
                if (t.Is("JOIN")) { items.Add(new Item { Join = kw }); kw = ""; }
                continue;
            }
            if (depth == 0 && t.Is("ON")) { items[^1].Cond = new(); continue; }
            (items[^1].Cond ?? items[^1].Src).Add(t);
        }

        int k = items.FindIndex(it =>
        {
            var w = it.Src.Where(x => x.Kind != Tk.Space).ToList();
            return w.Count > 0 && (Bare(w[0].Text).Equals(target, StringComparison.OrdinalIgnoreCase) || Bare(w[^1].Text).Equals(target, StringComparison.OrdinalIgnoreCase));
        });
        if (k < 0) return o;
        var tw = items[k].Src.Where(x => x.Kind != Tk.Space && !x.Is("AS")).ToList();
        string alias = tw.Count > 1 ? Bare(tw[^1].Text) : null;
        List<Token> moved = k > 0 ? items[k].Cond : items.Count > 1 ? items[1].Cond : null;
        if (k == 0 && items.Count > 1) { items[1].Cond = null; items[1].Join = ""; }
        items.RemoveAt(k);

        var r = new List<Token>();
        void Add(string s) => r.Add(new Token(Tk.Sym, s));
        Add("UPDATE " + Bare(tw[0].Text) + (alias != null ? " AS " + alias : "") + " ");
        r.AddRange(o.Skip(at[set]).Take(fromAt - at[set]));
        if (items.Count > 0)
        {
            Add(" FROM ");
            foreach (var it in items)
            {
                if (it.Join != "") Add(" " + it.Join);
                r.AddRange(it.Src);
                if (it.Cond != null) { Add(" ON "); r.AddRange(it.Cond); }
            }
        }
        var conds = new List<List<Token>>();
        if (moved != null) conds.Add(moved);
        if (whereAt < o.Count) conds.Add(o.Skip(whereAt + 1).ToList());
        if (conds.Count > 0) Add(" WHERE " + string.Join(" AND ", conds.Select(c => "(" + string.Concat(c.Select(t => t.Text)) + ")")));
        return r;
    }

    class Item { public List<Token> Src = new(); public List<Token> Cond; public string Join = ""; }

    static List<int> TopLevel(List<Token> o)
    {
        var idx = new List<int>(); int depth = 0;
        for (int i = 0; i < o.Count; i++)
        {
            if (o[i].Text == "(") depth++;
            else if (o[i].Text == ")") depth--;
            else if (depth == 0 && o[i].Kind == Tk.Word) idx.Add(i);
        }
        return idx;
    }

    // 'dd/MM/yyyy' (SQL Server with DATEFORMAT dmy) -> the stored datetime text.
    static string DateLiteral(string lit)
    {
        var m = DmyDate.Match(lit);
        if (!m.Success) return lit;
        int G(int g) => m.Groups[g].Success ? int.Parse(m.Groups[g].Value) : 0;
        try { return "'" + Types.DateText(new DateTime(G(3), G(2), G(1), G(4), G(5), G(6))) + "'"; }
        catch (ArgumentOutOfRangeException) { return lit; }
    }

    // The schema script (T-SQL CREATE TABLE) for SQLite: identity keys, (MAX) lengths, case-insensitive text.
    public static string Ddl(string script)
    {
        var s = Regex.Replace(script, @"\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase);
        s = Regex.Replace(s, @"\bINT\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)\s+NOT\s+NULL", "INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL", RegexOptions.IgnoreCase);
        s = Regex.Replace(s, @",\s*CONSTRAINT\s+\[?\w+\]?\s+PRIMARY\s+KEY\s*\([^)]*\)", "", RegexOptions.IgnoreCase);
        s = Regex.Replace(s, @"\(\s*MAX\s*\)", "(2147483647)", RegexOptions.IgnoreCase);
        s = Regex.Replace(s, @"^\s*GO\s*$", "", RegexOptions.IgnoreCase | RegexOptions.Multiline);
        // SQLite's NOCASE folds only ASCII letters, so 'é' and 'É' compare as different, unlike
        // SQL Server's case-insensitive Latin1 collation.
        s = Regex.Replace(s, @"(?<=\]\s+)(N?VARCHAR|N?CHAR|N?TEXT)\b(\s*\(\s*\d+\s*\))?", "$0 COLLATE NOCASE", RegexOptions.IgnoreCase);
        return s;
    }
}
