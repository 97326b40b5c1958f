// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: summary cell calculations.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>What a SummaryCell computes.</summary>
    public abstract partial class CalculationBase
    {
        [ThreadStatic] private static HashSet<Cell> _evaluating;

        /// <summary>The result for the given summary cell; null when an operand is empty or the cells refer to each other.</summary>
        internal object Evaluate(SummaryCell cell)
        {
            var evaluating = _evaluating ?? (_evaluating = new HashSet<Cell>());
            if (!evaluating.Add(cell)) return null;
            try { return Calculate(cell); }
            finally { evaluating.Remove(cell); }
        }

        protected abstract object Calculate(SummaryCell cell);

        /// <summary>A cell value as a number; null when it is empty or not a number.</summary>
        internal static decimal? ToNumber(object value)
        {
            if (value == null || value is DBNull) return null;
            if (value is string)
            {
                decimal parsed;
                return decimal.TryParse((string)value, NumberStyles.Any, CultureInfo.CurrentCulture, out parsed) ? parsed : (decimal?)null;
            }
            try { return Convert.ToDecimal(value, CultureInfo.CurrentCulture); }
            catch (Exception e) when (e is InvalidCastException || e is FormatException || e is OverflowException) { return null; }
        }
    }

    /// <summary>
    /// Arithmetic over cells of the summary cell's own section: names of cells, number literals, + - * /,
    /// parentheses. An empty operand gives an empty result.
    /// </summary>
    public partial class Expression : CalculationBase
    {
        public string ExpressionString { get; set; }

        protected override object Calculate(SummaryCell cell)
        {
            if (string.IsNullOrEmpty(ExpressionString) || cell.Section == null) return null;
            return new Parser(ExpressionString.TrimStart().TrimStart('='), cell.Section).Run(); // a leading "=" may start the expression
        }

        private sealed class Parser
        {
            private readonly string _text;
            private readonly Section _section;
            private int _pos;

            public Parser(string text, Section section)
            {
                _text = text;
                _section = section;
            }

            public decimal? Run()
            {
                decimal? result = Sum();
                Skip();
                if (_pos < _text.Length) throw new FormatException("Unexpected '" + _text[_pos] + "' in expression " + _text);
                return result;
            }

            private decimal? Sum()
            {
                decimal? left = Product();
                while (Peek('+') || Peek('-'))
                {
                    char op = _text[_pos++];
                    decimal? right = Product();
                    left = op == '+' ? left + right : left - right;
                }
                return left;
            }

            private decimal? Product()
            {
                decimal? left = Unary();
                while (Peek('*') || Peek('/'))
                {
                    char op = _text[_pos++];
                    decimal? right = Unary();
                    left = op == '*' ? left * right : right == 0 ? null : left / right;
                }
                return left;
            }

            private decimal? Unary()
            {
                if (Peek('-')) { _pos++; return -Unary(); }
                if (Peek('+')) { _pos++; return Unary(); }
                if (Peek('('))
                {
                    _pos++;
                    decimal? inner = Sum();
                    if (!Peek(')')) throw new FormatException("Missing ')' in expression " + _text);
                    _pos++;
                    return inner;
                }
                int start = _pos;
                if (_pos < _text.Length && (char.IsDigit(_text[_pos]) || _text[_pos] == '.'))
                {
                    while (_pos < _text.Length && (char.IsDigit(_text[_pos]) || _text[_pos] == '.')) _pos++;
                    return decimal.Parse(_text.Substring(start, _pos - start), CultureInfo.InvariantCulture);
                }
                while (_pos < _text.Length && (char.IsLetterOrDigit(_text[_pos]) || _text[_pos] == '_')) _pos++;
                if (_pos == start) throw new FormatException("Operand expected in expression " + _text);
                string name = _text.Substring(start, _pos - start);
                Cell operand = _section.Cells.FirstOrDefault(c => c.Name == name);
                if (operand == null) throw new FormatException("No cell named " + name + " for expression " + _text);
                return ToNumber(operand.Value);
            }

            private bool Peek(char c)
            {
                Skip();
                return _pos < _text.Length && _text[_pos] == c;
            }

            private void Skip()
            {
                while (_pos < _text.Length && char.IsWhiteSpace(_text[_pos])) _pos++;
            }
        }
    }

    /// <summary>A statistic (sum by default) of the cell named CellName over all the grid's data rows, the new row left out.</summary>
    public partial class MathStatistics : CalculationBase
    {
        public string CellName { get; set; }
        public StatisticsType StatisticsType { get; set; }

        protected override object Calculate(SummaryCell cell)
        {
            var grid = cell.GcMultiRow;
            if (grid == null || string.IsNullOrEmpty(CellName)) return null;
            var values = new List<decimal>();
            foreach (Row row in grid.Rows)
            {
                if (row.IsNewRow) continue;
                Cell source = row.Cells.FirstOrDefault(c => c.Name == CellName);
                decimal? number = source == null ? null : ToNumber(source.Value);
                if (number.HasValue) values.Add(number.Value);
            }
            switch (StatisticsType)
            {
                case StatisticsType.Count: return (decimal)values.Count;
                case StatisticsType.Average: return values.Count == 0 ? (decimal?)null : values.Average();
                case StatisticsType.Max: return values.Count == 0 ? (decimal?)null : values.Max();
                case StatisticsType.Min: return values.Count == 0 ? (decimal?)null : values.Min();
                default: return values.Sum();
            }
        }
    }
}
