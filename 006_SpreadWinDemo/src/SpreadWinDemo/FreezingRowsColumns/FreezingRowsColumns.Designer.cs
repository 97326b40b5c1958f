namespace SpreadWinDemo.FreezingRowsColumns
{
    partial class FreezingRowsColumns
    {
        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.fpSpread1 = new FarPoint.Win.Spread.FpSpread();
            this.fpSpread1_Sheet1 = new FarPoint.Win.Spread.SheetView();
            this.label1 = new System.Windows.Forms.Label();
            this.label2 = new System.Windows.Forms.Label();
            this.label3 = new System.Windows.Forms.Label();
            this.label4 = new System.Windows.Forms.Label();
            this.label5 = new System.Windows.Forms.Label();
            this.lrCount = new System.Windows.Forms.TextBox();
            this.lcCount = new System.Windows.Forms.TextBox();
            this.trCount = new System.Windows.Forms.TextBox();
            this.tcCount = new System.Windows.Forms.TextBox();
            this.SetFreezeRowCount = new System.Windows.Forms.Button();
            this.SetFreezeColumnCount = new System.Windows.Forms.Button();
            this.SetTrailingRowCount = new System.Windows.Forms.Button();
            this.SetTrailingColumnCount = new System.Windows.Forms.Button();
            ((System.ComponentModel.ISupportInitialize)(this.fpSpread1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.fpSpread1_Sheet1)).BeginInit();
            this.SuspendLayout();
            // 
            // fpSpread1
            // 
            this.fpSpread1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
            | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right)));
            this.fpSpread1.Location = new System.Drawing.Point(0, 0);
            this.fpSpread1.Name = "fpSpread1";
            this.fpSpread1.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.fpSpread1_Sheet1});
            this.fpSpread1.Size = new System.Drawing.Size(760, 400);
            this.fpSpread1.TabIndex = 0;
            // 
            // fpSpread1_Sheet1
            // 
            this.fpSpread1_Sheet1.Reset();
            this.fpSpread1_Sheet1.SheetName = "Sheet1";
            // 
            // label1
            // 
            this.label1.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.label1.AutoSize = true;
            this.label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold);
            this.label1.Location = new System.Drawing.Point(12, 410);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(165, 13);
            this.label1.TabIndex = 1;
            this.label1.Text = "Type a count and press Set:";
            // 
            // label2
            // 
            this.label2.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.label2.AutoSize = true;
            this.label2.Location = new System.Drawing.Point(24, 438);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(100, 13);
            this.label2.TabIndex = 2;
            this.label2.Text = "Frozen Rows:";
            // 
            // lrCount
            // 
            this.lrCount.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.lrCount.Location = new System.Drawing.Point(150, 435);
            this.lrCount.Name = "lrCount";
            this.lrCount.Size = new System.Drawing.Size(50, 20);
            this.lrCount.TabIndex = 3;
            // 
            // SetFreezeRowCount
            // 
            this.SetFreezeRowCount.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.SetFreezeRowCount.Location = new System.Drawing.Point(210, 433);
            this.SetFreezeRowCount.Name = "SetFreezeRowCount";
            this.SetFreezeRowCount.Size = new System.Drawing.Size(75, 23);
            this.SetFreezeRowCount.TabIndex = 4;
            this.SetFreezeRowCount.Text = "Set";
            this.SetFreezeRowCount.UseVisualStyleBackColor = true;
            this.SetFreezeRowCount.Click += new System.EventHandler(this.SetFreezeRowCount_Click);
            // 
            // label3
            // 
            this.label3.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.label3.AutoSize = true;
            this.label3.Location = new System.Drawing.Point(24, 468);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(100, 13);
            this.label3.TabIndex = 5;
            this.label3.Text = "Frozen Columns:";
            // 
            // lcCount
            // 
            this.lcCount.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.lcCount.Location = new System.Drawing.Point(150, 465);
            this.lcCount.Name = "lcCount";
            this.lcCount.Size = new System.Drawing.Size(50, 20);
            this.lcCount.TabIndex = 6;
            // 
            // SetFreezeColumnCount
            // 
            this.SetFreezeColumnCount.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.SetFreezeColumnCount.Location = new System.Drawing.Point(210, 463);
            this.SetFreezeColumnCount.Name = "SetFreezeColumnCount";
            this.SetFreezeColumnCount.Size = new System.Drawing.Size(75, 23);
            this.SetFreezeColumnCount.TabIndex = 7;
            this.SetFreezeColumnCount.Text = "Set";
            this.SetFreezeColumnCount.UseVisualStyleBackColor = true;
            this.SetFreezeColumnCount.Click += new System.EventHandler(this.SetFreezeColumnCount_Click);
            // 
            // label4
            // 
            this.label4.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.label4.AutoSize = true;
            this.label4.Location = new System.Drawing.Point(320, 438);
            this.label4.Name = "label4";
            this.label4.Size = new System.Drawing.Size(120, 13);
            this.label4.TabIndex = 8;
            this.label4.Text = "Frozen Trailing Rows:";
            // 
            // trCount
            // 
            this.trCount.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.trCount.Location = new System.Drawing.Point(470, 435);
            this.trCount.Name = "trCount";
            this.trCount.Size = new System.Drawing.Size(50, 20);
            this.trCount.TabIndex = 9;
            // 
            // SetTrailingRowCount
            // 
            this.SetTrailingRowCount.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.SetTrailingRowCount.Location = new System.Drawing.Point(530, 433);
            this.SetTrailingRowCount.Name = "SetTrailingRowCount";
            this.SetTrailingRowCount.Size = new System.Drawing.Size(75, 23);
            this.SetTrailingRowCount.TabIndex = 10;
            this.SetTrailingRowCount.Text = "Set";
            this.SetTrailingRowCount.UseVisualStyleBackColor = true;
            this.SetTrailingRowCount.Click += new System.EventHandler(this.SetTrailingRowCount_Click);
            // 
            // label5
            // 
            this.label5.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.label5.AutoSize = true;
            this.label5.Location = new System.Drawing.Point(320, 468);
            this.label5.Name = "label5";
            this.label5.Size = new System.Drawing.Size(120, 13);
            this.label5.TabIndex = 11;
            this.label5.Text = "Frozen Trailing Columns:";
            // 
            // tcCount
            // 
            this.tcCount.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.tcCount.Location = new System.Drawing.Point(470, 465);
            this.tcCount.Name = "tcCount";
            this.tcCount.Size = new System.Drawing.Size(50, 20);
            this.tcCount.TabIndex = 12;
            // 
            // SetTrailingColumnCount
            // 
            this.SetTrailingColumnCount.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.SetTrailingColumnCount.Location = new System.Drawing.Point(530, 463);
            this.SetTrailingColumnCount.Name = "SetTrailingColumnCount";
            this.SetTrailingColumnCount.Size = new System.Drawing.Size(75, 23);
            this.SetTrailingColumnCount.TabIndex = 13;
            this.SetTrailingColumnCount.Text = "Set";
            this.SetTrailingColumnCount.UseVisualStyleBackColor = true;
            this.SetTrailingColumnCount.Click += new System.EventHandler(this.SetTrailingColumnCount_Click);
            // 
            // FreezingRowsColumns
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.ClientSize = new System.Drawing.Size(760, 500);
            this.Controls.Add(this.SetTrailingColumnCount);
            this.Controls.Add(this.tcCount);
            this.Controls.Add(this.label5);
            this.Controls.Add(this.SetTrailingRowCount);
            this.Controls.Add(this.trCount);
            this.Controls.Add(this.label4);
            this.Controls.Add(this.SetFreezeColumnCount);
            this.Controls.Add(this.lcCount);
            this.Controls.Add(this.label3);
            this.Controls.Add(this.SetFreezeRowCount);
            this.Controls.Add(this.lrCount);
            this.Controls.Add(this.label2);
            this.Controls.Add(this.label1);
            this.Controls.Add(this.fpSpread1);
            this.Name = "FreezingRowsColumns";
            this.Text = "Freezing Rows and Columns";
            ((System.ComponentModel.ISupportInitialize)(this.fpSpread1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.fpSpread1_Sheet1)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        #endregion
    }
}
