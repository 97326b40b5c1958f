// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the cell style.
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>How a cell looks: colours, font, format and alignment of its text, and its border.</summary>
    public partial class CellStyle
    {
        [System.ComponentModel.Editor(typeof(BorderEditor), typeof(System.Drawing.Design.UITypeEditor))]
        public BorderBase Border { get; set; }
        public Color BackColor { get; set; }
        public Color ForeColor { get; set; }
        public Font Font { get; set; }
        /// <summary>Format string handed to the value's ToString (current culture), e.g. "C2" or "d".</summary>
        public string Format { get; set; }
        public MultiRowContentAlignment TextAlign { get; set; }
        /// <summary>Stored only.</summary>
        public TextAdjustment TextAdjustment { get; set; }
        public MultiRowTriState TextVertical { get; set; }
        /// <summary>Stored only.</summary>
        public MultiRowTriState UseCompatibleTextRendering { get; set; }
        public MultiRowTriState Multiline { get; set; }
        public ImeMode ImeMode { get; set; }

        internal CellStyle Clone()
        {
            return (CellStyle)MemberwiseClone();
        }
    }
}
