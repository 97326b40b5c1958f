/*
 * Hosts a GcMultiRow that shows the Mails table through a filtering-row template.
 * InitializeComponent links the table adapter, data set and binding source at construction. The
 * template and data are attached only on Load.
 */
using GrapeCity.Win.MultiRow;
using System;
using System.ComponentModel;
using System.Data;
using System.Windows.Forms;
namespace Demo.Behavior
{
    public class FilteringRowUserControl : DemoBaseUserControl
    {
        private IContainer components;
        private SampleDataSet sampleDataSet;
        private Demo.SampleDataSetTableAdapters.MailsTableAdapter MailsTableAdapter;
        private GcMultiRow gcMultiRow1;
        private BindingSource MailsBindingSource;
        public FilteringRowUserControl()
        {
            this.InitializeComponent();
        }
        /// <summary>
        /// Builds a fresh template on each Load, so changes made here do not alter the shared
        /// template class.
        /// </summary>
        private void FilteringRowUserControl_Load(object sender, EventArgs e)
        {
            Template template = new FilteringRowTemplate();
            ComboBoxCell comboBoxCell = template.Row.Cells[1] as ComboBoxCell;
            if (comboBoxCell != null)
            {
                comboBoxCell.Items.AddRange(new object[]
                {
                    0,
                    1,
                    2
                });
            }
            // The template goes in before DataSource, and Fill comes last. Loaded rows then arrive
            // through MailsBindingSource into an already laid-out grid.
            this.gcMultiRow1.Template = template;
            this.gcMultiRow1.AllowUserToAddRows = false;
            this.gcMultiRow1.DataSource = this.MailsBindingSource;
            // ClearBeforeFill is true, so a second Load empties Mails before refilling instead of
            // appending duplicate rows.
            this.MailsTableAdapter.Fill(this.sampleDataSet.Mails);
        }
        protected override void Dispose(bool disposing)
        {
            if (disposing && this.components != null)
            {
                this.components.Dispose();
            }
            base.Dispose(disposing);
        }
        /// <summary>
        /// BeginInit/EndInit and Suspend/ResumeLayout bracket the setup, so the data set and
        /// binding source see their DataMember/DataSource pair only as a completed whole.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new Container();
            this.sampleDataSet = new SampleDataSet();
            this.MailsTableAdapter = new Demo.SampleDataSetTableAdapters.MailsTableAdapter();
            this.MailsBindingSource = new BindingSource(this.components);
            this.gcMultiRow1 = new GcMultiRow();
            this.panelMain.SuspendLayout();
            ((ISupportInitialize)this.sampleDataSet).BeginInit();
            ((ISupportInitialize)this.MailsBindingSource).BeginInit();
            base.SuspendLayout();
            this.panelMain.Controls.Add(this.gcMultiRow1);

            this.sampleDataSet.DataSetName = "SampleDataSet";
            this.sampleDataSet.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema;

            this.MailsTableAdapter.ClearBeforeFill = true;

            this.MailsBindingSource.DataMember = "Mails";
            this.MailsBindingSource.DataSource = this.sampleDataSet;
            this.gcMultiRow1.Dock = DockStyle.Fill;
            this.gcMultiRow1.Location = new System.Drawing.Point(0, 0);
            this.gcMultiRow1.Name = "gcMultiRow1";
            this.gcMultiRow1.Size = new System.Drawing.Size(666, 403);
            this.gcMultiRow1.TabIndex = 0;
            this.gcMultiRow1.Text = "gcMultiRow1";

            base.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            this.Description = "Shows the filtering cell in filter row. Users can customize IFilteringCell to do specified logic.This demo customized 3 FilteringCells, including FilteringCheckBoxCell, FilteringPRIComboBoxCell and FilteringDateTimeComboBoxCell.";
            base.Name = "FilteringRowUserControl";
            this.Title = "Filtering Row";
            base.Load += new EventHandler(this.FilteringRowUserControl_Load);
            this.panelMain.ResumeLayout(false);
            ((ISupportInitialize)this.sampleDataSet).EndInit();
            ((ISupportInitialize)this.MailsBindingSource).EndInit();
            base.ResumeLayout(false);
        }
    }
}
