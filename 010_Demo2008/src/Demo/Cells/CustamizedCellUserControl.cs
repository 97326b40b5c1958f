/*
 * Shows a demo page with the two customized cells in a three-row grid. On load it seeds rows 0 and
 * 1 with values, and row 2 keeps its defaults, so its list cell shows the template's NullValue
 * prompt.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;
using System.Drawing.Design;

namespace Demo.Cells
{
    public class CustamizedCellUserControl : DemoBaseUserControl
    {
        private System.ComponentModel.IContainer components;

        private GrapeCity.Win.MultiRow.GcMultiRow gcMultiRow1;


        public CustamizedCellUserControl()
        {
            InitializeComponent();
        }

        private void CustamizedCellUserControl_Load(object sender, EventArgs e)
        {
            gcMultiRow1.Template = new CustomizedCellTemplate();
            gcMultiRow1.RowCount = 3;
            gcMultiRow1[0, "editedProgressBarCell1"].Value = 20;
            // List values use the CRLF-joined form the editing control parses. Only names that
            // match an entry in the cell's Items become checked when editing starts.
            gcMultiRow1[0, "checkedListBoxCell1"].Value = "Item1\r\nItem2";
            gcMultiRow1[1, "editedProgressBarCell1"].Value = 60;
            gcMultiRow1[1, "checkedListBoxCell1"].Value = "Item2\r\nItem3";
        }
       
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.gcMultiRow1 = new GrapeCity.Win.MultiRow.GcMultiRow();
            this.panelMain.SuspendLayout();
            this.SuspendLayout();
            // 
            // panelMain
            // 
            this.panelMain.Controls.Add(this.gcMultiRow1);
            // 
            // gcMultiRow1
            // 
            this.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.gcMultiRow1.Location = new System.Drawing.Point(0, 0);
            this.gcMultiRow1.Name = "gcMultiRow1";
            this.gcMultiRow1.Size = new System.Drawing.Size(666, 403);
            this.gcMultiRow1.TabIndex = 0;
            this.gcMultiRow1.Text = "gcMultiRow1";
            // 
            // CustamizedCellUserControl
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.Description = "Displays two customized cells. One is EditedProgressBarCell that implement IEditingCell, click or drag it to change its value, the other one is CheckedListBoxCell this implement IEditingControl, double click to editor its value.";
            this.Name = "CustamizedCellUserControl";
            this.Title = "Customized Cell";
            this.Load += new System.EventHandler(this.CustamizedCellUserControl_Load);
            this.panelMain.ResumeLayout(false);
            this.ResumeLayout(false);
        }
    }

    
}
