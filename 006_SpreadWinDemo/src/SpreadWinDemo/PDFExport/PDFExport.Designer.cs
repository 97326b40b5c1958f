namespace SpreadWinDemo.PDFExport
{
    partial class PDFExport
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;
        private System.Windows.Forms.SaveFileDialog saveFileDialog1;
        private FarPoint.Win.Spread.SheetView FpSpread1_Sheet1;
        private FarPoint.Win.Spread.FpSpread FpSpread1;
        private System.Windows.Forms.Button btnExport;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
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
            FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer enhancedColumnHeaderRenderer7 = new FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer();
            FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer enhancedRowHeaderRenderer7 = new FarPoint.Win.Spread.CellType.EnhancedRowHeaderRenderer();
            this.saveFileDialog1 = new System.Windows.Forms.SaveFileDialog();
            this.FpSpread1_Sheet1 = new FarPoint.Win.Spread.SheetView();
            this.FpSpread1 = new FarPoint.Win.Spread.FpSpread();
            this.btnExport = new System.Windows.Forms.Button();
            ((System.ComponentModel.ISupportInitialize)(this.FpSpread1_Sheet1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.FpSpread1)).BeginInit();
            this.SuspendLayout();
            enhancedColumnHeaderRenderer7.ActiveBackgroundColor = System.Drawing.Color.Empty;
            enhancedColumnHeaderRenderer7.Name = "EnhancedColumnHeaderRenderer7";
            enhancedColumnHeaderRenderer7.SelectedActiveBackgroundColor = System.Drawing.Color.Empty;
            enhancedColumnHeaderRenderer7.SelectedBackgroundColor = System.Drawing.Color.Empty;
            enhancedColumnHeaderRenderer7.TextRotationAngle = 0D;
            enhancedColumnHeaderRenderer7.WordWrap = false;
            enhancedRowHeaderRenderer7.Name = "EnhancedRowHeaderRenderer7";
            enhancedRowHeaderRenderer7.TextRotationAngle = 0D;
            enhancedRowHeaderRenderer7.WordWrap = false;
            // 
            // FpSpread1_Sheet1
            // 
            this.FpSpread1_Sheet1.Reset();
            this.FpSpread1_Sheet1.SheetName = "Sheet1";
            // 
            // FpSpread1
            // 
            this.FpSpread1.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, ";
            this.FpSpread1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.FpSpread1.Location = new System.Drawing.Point(0, 0);
            this.FpSpread1.Name = "FpSpread1";
            this.FpSpread1.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.FpSpread1_Sheet1});
            this.FpSpread1.Size = new System.Drawing.Size(690, 464);
            this.FpSpread1.TabIndex = 7;
            this.FpSpread1.PrintMessageBox += new FarPoint.Win.Spread.PrintMessageBoxEventHandler(this.FpSpread1_PrintMessageBox);
            // 
            // btnExport
            // 
            this.btnExport.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.btnExport.Location = new System.Drawing.Point(12, 473);
            this.btnExport.Name = "btnExport";
            this.btnExport.Size = new System.Drawing.Size(88, 23);
            this.btnExport.TabIndex = 3;
            this.btnExport.Text = "Export To PDF";
            this.btnExport.UseVisualStyleBackColor = true;
            this.btnExport.Click += new System.EventHandler(this.button1_Click);
            // 
            // PDFExport
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.BackColor = System.Drawing.Color.White;
            this.ClientSize = new System.Drawing.Size(689, 508);
            this.Controls.Add(this.btnExport);
            this.Controls.Add(this.FpSpread1);
            this.Name = "PDFExport";
            this.Text = "PDF Export";
            this.Load += new System.EventHandler(this.PDFExport_Load);
            ((System.ComponentModel.ISupportInitialize)(this.FpSpread1_Sheet1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.FpSpread1)).EndInit();
            this.ResumeLayout(false);

        }

        #endregion
    }
}
