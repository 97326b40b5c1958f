// Stand-in for an outside library (FarPoint.* grid) that can't be had: conditional formats, rules that restyle cells by their values.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Globalization;
using FarPoint.Win.Spread.Model;

namespace FarPoint.Win.Spread
{
    public enum UnaryComparisonOperator { EqualTo = 0, NotEqualTo = 1, GreaterThan = 2, GreaterThanOrEqualTo = 3, LessThan = 4, LessThanOrEqualTo = 5 }
    public enum ConditionalFormattingValueType { Number = 0, LowestValue = 1, HighestValue = 2, Percent = 3, Percentile = 4, Min = 5, Max = 6 }
    public enum TimePeriod { Yesterday = 0, Today = 1, Tomorrow = 2, Last7Days = 3, LastWeek = 4, ThisWeek = 5, NextWeek = 6, LastMonth = 7, ThisMonth = 8, NextMonth = 9 }
    public enum TextConditionOperator { Contains = 0, DoesNotContain = 1, BeginsWith = 2, EndsWith = 3 }
    public enum ConditionalFormattingIconSetStyle { ThreeArrowsColored = 0, ThreeArrowsGray = 1, ThreeTrafficLights = 2, ThreeSymbols = 3, FourArrowsColored = 4, FiveArrowsColored = 5 }
    public enum RegularBoldItalicFontStyle { NotSet = 0, Regular = 1, Bold = 2, Italic = 3, BoldItalic = 4 }
    public enum StrikeoutFontStyle { NotSet = 0, Strikeout = 1, NoStrikeout = 2 }
    public enum UnderlineFontStyle { NotSet = 0, Underline = 1, NoUnderline = 2 }

    /// <summary>Font changes a rule makes; NotSet parts keep the cell's own.</summary>
    public partial class SpreadFontStyle
    {
        public SpreadFontStyle(RegularBoldItalicFontStyle style, StrikeoutFontStyle strikeout, UnderlineFontStyle underline)
        {
            RegularBoldItalic = style; Strikeout = strikeout; Underline = underline;
        }
        public RegularBoldItalicFontStyle RegularBoldItalic { get; private set; }
        public StrikeoutFontStyle Strikeout { get; private set; }
        public UnderlineFontStyle Underline { get; private set; }

        internal Font Apply(Font font)
        {
            var s = font.Style;
            switch (RegularBoldItalic)
            {
                case RegularBoldItalicFontStyle.Regular: s &= ~(FontStyle.Bold | FontStyle.Italic); break;
                case RegularBoldItalicFontStyle.Bold: s = (s | FontStyle.Bold) & ~FontStyle.Italic; break;
                case RegularBoldItalicFontStyle.Italic: s = (s | FontStyle.Italic) & ~FontStyle.Bold; break;
                case RegularBoldItalicFontStyle.BoldItalic: s |= FontStyle.Bold | FontStyle.Italic; break;
            }
            if (Strikeout == StrikeoutFontStyle.Strikeout) s |= FontStyle.Strikeout; else if (Strikeout == StrikeoutFontStyle.NoStrikeout) s &= ~FontStyle.Strikeout;
            if (Underline == UnderlineFontStyle.Underline) s |= FontStyle.Underline; else if (Underline == UnderlineFontStyle.NoUnderline) s &= ~FontStyle.Underline;
            return s == font.Style ? font : new Font(font, s);
        }
    }

    public partial interface IConditionalFormattingRule
    {
        Color BackColor { get; set; }
        Color ForeColor { get; set; }
        SpreadFontStyle FontStyle { get; set; }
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
        public UnaryComparisonConditionalFormattingRule(UnaryComparisonOperator op, object value, bool isFormula) { Operator = op; Value = value; }
        public UnaryComparisonOperator Operator { get; private set; }
        public object Value { get; private set; }

        internal override bool Holds(object value)
        {
            var a = Number(value); var b = Number(Value);
            if (!a.HasValue || !b.HasValue) return false;
            switch (Operator)
            {
                case UnaryComparisonOperator.EqualTo: return a == b;
                case UnaryComparisonOperator.NotEqualTo: return a != b;
                case UnaryComparisonOperator.GreaterThan: return a > b;
                case UnaryComparisonOperator.GreaterThanOrEqualTo: return a >= b;
                case UnaryComparisonOperator.LessThan: return a < b;
                default: return a <= b;
            }
        }
    }

