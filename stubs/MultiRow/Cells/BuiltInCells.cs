// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the built-in cell types part 010 uses.
using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A number cell, edited as text and kept between Minimum and Maximum.</summary>
    public partial class NumericUpDownCell : Cell
    {
        public NumericUpDownCell()
        {
            Maximum = 100m;
        }

        public decimal Minimum { get; set; }
        public decimal Maximum { get; set; }
        public int DecimalPlaces { get; set; }
        /// <summary>Stored only.</summary>
        public CellButtonVisibility ShowSpinButton { get; set; }

        public override Type EditType { get { return typeof(TextBoxEditingControl); } }
        internal override MultiRowContentAlignment DefaultTextAlign { get { return MultiRowContentAlignment.MiddleRight; } }

        internal override Type ValueType
        {
            get { Type t = base.ValueType; return t == typeof(string) ? typeof(decimal) : t; }
        }

        protected override object GetFormattedValue(object value)
        {
            if (value == null || value is DBNull || !string.IsNullOrEmpty(Style.Format)) return base.GetFormattedValue(value);
            decimal? number = CalculationBase.ToNumber(value);
            if (number == null) return base.GetFormattedValue(value);
            return number.Value.ToString("F" + DecimalPlaces.ToString(CultureInfo.InvariantCulture), CultureInfo.CurrentCulture);
        }

        protected internal override object ParseFormattedValue(object formattedValue)
        {
            object value = base.ParseFormattedValue(formattedValue);
            decimal? number = CalculationBase.ToNumber(value);
            if (number == null) return value;
            decimal bounded = Math.Max(Minimum, Math.Min(Maximum, number.Value));
            return ValueType == typeof(decimal) ? (object)bounded : Convert.ChangeType(bounded, ValueType, CultureInfo.CurrentCulture);
        }
    }

    /// <summary>A cell whose value is picked from Items in a drop-down (or typed, with DropDownStyle DropDown).</summary>
    public partial class ComboBoxCell : Cell
    {
        private ArrayList _items = new ArrayList();

        public ComboBoxItemCollection Items { get { return new ComboBoxItemCollection(_items); } }
        public MultiRowComboBoxStyle DropDownStyle { get; set; }
        /// <summary>Stored only.</summary>
        public CellButtonVisibility ShowDropDownButton { get; set; }
        /// <summary>Stored only.</summary>
        public bool HighlightText { get; set; }

        public override Type EditType { get { return typeof(ComboBoxEditingControl); } }

        internal ArrayList ItemList { get { return _items; } }

        public override object Clone()
        {
            var copy = (ComboBoxCell)base.Clone();
            copy._items = new ArrayList(_items);
            return copy;
        }

        protected internal override object ParseFormattedValue(object formattedValue)
        {
            if (formattedValue != null && !(formattedValue is string)) return formattedValue;
            return base.ParseFormattedValue(formattedValue);
        }

        protected internal override void InitializeEditingControl(int rowIndex, object formattedValue, CellStyle style)
        {
            var combo = GcMultiRow == null ? null : GcMultiRow.EditingControl as ComboBoxEditingControl;
            if (combo != null)
            {
                combo.Items.Clear();
                foreach (object item in _items) combo.Items.Add(item);
                combo.DropDownStyle = DropDownStyle == MultiRowComboBoxStyle.DropDownList ? ComboBoxStyle.DropDownList : ComboBoxStyle.DropDown;
            }
            // The item shown (a CellFormatting handler may show another text than the value) is the one picked.
            base.InitializeEditingControl(rowIndex, formattedValue != null && _items.Contains(formattedValue) ? formattedValue : Value, style);
        }
    }

    /// <summary>The items of a ComboBoxCell.</summary>
    public partial class ComboBoxItemCollection : IEnumerable
    {
        private readonly ArrayList _list;

        internal ComboBoxItemCollection(ArrayList list)
        {
            _list = list;
        }

        public int Count { get { return _list.Count; } }
        public int Add(object item) { return _list.Add(item); }
        public void AddRange(object[] items) { _list.AddRange(items); }
        public IEnumerator GetEnumerator() { return _list.GetEnumerator(); }
    }

    /// <summary>The check box's states: TrueValue/FalseValue when set, else Boolean (CheckState with ThreeState).</summary>
    public partial class CheckBoxCell
    {
        public object TrueValue { get; set; }
        public object FalseValue { get; set; }
        public bool ThreeState { get; set; }

        public override Type FormattedValueType { get { return ThreeState ? typeof(CheckState) : typeof(bool); } }

        /// <summary>The state the value stands for.</summary>
        public CheckState CheckState
        {
            get
            {
                object value = Value;
                if (value == null || value is DBNull) return ThreeState ? CheckState.Indeterminate : CheckState.Unchecked;
                if (value is CheckState) return (CheckState)value;
                if (TrueValue != null && Convert.ToString(value, CultureInfo.InvariantCulture) == Convert.ToString(TrueValue, CultureInfo.InvariantCulture)) return CheckState.Checked;
                if (FalseValue != null && Convert.ToString(value, CultureInfo.InvariantCulture) == Convert.ToString(FalseValue, CultureInfo.InvariantCulture)) return CheckState.Unchecked;
                if (value is bool) return (bool)value ? CheckState.Checked : CheckState.Unchecked;
                return ThreeState ? CheckState.Indeterminate : CheckState.Unchecked;
            }
        }

        protected override object GetFormattedValue(object value)
        {
            CheckState state = CheckState;
            if (ThreeState) return state;
            return state == CheckState.Checked;
        }

        /// <summary>The value for the state after a click: Unchecked → Checked → (Indeterminate →) Unchecked.</summary>
        internal object NextValue()
        {
            CheckState state = CheckState;
            CheckState next = state == CheckState.Unchecked ? CheckState.Checked
                : state == CheckState.Checked && ThreeState ? CheckState.Indeterminate : CheckState.Unchecked;
            if (ThreeState && TrueValue == null && FalseValue == null) return next;
            if (next == CheckState.Checked) return TrueValue ?? (object)true;
            if (next == CheckState.Unchecked) return FalseValue ?? (object)false;
            return null;
        }
    }

    /// <summary>Shows an Image value, or image bytes (a bound Photo field).</summary>
    public partial class ImageCell
    {
        public ImageCellLayout ImageLayout { get; set; }

        public override Type FormattedValueType { get { return typeof(Image); } }

        internal Image Image
        {
            get
            {
                object value = Value;
                var image = value as Image;
                if (image != null) return image;
                var bytes = value as byte[];
                if (bytes == null || bytes.Length == 0) return null;
                try { return Image.FromStream(new MemoryStream(bytes)); }
                catch (ArgumentException) { return null; }
            }
        }
    }

    /// <summary>A bar filled in proportion to the value between Minimum and Maximum; read-only unless set otherwise.</summary>
    public partial class ProgressBarCell : Cell
    {
        public ProgressBarCell()
        {
            Maximum = 100;
            ReadOnly = true;
        }

        public int Minimum { get; set; }
        public int Maximum { get; set; }

        public override Type FormattedValueType { get { return typeof(int); } }

        /// <summary>The value as a whole number between Minimum and Maximum.</summary>
        protected override object GetFormattedValue(object value)
        {
            decimal? number = CalculationBase.ToNumber(value);
            return number == null ? Minimum : (int)Math.Max(Minimum, Math.Min(Maximum, number.Value));
        }

        /// <summary>The value to draw; a cell being edited in place may draw another.</summary>
        internal override bool PaintContent(Graphics g, Rectangle r, CellStyle style)
        {
            object value = FormattedValueForPaint;
            decimal? number = CalculationBase.ToNumber(value);
            int v = number == null ? Minimum : (int)Math.Max(Minimum, Math.Min(Maximum, number.Value));
            Rectangle bar = Rectangle.Inflate(r, -3, -3);
            g.FillRectangle(SystemBrushes.ControlLight, bar);
            int span = Math.Max(1, Maximum - Minimum);
            g.FillRectangle(Brushes.ForestGreen, bar.X, bar.Y, bar.Width * (v - Minimum) / span, bar.Height);
            g.DrawRectangle(SystemPens.ControlDark, bar);
            return true;
        }
    }

    /// <summary>A value shown as a link.</summary>
    public partial class LinkLabelCell : Cell
    {
        protected override bool DefaultReadOnly { get { return true; } }

        internal override bool PaintContent(Graphics g, Rectangle r, CellStyle style)
        {
            TextRenderer.DrawText(g, DisplayText, new Font(style.Font ?? GcMultiRow.Font, FontStyle.Underline), r, Color.Blue, TextFormatFlags.VerticalCenter | TextFormatFlags.Left);
            return true;
        }
    }

    /// <summary>Rich text (RTF); shown as its plain text and edited in a rich text box.</summary>
    public partial class RichTextBoxCell : Cell
    {
        public override Type EditType { get { return typeof(RichTextBoxEditingControl); } }

        internal override string DisplayText
        {
            get
            {
                string rtf = Value as string;
                if (rtf == null || !rtf.StartsWith("{\\rtf", StringComparison.Ordinal)) return base.DisplayText;
                using (var box = new RichTextBox())
                {
                    try { box.Rtf = rtf; return box.Text; }
                    catch (ArgumentException) { return rtf; }
                }
            }
        }
    }

    /// <summary>A value picked from Items with up and down.</summary>
    public partial class DomainUpDownCell : Cell
    {
        private ArrayList _items = new ArrayList();

        public ComboBoxItemCollection Items { get { return new ComboBoxItemCollection(_items); } }

        public override Type EditType { get { return typeof(ComboBoxEditingControl); } }

        public override object Clone()
        {
            var copy = (DomainUpDownCell)base.Clone();
            copy._items = new ArrayList(_items);
            return copy;
        }

        protected internal override void InitializeEditingControl(int rowIndex, object formattedValue, CellStyle style)
        {
            var combo = GcMultiRow == null ? null : GcMultiRow.EditingControl as ComboBoxEditingControl;
            if (combo != null)
            {
                combo.Items.Clear();
                foreach (object item in _items) combo.Items.Add(item);
            }
            base.InitializeEditingControl(rowIndex, Value, style);
        }
    }

    /// <summary>A slider over 0..10 (Minimum..Maximum); a click sets the value at that point.</summary>
    public partial class TrackBarCell : Cell
    {
        public TrackBarCell()
        {
            Maximum = 10;
        }

        public int Minimum { get; set; }
        public int Maximum { get; set; }

        internal override bool PaintContent(Graphics g, Rectangle r, CellStyle style)
        {
            decimal? number = CalculationBase.ToNumber(Value);
            int v = number == null ? Minimum : (int)Math.Max(Minimum, Math.Min(Maximum, number.Value));
            int y = r.Top + r.Height / 2;
            g.DrawLine(SystemPens.ControlDark, r.Left + 6, y, r.Right - 6, y);
            int x = r.Left + 6 + (r.Width - 12) * (v - Minimum) / Math.Max(1, Maximum - Minimum);
            g.FillRectangle(SystemBrushes.Highlight, x - 3, y - 7, 6, 14);
            return true;
        }

        internal override void OnCellMouseDownInternal(CellMouseEventArgs e)
        {
            if (ReadOnly) return;
            int v = Minimum + (int)Math.Round((double)(e.Location.X - 6) * (Maximum - Minimum) / Math.Max(1, Width - 12));
            Value = Math.Max(Minimum, Math.Min(Maximum, v));
        }
    }

    /// <summary>Radio buttons for Items laid out in ColumnCount columns; the value is the checked item's index.</summary>
    public partial class RadioGroupCell : Cell
    {
        private ArrayList _items = new ArrayList();

        public RadioGroupCell()
        {
            ColumnCount = 1;
        }

        public ComboBoxItemCollection Items { get { return new ComboBoxItemCollection(_items); } }
        public int ColumnCount { get; set; }
        public FlowDirection FlowDirection { get; set; }
        public int HorizontalSpace { get; set; }
        public FlatStyle FlatStyle { get; set; }

        public override object Clone()
        {
            var copy = (RadioGroupCell)base.Clone();
            copy._items = new ArrayList(_items);
            return copy;
        }

        private Rectangle ItemBounds(Rectangle r, int index)
        {
            int columns = Math.Max(1, ColumnCount);
            int rows = (_items.Count + columns - 1) / columns;
            int col = FlowDirection == FlowDirection.TopDown ? index / Math.Max(1, rows) : index % columns;
            int row = FlowDirection == FlowDirection.TopDown ? index % Math.Max(1, rows) : index / columns;
            int w = r.Width / columns, h = r.Height / Math.Max(1, rows);
            return new Rectangle(r.Left + col * w, r.Top + row * h, w, h);
        }

        internal override bool PaintContent(Graphics g, Rectangle r, CellStyle style)
        {
            int selected = Value is int ? (int)Value : -1;
            for (int i = 0; i < _items.Count; i++)
            {
                Rectangle b = ItemBounds(r, i);
                ControlPaint.DrawRadioButton(g, b.Left + 2, b.Top + (b.Height - 12) / 2, 12, 12, i == selected ? ButtonState.Checked : ButtonState.Normal);
                TextRenderer.DrawText(g, Convert.ToString(_items[i], CultureInfo.CurrentCulture), style.Font ?? GcMultiRow.Font,
                    new Rectangle(b.Left + 16, b.Top, Math.Max(0, b.Width - 16), b.Height), SystemColors.ControlText, TextFormatFlags.VerticalCenter | TextFormatFlags.Left);
            }
            return true;
        }

        internal override void OnCellMouseDownInternal(CellMouseEventArgs e)
        {
            if (ReadOnly) return;
            var r = new Rectangle(Point.Empty, Size);
            for (int i = 0; i < _items.Count; i++)
                if (ItemBounds(r, i).Contains(e.Location)) { Value = i; return; }
        }
    }

    /// <summary>Opens Popup (a common dialog) on a click; OK stores its PopupValueMember property as the value.</summary>
    public partial class PopupCell : Cell
    {
        public CommonDialog Popup { get; set; }
        public string PopupValueMember { get; set; }

        protected override bool DefaultReadOnly { get { return false; } }

        /// <summary>Shows the dialog; returns whether the value was taken.</summary>
        public bool ShowPopup()
        {
            if (Popup == null || ReadOnly) return false;
            PropertyDescriptor member = string.IsNullOrEmpty(PopupValueMember) ? null : TypeDescriptor.GetProperties(Popup).Find(PopupValueMember, false);
            if (member != null && Value != null && member.PropertyType.IsInstanceOfType(Value)) member.SetValue(Popup, Value);
            if (Popup.ShowDialog(GcMultiRow) != DialogResult.OK) return false;
            if (member != null) Value = member.GetValue(Popup);
            return true;
        }

        internal override void OnCellMouseDownInternal(CellMouseEventArgs e)
        {
            if (e.Clicks >= 1 && GcMultiRow != null && GcMultiRow.CurrentCell == this) ShowPopup();
        }

        internal override bool PaintContent(Graphics g, Rectangle r, CellStyle style)
        {
            if (Value is Color)
            {
                using (var b = new SolidBrush((Color)Value)) g.FillRectangle(b, Rectangle.Inflate(r, -4, -4));
                return true;
            }
            return false;
        }
    }

    /// <summary>Page information for printing: FormatString with {0} the page number and {1} the page count.</summary>
    public partial class PrintInfoCell : Cell
    {
        /// <summary>
        /// FormatString is only stored here, and this stub never fills in or prints the page number
        /// or page count, whereas the library's cell shows them when the grid is printed.
        /// </summary>
        public string FormatString { get; set; }

        protected override bool DefaultReadOnly { get { return true; } }
    }

    /// <summary>A text box in a header section; what is typed hides the rows whose cell FilteringCellIndex doesn't hold it.</summary>
    public partial class FilteringTextBoxCell : TextBoxCell, IFilteringCell
    {
        public FilteringTextBoxCell()
        {
            FilteringCellIndex = -1;
        }

        public int FilteringCellIndex { get; set; }
        /// <summary>Null compares by "contains", ignoring case.</summary>
        public object CustomComparisonOperator { get; set; }

        /// <summary>
        /// This stub never reads CustomComparisonOperator: a typed filter always hides the rows
        /// whose target text doesn't contain it, ignoring case, even when an operator is set,
        /// whereas the library's filtering cell applies the operator that is set.
        /// </summary>
        public bool Filtering(object editorFormattedValue, object targetValue, int targetRowIndex)
        {
            string filter = Convert.ToString(editorFormattedValue, CultureInfo.CurrentCulture);
            if (string.IsNullOrEmpty(filter)) return false;
            string target = Convert.ToString(targetValue, CultureInfo.CurrentCulture) ?? "";
            return target.IndexOf(filter, StringComparison.CurrentCultureIgnoreCase) < 0;
        }

        protected override bool DefaultReadOnly { get { return false; } }
    }

    public partial class DateTimePickerCell
    {
        /// <summary>Stored only.</summary>
        public CellButtonVisibility ShowDropDownButton { get; set; }
    }
}
