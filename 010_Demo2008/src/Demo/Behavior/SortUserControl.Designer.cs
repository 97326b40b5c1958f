namespace Demo.Behavior {
    partial class SortUserControl {
        private System.ComponentModel.IContainer components;
        private GrapeCity.Win.MultiRow.GcMultiRow gcMultiRow1;
        private SampleDataSet sampleDataSet;
        private Demo.SampleDataSetTableAdapters.CompanyTableAdapter CompanyTableAdapter;
        private System.Windows.Forms.BindingSource CompanyBindingSource;

        protected override void Dispose(bool disposing) {
            if (disposing && (components != null)) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent() {
            this.components = new System.ComponentModel.Container();
            this.gcMultiRow1 = new GrapeCity.Win.MultiRow.GcMultiRow();
            this.sampleDataSet = new SampleDataSet();
            this.CompanyTableAdapter = new Demo.SampleDataSetTableAdapters.CompanyTableAdapter();
            this.CompanyBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.panelMain.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.sampleDataSet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.CompanyBindingSource)).BeginInit();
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
            this.gcMultiRow1.SortCompare += new System.EventHandler<GrapeCity.Win.MultiRow.SortCompareEventArgs>(this.gcMultiRow1_SortCompare);
            this.gcMultiRow1.CellClick += new System.EventHandler<GrapeCity.Win.MultiRow.CellEventArgs>(this.gcMultiRow1_CellClick);
            this.gcMultiRow1.DataBindingComplete += new System.EventHandler<GrapeCity.Win.MultiRow.MultiRowBindingCompleteEventArgs>(this.gcMultiRow1_DataBindingComplete);
            // 
            // sampleDataSet
            // 
            this.sampleDataSet.DataSetName = "SampleDataSet";
            this.sampleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // CompanyTableAdapter
            // 
            this.CompanyTableAdapter.ClearBeforeFill = true;
            // 
            // CompanyBindingSource
            // 
            this.CompanyBindingSource.DataMember = "Company";
            this.CompanyBindingSource.DataSource = this.sampleDataSet;
            // 
            // SortUserControl
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.Description = "Shows the standard sort behavior and customized sort behaviors.";
            this.Name = "SortUserControl";
            this.Title = "Sorting";
            this.Load += new System.EventHandler(this.SortUserControl_Load);
            this.panelMain.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.sampleDataSet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.CompanyBindingSource)).EndInit();
            this.ResumeLayout(false);
        }
    }
}
