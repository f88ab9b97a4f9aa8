// Part of the SQL Server stand-in (see Program.cs): rewrites the T-SQL that the program sends into
// MariaDB SQL. A tokenizer, a nesting of parentheses into groups, and a few rewrites per level.
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;

namespace SqlServerStandIn;

/// <summary>
/// Rewrites a T-SQL batch into MariaDB statements by matching token patterns rather than parsing
/// the grammar. Forms it does not match pass through as written, so T-SQL that SQL Server accepts
/// may reach MariaDB unchanged.
/// </summary>
enum TokenKind { Word, Str, Ident, Num, Var, Op, Comma, Dot, Semi, Group }

class Node
{
    public TokenKind Kind;
    public string Text;            // Str: the unquoted text; Ident: the unbracketed name
    public List<Node> Items;       // Group: what stands between the parentheses
    public bool FromBool;          // a Num that was written 'True' / 'False'
    public Node(TokenKind kind, string text, List<Node> items = null) { Kind = kind; Text = text; Items = items; }
    public bool Is(string word) => Kind == TokenKind.Word && string.Equals(Text, word, StringComparison.OrdinalIgnoreCase);
    public bool IsOp(string op) => Kind == TokenKind.Op && Text == op;
    public static Node W(string s) => new(TokenKind.Word, s);
    public static Node G(List<Node> items) => new(TokenKind.Group, "", items);
}

/// <summary>A MariaDB statement to run; Pre are SET statements that must run first.</summary>
class Stmt
{
    public string Sql;
    public string Kind;            // select, call, insert, update, delete, set, none
    public List<string> Pre = new();
}

record ProcParam(string Name, string Mode, string DataType);

/// <summary>An error reported to the client as SQL Server would report it.</summary>
class SqlError : Exception
{
    public int Number;
    public SqlError(int number, string message) : base(message) { Number = number; }
}

class Translator
{
    static readonly HashSet<string> Keywords = new(StringComparer.OrdinalIgnoreCase) {
        "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "AS", "ON", "THEN", "ELSE", "WHEN", "END", "CASE",
        "IN", "LIKE", "BETWEEN", "IS", "ORDER", "GROUP", "BY", "HAVING", "DESC", "ASC", "SET", "VALUES",
        "INTO", "JOIN", "LEFT", "RIGHT", "INNER", "OUTER", "CROSS", "FULL", "UNION", "ALL", "DISTINCT",
        "TOP", "LIMIT", "INSERT", "UPDATE", "DELETE", "EXISTS", "ESCAPE", "EXEC", "EXECUTE", "DECLARE" };
    static readonly HashSet<string> OtherStatements = new(StringComparer.OrdinalIgnoreCase) {
        "WITH", "CREATE", "DROP", "ALTER", "TRUNCATE", "USE", "IF", "BEGIN", "COMMIT", "ROLLBACK", "PRINT", "CALL", "SHOW" };
    static readonly Regex DateTimeLiteral = new(@"^(\d{4})(\d{2})(\d{2})(?:\s+(\d{1,2}):(\d{1,2})(?::(\d{1,2})(?:\.(\d{1,3}))?)?)?$");

    readonly Func<string, List<ProcParam>> procParams;
    public Translator(Func<string, List<ProcParam>> procParams) { this.procParams = procParams; }

    public List<Stmt> Translate(string batch)
    {
        var result = new List<Stmt>();
        foreach (var s in Split(Nest(Tokenize(batch))))
        {
            var first = s[0];
            Stmt st;
            if (first.Is("EXEC") || first.Is("EXECUTE") || (result.Count == 0 && BareProc(first)))
                st = Exec(s);
            else if (first.Is("DECLARE"))
                st = Declare(s);
            else if (first.Is("SET") && (s.Count < 2 || s[1].Kind != TokenKind.Var))
                st = new Stmt { Kind = "none" };  // SET NOCOUNT ON and other session options
            else
                st = new Stmt { Sql = Emit(Level(s)), Kind = first.Text.ToLowerInvariant() };
            result.Add(st);
        }
        return result;
    }

    /// <summary>A batch may start with a procedure's name alone: SpX @a=...</summary>
    static bool BareProc(Node n) => n.Kind is TokenKind.Word or TokenKind.Ident && !Keywords.Contains(n.Text) && !OtherStatements.Contains(n.Text);

    // ---- tokens -------------------------------------------------------------------------------

