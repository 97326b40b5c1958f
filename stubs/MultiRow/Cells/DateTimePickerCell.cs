// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the date cell.
using System;
using System.Globalization;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A date cell, edited as text. Shown with Format/CustomFormat, or Style.Format while Format is unset.</summary>
    public partial class DateTimePickerCell : Cell
    {
        private DateTimePickerFormat? _format;

        public DateTimePickerFormat Format
        {
            get { return _format ?? DateTimePickerFormat.Long; }
            set { _format = value; }
        }

        public string CustomFormat { get; set; }

        /// <summary>
        /// In this stub a date is edited as text in a text box, while the MultiRow
        /// DateTimePickerCell is edited in a date picker control.
        /// </summary>
        public override Type EditType { get { return typeof(TextBoxEditingControl); } }

        internal override Type ValueType { get { return typeof(DateTime); } }

        protected override object GetFormattedValue(object value)
        {
            if (!(value is DateTime)) return base.GetFormattedValue(value);
            var date = (DateTime)value;
            if (_format == null && !string.IsNullOrEmpty(Style.Format)) return date.ToString(Style.Format, CultureInfo.CurrentCulture);
            switch (Format)
            {
                case DateTimePickerFormat.Short: return date.ToString("d", CultureInfo.CurrentCulture);
                case DateTimePickerFormat.Time: return date.ToString("T", CultureInfo.CurrentCulture);
                case DateTimePickerFormat.Custom: return date.ToString(CustomFormat ?? "", CultureInfo.CurrentCulture);
                default: return date.ToString("D", CultureInfo.CurrentCulture);
            }
        }
    }
}
