using System.Windows.Forms;
using FarPoint.Win.Spread;

namespace SpreadWinDemo.ConditionalFormat
{
    /// <summary>
    /// Hosts the rule samples that InitializeComponent lays out on the sheet.
    /// </summary>
    public partial class ConditionalFormat : Form
    {
        private FpSpread fpSpread1;
        private SheetView fpSpread1_Sheet1;

        public ConditionalFormat()
        {
            InitializeComponent();
        }
    }
}
