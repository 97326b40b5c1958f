/*
 * Defines a drop-down filter entry covering a five-year span from its date, whose label shows both
 * ends in short date format.
 */
using GrapeCity.Win.MultiRow;
using System;
namespace Demo.Behavior
{
    internal class RangeDateFilterItem : DropDownCustomFilterItem
    {
        public RangeDateFilterItem(DateTime filterValue) : base(filterValue)
        {
        }
        public override string Text
        {
            get
            {
                DateTime dateTime = (DateTime)base.FilterValue;
                return dateTime.ToString("d") + "～" + ((DateTime)base.FilterValue).AddYears(5).ToString("d");
            }
            // Assignments are ignored, so the label always tracks FilterValue.
            set
            {
            }
        }
        /// <summary>
        /// Both ends are inclusive: a value exactly five years after FilterValue passes, and any
        /// earlier than FilterValue fails. Null or non-DateTime values always fail.
        /// </summary>
        protected override bool Check(object value)
        {
            if (value is DateTime)
            {
                DateTime dateTime = (DateTime)value;
                if (dateTime >= (DateTime)base.FilterValue)
                {
                    return dateTime <= ((DateTime)base.FilterValue).AddYears(5);
                }
                return false;
            }
            return false;
        }
    }
}
