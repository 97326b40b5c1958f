/*
 * Binds a MultiRow grid to company rows and shows three sort styles from one header row: automatic
 * sorting by CompanyNo, a programmatic sort of CompanyName by rendered text width, and an
 * automatic sort on ZipCode. For cell index 3, the SortCompare handler replaces the comparison
 * with one on background-color alpha. Load configures the template, then binds and fills the data.
 * DataBindingComplete gives cell 3 of each row a random shade after a reset. CellClick runs the
 * width sort and sets its glyph.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Behavior {
    /// <summary>
    /// ソートのサンプル
    /// </summary>
    public partial class SortUserControl : DemoBaseUserControl {
        /// <summary>
        /// Shades of black with alpha 0, 40, 80, 120 and 160, so a higher index means a darker cell
        /// and sorts later by alpha.
        /// </summary>
        private Color[] colors = new Color[] {
            Color.FromArgb(0, Color.Black),
            Color.FromArgb(40, Color.Black),
            Color.FromArgb(80, Color.Black),
            Color.FromArgb(120, Color.Black),
            Color.FromArgb(160, Color.Black)
        };

        public SortUserControl() {
            InitializeComponent();
        }

        //ソート処理の独自実装(文字列の長さでソートする)
        private class MyCompare : IComparer {

            /// <summary>
            /// The font the text is measured with; the caller passes the grid's font so widths
            /// match what is drawn.
            /// </summary>
            private Font _font;

            public MyCompare(Font font) {
                _font = font;
            }

            /// <summary>
            /// Nulls compare greater than any value, so they go last in an ascending sort.
            /// </summary>
            public int Compare(object x, object y) {
                if (x == null && y == null) {
                    return 0;
                }
                if (x == null) {
                    return 1;
                }
                if (y == null) {
                    return -1;
                }

                // Orders strings by their rendered pixel width, not by character count, so two
                // names of equal length can still differ.
                var x_width = TextRenderer.MeasureText(x.ToString(), _font).Width;
                var y_width = TextRenderer.MeasureText(y.ToString(), _font).Width;

                if (x_width == y_width) {
                    return 0;
                } else if (x_width > y_width) {
                    return 1;
                }
                return -1;
            }
        }

        private void SortUserControl_Load(object sender, EventArgs e) {
            // テンプレートの取得
            var template = new Demo.Behavior.SortTemplate();

            // ヘッダーセルの取得
            // 選択を無効化する
            var column = template.ColumnHeaders[0].Cells["defaultSortColumnHeaderCell"] as ColumnHeaderCell;
            column.SelectionMode = MultiRowSelectionMode.None;
            column.SortMode = SortMode.Automatic;
            column.SortCellName = "CompanyNo";

            // 文字長でソートする
            var column2 = template.ColumnHeaders[0].Cells["stringLengthSortColumnHeaderCell"] as ColumnHeaderCell;
            column2.SelectionMode = MultiRowSelectionMode.None;
            // Programmatic means a header click does not sort by itself; the CellClick handler
            // performs the sort and sets the glyph.
            column2.SortMode = SortMode.Programmatic;

            // セルの値でソートする
            var column3 = template.ColumnHeaders[0].Cells["colorSortColumnHeaderCell"] as ColumnHeaderCell;
            column3.SelectionMode = MultiRowSelectionMode.None;
            column3.SortMode = SortMode.Automatic;
            column3.SortCellName = "ZipCode";

            // テンプレートをコントロールに設定
            gcMultiRow1.Template = template;

            // データのバインド
            gcMultiRow1.DataSource = CompanyBindingSource;
            gcMultiRow1.AllowUserToAddRows = false;

            // データベースから会社情報を読み込み
            this.CompanyTableAdapter.Fill(this.sampleDataSet.Company);

        }

        /// <summary>
        /// CellClickイベントでソートサンプルメソッドを呼び出す
        /// </summary>
        private void gcMultiRow1_CellClick(object sender, CellEventArgs e) {

            // Only the width-sort header is handled here, because the other two headers sort
            // automatically.
            if (e.Scope == CellScope.ColumnHeader && gcMultiRow1.ColumnHeaders[e.SectionIndex].Cells[e.CellIndex].Name == "stringLengthSortColumnHeaderCell") {
                // ASC/DESC表記を消すためにソートしているセル以外の表現方法を変える
                var column = gcMultiRow1.ColumnHeaders[0]["defaultSortColumnHeaderCell"] as ColumnHeaderCell;
                // Clears the other headers' glyphs so that only the active sort shows a direction.
                column.SortGlyphDirection = SortOrder.None;
                var column2 = gcMultiRow1.ColumnHeaders[0]["colorSortColumnHeaderCell"] as ColumnHeaderCell;
                column2.SortGlyphDirection = SortOrder.None;

                // ASC/DESCの表記を設定する
                var column3 = gcMultiRow1.ColumnHeaders[e.SectionIndex].Cells[e.CellIndex] as ColumnHeaderCell;
                // Toggles the direction: any state other than Ascending, including the initial
                // None, sorts ascending first.
                if (column3.SortGlyphDirection == SortOrder.Ascending) {
                    gcMultiRow1.Sort(new SortItem("CompanyName", SortOrder.Descending, new MyCompare(gcMultiRow1.Font)));
                    column3.SortGlyphDirection = SortOrder.Descending;
                } else {
                    gcMultiRow1.Sort(new SortItem("CompanyName", SortOrder.Ascending, new MyCompare(gcMultiRow1.Font)));
                    column3.SortGlyphDirection = SortOrder.Ascending;
                }
            }
        }

        /// <summary>
        /// SortCompareイベントでソートサンプルメソッドを呼び出す
        /// </summary>
        private void gcMultiRow1_SortCompare(object sender, SortCompareEventArgs e) {
            // Cell 3 carries the random colors, so rows sort by alpha, light to dark when
            // ascending; Handled makes the grid use SortResult instead of its own comparison.
            if (e.CellIndex == 3) {
                var style1 = gcMultiRow1[e.RowIndex1, e.CellIndex].InheritedStyle.BackColor;
                var style2 = gcMultiRow1[e.RowIndex2, e.CellIndex].InheritedStyle.BackColor;

                e.SortResult = style1.A.CompareTo(style2.A);
                e.Handled = true;
            }
        }

        private void gcMultiRow1_DataBindingComplete(object sender, MultiRowBindingCompleteEventArgs e) {
            // A Reset comes with a full refill, so colors are assigned again after each load.
            if (e.ListChangedType == ListChangedType.Reset) {
                var r = new Random();
                for (int i = 0; i < gcMultiRow1.RowCount; i++) {
                    // 色を背景色に適用する
                    var ind = r.Next(5); // 5色から
                    // Set on the cell's own Style; SortCompare reads it back through
                    // InheritedStyle.
                    gcMultiRow1[i, 3].Style.BackColor = colors[ind];
                }
            }
        }
    }

}
