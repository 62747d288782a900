// Stand-in for DevExpress (not the vendor's code): evaluates the binding expressions 005's reports use —
// [Field], 'text', numbers, +, <>, >, <, Iif, ToDouble, ToStr, Len, Trim, Replace, IsNullOrEmpty, NewLine, Today,
// sumCount, sumDCount and the [Field][].Count() form.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;

namespace DevExpress.XtraReports.UI
{
    internal class EvalContext
    {
        public object Row;
        public IList<object> Scope;
    }

    internal class Expression
    {
        static readonly Dictionary<string, Func<EvalContext, object>> cache = new Dictionary<string, Func<EvalContext, object>>();
        readonly string text;
        int pos;

        Expression(string text) { this.text = text; }

        public static object Evaluate(string text, EvalContext ctx)
        {
            if (!cache.TryGetValue(text, out var f))
            {
                var p = new Expression(text);
                f = p.Comparison();
                p.SkipSpace();
                if (p.pos < text.Length) throw p.Error();
                cache[text] = f;
            }
            return f(ctx);
        }

        Exception Error() => new FormatException($"Cannot read the expression at {pos}: {text}");

        void SkipSpace() { while (pos < text.Length && char.IsWhiteSpace(text[pos])) pos++; }

        bool Take(string token)
        {
            SkipSpace();
            if (string.Compare(text, pos, token, 0, token.Length, StringComparison.Ordinal) != 0) return false;
            pos += token.Length;
            return true;
        }

        void Expect(string token) { if (!Take(token)) throw Error(); }

        Func<EvalContext, object> Comparison()
        {
            var left = Sum();
            foreach (var op in new[] { "<>", ">", "<" })
                if (Take(op))
                {
                    var right = Sum();
                    return c => Compare(op, left(c), right(c));
                }
            return left;
        }

        Func<EvalContext, object> Sum()
        {
            var left = Postfix();
            while (Take("+"))
            {
                var l = left; var r = Postfix();
                left = c => Add(l(c), r(c));
            }
            return left;
        }

        Func<EvalContext, object> Postfix()
        {
            var operand = Primary();
            while (true)
            {
                if (Take("[]")) continue;
                if (!Take(".")) return operand;
                var name = Name();
                Expect("("); Expect(")");
                if (!name.Equals("Count", StringComparison.OrdinalIgnoreCase)) throw Error();
                var o = operand;
                // The [Field][].Count() form gives 1 for any non-null value and 0 for null in this
                // stub, unlike DevExpress, which counts the elements of the collection.
                operand = c => o(c) == null ? 0 : 1;
            }
        }

        Func<EvalContext, object> Primary()
        {
            SkipSpace();
            if (pos >= text.Length) throw Error();
            char ch = text[pos];
            if (ch == '(') { pos++; var inner = Comparison(); Expect(")"); return inner; }
            if (ch == '\'')
            {
                // A string literal ends at the next apostrophe in this stub, so a doubled '' does
                // not stand for one apostrophe as it does in DevExpress criteria.
                int end = text.IndexOf('\'', pos + 1);
                if (end < 0) throw Error();
                string s = text.Substring(pos + 1, end - pos - 1);
                pos = end + 1;
                return c => s;
            }
            if (ch == '[')
            {
                int end = text.IndexOf(']', pos);
                string field = text.Substring(pos + 1, end - pos - 1);
                pos = end + 1;
                return c => ReportListing.Field(c.Row, field);
            }
            if (char.IsDigit(ch))
            {
                int start = pos;
                while (pos < text.Length && (char.IsDigit(text[pos]) || text[pos] == '.')) pos++;
                object n = double.Parse(text.Substring(start, pos - start), CultureInfo.InvariantCulture);
                return c => n;
            }
            var name = Name();
            Expect("(");
            var args = new List<Func<EvalContext, object>>();
            if (!Take(")"))
            {
                do args.Add(Comparison()); while (Take(","));
                Expect(")");
            }
            return Function(name.ToLowerInvariant(), args.ToArray());
        }

        string Name()
        {
            SkipSpace();
            int start = pos;
            while (pos < text.Length && (char.IsLetterOrDigit(text[pos]) || text[pos] == '_')) pos++;
            if (pos == start) throw Error();
            return text.Substring(start, pos - start);
        }

        Func<EvalContext, object> Function(string name, Func<EvalContext, object>[] a)
        {
            switch (name)
            {
                // Only the first three arguments are read here, so a chained Iif(c1, v1, c2, v2,
                // ..., else) yields v1 or c2. DevExpress instead checks each condition and value
                // pair in turn.
                case "iif": return c => IsTrue(a[0](c)) ? a[1](c) : a[2](c);
                case "todouble": return c => a[0](c) is object v && !(v is string s && s.Length == 0) ? Convert.ToDouble(v, CultureInfo.InvariantCulture) : (object)null;
                case "tostr": return c => Str(a[0](c));
                case "len": return c => a[0](c) is object v ? Str(v).Length : (object)null;
                case "trim": return c => a[0](c) is object v ? Str(v).Trim() : null;
                case "replace": return c => a[0](c) is object v ? Str(v).Replace(Str(a[1](c)), Str(a[2](c))) : null;
                case "isnullorempty": return c => string.IsNullOrEmpty(Str(a[0](c)));
                case "newline": return c => Environment.NewLine;
                case "today": return c => DateTime.Today;
                case "sumcount": return c => c.Scope.Count(r => a[0](new EvalContext { Row = r, Scope = c.Scope }) != null);
                case "sumdcount":
                    return c => c.Scope.Select(r => a[0](new EvalContext { Row = r, Scope = c.Scope })).Where(v => v != null).Distinct().Count();
            }
            throw new NotSupportedException("The report stand-in has no function " + name);
        }

        internal static string Str(object v) => Convert.ToString(v, CultureInfo.CurrentCulture) ?? "";

        static bool IsNumber(object v) => v is IConvertible && !(v is string) && !(v is bool) && !(v is DateTime) && !(v is char);

        static bool IsTrue(object v)
        {
            if (v == null) return false;
            if (v is bool b) return b;
            if (IsNumber(v)) return Convert.ToDouble(v) != 0;
            var s = Str(v);
            return bool.TryParse(s, out b) ? b : double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, out var d) ? d != 0 : s.Length > 0;
        }

        static object Add(object l, object r)
        {
            if (IsNumber(l) && IsNumber(r)) return Convert.ToDouble(l) + Convert.ToDouble(r);
            return Str(l) + Str(r);
        }

        static object Compare(string op, object l, object r)
        {
            if (l == null || r == null) return op == "<>" && (l != null || r != null);
            int cmp = CompareValues(l, r);
            return op == "<>" ? cmp != 0 : op == ">" ? cmp > 0 : cmp < 0;
        }

        internal static int CompareValues(object l, object r)
        {
            if (l == null || r == null) return l == null ? (r == null ? 0 : -1) : 1;
            if (AsNumber(l) is double x && AsNumber(r) is double y) return x.CompareTo(y);
            if (l is IComparable cl && l.GetType() == r.GetType()) return cl.CompareTo(r);
            return string.Compare(Str(l), Str(r), StringComparison.CurrentCulture);
        }

        static double? AsNumber(object v)
        {
            if (IsNumber(v)) return Convert.ToDouble(v);
            return v is string s && double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, out var d) ? d : (double?)null;
        }
    }
}