    static List<Node> Tokenize(string s)
    {
        var list = new List<Node>();
        int i = 0;
        while (i < s.Length)
        {
            char c = s[i];
            if (char.IsWhiteSpace(c)) { i++; continue; }
            if (c == '-' && At(s, i + 1) == '-') { while (i < s.Length && s[i] != '\n') i++; continue; }
            if (c == '/' && At(s, i + 1) == '*') { int e = s.IndexOf("*/", i + 2); i = e < 0 ? s.Length : e + 2; continue; }
            // The N prefix is skipped, so N'x' is read as a plain string, whereas SQL Server types
            // it as nvarchar.
            if ((c == 'N' || c == 'n') && At(s, i + 1) == '\'') { i++; c = '\''; }
            if (c == '\'' || c == '[' || c == '"')
            {
                char close = c == '[' ? ']' : c;
                var sb = new StringBuilder();
                i++;
                while (true)
                {
                    if (i >= s.Length) throw new SqlError(105, "Unclosed quotation mark after the character string '" + sb + "'.");
                    if (s[i] == close) { if (At(s, i + 1) == close) { sb.Append(close); i += 2; continue; } i++; break; }
                    sb.Append(s[i++]);
                }
                list.Add(new Node(c == '\'' ? TokenKind.Str : TokenKind.Ident, sb.ToString()));
                continue;
            }
            int start = i;
            if (char.IsDigit(c) || (c == '.' && char.IsDigit(At(s, i + 1))))
            {
                while (i < s.Length && (char.IsDigit(s[i]) || s[i] == '.')) i++;
                if (i < s.Length && (s[i] == 'e' || s[i] == 'E') && (char.IsDigit(At(s, i + 1)) || "+-".Contains(At(s, i + 1)))) { i += 2; while (i < s.Length && char.IsDigit(s[i])) i++; }
                list.Add(new Node(TokenKind.Num, s[start..i]));
                continue;
            }
            if (c == '@' || char.IsLetter(c) || c == '_' || c == '#')
            {
                i++;
                while (i < s.Length && (char.IsLetterOrDigit(s[i]) || s[i] is '_' or '@' or '#' or '$')) i++;
                list.Add(new Node(c == '@' ? TokenKind.Var : TokenKind.Word, s[start..i]));
                continue;
            }
            i++;
            switch (c)
            {
                case '(': list.Add(new Node(TokenKind.Op, "(")); break;
                case ')': list.Add(new Node(TokenKind.Op, ")")); break;
                case ',': list.Add(new Node(TokenKind.Comma, ",")); break;
                case '.': list.Add(new Node(TokenKind.Dot, ".")); break;
                case ';': list.Add(new Node(TokenKind.Semi, ";")); break;
                default:
                    string op = c.ToString();
                    if ("<>!".Contains(c) && i < s.Length && "=<>".Contains(s[i]) && !(c == '>' && s[i] != '=')) op += s[i++];
                    list.Add(new Node(TokenKind.Op, op));
                    break;
            }
        }
        return list;
    }

    static char At(string s, int i) => i < s.Length ? s[i] : '\0';

    /// <summary>Puts what stands between parentheses into Group nodes.</summary>
    static List<Node> Nest(List<Node> tokens)
    {
        var stack = new Stack<List<Node>>();
        var cur = new List<Node>();
        foreach (var t in tokens)
        {
            if (t.IsOp("(")) { stack.Push(cur); cur = new List<Node>(); }
            else if (t.IsOp(")"))
            {
                if (stack.Count == 0) throw new SqlError(102, "Incorrect syntax near ')'.");
                var g = Node.G(cur);
                cur = stack.Pop();
                cur.Add(g);
            }
            else cur.Add(t);
        }
        if (stack.Count > 0) throw new SqlError(102, "Incorrect syntax near '('.");
        return cur;
    }

