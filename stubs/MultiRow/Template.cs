// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the template.
using System.ComponentModel;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>
    /// The layout a GcMultiRow shows: column header sections, the row repeated for every data item, and
    /// column footer sections. The grid clones them, so a template can be shared.
    /// </summary>
    public partial class Template : Component
    {
        private readonly Row _row;
        private readonly ColumnHeaderSectionCollection _columnHeaders;
        private readonly ColumnFooterSectionCollection _columnFooters;

        public Template()
        {
            _row = new Row { Template = this };
            _columnHeaders = new ColumnHeaderSectionCollection { Template = this };
            _columnFooters = new ColumnFooterSectionCollection { Template = this };
        }

        public Row Row { get { return _row; } }
        public ColumnHeaderSectionCollection ColumnHeaders { get { return _columnHeaders; } }
        public ColumnFooterSectionCollection ColumnFooters { get { return _columnFooters; } }
        public int Width { get; set; }
    }
}
