// Stand-in for an outside library (FarPoint.* grid) that can't be had: conditional formats, rules that restyle cells by their values.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Globalization;
using FarPoint.Win.Spread.Model;

namespace FarPoint.Win.Spread
{
    public enum UnaryComparisonOperator { GreaterThan = 0 }
    public enum ConditionalFormattingValueType { Min = 0, Max = 1, Percentile = 2 }
    public enum TimePeriod { NextWeek = 0 }
    public enum TextConditionOperator { Contains = 0 }
    public enum ConditionalFormattingIconSetStyle { ThreeArrowsColored = 0 }
    public enum RegularBoldItalicFontStyle { NotSet = 0, Bold = 1 }
    public enum StrikeoutFontStyle { NotSet = 0 }
    public enum UnderlineFontStyle { NotSet = 0 }

    /// <summary>Font changes a rule makes; NotSet parts keep the cell's own.</summary>
    public partial class SpreadFontStyle
    {
        /// <summary>
        /// Only the bold or regular part is kept, and Apply can only add bold; the strikeout and
        /// underline arguments are ignored here, whereas the library's font style also applies
        /// them.
        /// </summary>
        public SpreadFontStyle(RegularBoldItalicFontStyle style, StrikeoutFontStyle strikeout, UnderlineFontStyle underline)
        {
            RegularBoldItalic = style;
        }
        public RegularBoldItalicFontStyle RegularBoldItalic { get; private set; }

        internal Font Apply(Font font)
        {
            return RegularBoldItalic == RegularBoldItalicFontStyle.Bold && !font.Bold ? new Font(font, font.Style | FontStyle.Bold) : font;
        }
    }

    public partial interface IConditionalFormattingRule
    {
        int Priority { get; set; }
    }

    /// <summary>A rule: when Holds for a cell, its colours and font style are put on the cell's look.</summary>
    public abstract partial class ConditionalFormattingRule : IConditionalFormattingRule
    {
        public Color BackColor { get; set; }
        public Color ForeColor { get; set; }
        public SpreadFontStyle FontStyle { get; set; }
        public int Priority { get; set; }

        internal abstract bool Holds(object value);

        internal virtual void Apply(SheetView sheet, CellRange[] ranges, int row, int column, Appearance a)
        {
            if (!Holds(sheet.GetValue(row, column))) return;
            if (!BackColor.IsEmpty) a.BackColor = BackColor;
            if (!ForeColor.IsEmpty) a.ForeColor = ForeColor;
            if (FontStyle != null && a.Font != null) a.Font = FontStyle.Apply(a.Font);
        }

        internal static double? Number(object v)
        {
            if (v == null || v is string || v is bool) return null;
            try { return Convert.ToDouble(v, CultureInfo.InvariantCulture); } catch (Exception) { return null; }
        }

        /// <summary>The numbers of the blocks, for rules that compare a cell with the others.</summary>
        internal static List<double> Numbers(SheetView sheet, CellRange[] ranges)
        {
            var list = new List<double>();
            foreach (var r in ranges)
                for (int i = r.Row; i < r.Row + r.RowCount; i++)
                    for (int k = r.Column; k < r.Column + r.ColumnCount; k++) { var n = Number(sheet.GetValue(i, k)); if (n.HasValue) list.Add(n.Value); }
            list.Sort();
            return list;
        }
    }

    public partial class UnaryComparisonConditionalFormattingRule : ConditionalFormattingRule
    {
        /// <summary>
        /// The operator and isFormula are ignored, so the rule always tests "greater than" against
        /// Value as a constant. The library applies the given operator and evaluates Value as a
        /// formula when isFormula is true.
        /// </summary>
        public UnaryComparisonConditionalFormattingRule(UnaryComparisonOperator op, object value, bool isFormula) { Value = value; }
        public object Value { get; private set; }

        internal override bool Holds(object value)
        {
            var a = Number(value); var b = Number(Value);
            return a.HasValue && b.HasValue && a > b;
        }
    }

    public partial class BetweenValuesConditionalFormattingRule : ConditionalFormattingRule
    {
        /// <summary>
        /// Both isFormula flags are ignored, so First and Second are always compared as constants.
        /// The library evaluates them as formulas when the flags are set.
        /// </summary>
        public BetweenValuesConditionalFormattingRule(bool notBetween, object first, bool firstIsFormula, object second, bool secondIsFormula)
        {
            NotBetween = notBetween; First = first; Second = second;
        }
        public bool NotBetween { get; private set; }
        public object First { get; private set; }
        public object Second { get; private set; }

        internal override bool Holds(object value)
        {
            var v = Number(value); var a = Number(First); var b = Number(Second);
            if (!v.HasValue || !a.HasValue || !b.HasValue) return false;
            bool inside = v >= Math.Min(a.Value, b.Value) && v <= Math.Max(a.Value, b.Value);
            return inside != NotBetween;
        }
    }

    public partial class TextConditionalFormattingRule : ConditionalFormattingRule
    {
        /// <summary>
        /// The operator and isFormula are ignored, so the rule always does a case-insensitive
        /// "contains" test on Text. The library applies the given operator.
        /// </summary>
        public TextConditionalFormattingRule(TextConditionOperator op, string text, bool isFormula) { Text = text; }
        public string Text { get; private set; }