    /// <summary>T-SQL needs no separators: a batch is split at ';' and where a statement starts (Exec,
    /// Declare, Insert, Update, Delete anywhere; Select unless it belongs to an Insert or a Union).</summary>
    static List<List<Node>> Split(List<Node> level)
    {
        var all = new List<List<Node>>();
        var cur = new List<Node>();
        foreach (var t in level)
        {
            bool execLike = cur.Count > 0 && (cur[0].Is("EXEC") || cur[0].Is("EXECUTE") || cur[0].Is("DECLARE") || (all.Count == 0 && BareProc(cur[0])));
            bool select = t.Is("SELECT") && cur.Count > 0 && !cur[0].Is("INSERT") && !cur[^1].Is("UNION") && !cur[^1].Is("ALL") && !cur[^1].Is("EXCEPT") && !cur[^1].Is("INTERSECT");
            if (t.Kind == TokenKind.Semi || (cur.Count > 0 && (t.Is("EXEC") || t.Is("EXECUTE") || t.Is("DECLARE") || t.Is("INSERT") || t.Is("UPDATE") || t.Is("DELETE")
                || select || (execLike && t.Is("SET")))))
            {
                if (cur.Count > 0) all.Add(cur);
                cur = new List<Node>();
                if (t.Kind == TokenKind.Semi) continue;
            }
            cur.Add(t);
        }
        if (cur.Count > 0) all.Add(cur);
        return all;
    }

    static List<List<Node>> SplitCommas(List<Node> items)
    {
        var parts = new List<List<Node>> { new() };
        foreach (var n in items)
            if (n.Kind == TokenKind.Comma) parts.Add(new List<Node>()); else parts[^1].Add(n);
        return parts;
    }

    static List<Node> JoinCommas(IEnumerable<List<Node>> parts)
    {
        var list = new List<Node>();
        foreach (var p in parts) { if (list.Count > 0) list.Add(new Node(TokenKind.Comma, ",")); list.AddRange(p); }
        return list;
    }

    public static string Emit(List<Node> items)
    {
        var sb = new StringBuilder();
        Node prev = null;
        foreach (var n in items)
        {
            if (prev != null && n.Kind != TokenKind.Dot && prev.Kind != TokenKind.Dot && n.Kind != TokenKind.Comma
                && !(n.Kind == TokenKind.Group && prev.Kind is TokenKind.Word or TokenKind.Ident))
                sb.Append(' ');
            sb.Append(n.Kind switch
            {
                TokenKind.Str => "'" + n.Text.Replace("'", "''") + "'",
                TokenKind.Ident => "`" + n.Text.Replace("`", "``") + "`",
                TokenKind.Group => "(" + Emit(n.Items) + ")",
                _ => n.Text
            });
            prev = n;
        }
        return sb.ToString();
    }

    // ---- expressions ---------------------------------------------------------------------------

