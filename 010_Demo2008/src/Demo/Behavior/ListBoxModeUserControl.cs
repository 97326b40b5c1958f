/*
 * Shows employee rows in a GcMultiRow grid and lets four radio buttons switch its view mode. On
 * load, the grid gets its template, binding source, list-box mode, frozen left cell and no new-row
 * line, then the adapter fills the table the binding source reads. All four buttons share one
 * CheckedChanged handler that sets the mode of the checked button.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Behavior
{
    /// <summary>
    /// 表示モード指定サンプルのユーザーコントローラです。
    /// </summary>
    public partial class ListBoxModeUserControl : DemoBaseUserControl
    {
        /// <summary>
        /// ListBoxModeUserControlクラスの新しいインスタンスを初期化します。
        /// </summary>
        public ListBoxModeUserControl()
        {
            InitializeComponent();
        }

        /// <summary>
        /// ユーザーコントロールがロードされた時に発生するイベントです。 
        /// </summary>
        /// <param name="sender">イベントを発生させたオブジェクト。</param>
        /// <param name="e">イベントデータを格納しているクラス。</param>
        private void ListBoxModeUserControl_Load(object sender, EventArgs e)
        {
            this.gcMultiRow1.Template = new ListBoxModeTemplate();
            this.gcMultiRow1.DataSource = this.EmployeesBindingSource;
            // Matches the list-box button, which the designer marks as checked.
            this.gcMultiRow1.ViewMode = ViewMode.ListBox;
            this.gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1";
            // A transparent line leaves no visible divider at the frozen header column.
            this.gcMultiRow1.FreezeLines = new FreezeLines(new Line(LineStyle.Thin, Color.Transparent));
            this.gcMultiRow1.AllowUserToAddRows = false;

            // Runs last, after the grid is bound to this table.
            this.EmployeesTableAdapter.Fill(this.sampleDataSet.Employees);
        }

        /// <summary>
        /// チェックボックスのチェックの状態が変更された時に発生するイベントです。 
        /// </summary>
        /// <param name="sender">イベントを発生させたオブジェクト。</param>
        /// <param name="e">イベントデータを格納しているクラス。</param>
        private void CheckBox_CheckedChanged(object sender, EventArgs e)
        {
            // Reads the button states in a fixed order rather than the sender, so one handler
            // serves all four buttons.
            if (defaultCheckBox.Checked)
            {
                this.gcMultiRow1.ViewMode = ViewMode.Default;
                return;
            }
            if (displayCheckBox.Checked)
            {
                this.gcMultiRow1.ViewMode = ViewMode.Display;
                return;
            }
            if (rowCheckBox.Checked)
            {
                this.gcMultiRow1.ViewMode = ViewMode.Row;
                return;
            }
            if (listBoxCheckBox.Checked)
            {
                this.gcMultiRow1.ViewMode = ViewMode.ListBox;
                return;
            }
        }

    }
}
