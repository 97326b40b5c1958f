// Stand-in for an outside library (FarPoint.* grid) that can't be had: custom formula functions and chart data references.
using System;
using System.Collections;
using System.Collections.Generic;

namespace FarPoint.CalcEngine
{
    /// <summary>A function that formulas may call by Name once a sheet has it (SheetView.AddCustomFunction).</summary>
    public abstract partial class FunctionInfo
    {
        public abstract string Name { get; }
        public abstract int MinArgs { get; }
        public abstract int MaxArgs { get; }
        /// <summary>Works out the result from the arguments' values (a range gives an array of its values).</summary>
        public abstract object Evaluate(object[] args);

        internal object Call(List<object> args)
        {
            if (args.Count < MinArgs || args.Count > MaxArgs) return null;
            var values = new object[args.Count];
            for (int i = 0; i < args.Count; i++)
            {
                var list = args[i] as List<object>;
                values[i] = list == null ? args[i] : list.ToArray();
            }
            return Evaluate(values);
        }
    }

    public abstract partial class Expression
    {
    }

    /// <summary>A block of cells in a given data model (a sheet's values).</summary>
    public partial class ExternalRangeExpression : Expression
    {
        public ExternalRangeExpression(object source, int row, int column, int rowCount, int columnCount)
        {
            Source = source; Row = row; Column = column; RowCount = rowCount; ColumnCount = columnCount;
        }
        public object Source { get; private set; }
        public int Row { get; private set; }
        public int Column { get; private set; }
        public int RowCount { get; private set; }
        public int ColumnCount { get; private set; }
    }

    /// <summary>Reads and writes cell-range references such as $A$1:$B$2 for chart data.</summary>
    public partial class Parser
    {
        /// <summary>A range reference ("A1:B2", "$C$3") read as a range of the first data model; null when it is no range.</summary>
        public Expression ParseChartDataSource(string formula, int baseRow, int baseColumn, bool useR1C1, Hashtable customFunctions, Hashtable customNames, ArrayList dataModels)
        {
            var text = formula.TrimStart('=');
            int bang = text.LastIndexOf('!');
            if (bang >= 0) text = text.Substring(bang + 1);
            var parts = text.Split(':');
            int r1, c1, r2, c2;
            if (!Formula.TryParseCell(parts[0].Trim(), out r1, out c1)) return null;
            if (parts.Length == 1) { r2 = r1; c2 = c1; }
            else if (!Formula.TryParseCell(parts[1].Trim(), out r2, out c2)) return null;
            return new ExternalRangeExpression(dataModels != null && dataModels.Count > 0 ? dataModels[0] : null,
                Math.Min(r1, r2), Math.Min(c1, c2), Math.Abs(r2 - r1) + 1, Math.Abs(c2 - c1) + 1);
        }

        /// <summary>Writes a range as an absolute A1 reference.</summary>
        public string Unparse(Expression expression, int baseRow, int baseColumn, bool useR1C1)
        {
            var e = expression as ExternalRangeExpression;
            return e == null ? "" : FarPoint.Win.Spread.ExcelSparklineGroup.Reference(e.Row, e.Column, e.RowCount, e.ColumnCount);
        }
    }
}
