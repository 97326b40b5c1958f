// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the border kinds and the freeze and split lines part 010 sets.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace GrapeCity.Win.MultiRow
{
    public abstract partial class BorderBase
    {
        /// <summary>Diagonal lines; Border draws them, other kinds keep them.</summary>
        public Line DiagonalUp { get; set; }
        public Line DiagonalDown { get; set; }
    }

    public partial class Border
    {
        public Border()
        {
        }

        public Border(Line outline)
        {
            Outline = outline;
        }

        public Border(LineStyle style, Color color) : this(new Line(style, color))
        {
        }

        internal override void Draw(Graphics g, Rectangle r)
        {
            base.Draw(g, r);
            DiagonalUp.Draw(g, r.Left, r.Bottom - 1, r.Right - 1, r.Top);
            DiagonalDown.Draw(g, r.Left, r.Top, r.Right - 1, r.Bottom - 1);
        }
    }

    public partial class RoundedBorder
    {
        public RoundedBorder()
        {
        }

        /// <summary>Sets the four corner radii at once.</summary>
        public float AllCornerRadius
        {
            get { return TopLeftCornerRadius; }
            set { TopLeftCornerRadius = TopRightCornerRadius = BottomLeftCornerRadius = BottomRightCornerRadius = value; }
        }
    }

    /// <summary>A raised or sunken border: light and dark sides.</summary>
    public partial class ThreeDBorder : BorderBase
    {
        public ThreeDBorder()
        {
            ThreeDEffect = ThreeDEffect.Raised;
        }

        public ThreeDEffect ThreeDEffect { get; set; }

        internal override void Draw(Graphics g, Rectangle r)
        {
            var light = new Line(LineStyle.Thin, ThreeDEffect == ThreeDEffect.Raised ? SystemColors.ControlLightLight : SystemColors.ControlDark);
            var dark = new Line(LineStyle.Thin, ThreeDEffect == ThreeDEffect.Raised ? SystemColors.ControlDark : SystemColors.ControlLightLight);
            light.Draw(g, r.Left, r.Top, r.Right - 1, r.Top);
            light.Draw(g, r.Left, r.Top, r.Left, r.Bottom - 1);
            dark.Draw(g, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1);
            dark.Draw(g, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1);
        }
    }

    /// <summary>The line drawn where frozen cells end.</summary>
    public partial class FreezeLines
    {
        /// <summary>
        /// This stub keeps nothing of the line it is given, so a freeze line set here is never
        /// drawn; the library's FreezeLines keeps that line for its freeze lines.
        /// </summary>
        public FreezeLines(Line line)
        {
        }
    }

    /// <summary>Colour and width of the bars between split viewports.</summary>
    public partial class SplitStyle
    {
        public SplitStyle(Color color, int width)
        {
            Color = color;
            Width = width;
        }

        public Color Color { get; set; }
        public int Width { get; set; }
    }
}

namespace GrapeCity.Win.MultiRow
{
    using System.ComponentModel;
    using System.Drawing.Design;
    using System.Windows.Forms;

    /// <summary>Edits a cell border in a dialog: the line style and colour of its four sides. OK gives a new Border.</summary>
    public partial class BorderEditor : UITypeEditor
    {
        public override UITypeEditorEditStyle GetEditStyle(ITypeDescriptorContext context)
        {
            return UITypeEditorEditStyle.Modal;
        }

        public override object EditValue(ITypeDescriptorContext context, IServiceProvider provider, object value)
        {
            using (var dialog = new BorderDialog(value as BorderBase))
                return dialog.ShowDialog() == DialogResult.OK ? dialog.Border : value;
        }
    }

    internal sealed class BorderDialog : Form
    {
        private static readonly Color[] Colors = { Color.Black, Color.Red, Color.Blue, Color.Green, Color.Gray };
        private readonly ComboBox _style = new ComboBox { Location = new Point(90, 12), Width = 150, DropDownStyle = ComboBoxStyle.DropDownList };
        private readonly ComboBox _color = new ComboBox { Location = new Point(90, 42), Width = 150, DropDownStyle = ComboBoxStyle.DropDownList };

        public BorderDialog(BorderBase current)
        {
            Text = "Border";
            FormBorderStyle = FormBorderStyle.FixedDialog;
            StartPosition = FormStartPosition.CenterParent;
            ClientSize = new Size(256, 110);
            foreach (LineStyle s in Enum.GetValues(typeof(LineStyle))) if (!_style.Items.Contains(s)) _style.Items.Add(s);
            foreach (Color c in Colors) _color.Items.Add(c);
            _style.SelectedItem = current == null || current.Top.Style == LineStyle.None ? LineStyle.Thin : current.Top.Style;
            if (_style.SelectedIndex < 0) _style.SelectedItem = LineStyle.Thin;
            _color.SelectedItem = current == null || !_color.Items.Contains(current.Top.Color) ? Color.Black : current.Top.Color;
            var ok = new Button { Text = "OK", DialogResult = DialogResult.OK, Location = new Point(84, 76) };
            var cancel = new Button { Text = "Cancel", DialogResult = DialogResult.Cancel, Location = new Point(165, 76) };
            Controls.AddRange(new Control[] { new Label { Text = "Line style:", Location = new Point(12, 15), AutoSize = true }, _style,
                new Label { Text = "Color:", Location = new Point(12, 45), AutoSize = true }, _color, ok, cancel });
            AcceptButton = ok;
            CancelButton = cancel;
        }

        internal ComboBox StyleBox { get { return _style; } }
        internal ComboBox ColorBox { get { return _color; } }

        public BorderBase Border { get { return new Border((LineStyle)_style.SelectedItem, (Color)_color.SelectedItem); } }
    }
}
