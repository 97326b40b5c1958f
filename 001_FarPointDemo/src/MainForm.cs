/*
 * Main window of the demo: an MDI parent whose menu opens the orders list, the categories form and
 * the sales report of a country picked from the countries orders ship to, and applies a skin to the
 * child windows that support one. The orders list opens at start.
 */
using System;
using System.Windows.Forms;
using FarPoint.Win.Spread;

namespace FarPoint.Demo
{
    public class MainForm : Form
    {
        private MenuStrip menuStrip = new MenuStrip();
        private ToolStripMenuItem menuOrders = new ToolStripMenuItem("&Orders");
        private ToolStripMenuItem menuCategories = new ToolStripMenuItem("&Categories");
        private ToolStripMenuItem menuReport = new ToolStripMenuItem("Sales &Report by Country");
        private ToolStripMenuItem menuSkin = new ToolStripMenuItem("&Skin");

        public MainForm()
        {
            Text = "Order Entry Demo";
            IsMdiContainer = true;
            Size = new System.Drawing.Size(1024, 768);

            menuOrders.Click += new EventHandler(menuOrders_Click);
            menuCategories.Click += new EventHandler(menuCategories_Click);
            // One item per country that orders ship to; picking one opens that country's report.
            foreach (string country in FpNorthWind.Report.GetAllCountries())
                menuReport.DropDownItems.Add(country, null, new EventHandler(menuCountry_Click));
            for (int i = 0; i < 4; i++)
                menuSkin.DropDownItems.Add("Skin &" + (i + 1), null, new EventHandler(menuApplySkin_Click)).Tag = i;
            menuStrip.Items.AddRange(new ToolStripItem[] { menuOrders, menuCategories, menuReport, menuSkin });
            MainMenuStrip = menuStrip;
            Controls.Add(menuStrip);
        }

        protected override void OnLoad(EventArgs e)
        {
            base.OnLoad(e);
            menuOrders.PerformClick();
        }

        private void menuOrders_Click(object sender, EventArgs e)
        {
            new DataTemplate(this).Show();
        }

        private void menuCategories_Click(object sender, EventArgs e)
        {
            Categories categories = new Categories();
            categories.MdiParent = this;
            categories.Show();
        }

        private void menuCountry_Click(object sender, EventArgs e)
        {
            ReportByCountry report = new ReportByCountry(((ToolStripItem)sender).Text);
            report.MdiParent = this;
            report.Show();
        }

        /// <summary>
        /// Hands the picked built-in skin to every child window that supports one.
        /// </summary>
        private void menuApplySkin_Click(object sender, EventArgs e)
        {
            foreach (Form child in MdiChildren)
            {
                ISkinSupport skinned = child as ISkinSupport;
                if (skinned != null)
                {
                    skinned.ApplySpreadSkin(DefaultSkins.GetAt((int)((ToolStripItem)sender).Tag));
                    skinned.ApplySheetSkin(new SheetSkin());
                }
            }
        }
    }
}
