/*
 * Lets the user type counts into four text boxes and apply each one, by button, to the grid's
 * active sheet as frozen leading rows, leading columns, trailing rows or trailing columns. Each
 * handler reads only its own text box and sets only its own count, so the four settings are
 * independent and can be applied in any order. InitializeComponent must run in the constructor
 * before any handler can use the controls.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.Model;
using FarPoint.Win.Spread.CellType;

namespace SpreadWinDemo.FreezingRowsColumns
{
    public partial class FreezingRowsColumns : Form
    {
        /// <summary>
        /// Container for designer-created components, released in Dispose when it is not null.
        /// </summary>
        private System.ComponentModel.IContainer components;
        private FarPoint.Win.Spread.FpSpread fpSpread1;
        private FarPoint.Win.Spread.SheetView fpSpread1_Sheet1;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.Label label3;
        private System.Windows.Forms.TextBox lrCount;
        private System.Windows.Forms.TextBox lcCount;
        private System.Windows.Forms.Button SetFreezeRowCount;
        private System.Windows.Forms.Button SetFreezeColumnCount;
        private System.Windows.Forms.Label label4;
        private System.Windows.Forms.Label label5;
        private System.Windows.Forms.TextBox trCount;
        private System.Windows.Forms.TextBox tcCount;
        private System.Windows.Forms.Button SetTrailingRowCount;
        private System.Windows.Forms.Button SetTrailingColumnCount;

        public FreezingRowsColumns()
        {
            InitializeComponent();
        }

        /// <summary>
        /// TryParse turns text such as "3" into 3 and sets FrozenRowCount to it, while text such as
        /// "" or "abc" fails the parse and changes nothing, without any message.
        /// </summary>
        private void SetFreezeRowCount_Click(object sender, EventArgs e)
        {
            try
            {
                int iCount;
                if (int.TryParse(this.lrCount.Text, out iCount))
                {
                    this.fpSpread1.ActiveSheet.FrozenRowCount = iCount;
                }
            }
            catch(Exception exc) 
            {
                // TryParse does not throw on bad text, so only exceptions from the property
                // assignment reach this box.
                MessageBox.Show(exc.Message);
            }
        }

        /// <summary>
        /// Same pattern as the row handler, reading lcCount for leading columns.
        /// </summary>
        private void SetFreezeColumnCount_Click(object sender, EventArgs e)
        {
            try
            {
                int iCount;
                if (int.TryParse(this.lcCount.Text, out iCount))
                {
                    this.fpSpread1.ActiveSheet.FrozenColumnCount = iCount;
                }
            }
            catch (Exception exc)
            {
                MessageBox.Show(exc.Message);
            }
        }

        /// <summary>
        /// Reads trCount for the count of frozen rows at the end of the sheet.
        /// </summary>
        private void SetTrailingRowCount_Click(object sender, EventArgs e)
        {
            try
            {
                int iCount;
                if (int.TryParse(this.trCount.Text, out iCount))
                {
                    this.fpSpread1.ActiveSheet.FrozenTrailingRowCount = iCount;
                }
            }
            catch (Exception exc)
            {
                MessageBox.Show(exc.Message);
            }
        }

        /// <summary>
        /// Reads tcCount for the count of frozen columns at the end of the sheet.
        /// </summary>
        private void SetTrailingColumnCount_Click(object sender, EventArgs e)
        {
            try
            {
                int iCount;
                if (int.TryParse(this.tcCount.Text, out iCount))
                {
                    this.fpSpread1.ActiveSheet.FrozenTrailingColumnCount = iCount;
                }
            }
            catch (Exception exc)
            {
                MessageBox.Show(exc.Message);
            }
        }

        protected override void Dispose(bool disposing)
        {
            // Components are released only on an explicit dispose, and base.Dispose runs in either
            // case.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
	}
}
