// Stand-in for an outside library (FarPoint.* grid) that can't be had: value conversions of the formula engine.
using System;
using System.Globalization;

namespace FarPoint.CalcEngine
{
    public static partial class CalcConvert
    {
        /// <summary>A cell value as a number: empty is 0, true is 1, text is read as a number or is 0.</summary>
        public static double ToDouble(object value)
        {
            if (value == null || value is DBNull) return 0;
            if (value is bool) return (bool)value ? 1 : 0;
            if (value is DateTime) return ((DateTime)value).ToOADate();
            var s = value as string;
            if (s != null)
            {
                double d;
                if (double.TryParse(s, NumberStyles.Any, CultureInfo.CurrentCulture, out d)) return d;
                return double.TryParse(s, NumberStyles.Any, CultureInfo.InvariantCulture, out d) ? d : 0;
            }
            return Convert.ToDouble(value, CultureInfo.InvariantCulture);
        }
    }
}
