// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the header cells.
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A caption cell: read-only, centred text on a header background.</summary>
    public partial class HeaderCell : Cell
    {
        private static readonly Border HeaderBorder = new Border { Outline = new Line(LineStyle.Thin, SystemColors.ControlDark) };

        /// <summary>A Flat header is filled with its FlatAppearance mouse-over colour (or a light highlight).</summary>
        public FlatStyle FlatStyle { get; set; } = FlatStyle.System;

        protected override bool DefaultReadOnly { get { return true; } }
        internal override MultiRowContentAlignment DefaultTextAlign { get { return MultiRowContentAlignment.MiddleCenter; } }
        internal override Color DefaultBackColor { get { return SchemeBackColor; } }
        internal override BorderBase DefaultBorder { get { return HeaderBorder; } }
    }

    public partial class ColumnHeaderCell : HeaderCell
    {
        public ColumnHeaderCell()
        {
            Size = new Size(80, 20);
        }
    }

    public partial class CornerHeaderCell : HeaderCell
    {
        public CornerHeaderCell()
        {
            Size = new Size(80, 20);
        }
    }

    /// <summary>The row's header: shows ValueFormat with "%1%" replaced by the row number.</summary>
    public partial class RowHeaderCell : HeaderCell
    {
        public string ValueFormat { get; set; }

        protected override object GetFormattedValue(object value)
        {
            var row = Section as Row;
            if (string.IsNullOrEmpty(ValueFormat) || row == null || row.IsNewRow || row.Index < 0) return base.GetFormattedValue(value);
            return ValueFormat.Replace("%1%", (row.Index + 1).ToString(CultureInfo.CurrentCulture));
        }
    }
}
