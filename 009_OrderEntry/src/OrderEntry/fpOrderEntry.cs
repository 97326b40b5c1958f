/*
 * Main window of the order entry program: a menu with one item per job and the panel (panel3) that hosts the
 * current child form. The children read the job (OrderAction), the chosen customer and order and the colours here,
 * and host the next form in panel3 themselves.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace OrderEntry.fpOrderEntry
{
    public class fpOrderEntry : System.Windows.Forms.Form
    {
        /// <summary>The job a child form does: which search FindCust runs and what enterorder does with the order.</summary>
        public enum enumSearchType { EnterOrder, FindOrder, EditOrder, EditCust, AddCust }

        private enumSearchType m_orderaction = enumSearchType.EnterOrder;
        private int m_customerid = -1;
        private int m_ordernumber = -1;

        internal System.Windows.Forms.MenuStrip menuMain;
        public System.Windows.Forms.Panel panel3;

        public fpOrderEntry()
        {
            InitializeComponent();
        }

        private void InitializeComponent()
        {
            this.menuMain = new System.Windows.Forms.MenuStrip();
            this.panel3 = new System.Windows.Forms.Panel();
            this.SuspendLayout();
            var orders = new ToolStripMenuItem("&Orders");
            orders.DropDownItems.Add(new ToolStripMenuItem("&Enter Order", null, (s, e) => ShowSearch(enumSearchType.EnterOrder)) { Name = "mnuEnterOrder" });
            orders.DropDownItems.Add(new ToolStripMenuItem("&Find Order", null, (s, e) => ShowSearch(enumSearchType.FindOrder)) { Name = "mnuFindOrder" });
            orders.DropDownItems.Add(new ToolStripMenuItem("E&dit Order", null, (s, e) => ShowSearch(enumSearchType.EditOrder)) { Name = "mnuEditOrder" });
            var customers = new ToolStripMenuItem("&Customers");
            customers.DropDownItems.Add(new ToolStripMenuItem("&Edit Customer", null, (s, e) => ShowSearch(enumSearchType.EditCust)) { Name = "mnuEditCust" });
            customers.DropDownItems.Add(new ToolStripMenuItem("&Add Customer", null, (s, e) => ShowAddCustomer()) { Name = "mnuAddCust" });
            var reports = new ToolStripMenuItem("&Reports", null, (s, e) => ShowChild(new reportsProducts(this))) { Name = "mnuReports" };
            this.menuMain.Items.AddRange(new ToolStripItem[] { orders, customers, reports });
            this.menuMain.Name = "menuMain";
            this.panel3.Dock = DockStyle.Fill;
            this.panel3.Name = "panel3";
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.BackColor = this.fmrBackColor;
            this.ClientSize = new System.Drawing.Size(700, 520);
            this.Controls.Add(this.panel3);
            this.Controls.Add(this.menuMain);
            this.MainMenuStrip = this.menuMain;
            this.Name = "fpOrderEntry";
            this.Text = "Order Entry";
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        public enumSearchType OrderAction
        {
            get { return m_orderaction; }
            set { m_orderaction = value; }
        }

        /// <summary>The customer the next child form works on; -1 is a new customer.</summary>
        public int CustomerID
        {
            get { return m_customerid; }
            set { m_customerid = value; }
        }

        /// <summary>The order the invoice shows.</summary>
        public int OrderNumber
        {
            get { return m_ordernumber; }
            set { m_ordernumber = value; }
        }

        public Color fmrBackColor
        {
            get { return Color.FromArgb(255, 255, 255); }
        }

        public Color ssHeaderBackColor
        {
            get { return Color.FromArgb(188, 218, 134); }
        }

        public Color ssHeaderForeColor
        {
            get { return Color.Black; }
        }

        /// <summary>Empties the host panel; the forms are not disposed, since the caller may still open the invoice.</summary>
        public void CloseOpenChildrenForms()
        {
            panel3.Controls.Clear();
        }

        /// <summary>The search for a job: FindCust reads OrderAction when it loads.</summary>
        private void ShowSearch(enumSearchType action)
        {
            OrderAction = action;
            ShowChild(new FindCust(this));
        }

        private void ShowAddCustomer()
        {
            OrderAction = enumSearchType.AddCust;
            CustomerID = -1;
            ShowChild(new custaddedit(this));
        }

        /// <summary>Hosts a child form in panel3 the way FindCust hosts the next one.</summary>
        private void ShowChild(Form child)
        {
            child.TopLevel = false;
            panel3.Controls.Clear();
            child.Parent = panel3;
            child.Dock = DockStyle.Fill;
            child.FormBorderStyle = FormBorderStyle.None;
            child.Show();
        }
    }
}
