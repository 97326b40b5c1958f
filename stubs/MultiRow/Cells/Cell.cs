// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the base of every cell.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>
    /// A cell of a section. Template cells are cloned into the grid's own sections; a cell whose DataField
    /// names a field of the bound row reads and writes that field, any other cell keeps its own value.
    /// </summary>
    public abstract partial class Cell : ICloneable
    {
        private CellStyle _style;
        private object _value;
        private bool? _readOnly;
        private bool? _selectable;

        protected Cell()
        {
            Size = new Size(80, 21);
        }

        public string Name { get; set; }
        public Point Location { get; set; }
        public Size Size { get; set; }
        public int TabIndex { get; set; }
        /// <summary>Name of the bound field (exact column name); blank when the data has no such field.</summary>
        public string DataField { get; set; }

        public CellStyle Style
        {
            get { return _style ?? (Style = new CellStyle()); }
            set
            {
                if (_style != null) _style.Changed -= OnStyleChanged;
                _style = value;
                if (value != null) value.Changed += OnStyleChanged;
            }
        }

        public virtual bool ReadOnly
        {
            get { return _readOnly ?? DefaultReadOnly; }
            set { _readOnly = value; }
        }

        public virtual bool Selectable
        {
            get { return _selectable ?? true; }
            set { _selectable = value; }
        }

        protected virtual bool DefaultReadOnly { get { return false; } }

        /// <summary>The section (template section, grid header/footer or grid row) holding the cell.</summary>
        internal Section Section { get; set; }
        public GcMultiRow GcMultiRow { get { return Section == null ? null : Section.GcMultiRow; } }
        public int RowIndex { get { var row = Section as Row; return row == null ? -1 : row.Index; } }
        public int CellIndex { get { return Section == null ? -1 : Section.Cells.IndexOf(this); } }
        internal bool Selected { get; set; }

        public virtual object Value
        {
            get
            {
                var row = Section as Row;
                if (row != null && row.GcMultiRow != null && row.GcMultiRow.VirtualMode) return row.GcMultiRow.GetVirtualValue(this);
                if (row != null && row.HasField(DataField)) return row.GetFieldValue(DataField, _value);
                return _value;
            }
            set
            {
                var row = Section as Row;
                if (row != null && row.GcMultiRow != null && row.GcMultiRow.VirtualMode) row.GcMultiRow.PushVirtualValue(this, value);
                else if (row != null && row.HasField(DataField)) _value = row.SetFieldValue(DataField, value);
                else _value = value;
                OnValueChanged();
            }
        }

        /// <summary>A value typed into a bound cell of the new row, kept until the row gets its data item.</summary>
        internal object PendingValue { get { return _value; } set { _value = value; } }

        public virtual Type FormattedValueType { get { return typeof(string); } }

        /// <summary>The value as shown: formatted with Style.Format in the current culture.</summary>
        public object FormattedValue { get { return GetFormattedValue(Value); } }

        /// <summary>The type a typed-in value is turned into: the bound field's, else the current value's.</summary>
        internal virtual Type ValueType
        {
            get
            {
                var row = Section as Row;
                Type type = row != null ? row.GetFieldType(DataField) : null;
                if (type == null && Value != null) type = Value.GetType();
                return type == null ? typeof(string) : Nullable.GetUnderlyingType(type) ?? type;
            }
        }

        /// <summary>Type of the editing control; null when the cell is not edited in place.</summary>
        public virtual Type EditType { get { return null; } }

        protected virtual object GetFormattedValue(object value)
        {
            if (value == null || value is DBNull) return "";
            var formattable = value as IFormattable;
            if (formattable != null && !string.IsNullOrEmpty(Style.Format))
                return formattable.ToString(Style.Format, CultureInfo.CurrentCulture);
            return Convert.ToString(value, CultureInfo.CurrentCulture);
        }

        /// <summary>Turns the editing control's value back into a value of the cell's type; throws when it can't.</summary>
        protected internal virtual object ParseFormattedValue(object formattedValue)
        {
            var text = formattedValue as string;
            if (formattedValue == null || text == "") return null;
            Type type = ValueType;
            if (text == null || type == typeof(string) || type == typeof(object)) return formattedValue;
            return TypeDescriptor.GetConverter(type).ConvertFromString(null, CultureInfo.CurrentCulture, text);
        }

        /// <summary>Fills the grid's editing control with the value when editing starts.</summary>
        protected internal virtual void InitializeEditingControl(int rowIndex, object formattedValue, CellStyle style)
        {
            var control = GcMultiRow == null ? null : GcMultiRow.EditingControl as IEditingControl;
            if (control == null) return;
            control.ApplyCellStyleToEditingControl(style);
            control.FormattedValue = formattedValue;
        }

        protected internal virtual void TerminateEditingControl(int rowIndex)
        {
        }

        protected virtual void OnValueChanged()
        {
            if (GcMultiRow != null) GcMultiRow.OnCellValueChanged(this);
        }

        public virtual object Clone()
        {
            var copy = (Cell)MemberwiseClone();
            copy._style = null;
            if (_style != null) copy.Style = _style.Clone();
            copy.Section = null;
            copy.Selected = false;
            ResetOwnFields(copy);
            return copy;
        }

        /// <summary>Text shown in the cell.</summary>
        internal virtual string DisplayText { get { return Convert.ToString(FormattedValue, CultureInfo.CurrentCulture); } }

        internal virtual MultiRowContentAlignment DefaultTextAlign { get { return MultiRowContentAlignment.MiddleLeft; } }

        internal virtual Color DefaultBackColor { get { return Color.Empty; } }

        internal virtual BorderBase DefaultBorder { get { return null; } }
    }
}