    public partial class BetweenValuesConditionalFormattingRule : ConditionalFormattingRule
    {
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
        public TextConditionalFormattingRule(TextConditionOperator op, string text, bool isFormula) { Operator = op; Text = text; }
        public TextConditionOperator Operator { get; private set; }
        public string Text { get; private set; }

        internal override bool Holds(object value)
        {
            if (value == null) return false;
            var s = Convert.ToString(value, CultureInfo.CurrentCulture);
            var cmp = StringComparison.CurrentCultureIgnoreCase;
            switch (Operator)
            {
                case TextConditionOperator.Contains: return s.IndexOf(Text, cmp) >= 0;
                case TextConditionOperator.DoesNotContain: return s.IndexOf(Text, cmp) < 0;
                case TextConditionOperator.BeginsWith: return s.StartsWith(Text, cmp);
                default: return s.EndsWith(Text, cmp);
            }
        }
    }

    /// <summary>Holds for a date (or a text read as a date of the current culture) in the period, counted from today.</summary>
    public partial class TimePeriodConditionalFormattingRule : ConditionalFormattingRule
    {
        public TimePeriodConditionalFormattingRule(TimePeriod period) { Period = period; }
        public TimePeriod Period { get; private set; }

        internal override bool Holds(object value)
        {
            DateTime d;
            if (value is DateTime) d = (DateTime)value;
            else if (!(value is string) || !DateTime.TryParse((string)value, CultureInfo.CurrentCulture, DateTimeStyles.None, out d)) return false;
            d = d.Date;
            var today = DateTime.Today;
            var week = today.AddDays(-(int)today.DayOfWeek);
            var month = new DateTime(today.Year, today.Month, 1);
            switch (Period)
            {
                case TimePeriod.Yesterday: return d == today.AddDays(-1);
                case TimePeriod.Today: return d == today;
                case TimePeriod.Tomorrow: return d == today.AddDays(1);
                case TimePeriod.Last7Days: return d > today.AddDays(-7) && d <= today;
                case TimePeriod.LastWeek: return d >= week.AddDays(-7) && d < week;
                case TimePeriod.ThisWeek: return d >= week && d < week.AddDays(7);
                case TimePeriod.NextWeek: return d >= week.AddDays(7) && d < week.AddDays(14);
                case TimePeriod.LastMonth: return d >= month.AddMonths(-1) && d < month;
                case TimePeriod.ThisMonth: return d >= month && d < month.AddMonths(1);
                default: return d >= month.AddMonths(1) && d < month.AddMonths(2);
            }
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
            switch (ValueType)
            {
                case ConditionalFormattingValueType.Min: case ConditionalFormattingValueType.LowestValue: return sorted[0];
                case ConditionalFormattingValueType.Max: case ConditionalFormattingValueType.HighestValue: return sorted[sorted.Count - 1];
                case ConditionalFormattingValueType.Percent:
                    return sorted[0] + (sorted[sorted.Count - 1] - sorted[0]) * (ConditionalFormattingRule.Number(Value) ?? 0) / 100;
                case ConditionalFormattingValueType.Percentile:
                    double pos = (sorted.Count - 1) * (ConditionalFormattingRule.Number(Value) ?? 0) / 100;
                    int lo = (int)Math.Floor(pos), hi = Math.Min(sorted.Count - 1, lo + 1);
                    return sorted[lo] + (sorted[hi] - sorted[lo]) * (pos - lo);
                default: return ConditionalFormattingRule.Number(Value) ?? 0;
            }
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
        internal override bool Holds(object value) { return false; }
    }

    /// <summary>An icon in each cell by where its number falls (stored: the grid draws no icon).</summary>
    public partial class IconSetConditionalFormattingRule : ConditionalFormattingRule
    {
        public IconSetConditionalFormattingRule(ConditionalFormattingIconSetStyle style) { IconSetStyle = style; }
        public ConditionalFormattingIconSetStyle IconSetStyle { get; private set; }
        internal override bool Holds(object value) { return false; }
    }
}
