// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the text box cell's plain grid lines (part 002).
using System.Drawing;

namespace GrapeCity.Win.MultiRow
{
    public partial class TextBoxCell
    {
        private static readonly Border GridBorder = new Border { Outline = new Line(LineStyle.Thin, SystemColors.ControlLight) };

        /// <summary>A text box whose style sets no border is framed by light grid lines.</summary>
        internal override BorderBase DefaultBorder { get { return GridBorder; } }
    }
}
