/*
 * Hosts a GcMultiRow grid in the base control's main panel and, once the control loads, gives it a
 * TextRotationAndVerticalTemplate with exactly one row. InitializeComponent builds and docks the
 * grid and wires up the Load handler, so the grid settings are applied at load time rather than in
 * the constructor.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;
using Demo.Appearance;

namespace Demo.Appearance
{
	public class TextRotationAndVerticalUserControl : DemoBaseUserControl
	{
        private System.ComponentModel.IContainer components;
        private GrapeCity.Win.MultiRow.GcMultiRow gcMultiRow1;

        public TextRotationAndVerticalUserControl()
        {
            this.InitializeComponent();
        }

        private void TextRotationAndVerticalUserControl_Load(object sender, EventArgs e)
        {
            this.gcMultiRow1.Template = new TextRotationAndVerticalTemplate();
            // Freezes the grid at the cell named rowHeaderCell1, and the transparent double line
            // leaves no visible divider at the frozen edge.
            this.gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1";
            this.gcMultiRow1.FreezeLines = new FreezeLines(new Line(LineStyle.Double, Color.Transparent));
            // With user-added rows turned off, RowCount = 1 gives exactly one data row and no
            // extra new-row line.
            this.gcMultiRow1.AllowUserToAddRows = false;
            this.gcMultiRow1.RowCount = 1;
            this.gcMultiRow1.ScrollMode = ScrollMode.Cell;
            // This is a static setting, so it affects every GcMultiRow in the process, not only
            // this grid.
            GcMultiRow.UseVerticalUnderLine = true;
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && this.components != null) this.components.Dispose();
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
            // TextRotationAndVerticalUserControl
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.Description = "Displays various text display styles including TextEffect, TextAngle etc.";
            this.Name = "TextRotationAndVerticalUserControl";
            this.Title = "Text Rotation and Vertical";
            this.Load += new System.EventHandler(this.TextRotationAndVerticalUserControl_Load);
            this.panelMain.ResumeLayout(false);
            this.ResumeLayout(false);

        }
	}
}