    /// <summary>Translates one level (a statement or the inside of a group), inner groups first.</summary>
    List<Node> Level(List<Node> items)
    {
        var l = new List<Node>();
        for (int i = 0; i < items.Count; i++)
        {
            var n = items[i];
            var next = i + 1 < items.Count ? items[i + 1] : null;
            if (n.Kind == TokenKind.Group) { l.Add(Node.G(Level(n.Items))); continue; }
            // dbo.X -> X
            if ((n.Is("dbo") || (n.Kind == TokenKind.Ident && n.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase))) && next?.Kind == TokenKind.Dot) { i++; continue; }
            // sys.columns -> the same columns from information_schema
            if (n.Is("sys") && next?.Kind == TokenKind.Dot && i + 2 < items.Count && items[i + 2].Is("columns"))
            {
                // object_id holds the table name as text here, while SQL Server's sys.columns
                // gives an int object ID.
                l.Add(Node.G(Nest(Tokenize("SELECT COLUMN_NAME AS name, TABLE_NAME AS object_id, ORDINAL_POSITION AS column_id FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() ORDER BY TABLE_NAME, ORDINAL_POSITION"))));
                l.Add(Node.W("AS")); l.Add(Node.W("sys_columns"));
                i += 2;
                continue;
            }
            if (n.Kind == TokenKind.Str)
            {
                if (n.Text.Equals("True", StringComparison.OrdinalIgnoreCase) || n.Text.Equals("False", StringComparison.OrdinalIgnoreCase))
                    l.Add(new Node(TokenKind.Num, n.Text.Length == 4 ? "1" : "0") { FromBool = true });
                else
                    l.Add(new Node(TokenKind.Str, DateText(n.Text) ?? n.Text));
                continue;
            }
            if (n.Kind == TokenKind.Word && next?.Kind == TokenKind.Group)
            {
                var inner = Level(next.Items);
                var f = Function(n.Text.ToUpperInvariant(), SplitCommas(inner));
                if (f != null) l.AddRange(f); else { l.Add(n); l.Add(Node.G(inner)); }
                i++;
                continue;
            }
            l.Add(n);
        }
        return Selects(Concat(l));
    }

    /// <summary>T-SQL functions that MariaDB writes otherwise; null when the call stays as it is.</summary>
    static List<Node> Function(string name, List<List<Node>> args)
    {
        switch (name)
        {
            case "ISNULL" when args.Count == 2:
                // The result keeps the first argument's type, as in SQL Server: IsNull(bitColumn, 'True')
                // stays a bit, IsNull(Max(ID)+1, '1') a number.
                if (args[1] is [{ FromBool: true } b]) args[1] = new List<Node> { Node.W("FBit"), Node.G(new List<Node> { b }) };
                else if (args[1] is [{ Kind: TokenKind.Str } s] && Regex.IsMatch(s.Text, @"^-?\d+(\.\d+)?$")) args[1] = new List<Node> { new(TokenKind.Num, s.Text) };
                return new List<Node> { Node.W("IFNULL"), Node.G(JoinCommas(args)) };
            case "GETDATE":
                return new List<Node> { Node.W("NOW"), Node.G(new List<Node> { new(TokenKind.Num, "3") }) };
            case "DATALENGTH":
                return new List<Node> { Node.W("LENGTH"), Node.G(JoinCommas(args)) };
            case "LEN":
                // SQL Server's LEN ignores trailing spaces and CHAR_LENGTH counts them, so Len('ab
                // ') gives 2 there and 3 here.
                return new List<Node> { Node.W("CHAR_LENGTH"), Node.G(JoinCommas(args)) };
            case "OBJECT_ID" when args is [[{ Kind: TokenKind.Str } s]]:
                // Gives the bare object name as a string, where SQL Server gives an int ID. It
                // also gives no NULL for an object that does not exist.
                return new List<Node> { new(TokenKind.Str, s.Text.Split('.')[^1].Trim('[', ']')) };
            case "CONVERT" when args.Count >= 2:
                // The third argument of CONVERT, the style, is ignored here, unlike SQL Server,
                // which formats dates and numbers by it.
                return CastTo(args[1], args[0]);
            case "CAST" when args.Count == 1:
                int asAt = args[0].FindLastIndex(x => x.Is("AS"));
                return asAt < 0 ? null : CastTo(args[0].GetRange(0, asAt), args[0].GetRange(asAt + 1, args[0].Count - asAt - 1));
            case "DATEDIFF" when args.Count == 3:
                string unit = Emit(args[0]).ToLowerInvariant();
                if (unit is "dd" or "d" or "day")
                    return new List<Node> { Node.W("DATEDIFF"), Node.G(JoinCommas(new[] { args[2], args[1] })) };
                // TIMESTAMPDIFF counts whole units elapsed, while SQL Server counts boundaries
                // crossed. In years, 2020-12-31 to 2021-01-01 is 1 there and 0 here. Units not
                // listed, such as quarter or ms, are taken as seconds.
                string u = unit switch { "yy" or "yyyy" or "year" => "YEAR", "mm" or "m" or "month" => "MONTH", "wk" or "ww" or "week" => "WEEK", "hh" or "hour" => "HOUR", "mi" or "n" or "minute" => "MINUTE", _ => "SECOND" };
                return new List<Node> { Node.W("TIMESTAMPDIFF"), Node.G(JoinCommas(new[] { new List<Node> { Node.W(u) }, args[1], args[2] })) };
        }
        return null;
    }

    /// <summary>Convert / Cast: to bit through FBit (so the result is typed BIT), else CAST with MariaDB's type.</summary>
    static List<Node> CastTo(List<Node> expr, List<Node> type)
    {
        string t = type.Count > 0 ? type[0].Text.ToLowerInvariant() : "";
        if (t == "bit") return new List<Node> { Node.W("FBit"), Node.G(expr) };
        var size = type.Count > 1 && type[1].Kind == TokenKind.Group ? type[1] : null;
        List<Node> target = t switch
        {
            "int" or "integer" or "bigint" or "smallint" or "tinyint" => new() { Node.W("SIGNED") },
            "decimal" or "numeric" => size == null ? new() { Node.W("DECIMAL"), Node.G(Tokenize("18,0")) } : new() { Node.W("DECIMAL"), size },
            "money" or "smallmoney" => new() { Node.W("DECIMAL"), Node.G(Tokenize("19,4")) },
            "float" or "real" => new() { Node.W("DOUBLE") },
            "datetime" or "smalldatetime" or "datetime2" => new() { Node.W("DATETIME"), Node.G(Tokenize("3")) },
            "date" => new() { Node.W("DATE") },
            "time" => new() { Node.W("TIME") },
            "varbinary" or "binary" or "image" => new() { Node.W("BINARY") },
            _ => size != null && size.Items.Count == 1 && size.Items[0].Kind == TokenKind.Num ? new() { Node.W("CHAR"), size } : new() { Node.W("CHAR") }
        };
        var inner = new List<Node>(expr) { Node.W("AS") };
        inner.AddRange(target);
        return new List<Node> { Node.W("CAST"), Node.G(inner) };
    }

    /// <summary>'yyyyMMdd H:m:s[.fff]' (MariaDB reads only the date of it) as 'yyyy-MM-dd HH:mm:ss.fff'; null for other text.</summary>
    static string DateText(string s, bool dateOnlyToo = false)
    {
        var m = DateTimeLiteral.Match(s.Trim());
        if (!m.Success || (!m.Groups[4].Success && !dateOnlyToo)) return null;
        if (!DateTime.TryParseExact(m.Groups[1].Value + m.Groups[2].Value + m.Groups[3].Value, "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, out var d)) return null;
        int G(int g) => m.Groups[g].Success ? int.Parse(m.Groups[g].Value) : 0;
        int ms = m.Groups[7].Success ? int.Parse(m.Groups[7].Value.PadRight(3, '0')) : 0;
        if (G(4) > 23 || G(5) > 59 || G(6) > 59) return null;
        return d.AddHours(G(4)).AddMinutes(G(5)).AddSeconds(G(6)).AddMilliseconds(ms).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);
    }

    /// <summary>a + ' - ' + b: a + between operands of which one is a string literal becomes CONCAT(...).</summary>
    static List<Node> Concat(List<Node> l)
    {
        var result = new List<Node>();
        var seg = new List<Node>();
        void Flush()
        {
            var ops = new List<List<Node>> { new() };
            foreach (var n in seg) if (n.IsOp("+")) ops.Add(new List<Node>()); else ops[^1].Add(n);
            // Only runs that contain a string literal become CONCAT. Two text columns joined by +
            // keep the +, which MariaDB evaluates as numeric addition, while SQL Server joins the
            // text.
            if (ops.Count > 1 && ops.All(o => o.Count > 0) && ops.Any(o => o.Any(n => n.Kind == TokenKind.Str)))
                result.AddRange(new[] { Node.W("CONCAT"), Node.G(JoinCommas(ops)) });
            else
                result.AddRange(seg);
            seg.Clear();
        }
        foreach (var n in l)
        {
            bool boundary = n.Kind is TokenKind.Comma or TokenKind.Semi || (n.Kind == TokenKind.Op && !"+-*/%".Contains(n.Text)) || (n.Kind == TokenKind.Word && Keywords.Contains(n.Text));
            if (boundary) { Flush(); result.Add(n); } else seg.Add(n);
        }
        Flush();
        return result;
    }

    /// <summary>In each SELECT of the level: Top(n) -> LIMIT n, 'Alias'=expr / Alias=expr -> expr AS `Alias`, a later * -> T.*.</summary>
    static List<Node> Selects(List<Node> l)
    {
        for (int i = 0; i < l.Count; i++)
        {
            if (!l[i].Is("SELECT")) continue;
            int end = l.FindIndex(i + 1, n => n.Is("UNION") || n.Is("EXCEPT") || n.Is("INTERSECT"));
            if (end < 0) end = l.Count;
            int j = i + 1;
            if (j < end && (l[j].Is("DISTINCT") || l[j].Is("ALL"))) j++;
            List<Node> limit = null;
            if (j + 1 < end && l[j].Is("TOP") && l[j + 1].Kind is TokenKind.Group or TokenKind.Num)
            {
                limit = l[j + 1].Kind == TokenKind.Group ? l[j + 1].Items : new List<Node> { l[j + 1] };
                l.RemoveRange(j, 2);
                end -= 2;
            }
            int listEnd = l.FindIndex(j, end - j, n => n.Is("FROM") || n.Is("WHERE") || n.Is("GROUP") || n.Is("ORDER") || n.Is("HAVING") || n.Is("INTO"));
            if (listEnd < 0) listEnd = end;
            string table = null;
            if (listEnd < end && l[listEnd].Is("FROM") && listEnd + 1 < end)
            {
                int t = listEnd + 1;
                while (t + 2 < end && l[t + 1].Kind == TokenKind.Dot) t += 2;
                if (l[t].Kind is TokenKind.Word or TokenKind.Ident) table = l[t].Text;
                if (t + 1 < end && l[t + 1].Is("AS") && t + 2 < end) table = l[t + 2].Text;
                else if (t + 1 < end && l[t + 1].Kind is TokenKind.Word or TokenKind.Ident && !Keywords.Contains(l[t + 1].Text)) table = l[t + 1].Text;
            }
            var items = SplitCommas(l.GetRange(j, listEnd - j));
            for (int k = 0; k < items.Count; k++)
            {
                var it = items[k];
                if (it.Count >= 3 && it[1].IsOp("=") && (it[0].Kind is TokenKind.Str or TokenKind.Ident || (it[0].Kind == TokenKind.Word && !Keywords.Contains(it[0].Text))))
                    items[k] = it.Skip(2).Append(Node.W("AS")).Append(new Node(TokenKind.Ident, it[0].Text)).ToList();
                else if (it.Count >= 2 && it[^2].Is("AS") && it[^1].Kind == TokenKind.Str)
                    it[^1] = new Node(TokenKind.Ident, it[^1].Text);
                else if (k > 0 && it is [{ Kind: TokenKind.Op, Text: "*" }] && table != null)
                    items[k] = new List<Node> { new(TokenKind.Ident, table), new(TokenKind.Dot, "."), it[0] };
            }
            var list = JoinCommas(items);
            l.RemoveRange(j, listEnd - j);
            l.InsertRange(j, list);
            end += list.Count - (listEnd - j);
            if (limit != null) { l.Insert(end, Node.W("LIMIT")); l.InsertRange(end + 1, limit); }
        }
        return l;
    }

    // ---- Exec and Declare ----------------------------------------------------------------------

    /// <summary>Exec SpX @a='..', @b=.. (or bare SpX ..., or positional values) -> CALL SpX(...) with the
    /// arguments in the order the procedure declares them, NULL for those left out.</summary>
    Stmt Exec(List<Node> s)
    {
        int i = s[0].Is("EXEC") || s[0].Is("EXECUTE") ? 1 : 0;
        if (i + 1 < s.Count && s[i].Kind == TokenKind.Var && s[i + 1].IsOp("=")) i += 2;  // Exec @ret = SpX
        string name = null;
        while (i < s.Count && s[i].Kind is TokenKind.Word or TokenKind.Ident)
        {
            name = s[i].Text;
            i++;
            if (i < s.Count && s[i].Kind == TokenKind.Dot) i++; else break;
        }
        if (name == null) throw new SqlError(102, "Incorrect syntax near 'Exec'.");
        var decl = procParams(name) ?? throw new SqlError(2812, $"Could not find stored procedure '{name}'.");
        var named = new Dictionary<string, List<Node>>(StringComparer.OrdinalIgnoreCase);
        var positional = new List<List<Node>>();
        if (i < s.Count)
            foreach (var a in SplitCommas(s.GetRange(i, s.Count - i)))
            {
                var arg = a.Where(n => !n.Is("OUTPUT") && !n.Is("OUT")).ToList();
                if (arg.Count >= 2 && arg[0].Kind == TokenKind.Var && arg[1].IsOp("="))
                    named[arg[0].Text.Substring(1).Trim()] = arg.Skip(2).ToList();
                else if (arg.Count > 0)
                    positional.Add(arg);
            }
        foreach (var n in named.Keys)
            if (!decl.Any(p => Matches(p.Name, n)))
                throw new SqlError(8145, $"@{n} is not a parameter for procedure {name}.");
        if (positional.Count > decl.Count)
            throw new SqlError(8144, $"Procedure or function {name} has too many arguments specified.");
        var st = new Stmt { Kind = "call" };
        var args = new List<List<Node>>();
        for (int k = 0; k < decl.Count; k++)
        {
            var p = decl[k];
            var v = named.FirstOrDefault(x => Matches(p.Name, x.Key)).Value ?? (k < positional.Count ? positional[k] : null);
            // A parameter left out is passed as NULL. SQL Server instead uses the parameter's
            // default, or raises error 201 when it has none.
            var value = v == null || v.Count == 0 ? new List<Node> { Node.W("NULL") } : Value(v, p.DataType);
            if (p.Mode != "IN" && !(value is [{ Kind: TokenKind.Var }]))
            {
                // MariaDB takes only variables for OUT / INOUT arguments.
                st.Pre.Add($"SET @_{p.Name} = {Emit(value)}");
                value = new List<Node> { new(TokenKind.Var, "@_" + p.Name) };
            }
            args.Add(value);
        }
        st.Sql = "CALL " + Emit(new List<Node> { new(TokenKind.Ident, name), Node.G(JoinCommas(args)) });
        return st;
    }

    /// <summary>p_Name (002_VELLETEC/db/01_00_convenciones.sql) stands for the client's @Name.</summary>
    public static bool Matches(string declared, string sent)
    {
        sent = sent.Trim().TrimStart('@');
        return declared.Equals("p_" + sent, StringComparison.OrdinalIgnoreCase) || declared.Equals(sent, StringComparison.OrdinalIgnoreCase);
    }

    /// <summary>An argument of Exec: a quoted value is converted to the declared type.</summary>
    List<Node> Value(List<Node> v, string dataType)
    {
        if (v is [{ Kind: TokenKind.Str } s])
        {
            object c = Convert(s.Text, dataType);
            return new List<Node> {
                c == null ? Node.W("NULL")
                : c is decimal d ? new Node(TokenKind.Num, d.ToString(CultureInfo.InvariantCulture))
                : c is DateTime t ? new Node(TokenKind.Str, t.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture))
                : new Node(TokenKind.Str, (string)c) };
        }
        return Level(v);
    }

    static readonly HashSet<string> NumericTypes = new(StringComparer.OrdinalIgnoreCase) {
        "tinyint", "smallint", "mediumint", "int", "integer", "bigint", "decimal", "numeric", "float", "double", "real", "bit", "bool", "boolean", "year" };

    /// <summary>Text sent for a parameter of the given MariaDB type: 'True'/'False' -> 1/0 and '' -> NULL for
    /// numbers and bits, a decimal comma read as a point, 'yyyyMMdd[ H:m:s[.fff]]' -> a date for dates; otherwise the text as it is.</summary>
    public static object Convert(string text, string dataType)
    {
        string t = text.Trim();
        dataType = dataType.ToLowerInvariant();
        if (NumericTypes.Contains(dataType))
        {
            // An empty string becomes NULL for numeric types, whereas SQL Server converts '' to 0
            // for int.
            if (t == "") return null;
            if (t.Equals("True", StringComparison.OrdinalIgnoreCase)) return 1m;
            if (t.Equals("False", StringComparison.OrdinalIgnoreCase)) return 0m;
            if (decimal.TryParse(t, NumberStyles.Float, CultureInfo.InvariantCulture, out var d)) return d;
            // The workstation culture (es-PY) writes a decimal comma: '12,5'.
            if (t.IndexOf(',') == t.LastIndexOf(',') && !t.Contains('.') &&
                decimal.TryParse(t.Replace(',', '.'), NumberStyles.Float, CultureInfo.InvariantCulture, out d)) return d;
        }
        else if (dataType is "date" or "datetime" or "timestamp")
        {
            if (t == "") return null;
            var iso = DateText(t, true);
            if (iso != null) return DateTime.ParseExact(iso, "yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);
        }
        return text;
    }

    /// <summary>Declare @a Int, @b VarChar -> SET @a = NULL, @b = NULL (MariaDB's session variables).</summary>
    Stmt Declare(List<Node> s)
    {
        var sets = new List<string>();
        foreach (var d in SplitCommas(s.GetRange(1, s.Count - 1)))
        {
            if (d.Count == 0 || d[0].Kind != TokenKind.Var) continue;
            int eq = d.FindIndex(n => n.IsOp("="));
            // The declared type is dropped. Each variable becomes a MariaDB user variable that
            // lasts for the rest of the session, instead of ending with the batch as in SQL
            // Server.
            sets.Add(d[0].Text + " = " + (eq < 0 ? "NULL" : Emit(Level(d.Skip(eq + 1).ToList()))));
        }
        return sets.Count == 0 ? new Stmt { Kind = "none" } : new Stmt { Sql = "SET " + string.Join(", ", sets), Kind = "set" };
    }
}
