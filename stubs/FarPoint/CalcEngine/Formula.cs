// Stand-in for an outside library (FarPoint.* grid) that can't be had: the formula engine (A1 references, ranges, other sheets' cells, + - * / ^, SUM, ROUND, custom functions).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Text;

namespace FarPoint.CalcEngine
{
    /// <summary>Where a formula reads cell values: a formula cell is worked out before its value is given.</summary>
    internal interface ICellSource
    {
        object GetCellValue(int row, int column);
    }

    /// <summary>A cell source that can name the other sheets of its workbook (for references such as Sheet2!A1).</summary>
    internal interface IWorkbookSource : ICellSource
    {
        ICellSource Sheet(string name);
    }

    /// <summary>
    /// A parsed formula. References are written as seen from the formula's own cell; a column formula is written for
    /// row 0 and its relative references move down with the row it is worked out for.
    /// </summary>
    internal sealed class Formula
    {
        delegate object Node(ICellSource cells, int rowOffset, int columnOffset);

        readonly Node root;
        public string Text { get; private set; }

        Formula(string text, Node root) { Text = text; this.root = root; }

        public object Evaluate(ICellSource cells, int rowOffset, int columnOffset)
        {
            try { return root(cells, rowOffset, columnOffset); }
            catch (FormulaException) { return null; }
        }

        /// <summary>The functions formulas may name; each takes its arguments (ranges flattened into lists of values).</summary>
        internal static readonly Dictionary<string, Func<List<object>, object>> Functions =
            new Dictionary<string, Func<List<object>, object>>(StringComparer.OrdinalIgnoreCase)
            {
                { "SUM", args => { double s = 0; foreach (var a in Flatten(args)) s += CalcConvert.ToDouble(a); return s; } },
                { "ROUND", args => (double)Math.Round((decimal)CalcConvert.ToDouble(Single(args, 0)), (int)CalcConvert.ToDouble(Single(args, 1)), MidpointRounding.AwayFromZero) },
            };

        static object Single(List<object> args, int i)
        {
            if (i >= args.Count) throw new FormulaException();
            var list = args[i] as List<object>;
            return list == null ? args[i] : list.Count > 0 ? list[0] : null;
        }

        static IEnumerable<object> Flatten(List<object> args)
        {
            foreach (var a in args)
            {
                var list = a as List<object>;
                if (list == null) { yield return a; continue; }
                foreach (var v in list) if (v != null && !(v is string)) yield return v;
            }
        }

        public static Formula Parse(string text)
        {
            var p = new Parser(text.StartsWith("=") ? text.Substring(1) : text);
            var node = p.Expression();
            p.SkipSpace();
            if (!p.AtEnd) throw new FormatException("Unexpected text in formula: " + text);
            return new Formula(text, node);
        }

        sealed class FormulaException : Exception { }

        sealed class Parser
        {
            readonly string s;
            int pos;
            public Parser(string s) { this.s = s; }
            public bool AtEnd { get { return pos >= s.Length; } }
            public void SkipSpace() { while (pos < s.Length && char.IsWhiteSpace(s[pos])) pos++; }
            char Peek() { SkipSpace(); return pos < s.Length ? s[pos] : '\0'; }

            /// <summary>
            /// This stub parses only +, -, *, / and ^ with unary signs. The comparison operators
            /// and the &amp; join, which Spread formulas accept as Excel does, are not read here,
            /// so a formula using them makes Parse throw FormatException.
            /// </summary>
            public Node Expression()
            {
                var left = Term();
                for (char c = Peek(); c == '+' || c == '-'; c = Peek())
                {
                    pos++;
                    var l = left; var r = Term(); char op = c;
                    left = (cells, ro, co) =>
                    {
                        double a = Num(l(cells, ro, co)), b = Num(r(cells, ro, co));
                        return op == '+' ? a + b : a - b;
                    };
                }
                return left;
            }

            Node Term()
            {
                var left = Power();
                for (char c = Peek(); c == '*' || c == '/'; c = Peek())
                {
                    pos++;
                    var l = left; var r = Power(); char op = c;
                    left = (cells, ro, co) =>
                    {
                        double a = Num(l(cells, ro, co)), b = Num(r(cells, ro, co));
                        // In this stub a zero divisor makes Evaluate return null. Spread, like
                        // Excel, gives the #DIV/0! error value instead.
                        if (op == '/' && b == 0) throw new FormulaException();
                        return op == '*' ? a * b : a / b;
                    };
                }
                return left;
            }

            Node Power()
            {
                var left = Unary();
                while (Peek() == '^')
                {
                    pos++;
                    var l = left; var r = Unary();
                    left = (cells, ro, co) => Math.Pow(Num(l(cells, ro, co)), Num(r(cells, ro, co)));
                }
                return left;
            }

            Node Unary()
            {
                char c = Peek();
                if (c == '-') { pos++; var n = Unary(); return (cells, ro, co) => -Num(n(cells, ro, co)); }
                if (c == '+') { pos++; return Unary(); }
                return Primary();
            }

