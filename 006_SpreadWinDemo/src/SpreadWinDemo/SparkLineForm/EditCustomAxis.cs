/*
 * Small modal dialog that asks for one vertical-axis bound of a sparkline group. The caption tells
 * which bound; textBox1 starts with the current value and is read by the caller after OK.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace SpreadWinDemo.SparkLineFormEditCustomAxis
{
    /// <summary>
    /// OK and Cancel only set DialogResult, which closes the form when it is shown with ShowDialog.
    /// Enter and Esc press them as AcceptButton and CancelButton.
    /// </summary>
    public class EditCustomAxis : Form
    {
        /// <summary>
        /// Internal so the caller can read the typed text after OK; the dialog neither parses nor
        /// checks it.
        /// </summary>
        internal TextBox textBox1;
        private Button okButton;
        private Button cancelButton;

        public EditCustomAxis(string caption, string initialValue)
        {
            // InitializeComponent must run first, since textBox1 is null until it is created
            // there.
            InitializeComponent();
            Text = caption;
            textBox1.Text = initialValue;
        }

        private void InitializeComponent()
        {
            this.textBox1 = new System.Windows.Forms.TextBox();
            this.okButton = new System.Windows.Forms.Button();
            this.cancelButton = new System.Windows.Forms.Button();
            this.SuspendLayout();
            this.textBox1.Location = new System.Drawing.Point(12, 12);
            this.textBox1.Name = "textBox1";
            this.textBox1.Size = new System.Drawing.Size(236, 20);
            this.textBox1.TabIndex = 0;
            this.okButton.DialogResult = System.Windows.Forms.DialogResult.OK;
            this.okButton.Location = new System.Drawing.Point(92, 44);
            this.okButton.Name = "okButton";
            this.okButton.Size = new System.Drawing.Size(75, 23);
            this.okButton.TabIndex = 1;
            this.okButton.Text = "OK";
            this.cancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.cancelButton.Location = new System.Drawing.Point(173, 44);
            this.cancelButton.Name = "cancelButton";
            this.cancelButton.Size = new System.Drawing.Size(75, 23);
            this.cancelButton.TabIndex = 2;
            this.cancelButton.Text = "Cancel";
            this.AcceptButton = this.okButton;
            this.CancelButton = this.cancelButton;
            this.ClientSize = new System.Drawing.Size(260, 79);
            this.Controls.Add(this.textBox1);
            this.Controls.Add(this.okButton);
            this.Controls.Add(this.cancelButton);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "EditCustomAxis";
            this.ShowInTaskbar = false;
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
