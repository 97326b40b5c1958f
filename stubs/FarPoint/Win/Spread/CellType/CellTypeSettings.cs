// Stand-in for an outside library (FarPoint.* grid) that can't be had: text, image, check box, number, currency and date cell settings of part 001.
using System;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace FarPoint.Win.Spread.CellType
{
    public abstract partial class BaseCellType
    {
        /// <summary>Whether typing completes from the column's values; stored, not used.</summary>
        public bool AutoFillAutoCompleteCustomSource { get; set; }
    }

    public partial class TextCellType
    {
        public bool Multiline { get; set; }
        public bool WordWrap { get; set; }
    }

    public partial class NumberCellType
    {
        /// <summary>Whether the editor shows spin buttons; stored, not drawn.</summary>
        public bool SpinButton { get; set; }
    }

    public partial class PercentCellType
    {
        /// <summary>
        /// In this stub MinimumValue and MaximumValue are only kept. Parse and Format never clamp
        /// or reject a value outside them, unlike FarPoint, which limits the values entered to this
        /// range.
        /// </summary>
        public double MinimumValue { get; set; }
        public double MaximumValue { get; set; }
    }

    public partial class CurrencyCellType
    {
        string currencySymbol;

        /// <summary>The symbol shown before amounts; the current culture's when not set.</summary>
        public string CurrencySymbol
        {
            get { return currencySymbol ?? CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol; }
            set { currencySymbol = value; }
        }
    }

    /// <summary>The ways a date cell shows its date.</summary>
    public enum DateTimeFormat { ShortDate = 0, LongDate = 1, TimeOnly = 2, ShortDateWithTime = 3, UserDefined = 4 }

    public partial class DateTimeCellType
    {
        public Calendar Calendar { get; set; }
        public Color CalendarSurroundingDaysColor { get; set; }
        public DateTime DateDefault { get; set; }
        public DateTime TimeDefault { get; set; }
        public DateTimeFormat DateTimeFormat { get; set; }
        /// <summary>The .NET date format used when DateTimeFormat is UserDefined.</summary>
        public string UserDefinedFormat { get; set; }

        internal string FormatDate(DateTime d)
        {
            switch (DateTimeFormat)
            {
                case DateTimeFormat.LongDate: return d.ToString("D", CultureInfo.CurrentCulture);
                case DateTimeFormat.TimeOnly: return d.ToString("T", CultureInfo.CurrentCulture);
                case DateTimeFormat.ShortDateWithTime: return d.ToString("g", CultureInfo.CurrentCulture);
                case DateTimeFormat.UserDefined: return d.ToString(string.IsNullOrEmpty(UserDefinedFormat) ? "d" : UserDefinedFormat, CultureInfo.CurrentCulture);
                default: return d.ToString("d", CultureInfo.CurrentCulture);
            }
        }
    }

    /// <summary>A picture: the cell's value is an Image, drawn in the cell.</summary>
    public partial class ImageCellType : BaseCellType
    {
        /// <summary>
        /// This stub paints only Stretch differently; any other RenderStyle draws the image at its
        /// own size, clipped to the cell. TransparencyColor and TransparencyTolerance are kept but
        /// never used in painting, unlike FarPoint, which draws pixels close to that colour as
        /// transparent.
        /// </summary>
        public FarPoint.Win.RenderStyle Style { get; set; }
        public Color TransparencyColor { get; set; }
        public int TransparencyTolerance { get; set; }

        public override string Format(object value) { return value is Image ? "" : base.Format(value); }

        public override void PaintCell(Graphics g, Rectangle r, Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor)
        {
            using (var back = new SolidBrush(appearance.BackColor)) g.FillRectangle(back, r);
            var image = value as Image;
            if (image == null) return;
            if (Style == FarPoint.Win.RenderStyle.Stretch) { g.DrawImage(image, r); return; }
            int w = Math.Min(image.Width, r.Width), h = Math.Min(image.Height, r.Height);
            int x = appearance.HorizontalAlignment == CellHorizontalAlignment.Center ? r.X + (r.Width - w) / 2
                : appearance.HorizontalAlignment == CellHorizontalAlignment.Right ? r.Right - w : r.X;
            g.DrawImage(image, new Rectangle(x, r.Y + (r.Height - h) / 2, w, h), new Rectangle(0, 0, w, h), GraphicsUnit.Pixel);
        }

        public override Control GetEditorControl(Appearance appearance, float zoomFactor) { return null; }
    }

    /// <summary>A check box: the cell's value is true or false.</summary>
    public partial class CheckBoxCellType : BaseCellType
    {
        public override string Format(object value)
        {
            return value == null || value is DBNull ? "" : Convert.ToBoolean(value, CultureInfo.InvariantCulture) ? "True" : "False";
        }

        public override object Parse(string text)
        {
            bool b;
            return bool.TryParse(text, out b) ? (object)b : null;
        }

        public override void PaintCell(Graphics g, Rectangle r, Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor)
        {
            using (var back = new SolidBrush(appearance.BackColor)) g.FillRectangle(back, r);
            bool on = value != null && !(value is DBNull) && Convert.ToBoolean(value, CultureInfo.InvariantCulture);
            int x = appearance.HorizontalAlignment == CellHorizontalAlignment.Center ? r.X + (r.Width - 13) / 2 : r.X + 2;
            ControlPaint.DrawCheckBox(g, new Rectangle(x, r.Y + (r.Height - 13) / 2, 13, 13), on ? ButtonState.Checked | ButtonState.Flat : ButtonState.Flat);
        }

        public override Control GetEditorControl(Appearance appearance, float zoomFactor) { return null; }
    }
}
