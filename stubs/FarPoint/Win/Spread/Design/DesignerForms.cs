// Stand-in for an outside library (FarPoint.* grid) that can't be had: the designer host forms.
using System.Windows.Forms;

namespace FarPoint.Win.Spread.Design
{
    /// <summary>The designer's main window: an empty form here.</summary>
    public partial class DesignerMain : Form
    {
        public bool StandAlone { get; set; }

        public DesignerMain()
        {
            Text = "Designer";
        }
    }

    /// <summary>The splash window: a form holding a picture box.</summary>
    public partial class StartupScreen : Form
    {
        public StartupScreen()
        {
            Controls.Add(new PictureBox { Size = new System.Drawing.Size(400, 300) });
        }
    }
}
