/*
 * Hosts a GcMultiRow on the add/remove-column template, fills it with sample values, and lets two
 * buttons append or drop the last column at run time. Each click edits the grid's current Template
 * in place, keeping header and data cells at equal indexes, then assigns it back and restores the
 * current cell where it still exists.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Data
{
    /// <summary>
    /// 增减列的用户控件类。
    /// </summary>
    public class AddOrRemoveColumnUserControl : DemoBaseUserControl
    {
        private System.ComponentModel.IContainer components = null;
        private GrapeCity.Win.MultiRow.GcMultiRow gcMultiRow1;
        private System.Windows.Forms.GroupBox groupBox1;
        private System.Windows.Forms.Button removeButton;
        private System.Windows.Forms.Button addButton;

        /// <summary>
        /// 构造 AddOrRemoveColumnUserControl 类的新实例
        /// </summary>
        public AddOrRemoveColumnUserControl()
        {
            InitializeComponent();
        }

        private void AddOrRemoveColumnUserControl_Load(object sender, EventArgs e)
        {
            gcMultiRow1.Template = new AddOrRemoveColumnTemplate();
            gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1";
            gcMultiRow1.FreezeLines = new FreezeLines(new Line(LineStyle.Thick, Color.Transparent));

            // Only the first 19 of the 20 rows get values, and j starts at 1 to skip the row
            // header, so row 0, cell 1 shows "(1, 2)".
            gcMultiRow1.RowCount = 20;
            for (int i = 0; i < gcMultiRow1.RowCount - 1; i++)
            {
                for (int j = 1; j < gcMultiRow1.Template.Row.Cells.Count; j++)
                {
                    gcMultiRow1.SetValue(i, j, string.Format("({0}, {1})", i + 1, j + 1));
                }
            }

            // Per the control's Description, a cell's value survives a template change when the
            // new template has a cell of the same name, which both button handlers rely on.
            gcMultiRow1.RestoreValue = true;
        }

        private void addButton_Click(object sender, EventArgs e)
        {
            Template template = gcMultiRow1.Template;
            // The new index equals the current count: on the first click it is 5, giving
            // textBoxCell5 and Column5 at x = 50 + 4 × 100 = 450 and a template width of 550.
            int columnIndex = template.Row.Cells.Count;//新列的索引
            ColumnHeaderCell newHeaderCell = new ColumnHeaderCell();//新列的列头
            newHeaderCell.Name = "columnHeaderCell" + columnIndex;
            newHeaderCell.Value = "Column" + columnIndex;
            newHeaderCell.Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
            newHeaderCell.Size = new Size(100, 25);
            newHeaderCell.Location = new Point(50 + (columnIndex - 1) * 100, 0);
            template.ColumnHeaders[0].Cells.Add(newHeaderCell);

            TextBoxCell newCell = new TextBoxCell();//新列数据单元格
            newCell.Name = "textBoxCell" + columnIndex;
            newCell.Size = new Size(100, 21);
            newCell.Location = new Point(50 + (columnIndex - 1) * 100, 0);
            template.Row.Cells.Add(newCell);

            template.Width += 100;
            // The edited template is assigned back to the grid, with the current cell saved before
            // and set again after.
            CellPosition position = gcMultiRow1.CurrentCellPosition;//保存当前单元格位置
            gcMultiRow1.Template = template;//设置新模板
            gcMultiRow1.CurrentCellPosition = position;//恢复当前单元格位置

            //更新按钮可用性
            if (template.Row.Cells.Count > 1)
            {
                removeButton.Enabled = true;
            }
            // Eleven cells means the row header plus ten data columns, the upper limit.
            if (template.Row.Cells.Count >= 11)
            {
                addButton.Enabled = false;
            }
        }

        private void removeButton_Click(object sender, EventArgs e)
        {
            Template template = gcMultiRow1.Template;
            // The header goes first because its index is read from the row's cell count, so
            // removing the data cell first would lower that index by one and drop the wrong
            // header.
            template.ColumnHeaders[0].Cells.RemoveAt(template.Row.Cells.Count - 1);//移除最后一列的列头
            template.Row.Cells.RemoveAt(template.Row.Cells.Count - 1);//移除最后一列数据单元格
            template.Width -= 100;

            CellPosition position = gcMultiRow1.CurrentCellPosition;//保存当前单元格位置
            gcMultiRow1.Template = template;//设置新模板
            // If the current cell was in the removed column, its index is now out of range and it
            // is not restored.
            if (position.CellIndex < gcMultiRow1.Template.Row.Cells.Count)
            {
                gcMultiRow1.CurrentCellPosition = position;
            }

            //更新按钮可用性
            if (template.Row.Cells.Count <= 1)
            {
                // Only the row header is left, so nothing more can be removed.
                removeButton.Enabled = false;
            }
            if (template.Row.Cells.Count < 11)
            {
                addButton.Enabled = true;
            }
        }

        /// <summary>
        /// 清理所有正在使用的资源。
        /// </summary>
        /// <param name="disposing">如果应释放托管资源，为 true；否则为 false。</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region 组件设计器生成的代码

        private void InitializeComponent()
        {
            this.gcMultiRow1 = new GrapeCity.Win.MultiRow.GcMultiRow();
            this.groupBox1 = new System.Windows.Forms.GroupBox();
            this.removeButton = new System.Windows.Forms.Button();
            this.addButton = new System.Windows.Forms.Button();
            this.panelMain.SuspendLayout();
            this.groupBox1.SuspendLayout();
            this.SuspendLayout();
            this.panelMain.Controls.Add(this.gcMultiRow1);
            this.panelMain.Controls.Add(this.groupBox1);
            this.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.gcMultiRow1.Location = new System.Drawing.Point(0, 60);
            this.gcMultiRow1.Name = "gcMultiRow1";
            this.gcMultiRow1.Size = new System.Drawing.Size(666, 343);
            this.gcMultiRow1.TabIndex = 2;
            this.gcMultiRow1.Text = "gcMultiRow1";
            this.groupBox1.Controls.Add(this.removeButton);
            this.groupBox1.Controls.Add(this.addButton);
            this.groupBox1.Dock = System.Windows.Forms.DockStyle.Top;
            this.groupBox1.Location = new System.Drawing.Point(0, 0);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Size = new System.Drawing.Size(666, 60);
            this.groupBox1.TabIndex = 3;
            this.groupBox1.TabStop = false;
            this.groupBox1.Text = "Add or Remove Column";
            this.removeButton.AutoSize = true;
            this.removeButton.Location = new System.Drawing.Point(170, 22);
            this.removeButton.Name = "removeButton";
            this.removeButton.Size = new System.Drawing.Size(143, 28);
            this.removeButton.TabIndex = 0;
            this.removeButton.Text = "Remove Last Column";
            this.removeButton.UseVisualStyleBackColor = true;
            this.removeButton.Click += new System.EventHandler(this.removeButton_Click);
            this.addButton.AutoSize = true;
            this.addButton.Location = new System.Drawing.Point(26, 22);
            this.addButton.Name = "addButton";
            this.addButton.Size = new System.Drawing.Size(138, 28);
            this.addButton.TabIndex = 0;
            this.addButton.Text = "Add a Column";
            this.addButton.UseVisualStyleBackColor = true;
            this.addButton.Click += new System.EventHandler(this.addButton_Click);
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.Description = "Shows changing template in unbound mode, and the value will not be lost when a cell's name in new template is same with the one's in the old template.";
            this.Name = "AddOrRemoveColumnUserControl";
            this.Title = "Add or Remove Column";
            this.Load += new System.EventHandler(this.AddOrRemoveColumnUserControl_Load);
            this.panelMain.ResumeLayout(false);
            this.groupBox1.ResumeLayout(false);
            this.groupBox1.PerformLayout();
            this.ResumeLayout(false);
        }

        #endregion
    }
}
