// Stand-in for an outside library (FarPoint.* grid) that can't be had: date, combo, button and mask cells.
using System;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;

namespace FarPoint.Win.Spread.CellType
{
    /// <summary>A date: typed text is stored as a DateTime, shown as a short date.</summary>
    public partial class DateTimeCellType : BaseCellType
    {
        public override string Format(object value)
        {
            if (value is DateTime) return FormatDate((DateTime)value);
            return base.Format(value);
        }

        public override object Parse(string text)
        {
            if (string.IsNullOrEmpty(text)) return null;
            DateTime d;
            return DateTime.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, out d) ? (object)d : null;
        }
    }

    /// <summary>What a combo cell stores: the item text, its index, or its ItemData entry.</summary>
    public enum EditorValue { String = 0, Index = 1, ItemData = 2 }

    /// <summary>A choice from a list, edited with an FpCombo.</summary>
    public partial class ComboBoxCellType : BaseCellType
    {
        public ComboBoxCellType() { Items = new string[0]; }
        public string[] Items { get; set; }
        public string[] ItemData { get; set; }
        public EditorValue EditorValue { get; set; }

        public override string Format(object value)
        {
            if (value == null || value is DBNull) return "";
            if (EditorValue == EditorValue.Index && value is int)
            {
                int i = (int)value;
                return Items != null && i >= 0 && i < Items.Length ? Items[i] ?? "" : "";
            }
            if (EditorValue == EditorValue.ItemData && ItemData != null)
            {
                int i = Array.IndexOf(ItemData, value.ToString());
                if (i >= 0 && Items != null && i < Items.Length) return Items[i] ?? "";
            }
            return base.Format(value);
        }

        public override object Parse(string text)
        {
            if (string.IsNullOrEmpty(text)) return null;
            int i = Items == null ? -1 : Array.IndexOf(Items, text);
            return ValueOf(i, text);
        }

        /// <summary>The value stored for item <paramref name="index"/> as EditorValue says.</summary>
        internal object ValueOf(int index, string text)
        {
            if (EditorValue == EditorValue.Index) return index < 0 ? null : (object)index;
            if (EditorValue == EditorValue.ItemData) return index >= 0 && ItemData != null && index < ItemData.Length ? ItemData[index] : null;
            return index >= 0 ? Items[index] : text;
        }

        public override void PaintCell(Graphics g, Rectangle r, Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor)
        {
            using (var back = new SolidBrush(appearance.BackColor)) g.FillRectangle(back, r);
            DrawText(g, new Rectangle(r.X, r.Y, r.Width - 14, r.Height), appearance, Format(value), TextColor(appearance, value), IsNumeric(value));
            var arrow = new Rectangle(r.Right - 14, r.Y + 1, 13, r.Height - 2);
            ControlPaint.DrawComboButton(g, arrow, ButtonState.Flat);
        }

        public override Control GetEditorControl(Appearance appearance, float zoomFactor)
        {
            var combo = new FarPoint.Win.FpCombo();
            foreach (var item in Items ?? new string[0]) combo.Items.Add(item ?? "");
            return combo;
        }

        public override void SetEditorValue(Control editor, object value)
        {
            var combo = (FarPoint.Win.FpCombo)editor;
            combo.SelectedIndex = combo.Items.IndexOf(Format(value));
        }

        public override object GetEditorValue(Control editor)
        {
            var combo = (FarPoint.Win.FpCombo)editor;
            return combo.SelectedIndex < 0 ? null : ValueOf(combo.SelectedIndex, combo.SelectedItem as string);
        }
    }

    /// <summary>A push button in a cell: a click raises the grid's ButtonClicked.</summary>
    public partial class ButtonCellType : BaseCellType
    {
        public string Text { get; set; }

        public override void PaintCell(Graphics g, Rectangle r, Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor)
        {
            ControlPaint.DrawButton(g, r, ButtonState.Normal);
            var a = new Appearance { Font = appearance.Font, HorizontalAlignment = CellHorizontalAlignment.Center, VerticalAlignment = CellVerticalAlignment.Center };
            DrawText(g, r, a, Text, SystemColors.ControlText, false);
        }

        public override Control GetEditorControl(Appearance appearance, float zoomFactor) { return null; }
    }

    /// <summary>Text typed against a mask (# a digit); the text is stored as a string.</summary>
    public partial class MaskCellType : BaseCellType
    {
        public string Mask { get; set; }

        /// <summary>The editor takes the mask: # a digit, every other character stands as it is.</summary>
        public override Control GetEditorControl(Appearance appearance, float zoomFactor)
        {
            return new MaskedTextBox(string.Concat((Mask ?? "").Select(c => c == '#' ? "0" : "\\" + c))) { BorderStyle = BorderStyle.None };
        }

        public override object Parse(string text)
        {
            return text == null ? null : text.Trim();
        }
    }
}
