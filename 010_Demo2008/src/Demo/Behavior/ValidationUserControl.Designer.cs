namespace Demo.Behavior
{
	partial class ValidationUserControl
	{
		/// <summary> 
		/// 必要なデザイナ変数です。
		/// </summary>
		private System.ComponentModel.IContainer components = null;

		/// <summary> 
		/// 使用中のリソースをすべてクリーンアップします。
		/// </summary>
		/// <param name="disposing">マネージ リソースを破棄する場合は true、破棄しない場合は false。</param>
		protected override void Dispose(bool disposing)
		{
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		#region コンポーネント デザイナ で生成されたコード

		/// <summary> 
		/// デザイナ サポートに必要なメソッドです。このメソッドの内容を 
		/// コード エディタで変更しないでください。
		/// </summary>
		private void InitializeComponent()
		{
			this.panel2 = new System.Windows.Forms.Panel();
			this.editedFormattedValueChanged = new System.Windows.Forms.CheckBox();
			this.cancelRow = new System.Windows.Forms.CheckBox();
			this.cancelEdit = new System.Windows.Forms.CheckBox();
			this.endEdit = new System.Windows.Forms.CheckBox();
			this.rowValidating = new System.Windows.Forms.CheckBox();
			this.cellValidating = new System.Windows.Forms.CheckBox();
			this.button1 = new System.Windows.Forms.Button();
			this.label1 = new System.Windows.Forms.Label();
			this.label2 = new System.Windows.Forms.Label();
			this.focusProcess = new System.Windows.Forms.CheckBox();
			this.tipNotify = new System.Windows.Forms.CheckBox();
			this.soundNotify = new System.Windows.Forms.CheckBox();
			this.iconNotify = new System.Windows.Forms.CheckBox();
			this.cellStyleNotify = new System.Windows.Forms.CheckBox();
			this.lineNotify = new System.Windows.Forms.CheckBox();
			this.panel1 = new System.Windows.Forms.Panel();
			this.gcMultiRow1 = new GrapeCity.Win.MultiRow.GcMultiRow();
			this.panelMain.SuspendLayout();
			this.panel2.SuspendLayout();
			this.panel1.SuspendLayout();
			this.SuspendLayout();
			// 
			// panelMain
			// 
			this.panelMain.Controls.Add(this.panel1);
			this.panelMain.Controls.Add(this.panel2);
			// 
			// panel2
			// 
			this.panel2.BackColor = System.Drawing.Color.WhiteSmoke;
			this.panel2.Controls.Add(this.editedFormattedValueChanged);
			this.panel2.Controls.Add(this.cancelRow);
			this.panel2.Controls.Add(this.cancelEdit);
			this.panel2.Controls.Add(this.endEdit);
			this.panel2.Controls.Add(this.rowValidating);
			this.panel2.Controls.Add(this.cellValidating);
			this.panel2.Controls.Add(this.button1);
			this.panel2.Controls.Add(this.label1);
			this.panel2.Controls.Add(this.label2);
			this.panel2.Controls.Add(this.focusProcess);
			this.panel2.Controls.Add(this.tipNotify);
			this.panel2.Controls.Add(this.soundNotify);
			this.panel2.Controls.Add(this.iconNotify);
			this.panel2.Controls.Add(this.cellStyleNotify);
			this.panel2.Controls.Add(this.lineNotify);
			this.panel2.Dock = System.Windows.Forms.DockStyle.Right;
			this.panel2.Location = new System.Drawing.Point(499, 0);
			this.panel2.Name = "panel2";
			this.panel2.Size = new System.Drawing.Size(167, 403);
			this.panel2.TabIndex = 7;
			// 
			// editedFormattedValueChanged
			// 
			this.editedFormattedValueChanged.AutoSize = true;
			this.editedFormattedValueChanged.Checked = true;
			this.editedFormattedValueChanged.CheckState = System.Windows.Forms.CheckState.Checked;
			this.editedFormattedValueChanged.Location = new System.Drawing.Point(16, 153);
			this.editedFormattedValueChanged.Name = "editedFormattedValueChanged";
			this.editedFormattedValueChanged.Size = new System.Drawing.Size(123, 22);
			this.editedFormattedValueChanged.TabIndex = 8;
			this.editedFormattedValueChanged.Text = "EditedFormattedValueChanged";
			this.editedFormattedValueChanged.UseVisualStyleBackColor = true;
			// 
			// cancelRow
			// 
			this.cancelRow.AccessibleDescription = "";
			this.cancelRow.AutoSize = true;
			this.cancelRow.Location = new System.Drawing.Point(16, 127);
			this.cancelRow.Name = "cancelRow";
			this.cancelRow.Size = new System.Drawing.Size(123, 22);
			this.cancelRow.TabIndex = 7;
			this.cancelRow.Text = "RetoreValue";
			this.cancelRow.UseVisualStyleBackColor = true;
			// 
			// cancelEdit
			// 
			this.cancelEdit.AccessibleDescription = "";
			this.cancelEdit.AutoSize = true;
			this.cancelEdit.Location = new System.Drawing.Point(16, 103);
			this.cancelEdit.Name = "cancelEdit";
			this.cancelEdit.Size = new System.Drawing.Size(123, 22);
			this.cancelEdit.TabIndex = 6;
			this.cancelEdit.Text = "CancelEdit";
			this.cancelEdit.UseVisualStyleBackColor = true;
			// 
			// endEdit
			// 
			this.endEdit.AutoSize = true;
			this.endEdit.Location = new System.Drawing.Point(16, 77);
			this.endEdit.Name = "endEdit";
			this.endEdit.Size = new System.Drawing.Size(87, 22);
			this.endEdit.TabIndex = 5;
			this.endEdit.Text = "EndEdit";
			this.endEdit.UseVisualStyleBackColor = true;
			// 
			// rowValidating
			// 
			this.rowValidating.AutoSize = true;
			this.rowValidating.Location = new System.Drawing.Point(16, 51);
			this.rowValidating.Name = "rowValidating";
			this.rowValidating.Size = new System.Drawing.Size(75, 22);
			this.rowValidating.TabIndex = 4;
			this.rowValidating.Text = "RowValidating";
			this.rowValidating.UseVisualStyleBackColor = true;
			// 
			// cellValidating
			// 
			this.cellValidating.AutoSize = true;
			this.cellValidating.Checked = true;
			this.cellValidating.CheckState = System.Windows.Forms.CheckState.Checked;
			this.cellValidating.Location = new System.Drawing.Point(16, 25);
			this.cellValidating.Name = "cellValidating";
			this.cellValidating.Size = new System.Drawing.Size(87, 22);
			this.cellValidating.TabIndex = 3;
			this.cellValidating.Text = "CellValidating";
			this.cellValidating.UseVisualStyleBackColor = true;
			// 
			// button1
			// 
			this.button1.Location = new System.Drawing.Point(37, 361);
			this.button1.Name = "button1";
			this.button1.Size = new System.Drawing.Size(92, 31);
			this.button1.TabIndex = 16;
			this.button1.Text = "Apply";
			this.button1.UseVisualStyleBackColor = true;
			this.button1.Click += new System.EventHandler(this.button1_Click);
			// 
			// label1
			// 
			this.label1.AutoSize = true;
			this.label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			this.label1.Location = new System.Drawing.Point(6, 4);
			this.label1.Name = "label1";
			this.label1.Size = new System.Drawing.Size(97, 18);
			this.label1.TabIndex = 2;
			this.label1.Text = "Validate Reasons:";
			this.label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// label2
			// 
			this.label2.AutoSize = true;
			this.label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
			this.label2.Location = new System.Drawing.Point(6, 181);
			this.label2.Name = "label2";
			this.label2.Size = new System.Drawing.Size(97, 18);
			this.label2.TabIndex = 9;
			this.label2.Text = "Validate Actions:";
			this.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// focusProcess
			// 
			this.focusProcess.AutoSize = true;
			this.focusProcess.Location = new System.Drawing.Point(16, 335);
			this.focusProcess.Name = "focusProcess";
			this.focusProcess.Size = new System.Drawing.Size(111, 22);
			this.focusProcess.TabIndex = 15;
			this.focusProcess.Text = "FocusProcess";
			this.focusProcess.UseVisualStyleBackColor = true;
			// 
			// tipNotify
			// 
			this.tipNotify.AutoSize = true;
			this.tipNotify.Location = new System.Drawing.Point(16, 310);
			this.tipNotify.Name = "tipNotify";
			this.tipNotify.Size = new System.Drawing.Size(111, 22);
			this.tipNotify.TabIndex = 14;
			this.tipNotify.Text = "TipNotify";
			this.tipNotify.UseVisualStyleBackColor = true;
			// 
			// soundNotify
			// 
			this.soundNotify.Location = new System.Drawing.Point(16, 283);
			this.soundNotify.Name = "soundNotify";
			this.soundNotify.Size = new System.Drawing.Size(104, 24);
			this.soundNotify.TabIndex = 13;
			this.soundNotify.Text = "SoundNotify";
			this.soundNotify.UseVisualStyleBackColor = true;
			// 
			// iconNotify
			// 
			this.iconNotify.Location = new System.Drawing.Point(16, 229);
			this.iconNotify.Name = "iconNotify";
			this.iconNotify.Size = new System.Drawing.Size(104, 24);
			this.iconNotify.TabIndex = 12;
			this.iconNotify.Text = "IconNotify";
			this.iconNotify.UseVisualStyleBackColor = true;
			// 
			// cellStyleNotify
			// 
			this.cellStyleNotify.Location = new System.Drawing.Point(16, 256);
			this.cellStyleNotify.Name = "cellStyleNotify";
			this.cellStyleNotify.Size = new System.Drawing.Size(113, 24);
			this.cellStyleNotify.TabIndex = 11;
			this.cellStyleNotify.Text = "CellStyleNotify";
			this.cellStyleNotify.UseVisualStyleBackColor = true;
			// 
			// lineNotify
			// 
			this.lineNotify.Checked = true;
			this.lineNotify.CheckState = System.Windows.Forms.CheckState.Checked;
			this.lineNotify.Location = new System.Drawing.Point(16, 202);
			this.lineNotify.Name = "lineNotify";
			this.lineNotify.Size = new System.Drawing.Size(104, 24);
			this.lineNotify.TabIndex = 10;
			this.lineNotify.Text = "LineNotify";
			this.lineNotify.UseVisualStyleBackColor = true;
			// 
			// panel1
			// 
			this.panel1.Controls.Add(this.gcMultiRow1);
			this.panel1.Dock = System.Windows.Forms.DockStyle.Fill;
			this.panel1.Location = new System.Drawing.Point(0, 0);
			this.panel1.Name = "panel1";
			this.panel1.Size = new System.Drawing.Size(499, 403);
			this.panel1.TabIndex = 8;
			// 
			// gcMultiRow1
			// 
			this.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill;
			this.gcMultiRow1.Location = new System.Drawing.Point(0, 0);
			this.gcMultiRow1.Name = "gcMultiRow1";
			this.gcMultiRow1.Size = new System.Drawing.Size(499, 403);
			this.gcMultiRow1.TabIndex = 0;
			this.gcMultiRow1.Text = "gcMultiRow1";
			// 
			// ValidationUserControl
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.Description = "Shows the validation function, Users can specify the validating reason and anctio" +
	"ns for validations.";
			this.Name = "ValidationUserControl";
			this.Title = "Cell Validator";
			this.Load += new System.EventHandler(this.ValidationUserControl_Load);
			this.panelMain.ResumeLayout(false);
			this.panel2.ResumeLayout(false);
			this.panel2.PerformLayout();
			this.panel1.ResumeLayout(false);
			this.ResumeLayout(false);

		}

		#endregion

		private System.Windows.Forms.Panel panel2;
		private System.Windows.Forms.CheckBox editedFormattedValueChanged;
		private System.Windows.Forms.CheckBox cancelRow;
		private System.Windows.Forms.CheckBox cancelEdit;
		private System.Windows.Forms.CheckBox endEdit;
		private System.Windows.Forms.CheckBox rowValidating;
		private System.Windows.Forms.CheckBox cellValidating;
		private System.Windows.Forms.Button button1;
		private System.Windows.Forms.Label label1;
		private System.Windows.Forms.Label label2;
		private System.Windows.Forms.CheckBox focusProcess;
		private System.Windows.Forms.CheckBox tipNotify;
		private System.Windows.Forms.CheckBox soundNotify;
		private System.Windows.Forms.CheckBox iconNotify;
		private System.Windows.Forms.CheckBox cellStyleNotify;
		private System.Windows.Forms.CheckBox lineNotify;
		private System.Windows.Forms.Panel panel1;
		private GrapeCity.Win.MultiRow.GcMultiRow gcMultiRow1;
	}
}
