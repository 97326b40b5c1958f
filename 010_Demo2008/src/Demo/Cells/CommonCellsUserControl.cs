/*
 * Shows a demo page with one GcMultiRow row built from CommonCellsTemplate. The designer code
 * docks the grid into the base panel, and the Load handler applies the template and row settings.
 */
using System;
using System.Drawing;
using GrapeCity.Win.MultiRow;
using System.Resources;

namespace Demo.Cells
{
    public class CommonCellsUserControl : DemoBaseUserControl
    {
        private System.ComponentModel.IContainer components;

        private GrapeCity.Win.MultiRow.GcMultiRow gcMultiRow1;


        public CommonCellsUserControl()
        {
            InitializeComponent();
        }
       private void CommonCellsUserControl_Load(object sender, EventArgs e)
        {
            gcMultiRow1.Template = new CommonCellsTemplate();
            // With adding and deleting turned off, the grid keeps exactly the single row set
            // below.
            gcMultiRow1.AllowUserToAddRows = false;
            gcMultiRow1.AllowUserToDeleteRows = false;
            gcMultiRow1.RowCount = 1;           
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
            // CommonCellsUserControl
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.Description = "Shows all the kinds of built-in cell types of GcMultiRow.";
            this.Name = "CommonCellsUserControl";
            this.Title = "Common Cell Types";
            this.Load += new System.EventHandler(this.CommonCellsUserControl_Load);
            this.panelMain.ResumeLayout(false);
            this.ResumeLayout(false);
        }
    }
}