            Node Primary()
            {
                char c = Peek();
                if (c == '(')
                {
                    pos++;
                    var e = Expression();
                    Expect(')');
                    return e;
                }
                if (c == '"')
                {
                    var sb = new StringBuilder();
                    pos++;
                    while (pos < s.Length && s[pos] != '"') sb.Append(s[pos++]);
                    Expect('"');
                    var str = sb.ToString();
                    return (cells, ro, co) => str;
                }
                if (char.IsDigit(c) || c == '.')
                {
                    int start = pos;
                    while (pos < s.Length && (char.IsDigit(s[pos]) || s[pos] == '.')) pos++;
                    if (pos < s.Length && (s[pos] == 'E' || s[pos] == 'e'))
                    {
                        pos++;
                        if (pos < s.Length && (s[pos] == '+' || s[pos] == '-')) pos++;
                        while (pos < s.Length && char.IsDigit(s[pos])) pos++;
                    }
                    double d = double.Parse(s.Substring(start, pos - start), CultureInfo.InvariantCulture);
                    return (cells, ro, co) => d;
                }
                if (char.IsLetter(c) || c == '$')
                {
                    int start = pos;
                    while (pos < s.Length && (char.IsLetterOrDigit(s[pos]) || s[pos] == '$' || s[pos] == '_' || s[pos] == '.')) pos++;
                    string word = s.Substring(start, pos - start);
                    if (Peek() == '(') return Call(word);
                    if (pos < s.Length && s[pos] == '!') { pos++; return OnSheet(word, Primary()); }
                    Ref a;
                    if (!Ref.TryParse(word, out a)) return (cells, ro, co) => "#NAME?";
                    if (Peek() == ':')
                    {
                        pos++; SkipSpace();
                        int st = pos;
                        while (pos < s.Length && (char.IsLetterOrDigit(s[pos]) || s[pos] == '$')) pos++;
                        Ref b;
                        if (!Ref.TryParse(s.Substring(st, pos - st), out b)) throw new FormatException("Bad range in formula: " + s);
                        return (cells, ro, co) =>
                        {
                            int r1 = a.RowAt(ro), r2 = b.RowAt(ro), c1 = a.ColumnAt(co), c2 = b.ColumnAt(co);
                            var list = new List<object>();
                            for (int r = Math.Min(r1, r2); r <= Math.Max(r1, r2); r++)
                                for (int k = Math.Min(c1, c2); k <= Math.Max(c1, c2); k++)
                                    list.Add(cells.GetCellValue(r, k));
                            return list;
                        };
                    }
                    return (cells, ro, co) => cells.GetCellValue(a.RowAt(ro), a.ColumnAt(co));
                }
                throw new FormatException("Unexpected character in formula: " + s);
            }

            /// <summary>A reference read on the named sheet of the workbook instead of the formula's own.</summary>
            static Node OnSheet(string sheet, Node reference)
            {
                return (cells, ro, co) =>
                {
                    var book = cells as IWorkbookSource;
                    var other = book == null ? null : book.Sheet(sheet);
                    if (other == null) throw new FormulaException();
                    return reference(other, ro, co);
                };
            }

            Node Call(string name)
            {
                Func<List<object>, object> f;
                // Functions holds only SUM and ROUND in this stub. Any other built-in name that
                // Spread's engine provides, such as AVERAGE or IF, therefore also gives #NAME?
                // here.
                if (!Functions.TryGetValue(name, out f)) f = values => "#NAME?";   // an unknown name gives the error value
                Expect('(');
                var args = new List<Node>();
                if (Peek() != ')')
                {
                    args.Add(Expression());
                    while (Peek() == ',') { pos++; args.Add(Expression()); }
                }
                Expect(')');
                return (cells, ro, co) =>
                {
                    var values = new List<object>();
                    foreach (var a in args) values.Add(a(cells, ro, co));
                    return f(values);
                };
            }

            void Expect(char c)
            {
                if (Peek() != c) throw new FormatException("'" + c + "' expected in formula: " + s);
                pos++;
            }
        }

        static double Num(object v)
        {
            if (v is List<object>) throw new FormulaException();
            return CalcConvert.ToDouble(v);
        }

        /// <summary>Reads an A1 cell reference ("B3", "$B$3") as a 0-based row and column.</summary>
        internal static bool TryParseCell(string text, out int row, out int column)
        {
            Ref r;
            bool ok = Ref.TryParse(text, out r);
            row = r.RowAt(0); column = r.ColumnAt(0);
            return ok;
        }

        struct Ref
        {
            int row, column;
            bool rowAbsolute, columnAbsolute;

            public int RowAt(int offset) { return rowAbsolute ? row : row + offset; }
            public int ColumnAt(int offset) { return columnAbsolute ? column : column + offset; }

            public static bool TryParse(string text, out Ref r)
            {
                r = new Ref();
                int i = 0;
                if (i < text.Length && text[i] == '$') { r.columnAbsolute = true; i++; }
                int col = 0, letters = 0;
                while (i < text.Length && char.IsLetter(text[i])) { col = col * 26 + (char.ToUpperInvariant(text[i]) - 'A' + 1); i++; letters++; }
                if (i < text.Length && text[i] == '$') { r.rowAbsolute = true; i++; }
                int start = i;
                while (i < text.Length && char.IsDigit(text[i])) i++;
                int row;
                if (letters == 0 || letters > 3 || i != text.Length || start == i || !int.TryParse(text.Substring(start), out row) || row < 1) return false;
                r.row = row - 1; r.column = col - 1;
                return true;
            }
        }
    }
}
