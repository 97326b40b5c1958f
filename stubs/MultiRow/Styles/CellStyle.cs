// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the cell style.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>How a cell looks: colours, font, format and alignment of its text, and its border.</summary>
    public partial class CellStyle
    {
        private BorderBase _border;
        private Color _backColor, _foreColor;
        private Font _font;
        private string _format;
        private MultiRowContentAlignment _textAlign;
        private MultiRowTriState _textVertical, _multiline;

        [System.ComponentModel.Editor(typeof(BorderEditor), typeof(System.Drawing.Design.UITypeEditor))]
        public BorderBase Border { get { return _border; } set { Set(ref _border, value); } }
        public Color BackColor { get { return _backColor; } set { Set(ref _backColor, value); } }
        public Color ForeColor { get { return _foreColor; } set { Set(ref _foreColor, value); } }
        public Font Font { get { return _font; } set { Set(ref _font, value); } }
        /// <summary>Format string handed to the value's ToString (current culture), e.g. "C2" or "d".</summary>
        public string Format { get { return _format; } set { Set(ref _format, value); } }
        public MultiRowContentAlignment TextAlign { get { return _textAlign; } set { Set(ref _textAlign, value); } }
        /// <summary>Stored only.</summary>
        public TextAdjustment TextAdjustment { get; set; }
        public MultiRowTriState TextVertical { get { return _textVertical; } set { Set(ref _textVertical, value); } }
        /// <summary>Stored only.</summary>
        public MultiRowTriState UseCompatibleTextRendering { get; set; }
        public MultiRowTriState Multiline { get { return _multiline; } set { Set(ref _multiline, value); } }
        public ImeMode ImeMode { get; set; }

        /// <summary>Raised when a value that is drawn changes, so that the grid showing the style draws it again.</summary>
        internal event EventHandler Changed;

        private void Set<T>(ref T field, T value)
        {
            field = value;
            if (Changed != null) Changed(this, EventArgs.Empty);
        }

        internal CellStyle Clone()
        {
            var copy = (CellStyle)MemberwiseClone();
            copy.Changed = null;
            return copy;
        }
    }
}
