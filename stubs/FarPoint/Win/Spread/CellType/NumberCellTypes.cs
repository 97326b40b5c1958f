// Stand-in for an outside library (FarPoint.* grid) that can't be had: number, percent and currency cells.
using System;
using System.Drawing;
using System.Globalization;

namespace FarPoint.Win.Spread.CellType
{
    /// <summary>A number shown with DecimalPlaces decimals; typed text is stored as a double.</summary>
    public partial class NumberCellType : BaseCellType
    {
        public NumberCellType() { DecimalPlaces = 2; }
        public int DecimalPlaces { get; set; }
        public bool ShowSeparator { get; set; }

        public override string Format(object value)
        {
            if (value == null || value is DBNull) return "";
            if (value is string && !IsNumberText((string)value)) return (string)value;
            return ToDouble(value).ToString((ShowSeparator ? "N" : "F") + DecimalPlaces, CultureInfo.CurrentCulture);
        }

        public override object Parse(string text)
        {
            if (string.IsNullOrEmpty(text)) return null;
            double d;
            return TryNumber(text, out d) ? (object)d : text;
        }

        public override void PaintCell(Graphics g, Rectangle r, Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor)
        {
            base.PaintCell(g, r, appearance, value, isSelected, isLocked, zoomFactor);
        }

        protected override string EditText(object value)
        {
            return value == null || value is DBNull ? "" : IsNumeric(value) ? ToDouble(value).ToString(CultureInfo.CurrentCulture) : value.ToString();
        }

        internal static bool IsNumberText(string s) { double d; return TryNumber(s, out d); }
    }

    /// <summary>A fraction shown as a percentage ("0.085" shows "8.5%"); typed "8.5" or "8.5%" is stored as 0.085.</summary>
    public partial class PercentCellType : NumberCellType
    {
        public bool SpinButton { get; set; }

        public override string Format(object value)
        {
            if (value == null || value is DBNull) return "";
            if (value is string && !IsNumberText((string)value)) return (string)value;
            return (ToDouble(value) * 100).ToString("F" + DecimalPlaces, CultureInfo.CurrentCulture) + "%";
        }

        public override object Parse(string text)
        {
            if (string.IsNullOrEmpty(text)) return null;
            double d;
            return TryNumber(text.Replace("%", "").Trim(), out d) ? (object)(d / 100) : text;
        }

        protected override string EditText(object value)
        {
            return value == null || value is DBNull ? "" : IsNumeric(value) ? (ToDouble(value) * 100).ToString(CultureInfo.CurrentCulture) : value.ToString();
        }
    }

    /// <summary>An amount of money in the current culture's currency; negative amounts red when NegativeRed is set.</summary>
    public partial class CurrencyCellType : NumberCellType
    {
        public bool NegativeRed { get; set; }

        public override string Format(object value)
        {
            if (value == null || value is DBNull) return "";
            if (value is string && !IsNumberText((string)value)) return (string)value;
            var nf = (NumberFormatInfo)CultureInfo.CurrentCulture.NumberFormat.Clone();
            if (!ShowSeparator) nf.CurrencyGroupSeparator = "";
            nf.CurrencySymbol = CurrencySymbol;
            return ToDouble(value).ToString("C" + DecimalPlaces, nf);
        }

        public override object Parse(string text)
        {
            if (string.IsNullOrEmpty(text)) return null;
            var t = text.Replace(CurrencySymbol, "").Trim();
            double d;
            return TryNumber(t, out d) ? (object)d : text;
        }

        protected override Color TextColor(Appearance appearance, object value)
        {
            return NegativeRed && IsNumeric(value) && ToDouble(value) < 0 ? Color.Red : appearance.ForeColor;
        }
    }
}
