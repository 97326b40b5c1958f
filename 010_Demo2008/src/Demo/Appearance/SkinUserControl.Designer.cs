namespace Demo.Appearance
{
    partial class SkinUserControl
    {
        /// <summary> 
        /// 必要なデザイナ変数です。
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary> 
        /// 使用中のリソースをすべてクリーンアップします。
        /// </summary>
        /// <param name="disposing">マネージ リソースを破棄する場合は true を指定し、その他の場合は false を指定します。</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region コンポーネント デザイナで生成されたコード

        /// <summary> 
        /// デザイナ サポートに必要なメソッドです。このメソッドの内容を
        /// コード エディタで変更しないでください。
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.groupBox1 = new System.Windows.Forms.GroupBox();
            this.greenRadioButton = new System.Windows.Forms.RadioButton();
            this.cyanRadioButton = new System.Windows.Forms.RadioButton();
            this.orangeRadioButton = new System.Windows.Forms.RadioButton();
            this.purpleRadioButton = new System.Windows.Forms.RadioButton();
            this.gcMultiRow1 = new GrapeCity.Win.MultiRow.GcMultiRow();
            this.sampleDataSet = new Demo.SampleDataSet();
            this.EmployeesTableAdapter = new Demo.SampleDataSetTableAdapters.EmployeesTableAdapter();
            this.EmployeesBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.panelMain.SuspendLayout();
            this.groupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.sampleDataSet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.EmployeesBindingSource)).BeginInit();
            this.SuspendLayout();
            // 
            // panelMain
            // 
            this.panelMain.Controls.Add(this.gcMultiRow1);
            this.panelMain.Controls.Add(this.groupBox1);
            // 
            // groupBox1
            // 
            this.groupBox1.Controls.Add(this.greenRadioButton);
            this.groupBox1.Controls.Add(this.cyanRadioButton);
            this.groupBox1.Controls.Add(this.orangeRadioButton);
            this.groupBox1.Controls.Add(this.purpleRadioButton);
            this.groupBox1.Dock = System.Windows.Forms.DockStyle.Top;
            this.groupBox1.Location = new System.Drawing.Point(0, 0);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Size = new System.Drawing.Size(666, 60);
            this.groupBox1.TabIndex = 1;
            this.groupBox1.TabStop = false;
            this.groupBox1.Text = "Skin settings";
            // 
            // greenRadioButton
            // 
            this.greenRadioButton.AutoSize = true;
            this.greenRadioButton.BackColor = System.Drawing.Color.Transparent;
            this.greenRadioButton.Location = new System.Drawing.Point(167, 24);
            this.greenRadioButton.Name = "greenRadioButton";
            this.greenRadioButton.Size = new System.Drawing.Size(38, 22);
            this.greenRadioButton.TabIndex = 6;
            this.greenRadioButton.Text = "Green";
            this.greenRadioButton.UseVisualStyleBackColor = false;
            this.greenRadioButton.CheckedChanged += new System.EventHandler(this.RadioButton_CheckedChanged);
            // 
            // cyanRadioButton
            // 
            this.cyanRadioButton.AutoSize = true;
            this.cyanRadioButton.BackColor = System.Drawing.Color.Transparent;
            this.cyanRadioButton.Checked = true;
            this.cyanRadioButton.Location = new System.Drawing.Point(247, 24);
            this.cyanRadioButton.Name = "cyanRadioButton";
            this.cyanRadioButton.Size = new System.Drawing.Size(62, 22);
            this.cyanRadioButton.TabIndex = 0;
            this.cyanRadioButton.TabStop = true;
            this.cyanRadioButton.Text = "Cyan";
            this.cyanRadioButton.UseVisualStyleBackColor = false;
            this.cyanRadioButton.CheckedChanged += new System.EventHandler(this.RadioButton_CheckedChanged);
            // 
            // orangeRadioButton
            // 
            this.orangeRadioButton.AutoSize = true;
            this.orangeRadioButton.BackColor = System.Drawing.Color.Transparent;
            this.orangeRadioButton.Location = new System.Drawing.Point(75, 24);
            this.orangeRadioButton.Name = "orangeRadioButton";
            this.orangeRadioButton.Size = new System.Drawing.Size(74, 22);
            this.orangeRadioButton.TabIndex = 5;
            this.orangeRadioButton.Text = "Orange";
            this.orangeRadioButton.UseVisualStyleBackColor = false;
            this.orangeRadioButton.CheckedChanged += new System.EventHandler(this.RadioButton_CheckedChanged);
            // 
            // purpleRadioButton
            // 
            this.purpleRadioButton.AutoSize = true;
            this.purpleRadioButton.BackColor = System.Drawing.Color.Transparent;
            this.purpleRadioButton.Location = new System.Drawing.Point(19, 24);
            this.purpleRadioButton.Name = "purpleRadioButton";
            this.purpleRadioButton.Size = new System.Drawing.Size(38, 22);
            this.purpleRadioButton.TabIndex = 4;
            this.purpleRadioButton.Text = "Puple";
            this.purpleRadioButton.UseVisualStyleBackColor = false;
            this.purpleRadioButton.CheckedChanged += new System.EventHandler(this.RadioButton_CheckedChanged);
            // 
            // gcMultiRow1
            // 
            this.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.gcMultiRow1.Location = new System.Drawing.Point(0, 60);
            this.gcMultiRow1.Name = "gcMultiRow1";
            this.gcMultiRow1.Size = new System.Drawing.Size(666, 343);
            this.gcMultiRow1.TabIndex = 2;
            this.gcMultiRow1.Text = "gcMultiRow1";
            // 
            // sampleDataSet
            // 
            this.sampleDataSet.DataSetName = "SampleDataSet";
            this.sampleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // EmployeesTableAdapter
            // 
            this.EmployeesTableAdapter.ClearBeforeFill = true;
            // 
            // EmployeesBindingSource
            // 
            this.EmployeesBindingSource.DataMember = "Employees";
            this.EmployeesBindingSource.DataSource = this.sampleDataSet;
            // 
            // SkinUserControl
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.Description = "Switches the skin by NamedCellStyle.";
            this.Name = "SkinUserControl";
            this.Title = "Skin";
            this.Load += new System.EventHandler(this.SkinUserControl_Load);
            this.panelMain.ResumeLayout(false);
            this.groupBox1.ResumeLayout(false);
            this.groupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.sampleDataSet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.EmployeesBindingSource)).EndInit();
            this.ResumeLayout(false);

        }

        #endregion
        private System.Windows.Forms.GroupBox groupBox1;
        private System.Windows.Forms.RadioButton greenRadioButton;
        private System.Windows.Forms.RadioButton cyanRadioButton;
        private System.Windows.Forms.RadioButton orangeRadioButton;
        private System.Windows.Forms.RadioButton purpleRadioButton;
        private GrapeCity.Win.MultiRow.GcMultiRow gcMultiRow1;
        private SampleDataSet sampleDataSet;
        private Demo.SampleDataSetTableAdapters.EmployeesTableAdapter EmployeesTableAdapter;
        private System.Windows.Forms.BindingSource EmployeesBindingSource;
    }
}
