namespace Demo.Appearance
{
    partial class OwnerDrawUserControl : Demo.DemoBaseUserControl
    {
        /// <summary> 
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        #region Component Designer generated code

        /// <summary> 
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (this.components != null))
            {
                this.components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.gcMultiRow1 = new GrapeCity.Win.MultiRow.GcMultiRow();
            this.sampleDataSet = new Demo.SampleDataSet();
            this.MailsTableAdapter = new Demo.SampleDataSetTableAdapters.MailsTableAdapter();
            this.MailsBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.panelMain.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.sampleDataSet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.MailsBindingSource)).BeginInit();
            this.SuspendLayout();
            // 
            // panelMain
            // 
            this.panelMain.Controls.Add(this.gcMultiRow1);
            this.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.gcMultiRow1.Location = new System.Drawing.Point(0, 0);
            this.gcMultiRow1.Name = "gcMultiRow1";
            this.gcMultiRow1.Size = new System.Drawing.Size(666, 403);
            this.gcMultiRow1.TabIndex = 0;
            this.gcMultiRow1.Text = "gcMultiRow1";
            this.gcMultiRow1.CellPainting += new System.EventHandler<GrapeCity.Win.MultiRow.CellPaintingEventArgs>(this.gcMultiRow1_CellPainting);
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
            // OwnerDrawUserControl
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.Description = "Ownerdraw the appearance of cells in CellPainting.";
            this.Name = "OwnerDrawUserControl";
            this.Title = "Owner Draw";
            this.Load += new System.EventHandler(this.OwnerDrawUserControl_Load);
            this.panelMain.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.sampleDataSet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.MailsBindingSource)).EndInit();
            this.ResumeLayout(false);

        }

        #endregion

        private GrapeCity.Win.MultiRow.GcMultiRow gcMultiRow1;
        private SampleDataSet sampleDataSet;
        private SampleDataSetTableAdapters.MailsTableAdapter MailsTableAdapter;
        private System.Windows.Forms.BindingSource MailsBindingSource;
    }
        #endregion
}
