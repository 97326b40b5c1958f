/*
 * Shows employee data in a MultiRow grid whose header and row cells take their look from two named
 * cell styles, and lets four radio buttons swap the color scheme. On load, a SkinTemplate points
 * its header cells and row cells at the style names, registers a CellStyle under each name, is
 * given to the grid, and then the grid is bound and the employees table filled. Each button's
 * CheckedChanged event passes a palette to ChangeGradientColors, which edits both named styles on
 * the grid's current template and assigns that template back.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Appearance
{
    public partial class SkinUserControl : DemoBaseUserControl
    {
        #region Fields
        /// <summary>
        /// Each palette holds two colors, a light one first and a darker one second; headers use
        /// the pair as their gradient, and row borders use the second.
        /// </summary>
        static readonly Color[] Cyan = new Color[] { Color.FromArgb(233, 249, 249), Color.FromArgb(92, 215, 215) };
        static readonly Color[] Purple = new Color[] { Color.FromArgb(238, 233, 248), Color.FromArgb(82, 64, 137) };
        static readonly Color[] Orange = new Color[] { Color.FromArgb(255, 244, 225), Color.FromArgb(255, 195, 103) };
        static readonly Color[] Green = new Color[] { Color.FromArgb(239, 249, 224), Color.FromArgb(183, 238, 117) };
        /// <summary>
        /// Starting row border color, matching the Cyan button that the designer checks by default.
        /// </summary>
        Color _borderColor = Cyan[1];
        private const string HeaderCellStyleName = "HeaderSkin";
        private const string RowCellStyleName = "RowCellSkin";
        #endregion // Fields

        #region Initialize & Dispose
        public SkinUserControl()
        {
            this.InitializeComponent();
        }
        #endregion // Initialize & Dispose

        #region Event Handler

        #region UserControl

        private void SkinUserControl_Load(object sender, System.EventArgs e)
        {

            var template = new SkinTemplate();

            // NamedCellStyle
            var headerStyle = new NamedCellStyle(HeaderCellStyleName);
            // The cells keep only these names; the actual CellStyle is found by name in
            // template.NamedCellStyles, which is why the styles are registered under the same
            // constants below.
            var rowStyle = new NamedCellStyle(RowCellStyleName);

            // Style 設定
            template.Row["rowHeaderCell1"].Style = headerStyle;
            template.ColumnHeadersDefaultHeaderCellStyle = headerStyle;
            template.Row.DefaultCellStyle = rowStyle;

            var headerCellStyle = new CellStyle();
            headerCellStyle.GradientColors = Cyan;
            headerCellStyle.GradientDirection = GradientDirection.Horizontal;
            headerCellStyle.GradientStyle = GradientStyle.Reflection;
            headerCellStyle.Border = new Border(new Line(LineStyle.Double, Color.Silver));
            headerCellStyle.Font = new Font("Microsoft Sans Serif", 9);
            // ChangeGradientColors looks this style up by the same name, so both names must stay
            // registered.
            template.NamedCellStyles.Add(HeaderCellStyleName, headerCellStyle);

            var rowCellStyle = new CellStyle();
            rowCellStyle.Border = new Border(new Line(LineStyle.Double, this._borderColor));
            template.NamedCellStyles.Add(RowCellStyleName, rowCellStyle);

            // テンプレートを SkinTemplate に変更
            this.gcMultiRow1.Template = template;

            this.gcMultiRow1.DataSource = EmployeesBindingSource;
            this.gcMultiRow1.AllowUserToAddRows = false;
            this.gcMultiRow1.ScrollBarOffice2007Style = Office2007Style.Silver;
            this.gcMultiRow1.SplitOffice2007Style = Office2007Style.Silver;

            // Filling comes after the template and binding are set, so the rows are shown with the
            // skin already applied.
            this.EmployeesTableAdapter.Fill(this.sampleDataSet.Employees);
        }

        #endregion // UserControl

        #region radioButton

        /// <summary>
        /// Checked is not tested; the palette of whichever of the four buttons raised the event is
        /// applied, and any other sender changes nothing.
        /// </summary>
        private void RadioButton_CheckedChanged(object sender, EventArgs e)
        {
            //配色のパターンを切り替えて、NamedCellStyle を変更します。
            if (sender == this.purpleRadioButton)
            {
                this.ChangeGradientColors(Purple);
                return;
            }
            if (sender == this.orangeRadioButton)
            {
                this.ChangeGradientColors(Orange);
                return;
            }
            if (sender == this.cyanRadioButton)
            {
                this.ChangeGradientColors(Cyan);
                return;
            }
            if (sender == this.greenRadioButton)
            {
                this.ChangeGradientColors(Green);
                return;
            }
        }

        #endregion // radioButton
        #endregion // Event Handler

        #region Private Method

        private void ChangeGradientColors(Color[] colors)
        {
            var template = this.gcMultiRow1.Template;
            // ヘッダーセルは2色の GradientColors プロパティを変更するだけ
            template.NamedCellStyles[HeaderCellStyleName].GradientColors = colors;
            // データ行セルは Border の色変更
            template.NamedCellStyles[RowCellStyleName].Border = new Border(new Line(LineStyle.Double, colors[1]));
            // The edited template is assigned back so the grid takes up the changed named styles.
            this.gcMultiRow1.Template = template;
        }

        #endregion // Private Method
    }
}
