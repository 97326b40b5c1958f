// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: more cell style properties (part 012).
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    public partial class CellStyle
    {
        private float _textAngle;
        private Padding _padding;
        private MultiRowTriState _wordWrap;

        /// <summary>The text is drawn turned by this many degrees.</summary>
        public float TextAngle { get { return _textAngle; } set { Set(ref _textAngle, value); } }
        /// <summary>Space kept between the cell's edges and its text.</summary>
        public Padding Padding { get { return _padding; } set { Set(ref _padding, value); } }
        /// <summary>The text wraps when this or Multiline is True.</summary>
        public MultiRowTriState WordWrap { get { return _wordWrap; } set { Set(ref _wordWrap, value); } }
    }
}
