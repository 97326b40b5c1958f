// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the header cell members part 010 uses (flat look, sorting, drop-down lists).
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    public partial class HeaderCell
    {
        private HeaderCellFlatAppearance _flatAppearance;

        /// <summary>Colours of a header with FlatStyle Flat.</summary>
        public HeaderCellFlatAppearance FlatAppearance
        {
            get { return _flatAppearance ?? (_flatAppearance = new HeaderCellFlatAppearance()); }
        }

        /// <summary>Stored only.</summary>
        public bool UseVisualStyleBackColor { get; set; }
        /// <summary>Stored only.</summary>
        public GutterStyles GutterStyles { get; set; }
        /// <summary>Stored only.</summary>
        public HoverDirection HoverDirection { get; set; }
        /// <summary>Office2007Blue, Office2007Silver and Office2007Black fill the header in the scheme's colour; the others leave it plain.</summary>
        public Office2007Style Office2007Style { get; set; }

        private Color SchemeBackColor
        {
            get
            {
                switch (Office2007Style)
                {
                    case Office2007Style.Office2007Blue: return Color.FromArgb(191, 219, 255);
                    case Office2007Style.Office2007Silver: return Color.FromArgb(214, 219, 229);
                    case Office2007Style.Office2007Black: return Color.FromArgb(165, 165, 165);
                    default: return SystemColors.Control;
                }
            }
        }

        public override object Clone()
        {
            var copy = (HeaderCell)base.Clone();
            copy._flatAppearance = _flatAppearance == null ? null : (HeaderCellFlatAppearance)_flatAppearance.Clone();
            return copy;
        }
    }

    public partial class HeaderCellFlatAppearance
    {
        public Color BorderColor { get; set; }
        public int BorderSize { get; set; }
        public Color MouseDownBackColor { get; set; }
        public Color MouseOverBackColor { get; set; }

        internal object Clone()
        {
            return MemberwiseClone();
        }
    }

    public partial class ColumnHeaderCell
    {
        /// <summary>The list shown by the header's drop-down button; null shows no button.</summary>
        public HeaderDropDownList DropDownList { get; set; }
        /// <summary>Automatic: a click sorts by SortCellName; Programmatic and NotSortable: a click doesn't sort.</summary>
        public SortMode SortMode { get; set; }
        public string SortCellName { get; set; }
        public SortOrder SortGlyphDirection { get; set; }

        public override object Clone()
        {
            var copy = (ColumnHeaderCell)base.Clone();
            copy.DropDownList = DropDownList == null ? null : DropDownList.Clone();
            return copy;
        }

        /// <summary>Width of the drop-down button at the right edge.</summary>
        internal const int DropDownButtonWidth = 16;
    }

    public partial class RowHeaderCell
    {
        /// <summary>Stored only.</summary>
        public bool ShowIndicator { get; set; }
        /// <summary>Stored only.</summary>
        public bool ShowRowError { get; set; }
    }
}
