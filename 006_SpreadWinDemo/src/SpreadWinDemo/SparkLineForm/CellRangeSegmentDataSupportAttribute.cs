/*
 * Attribute for properties that carries a display text and a MultiCell flag; MultiCell stays false
 * unless set through the two-argument constructor.
 */
using System;
using FarPoint.Win.Spread;

namespace SpreadWinDemo.SparkLineForm
{
    [AttributeUsage(AttributeTargets.Property)]
    public class CellRangeSegmentDataSupportAttribute : Attribute
    {
        bool _multiCell;
        string _text;
        public CellRangeSegmentDataSupportAttribute(string text)
        {
            _text = text;
        }

        public CellRangeSegmentDataSupportAttribute(string text,bool multi):this(text)
        {
            _multiCell = multi;
        }

        public bool MultiCell
        {
            get { return _multiCell; }
        }
        public string Text{
           get { return _text; }
        }
    }
}
