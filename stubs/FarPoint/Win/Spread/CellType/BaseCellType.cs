// Stand-in for an outside library (FarPoint.* grid) that can't be had: the common ground of the cell types.
using System;
using System.Drawing;
using System.Globalization;

namespace FarPoint.Win.Spread.CellType
{
    /// <summary>
    /// How a cell shows, edits and stores its value: Format gives the text shown, Parse turns typed text into the stored
    /// value, PaintCell draws the cell, GetEditorControl gives the control that edits it (null: no editor).
    /// </summary>
    public abstract partial class BaseCellType
    {
        public virtual string Format(object value)
        {
            if (value == null || value is DBNull) return "";
            if (value is double || value is float || value is decimal)
                return Convert.ToDouble(value).ToString("G", CultureInfo.CurrentCulture);
            return Convert.ToString(value, CultureInfo.CurrentCulture);
        }

        /// <summary>Typed text to the stored value; empty text clears the cell.</summary>
        public virtual object Parse(string text)
        {
            return string.IsNullOrEmpty(text) ? null : text;
        }

        public virtual void PaintCell(Graphics g, Rectangle r, Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor)
        {
            using (var back = new SolidBrush(appearance.BackColor)) g.FillRectangle(back, r);
            DrawText(g, r, appearance, Format(value), TextColor(appearance, value), IsNumeric(value));
        }

        /// <summary>The colour of the text; a cell type may colour some values otherwise.</summary>
        protected virtual Color TextColor(Appearance appearance, object value) { return appearance.ForeColor; }

        /// <summary>A new editor for this cell type, or null when the cell is not edited by typing.</summary>
        public virtual System.Windows.Forms.Control GetEditorControl(Appearance appearance, float zoomFactor)
        {
            return new System.Windows.Forms.TextBox { BorderStyle = System.Windows.Forms.BorderStyle.None };
        }

        public virtual void SetEditorValue(System.Windows.Forms.Control editor, object value)
        {
            editor.Text = EditText(value);
        }

        public virtual object GetEditorValue(System.Windows.Forms.Control editor)
        {
            return Parse(editor.Text);
        }

        /// <summary>The text an editor starts with.</summary>
        protected virtual string EditText(object value) { return Format(value); }

        internal static bool IsNumeric(object v)
        {
            return v is double || v is float || v is decimal || v is int || v is long || v is short;
        }

        internal static void DrawText(Graphics g, Rectangle r, Appearance a, string text, Color color, bool numeric)
        {
            if (string.IsNullOrEmpty(text)) return;
            var h = a.HorizontalAlignment;
            if (h == CellHorizontalAlignment.General) h = numeric ? CellHorizontalAlignment.Right : CellHorizontalAlignment.Left;
            var flags = System.Windows.Forms.TextFormatFlags.SingleLine | System.Windows.Forms.TextFormatFlags.EndEllipsis
                | System.Windows.Forms.TextFormatFlags.NoPrefix
                | (h == CellHorizontalAlignment.Right ? System.Windows.Forms.TextFormatFlags.Right
                   : h == CellHorizontalAlignment.Center ? System.Windows.Forms.TextFormatFlags.HorizontalCenter : System.Windows.Forms.TextFormatFlags.Left)
                | (a.VerticalAlignment == CellVerticalAlignment.Top ? System.Windows.Forms.TextFormatFlags.Top
                   : a.VerticalAlignment == CellVerticalAlignment.Bottom ? System.Windows.Forms.TextFormatFlags.Bottom : System.Windows.Forms.TextFormatFlags.VerticalCenter);
            var inner = new Rectangle(r.X + 2, r.Y, Math.Max(0, r.Width - 4), r.Height);
            System.Windows.Forms.TextRenderer.DrawText(g, text, a.Font ?? System.Windows.Forms.Control.DefaultFont, inner, color, flags);
        }

        internal static double ToDouble(object v) { return FarPoint.CalcEngine.CalcConvert.ToDouble(v); }

        internal static bool TryNumber(string text, out double d)
        {
            return double.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, out d)
                || double.TryParse(text, NumberStyles.Any, CultureInfo.InvariantCulture, out d);
        }
    }

    /// <summary>The grid's default cell type, for cells that name none: typed text that reads as a number in the current culture is stored as a number.</summary>
    internal sealed class GeneralCellType : BaseCellType
    {
        public override object Parse(string text)
        {
            double d;
            return double.TryParse(text, NumberStyles.Float | NumberStyles.AllowThousands, CultureInfo.CurrentCulture, out d) ? d : base.Parse(text);
        }
    }

    /// <summary>Plain text: typed text is stored as a string.</summary>
    public partial class TextCellType : BaseCellType
    {
        public override void PaintCell(Graphics g, Rectangle r, Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor)
        {
            if (!Multiline && !WordWrap) { base.PaintCell(g, r, appearance, value, isSelected, isLocked, zoomFactor); return; }
            using (var back = new SolidBrush(appearance.BackColor)) g.FillRectangle(back, r);
            System.Windows.Forms.TextRenderer.DrawText(g, Format(value), appearance.Font ?? System.Windows.Forms.Control.DefaultFont, Rectangle.Inflate(r, -2, -1),
                appearance.ForeColor, System.Windows.Forms.TextFormatFlags.WordBreak | System.Windows.Forms.TextFormatFlags.NoPrefix);
        }
    }
}
