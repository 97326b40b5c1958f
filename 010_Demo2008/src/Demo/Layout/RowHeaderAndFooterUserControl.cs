/*
 * Shows the Mails table in a multi-row grid whose cells at both edges stay fixed while scrolling.
 * The designer code binds MailsBindingSource to sampleDataSet's Mails table. The Load handler
 * applies the template, binds the grid, sets freezing, then fills the table.
 */
using System;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Layout
{
	public class RowHeaderAndFooterUserControl : DemoBaseUserControl
	{
		private System.ComponentModel.IContainer components;
		private GcMultiRow gcMultiRow1;
		private SampleDataSet sampleDataSet;
		private SampleDataSetTableAdapters.MailsTableAdapter MailsTableAdapter;
		private BindingSource MailsBindingSource;

		public RowHeaderAndFooterUserControl()
		{
			this.InitializeComponent();
		}

		private void RowHeaderAndFooterUserControl_Load(object sender, EventArgs e)
		{
			this.gcMultiRow1.Template = new RowHeaderAndFooterTemplate();
			this.gcMultiRow1.DataSource = this.MailsBindingSource;
			this.gcMultiRow1.AllowUserToAddRows = false;

			// Freezing refers to cells by name, so these strings must name cells in
			// RowHeaderAndFooterTemplate.
			this.gcMultiRow1.FreezeLeftCellName = "textBoxCell1";
			this.gcMultiRow1.FreezeRightCellName = "numericUpDownCell3";
			this.gcMultiRow1.FreezeLines = new GrapeCity.Win.MultiRow.FreezeLines(new GrapeCity.Win.MultiRow.Line(LineStyle.Double, System.Drawing.Color.Transparent));

			// Fill runs after binding, so the grid shows the loaded rows; ClearBeforeFill empties
			// the table first.
			this.MailsTableAdapter.Fill(this.sampleDataSet.Mails);
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing && (this.components != null))
			{
				this.components.Dispose();
			}
			base.Dispose(disposing);
		}

		#region コンポーネント デザイナで生成されたコード

		// メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
		// Windows フォーム デザイナを使用して変更できます。  
		// コード エディタを使って変更しないでください。
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.gcMultiRow1 = new GcMultiRow();
			this.sampleDataSet = new SampleDataSet();
			this.MailsTableAdapter = new SampleDataSetTableAdapters.MailsTableAdapter();
			this.MailsBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.panelMain.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.sampleDataSet)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.MailsBindingSource)).BeginInit();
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
			// sampleDataSet
			// 
			this.sampleDataSet.DataSetName = "SampleDataSet";
			this.sampleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
			// 
			// MailsTableAdapter
			// 
			this.MailsTableAdapter.ClearBeforeFill = true;
			// 
			// MailsBindingSource
			// 
			this.MailsBindingSource.DataMember = "Mails";
			this.MailsBindingSource.DataSource = this.sampleDataSet;
			// 
			// RowHeaderAndFooterUserControl
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.Description = "Cells can be frozen, the frozen cells always stay still without being affected by s" +
    "croll bar.";
			this.Name = "RowHeaderAndFooterUserControl";
			this.Title = "Row Header and Footer";
			this.Load += new System.EventHandler(this.RowHeaderAndFooterUserControl_Load);
			this.panelMain.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.sampleDataSet)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.MailsBindingSource)).EndInit();
			this.ResumeLayout(false);

		}

		#endregion
	}
}