        internal override bool Holds(object value)
        {
            if (value == null) return false;
            var s = Convert.ToString(value, CultureInfo.CurrentCulture);
            return s.IndexOf(Text, StringComparison.CurrentCultureIgnoreCase) >= 0;
        }
    }

    /// <summary>Holds for a date (or a text read as a date of the current culture) in next week (the calendar week after today's).</summary>
    public partial class TimePeriodConditionalFormattingRule : ConditionalFormattingRule
    {
        /// <summary>
        /// The period is ignored, and Holds always tests for next week, unlike the library, which
        /// uses the chosen period.
        /// </summary>
        public TimePeriodConditionalFormattingRule(TimePeriod period) { }

        internal override bool Holds(object value)
        {
            DateTime d;
            if (value is DateTime) d = (DateTime)value;
            else if (!(value is string) || !DateTime.TryParse((string)value, CultureInfo.CurrentCulture, DateTimeStyles.None, out d)) return false;
            d = d.Date;
            var today = DateTime.Today;
            var week = today.AddDays(-(int)today.DayOfWeek);
            return d >= week.AddDays(7) && d < week.AddDays(14);
        }
    }

    /// <summary>A colour of a colour scale and the value it stands for (the lowest, the highest, a percentile or a number).</summary>
    public partial class ConditionalFormattingColorValue
    {
        public ConditionalFormattingColorValue(Color color, object value, ConditionalFormattingValueType type) { Color = color; Value = value; ValueType = type; }
        public Color Color { get; private set; }
        public object Value { get; private set; }
        public ConditionalFormattingValueType ValueType { get; private set; }

        internal double At(List<double> sorted)
        {
            if (ValueType == ConditionalFormattingValueType.Min) return sorted[0];
            if (ValueType == ConditionalFormattingValueType.Max) return sorted[sorted.Count - 1];
            double pos = (sorted.Count - 1) * (ConditionalFormattingRule.Number(Value) ?? 0) / 100;
            int lo = (int)Math.Floor(pos), hi = Math.Min(sorted.Count - 1, lo + 1);
            return sorted[lo] + (sorted[hi] - sorted[lo]) * (pos - lo);
        }
    }

    /// <summary>Colours each number between the scale's colours by where it falls among the block's numbers.</summary>
    public abstract partial class ColorScaleConditionalFormattingRule : ConditionalFormattingRule
    {
        internal abstract ConditionalFormattingColorValue[] Stops { get; }

        internal override bool Holds(object value) { return Number(value).HasValue; }

        internal override void Apply(SheetView sheet, CellRange[] ranges, int row, int column, Appearance a)
        {
            var v = Number(sheet.GetValue(row, column));
            var sorted = Numbers(sheet, ranges);
            if (!v.HasValue || sorted.Count == 0) return;
            var stops = Stops;
            for (int i = 0; i < stops.Length - 1; i++)
            {
                double from = stops[i].At(sorted), to = stops[i + 1].At(sorted);
                if (v > to && i < stops.Length - 2) continue;
                double t = to > from ? Math.Max(0, Math.Min(1, (v.Value - from) / (to - from))) : 0;
                Color c1 = stops[i].Color, c2 = stops[i + 1].Color;
                a.BackColor = Color.FromArgb((int)(c1.R + (c2.R - c1.R) * t), (int)(c1.G + (c2.G - c1.G) * t), (int)(c1.B + (c2.B - c1.B) * t));
                return;
            }
        }
    }

    public partial class TwoColorScaleConditionalFormattingRule : ColorScaleConditionalFormattingRule
    {
        readonly ConditionalFormattingColorValue[] stops;
        public TwoColorScaleConditionalFormattingRule(ConditionalFormattingColorValue minimum, ConditionalFormattingColorValue maximum) { stops = new[] { minimum, maximum }; }
        internal override ConditionalFormattingColorValue[] Stops { get { return stops; } }
    }

    public partial class ThreeColorScaleConditionalFormattingRule : ColorScaleConditionalFormattingRule
    {
        readonly ConditionalFormattingColorValue[] stops;
        public ThreeColorScaleConditionalFormattingRule(ConditionalFormattingColorValue minimum, ConditionalFormattingColorValue middle, ConditionalFormattingColorValue maximum) { stops = new[] { minimum, middle, maximum }; }
        internal override ConditionalFormattingColorValue[] Stops { get { return stops; } }
    }

    /// <summary>A bar in each cell as long as its number is among the block's (stored: the grid draws no bar).</summary>
    public partial class DatabarConditionalFormattingRule : ConditionalFormattingRule
    {
        public Color BorderColor { get; set; }
        public Color FillColor { get; set; }
        public bool Gradient { get; set; }
        public bool ShowBorder { get; set; }
        /// <summary>
        /// Holds never succeeds, so this stub never changes a cell's look, while the library draws
        /// a data bar in each cell.
        /// </summary>
        internal override bool Holds(object value) { return false; }
    }

    /// <summary>An icon in each cell by where its number falls (stored: the grid draws no icon).</summary>
    public partial class IconSetConditionalFormattingRule : ConditionalFormattingRule
    {
        public IconSetConditionalFormattingRule(ConditionalFormattingIconSetStyle style) { }
        /// <summary>
        /// Always false, so no icon appears here, while the library draws the chosen icon set in
        /// each cell.
        /// </summary>
        internal override bool Holds(object value) { return false; }
    }
}
