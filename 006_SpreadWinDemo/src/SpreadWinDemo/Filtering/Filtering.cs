/*
 * A form that turns on automatic filtering for every column of the active sheet when it loads,
 * then uses a combo box to pick how the sheet presents its filters. The selected index maps to one
 * of three AutoFilterMode values.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using FarPoint.Win;
using FarPoint.Win.Spread;

namespace SpreadWinDemo.Filtering
{
	public partial class Filtering : System.Windows.Forms.Form
	{
        private System.ComponentModel.IContainer components;
        private FarPoint.Win.Spread.FpSpread fpSpread1;
        private FarPoint.Win.Spread.SheetView fpSpread1_Sheet1;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.ComboBox comboBox1;
		public Filtering()
		{
			InitializeComponent();
            // The Load handler is attached after InitializeComponent, so the spreadsheet and combo
            // box already exist when it runs.
            Load+=new EventHandler(Filtering_Load);
		}
        private void Filtering_Load(object sender, EventArgs e)
        {
			// ColumnCount is read at load time, so columns added later do not get AllowAutoFilter
			// set.
			for(int c = 0; c < fpSpread1.ActiveSheet.ColumnCount; c++)
			{
				fpSpread1.ActiveSheet.Columns[c].AllowAutoFilter = true;
			}
            comboBox1.SelectedIndex = 0;
        }
        private void comboBox1_SelectedIndexChanged(object sender, EventArgs e)
        {
            // Any other index, including -1 when nothing is selected, leaves the current filter
            // mode unchanged.
            switch (comboBox1.SelectedIndex)
            {
                case 0: fpSpread1.ActiveSheet.AutoFilterMode = AutoFilterMode.EnhancedContextMenu; break;
                case 1: fpSpread1.ActiveSheet.AutoFilterMode = AutoFilterMode.FilterBar; break;
                case 2: fpSpread1.ActiveSheet.AutoFilterMode = AutoFilterMode.FilterGadget; break;
            }
        }
		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			// The components container is disposed only on an explicit Dispose call, not during
			// finalization.
			if( disposing )
			{
				if(components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}
	}
}
