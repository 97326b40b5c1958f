// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the text box cell.
using System;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A cell whose text is edited in place in a text box.</summary>
    public partial class TextBoxCell : Cell
    {
        public override Type EditType { get { return typeof(TextBoxEditingControl); } }

        protected internal override void InitializeEditingControl(int rowIndex, object formattedValue, CellStyle style)
        {
            // The text box shows the plain value ("26", not "¤26.00"): that is what is typed back.
            object value = Value;
            base.InitializeEditingControl(rowIndex, value == null ? "" : Convert.ToString(value, System.Globalization.CultureInfo.CurrentCulture), style);
        }
    }
}
