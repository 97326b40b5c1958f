/*
 * Builds a Windows Forms window around one FarPoint Spread grid, fills its active sheet with
 * border samples, and then lets the controls restyle cell borders and grid lines. The constructor
 * creates the controls, then fills the style and color lists, then draws the samples. The lists
 * must be filled before any handler runs, because each handler reads SelectedItem as a string.
 * Sample borders come from two four-entry tables indexed modulo four, while the handlers turn
 * combo text back into an enum value or a Color by name. Selections are widened to concrete cell
 * ranges before each cell gets a uniform border or a reset, and the grid-line checkbox keeps two
 * backup fields between its calls.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.Model;
using FarPoint.Win.Spread.CellType;

namespace SpreadWinDemo.Borders
{
    public class Borders : Form
    {
        /// <summary>
        /// Four sample colors. GetColor(int) wraps any index with modulo, so index 4 gives Red
        /// again and index 5 gives Green. A negative index would leave a negative remainder and
        /// fall outside the array.
        /// </summary>
        Color[] ColorArray = { Color.Red, Color.Green, Color.Blue, Color.Black };
        /// <summary>
        /// Four sample styles, read by GetBorderLineStyle(int) with the same modulo, so one index
        /// picks a matching style and color pair; for example, index 2 gives MediumDashDotDot with
        /// Blue.
        /// </summary>
        ComplexBorderSideStyle[] LineStyleArray ={ 
            ComplexBorderSideStyle.Double, ComplexBorderSideStyle.DashDotDot1, 
            ComplexBorderSideStyle.MediumDashDotDot, ComplexBorderSideStyle.MediumedDash};
        public Borders()
        {
            InitializeComponent();
            // The combo boxes exist only after InitializeComponent. Each gets a default selection
            // here, so the button handlers always find a SelectedItem.
            InitializeComboBox();
            // Sample drawing uses only the fixed tables, never the combo choices.
            InitializeSample();
        }

        /// <summary>
        /// Writes fixed sample blocks into separate bands. There are 2×2 blocks in columns 1–2, 4–5
        /// and 7–8 at rows 1–2, 4–5, 7–8 and 10–11, four merged areas from row 14 down, and a
        /// pattern strip in columns 10–17.
        /// </summary>
        private void InitializeSample()
        {
            SheetView sheet = fpSpread1.ActiveSheet;
            int styleIndex = 0;
            #region PrintTest
            // Columns 1–2: one style on all four edges is shared by the block, while the color
            // steps per cell. For styleIndex 1 the colors run Green, Blue, Black, then Red,
            // because index 4 wraps to 0.
            SetBorder(sheet.Cells[1, 1], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex)));
            SetBorder(sheet.Cells[1, 2], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex + 1)));
            SetBorder(sheet.Cells[2, 1], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex + 2)));
            SetBorder(sheet.Cells[2, 2], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex + 3)));
            styleIndex = 1;
            SetBorder(sheet.Cells[4, 1], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex)));
            SetBorder(sheet.Cells[4, 2], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex + 1)));
            SetBorder(sheet.Cells[5, 1], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex + 2)));
            SetBorder(sheet.Cells[5, 2], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex + 3)));

            styleIndex = 2;
            SetBorder(sheet.Cells[7, 1], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex)));
            SetBorder(sheet.Cells[7, 2], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex + 1)));
            SetBorder(sheet.Cells[8, 1], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex + 2)));
            SetBorder(sheet.Cells[8, 2], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex + 3)));

            styleIndex = 3;
            SetBorder(sheet.Cells[10, 1], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex)));
            SetBorder(sheet.Cells[10, 2], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex + 1)));
            SetBorder(sheet.Cells[11, 1], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex + 2)));
            SetBorder(sheet.Cells[11, 2], new ComplexBorderSide(GetBorderLineStyle(styleIndex), GetColor(styleIndex + 3)));


            // Columns 4–5: all four cells of a block get the same mixed border from
            // SetCellsBorder, with each edge taking its own style and color.
            Cell[] cells = { sheet.Cells[1, 4], sheet.Cells[1, 5], sheet.Cells[2, 4], sheet.Cells[2, 5] };
            SetCellsBorder(cells, 0);

            Cell[] cells1 = { sheet.Cells[4, 4], sheet.Cells[4, 5], sheet.Cells[5, 4], sheet.Cells[5, 5] };
            SetCellsBorder(cells1, 1);

            Cell[] cells2 = { sheet.Cells[7, 4], sheet.Cells[7, 5], sheet.Cells[8, 4], sheet.Cells[8, 5] };
            SetCellsBorder(cells2, 2);

            Cell[] cells3 = { sheet.Cells[10, 4], sheet.Cells[10, 5], sheet.Cells[11, 4], sheet.Cells[11, 5] };
            SetCellsBorder(cells3, 3);

            // Columns 7–8: each cell starts its mixed border at a different index, so the edge
            // styles rotate from cell to cell within a block.
            styleIndex = 0;
            SetCellBorder(sheet.Cells[1, 7], styleIndex);
            SetCellBorder(sheet.Cells[1, 8], styleIndex + 1);
            SetCellBorder(sheet.Cells[2, 7], styleIndex + 2);
            SetCellBorder(sheet.Cells[2, 8], styleIndex + 3);

            styleIndex = 1;
            SetCellBorder(sheet.Cells[4, 7], styleIndex);
            SetCellBorder(sheet.Cells[4, 8], styleIndex + 1);
            SetCellBorder(sheet.Cells[5, 7], styleIndex + 2);
            SetCellBorder(sheet.Cells[5, 8], styleIndex + 3);

            styleIndex = 2;
            SetCellBorder(sheet.Cells[7, 7], styleIndex);
            SetCellBorder(sheet.Cells[7, 8], styleIndex + 1);
            SetCellBorder(sheet.Cells[8, 7], styleIndex + 2);
            SetCellBorder(sheet.Cells[8, 8], styleIndex + 3);

            styleIndex = 3;
            SetCellBorder(sheet.Cells[10, 7], styleIndex);
            SetCellBorder(sheet.Cells[10, 8], styleIndex + 1);
            SetCellBorder(sheet.Cells[11, 7], styleIndex + 2);
            SetCellBorder(sheet.Cells[11, 8], styleIndex + 3);

            // A 5-row by 6-column merge anchored at row 14, column 2 covers rows 14–18 and columns
            // 2–7. The purple border is set on that anchor cell.
            int extentRowIndex = 14;
            sheet.Cells[extentRowIndex, 2].RowSpan = 5;
            sheet.Cells[extentRowIndex, 2].ColumnSpan = 6;
            new ComplexBorder(new ComplexBorderSide(ComplexBorderSideStyle.Double, Color.Purple));
            sheet.Cells[extentRowIndex, 2].Border = new ComplexBorder(new ComplexBorderSide(ComplexBorderSideStyle.Double, Color.Purple));

            // Eight single cells ring the merged area, two on each side, each just outside the
            // span: row 13 above, column 8 to the right, row 19 below and column 1 to the left.
            SetBorder(sheet.Cells[extentRowIndex - 1, 3], new ComplexBorderSide(ComplexBorderSideStyle.Double, Color.Red));
            SetBorder(sheet.Cells[extentRowIndex - 1, 6], new ComplexBorderSide(ComplexBorderSideStyle.MediumedDash, Color.Green));
            SetBorder(sheet.Cells[extentRowIndex + 1, 8], new ComplexBorderSide(ComplexBorderSideStyle.SlantedDashDot, Color.Blue));
            SetBorder(sheet.Cells[extentRowIndex + 3, 8], new ComplexBorderSide(ComplexBorderSideStyle.DashDotDot1, Color.Black));
            SetBorder(sheet.Cells[extentRowIndex + 5, 6], new ComplexBorderSide(ComplexBorderSideStyle.DashDotDot1, Color.Red));
            SetBorder(sheet.Cells[extentRowIndex + 5, 3], new ComplexBorderSide(ComplexBorderSideStyle.SlantedDashDot, Color.Green));
            SetBorder(sheet.Cells[extentRowIndex + 3, 1], new ComplexBorderSide(ComplexBorderSideStyle.MediumedDash, Color.Blue));
            SetBorder(sheet.Cells[extentRowIndex + 1, 1], new ComplexBorderSide(ComplexBorderSideStyle.Double, Color.Black));

            // Each later sample moves down 8 rows: 5 spanned rows, the ring rows above and below,
            // and one gap row. The anchors therefore sit at rows 14, 22, 30 and 38, and only the
            // purple style changes between them.
            extentRowIndex = extentRowIndex + 8;
            sheet.Cells[extentRowIndex, 2].RowSpan = 5;
            sheet.Cells[extentRowIndex, 2].ColumnSpan = 6;
            sheet.Cells[extentRowIndex, 2].Border = new ComplexBorder(new ComplexBorderSide(ComplexBorderSideStyle.MediumedDash, Color.Purple));

            SetBorder(sheet.Cells[extentRowIndex - 1, 3], new ComplexBorderSide(ComplexBorderSideStyle.Double, Color.Red));
            SetBorder(sheet.Cells[extentRowIndex - 1, 6], new ComplexBorderSide(ComplexBorderSideStyle.MediumedDash, Color.Green));
            SetBorder(sheet.Cells[extentRowIndex + 1, 8], new ComplexBorderSide(ComplexBorderSideStyle.SlantedDashDot, Color.Blue));
            SetBorder(sheet.Cells[extentRowIndex + 3, 8], new ComplexBorderSide(ComplexBorderSideStyle.DashDotDot1, Color.Black));
            SetBorder(sheet.Cells[extentRowIndex + 5, 6], new ComplexBorderSide(ComplexBorderSideStyle.DashDotDot1, Color.Red));
            SetBorder(sheet.Cells[extentRowIndex + 5, 3], new ComplexBorderSide(ComplexBorderSideStyle.SlantedDashDot, Color.Green));
            SetBorder(sheet.Cells[extentRowIndex + 3, 1], new ComplexBorderSide(ComplexBorderSideStyle.MediumedDash, Color.Blue));
            SetBorder(sheet.Cells[extentRowIndex + 1, 1], new ComplexBorderSide(ComplexBorderSideStyle.Double, Color.Black));

            extentRowIndex = extentRowIndex + 8;
            sheet.Cells[extentRowIndex, 2].RowSpan = 5;
            sheet.Cells[extentRowIndex, 2].ColumnSpan = 6;
            sheet.Cells[extentRowIndex, 2].Border = new ComplexBorder(new ComplexBorderSide(ComplexBorderSideStyle.SlantedDashDot, Color.Purple));

            SetBorder(sheet.Cells[extentRowIndex - 1, 3], new ComplexBorderSide(ComplexBorderSideStyle.Double, Color.Red));
            SetBorder(sheet.Cells[extentRowIndex - 1, 6], new ComplexBorderSide(ComplexBorderSideStyle.MediumedDash, Color.Green));
            SetBorder(sheet.Cells[extentRowIndex + 1, 8], new ComplexBorderSide(ComplexBorderSideStyle.SlantedDashDot, Color.Blue));
            SetBorder(sheet.Cells[extentRowIndex + 3, 8], new ComplexBorderSide(ComplexBorderSideStyle.DashDotDot1, Color.Black));
            SetBorder(sheet.Cells[extentRowIndex + 5, 6], new ComplexBorderSide(ComplexBorderSideStyle.DashDotDot1, Color.Red));
            SetBorder(sheet.Cells[extentRowIndex + 5, 3], new ComplexBorderSide(ComplexBorderSideStyle.SlantedDashDot, Color.Green));
            SetBorder(sheet.Cells[extentRowIndex + 3, 1], new ComplexBorderSide(ComplexBorderSideStyle.MediumedDash, Color.Blue));
            SetBorder(sheet.Cells[extentRowIndex + 1, 1], new ComplexBorderSide(ComplexBorderSideStyle.Double, Color.Black));

            extentRowIndex = extentRowIndex + 8;
            sheet.Cells[extentRowIndex, 2].RowSpan = 5;
            sheet.Cells[extentRowIndex, 2].ColumnSpan = 6;
            sheet.Cells[extentRowIndex, 2].Border = new ComplexBorder(new ComplexBorderSide(ComplexBorderSideStyle.DashDotDot1, Color.Purple));

            SetBorder(sheet.Cells[extentRowIndex - 1, 3], new ComplexBorderSide(ComplexBorderSideStyle.Double, Color.Red));
            SetBorder(sheet.Cells[extentRowIndex - 1, 6], new ComplexBorderSide(ComplexBorderSideStyle.MediumedDash, Color.Green));
            SetBorder(sheet.Cells[extentRowIndex + 1, 8], new ComplexBorderSide(ComplexBorderSideStyle.SlantedDashDot, Color.Blue));
            SetBorder(sheet.Cells[extentRowIndex + 3, 8], new ComplexBorderSide(ComplexBorderSideStyle.DashDotDot1, Color.Black));
            SetBorder(sheet.Cells[extentRowIndex + 5, 6], new ComplexBorderSide(ComplexBorderSideStyle.DashDotDot1, Color.Red));
            SetBorder(sheet.Cells[extentRowIndex + 5, 3], new ComplexBorderSide(ComplexBorderSideStyle.SlantedDashDot, Color.Green));
            SetBorder(sheet.Cells[extentRowIndex + 3, 1], new ComplexBorderSide(ComplexBorderSideStyle.MediumedDash, Color.Blue));
            SetBorder(sheet.Cells[extentRowIndex + 1, 1], new ComplexBorderSide(ComplexBorderSideStyle.Double, Color.Black));

            // For each i, the three inner loops run 4 × 4 × 4 = 64 times and step row by 2. Each
            // pass therefore writes rows 0 to 127 in columns i * 2 + 10 and i * 2 + 11; for
            // example, i = 3 uses columns 16 and 17.
            int count = LineStyleArray.Length;
            for (int i = 0; i < count; i++)
            {
                // The row counter restarts for every i, so the four passes fill side-by-side
                // column pairs over the same rows.
                int row = 0;
                for (int line1 = 0; line1 < count; line1++)
                {
                    for (int line2 = 0; line2 < count; line2++)
                    {
                        for (int line3 = 0; line3 < count; line3++)
                        {
                            //left
                            sheet.Cells[row, i * 2 + 10].Border = i == count ? null : new ComplexBorder(
                                new ComplexBorderSide(GetBorderLineStyle(i), GetColor(i)));
                            //top
                            sheet.Cells[row + 1, i * 2 + 11].Border = line1 == count ? null : new ComplexBorder(
                               new ComplexBorderSide(GetBorderLineStyle(line1), GetColor(line1)));
                            //right
                            sheet.Cells[row, i * 2 + 11].Border = line2 == count ? null : new ComplexBorder(
                               new ComplexBorderSide(GetBorderLineStyle(line2), GetColor(line2)));
                            //bottom
                            sheet.Cells[row + 1, i * 2 + 10].Border = line3 == count ? null : new ComplexBorder(
                               new ComplexBorderSide(GetBorderLineStyle(line3), GetColor(line3)));
                            // Each combination takes two rows because the bottom sample is written
                            // to row + 1.
                            row = row + 2;
                        }
                    }
                }
            }

            #endregion


        }

        /// <summary>
        /// Adds enum values as items. Their ToString names are parsed back by
        /// GetBorderLineStyle(string), so every entry round-trips to the same style.
        /// </summary>
        private void InitializeComboBox()
        {
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.SingleDash);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.Double);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.DashDot1);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.DotDash);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.MediumedDash);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.None);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.Dotted);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.DashDotDot1);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.Mediumed);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.Heavy);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.Thin);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.VeryHeavy);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.SlantedDashDot);
            lineStyleComboBox.Items.Add(ComplexBorderSideStyle.MediumDashDotDot);
            lineStyleComboBox.SelectedIndex = 0;

            // Both color lists get the name of every public static property of Color.
            // GetColor(string) later looks each name up again, so every listed name resolves. The
            // order is whatever reflection returns.
            System.Reflection.PropertyInfo[] properties = typeof(Color).GetProperties(
               System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.Static);
            foreach (System.Reflection.PropertyInfo item in properties)
            {
                borderColorComboBox.Items.Add(item.Name);
                gridlineColorComboBox.Items.Add(item.Name);
            }
            // Index 0 keeps SelectedItem non-null for the handlers that call ToString on it.
            borderColorComboBox.SelectedIndex = 0;
            gridlineColorComboBox.SelectedIndex = 0;
        }

        private Color GetColor(int index)
        {
            return ColorArray[index % ColorArray.Length];
        }

        private ComplexBorderSideStyle GetBorderLineStyle(int index)
        {
            return LineStyleArray[index % LineStyleArray.Length];
        }

        /// <summary>
        /// Gives every cell the same mixed border. The index picks the first edge, and the rest
        /// follow from it.
        /// </summary>
        private void SetCellsBorder(Cell[] cells, int index)
        {
            foreach (Cell cell in cells)
            {
                SetCellBorder(cell, index);
            }
        }

        private void SetCellBorder(Cell cell, int index)
        {
            // Edges use consecutive indexes wrapped mod 4. For example, index 3 gives MediumedDash
            // Black, then Double Red, then DashDotDot1 Green, then MediumDashDotDot Blue.
            ComplexBorderSide leftBorder = new ComplexBorderSide(GetBorderLineStyle(index), GetColor(index));
            ComplexBorderSide topBorder = new ComplexBorderSide(GetBorderLineStyle(index + 1), GetColor(index + 1));
            ComplexBorderSide rightBorder = new ComplexBorderSide(GetBorderLineStyle(index + 2), GetColor(index + 2));
            ComplexBorderSide bottomBorder = new ComplexBorderSide(GetBorderLineStyle(index + 3), GetColor(index + 3));
            cell.Border = new ComplexBorder(leftBorder, topBorder, rightBorder, bottomBorder);
        }

        /// <summary>
        /// Applies the chosen style and color as a uniform border to every cell of every selected
        /// range. The combos are read again for each cell, so all cells from one click get the same
        /// values.
        /// </summary>
        private void setBorderButton_Click(object sender, EventArgs e)
        {
            SheetView sheet = fpSpread1.ActiveSheet;
            // GetSelections returns every selected range, so a selection made of several ranges is
            // handled one range at a time.
            CellRange[] ranges = sheet.GetSelections();
            foreach (CellRange cellRange in ranges)
            {
                // Whole-row or whole-column selections carry -1 as the row or column, so they are
                // widened to real indexes before the loops use them as offsets.
                CellRange actualCellRange = GetActualCellRange(cellRange, sheet.RowCount, sheet.ColumnCount);
                for (int row = 0; row < actualCellRange.RowCount; row++)
                {
                    for (int column = 0; column < actualCellRange.ColumnCount; column++)
                    {
                        SetBorder(sheet.Cells[row + actualCellRange.Row, column + actualCellRange.Column],
                            new ComplexBorderSide(GetBorderLineStyle(lineStyleComboBox.SelectedItem.ToString()),
                            GetColor(borderColorComboBox.SelectedItem.ToString())));
                    }
                }
            }
        }

        /// <summary>
        /// Walks the selection the same way as setBorderButton_Click, but passes null so SetBorder
        /// resets each cell's border instead of setting one.
        /// </summary>
        private void clearBorderButton_Click(object sender, EventArgs e)
        {
            SheetView sheet = fpSpread1.ActiveSheet;
            CellRange[] ranges = sheet.GetSelections();
            foreach (CellRange cellRange in ranges)
            {
                CellRange actualCellRange = GetActualCellRange(cellRange, sheet.RowCount, sheet.ColumnCount);
                for (int row = 0; row < actualCellRange.RowCount; row++)
                {
                    for (int column = 0; column < actualCellRange.ColumnCount; column++)
                    {
                        SetBorder(sheet.Cells[row + actualCellRange.Row, column + actualCellRange.Column],
                            null);
                    }
                }
            }
        }
        /// <summary>
        /// Parses a style name, ignoring case. Text that names no member makes Enum.Parse throw
        /// ArgumentException.
        /// </summary>
        private ComplexBorderSideStyle GetBorderLineStyle(string name)
        {
            return (ComplexBorderSideStyle)Enum.Parse(typeof(ComplexBorderSideStyle), name, true);
        }

        /// <summary>
        /// Reads a static Color property by name through reflection, passing null as the target
        /// because the property is static. A name with no such property makes GetProperty return
        /// null, and the following call throws.
        /// </summary>
        private Color GetColor(string name)
        {
            return (Color)(typeof(Color).GetProperty(name).GetValue(null, null));
        }

        /// <summary>
        /// Turns -1 markers into concrete bounds. For example, Row -1, Column 2 and ColumnCount 2
        /// on a 500-row sheet becomes CellRange(0, 2, 500, 2). When both markers are -1 the whole
        /// sheet is covered, and any other range is returned unchanged.
        /// </summary>
        private CellRange GetActualCellRange(CellRange cellRange, int rowCount, int columnCount)
        {
            if (cellRange.Row == -1 && cellRange.Column == -1)
            {
                return new CellRange(0, 0, rowCount, columnCount);
            }
            if (cellRange.Row == -1)
            {
                return new CellRange(0, cellRange.Column, rowCount, cellRange.ColumnCount);
            }
            if (cellRange.Column == -1)
            {
                return new CellRange(cellRange.Row, 0, cellRange.RowCount, columnCount);
            }

            return cellRange;
        }

        /// <summary>
        /// Null means clear, and ResetBorder drops the cell's own border. Otherwise the single side
        /// is used for all four edges.
        /// </summary>
        private void SetBorder(Cell cell, ComplexBorderSide border)
        {
            if (border == null)
            {
                cell.ResetBorder();
                return;
            }
            cell.Border = new ComplexBorder(border, border, border, border);
        }

        /// <summary>
        /// Replaces both vertical and horizontal grid lines with flat lines in the color named by
        /// the grid-line combo.
        /// </summary>
        private void setGridLineButton_Click(object sender, EventArgs e)
        {
            int colorIndex = -1;
            int lineIndex = -1;
            int.TryParse(borderColorComboBox.SelectedItem.ToString(), out colorIndex);
            int.TryParse(lineStyleComboBox.SelectedItem.ToString(), out lineIndex);
            fpSpread1.ActiveSheet.VerticalGridLine = new GridLine(GridLineType.Flat, GetColor(gridlineColorComboBox.SelectedItem.ToString()));
            fpSpread1.ActiveSheet.HorizontalGridLine = new GridLine(GridLineType.Flat, GetColor(gridlineColorComboBox.SelectedItem.ToString()));
        }

        /// <summary>
        /// Hold the grid lines saved by the last hide for the next show. They stay null until the
        /// box is first cleared. The designer sets Checked before attaching the handler, so the
        /// first event is always a hide, and a show never reads an unset backup.
        /// </summary>
        GridLine backupVerticalGrid;
        GridLine backupHorizontalGrid;

        /// <summary>
        /// Hiding swaps in GridLineType.None lines, and showing puts back the saved ones. Lines set
        /// with Set GridLine while the grid is hidden are therefore replaced by the saved lines on
        /// the next show.
        /// </summary>
        private void showGridLine_CheckedChanged(object sender, EventArgs e)
        {
            if (showGridLine.Checked == false)
            {
                // The current lines are saved before being replaced, so a color chosen earlier
                // with Set GridLine comes back when the grid is shown again.
                backupVerticalGrid = fpSpread1.ActiveSheet.VerticalGridLine;
                backupHorizontalGrid = fpSpread1.ActiveSheet.HorizontalGridLine;
                fpSpread1.ActiveSheet.VerticalGridLine = new GridLine(GridLineType.None, Color.Transparent);
                fpSpread1.ActiveSheet.HorizontalGridLine = new GridLine(GridLineType.None, Color.Transparent);
            }
            else
            {
                fpSpread1.ActiveSheet.VerticalGridLine = backupVerticalGrid;
                fpSpread1.ActiveSheet.HorizontalGridLine = backupHorizontalGrid;
            }
        }


        #region Designer

        /// <summary> 
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            // InitializeComponent never assigns components, so it stays null and only base.Dispose
            // runs.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private IContainer components;
        /// <summary>
        /// fpSpread1_Sheet1 is the only sheet added to fpSpread1, so the ActiveSheet used by the
        /// sample code and the handlers refers to it.
        /// </summary>
        private FpSpread fpSpread1;
        private SheetView fpSpread1_Sheet1;
        private Label label1;
        private Label label2;
        private ComboBox lineStyleComboBox;
        private Label label3;
        private ComboBox gridlineColorComboBox;
        private Label label4;
        private Button setGridLineButton;
        private ComboBox borderColorComboBox;
        private CheckBox showGridLine;
        private Button setBorderButton;
        private Button clearBorderButton;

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
            this.lineStyleComboBox = new System.Windows.Forms.ComboBox();
            this.label3 = new System.Windows.Forms.Label();
            this.gridlineColorComboBox = new System.Windows.Forms.ComboBox();
            this.label4 = new System.Windows.Forms.Label();
            this.setGridLineButton = new System.Windows.Forms.Button();
            this.borderColorComboBox = new System.Windows.Forms.ComboBox();
            this.showGridLine = new System.Windows.Forms.CheckBox();
            this.setBorderButton = new System.Windows.Forms.Button();
            this.clearBorderButton = new System.Windows.Forms.Button();
            ((System.ComponentModel.ISupportInitialize)(this.fpSpread1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.fpSpread1_Sheet1)).BeginInit();
            this.SuspendLayout();
            // 
            // fpSpread1
            // 
            this.fpSpread1.AccessibleDescription = "fpSpread1, Sheet1, Row 0, Column 0, ";
            this.fpSpread1.AllowSheetMove = true;
            this.fpSpread1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.fpSpread1.Location = new System.Drawing.Point(0, 0);
            this.fpSpread1.Name = "fpSpread1";
            this.fpSpread1.Sheets.AddRange(new FarPoint.Win.Spread.SheetView[] {
            this.fpSpread1_Sheet1});
            this.fpSpread1.Size = new System.Drawing.Size(857, 422);
            this.fpSpread1.TabIndex = 0;
            this.fpSpread1.TabStripPolicy = FarPoint.Win.Spread.TabStripPolicy.AsNeeded;
            // 
            // fpSpread1_Sheet1
            // 
            this.fpSpread1_Sheet1.Reset();
            this.fpSpread1_Sheet1.SheetName = "Sheet1";
            this.fpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1;
            this.fpSpread1_Sheet1.RowHeader.Columns.Default.Resizable = false;
            this.fpSpread1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1;
            // 
            // label1
            // 
            this.label1.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.label1.AutoSize = true;
            this.label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label1.Location = new System.Drawing.Point(13, 431);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(122, 13);
            this.label1.TabIndex = 1;
            this.label1.Text = "Action and Settings:";
            // 
            // label2
            // 
            this.label2.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.label2.AutoSize = true;
            this.label2.Location = new System.Drawing.Point(25, 458);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(67, 13);
            this.label2.TabIndex = 2;
            this.label2.Text = "Border Style:";
            // 
            // lineStyleComboBox
            // 
            this.lineStyleComboBox.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.lineStyleComboBox.FormattingEnabled = true;
            this.lineStyleComboBox.Location = new System.Drawing.Point(99, 458);
            this.lineStyleComboBox.Name = "lineStyleComboBox";
            this.lineStyleComboBox.Size = new System.Drawing.Size(121, 21);
            this.lineStyleComboBox.TabIndex = 3;
            // 
            // label3
            // 
            this.label3.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.label3.AutoSize = true;
            this.label3.Location = new System.Drawing.Point(28, 499);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(76, 13);
            this.label3.TabIndex = 4;
            this.label3.Text = "GridLine Color:";
            // 
            // gridlineColorComboBox
            // 
            this.gridlineColorComboBox.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.gridlineColorComboBox.FormattingEnabled = true;
            this.gridlineColorComboBox.Location = new System.Drawing.Point(110, 496);
            this.gridlineColorComboBox.Name = "gridlineColorComboBox";
            this.gridlineColorComboBox.Size = new System.Drawing.Size(121, 21);
            this.gridlineColorComboBox.TabIndex = 5;
            // 
            // label4
            // 
            this.label4.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.label4.AutoSize = true;
            this.label4.Location = new System.Drawing.Point(227, 458);
            this.label4.Name = "label4";
            this.label4.Size = new System.Drawing.Size(71, 13);
            this.label4.TabIndex = 6;
            this.label4.Text = "Border Color: ";
            // 
            // setGridLineButton
            // 
            this.setGridLineButton.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.setGridLineButton.Location = new System.Drawing.Point(238, 493);
            this.setGridLineButton.Name = "setGridLineButton";
            this.setGridLineButton.Size = new System.Drawing.Size(75, 23);
            this.setGridLineButton.TabIndex = 7;
            this.setGridLineButton.Text = "Set GridLine";
            this.setGridLineButton.UseVisualStyleBackColor = true;
            this.setGridLineButton.Click += new System.EventHandler(this.setGridLineButton_Click);
            // 
            // borderColorComboBox
            // 
            this.borderColorComboBox.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.borderColorComboBox.FormattingEnabled = true;
            this.borderColorComboBox.Location = new System.Drawing.Point(305, 457);
            this.borderColorComboBox.Name = "borderColorComboBox";
            this.borderColorComboBox.Size = new System.Drawing.Size(121, 21);
            this.borderColorComboBox.TabIndex = 8;
            // 
            // showGridLine
            // 
            this.showGridLine.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.showGridLine.AutoSize = true;
            this.showGridLine.Checked = true;
            this.showGridLine.CheckState = System.Windows.Forms.CheckState.Checked;
            this.showGridLine.Location = new System.Drawing.Point(320, 496);
            this.showGridLine.Name = "showGridLine";
            this.showGridLine.Size = new System.Drawing.Size(98, 17);
            this.showGridLine.TabIndex = 9;
            this.showGridLine.Text = "GridLine Visible";
            this.showGridLine.UseVisualStyleBackColor = true;
            this.showGridLine.CheckedChanged += new System.EventHandler(this.showGridLine_CheckedChanged);
            // 
            // setBorderButton
            // 
            this.setBorderButton.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.setBorderButton.Location = new System.Drawing.Point(432, 457);
            this.setBorderButton.Name = "setBorderButton";
            this.setBorderButton.Size = new System.Drawing.Size(75, 23);
            this.setBorderButton.TabIndex = 10;
            this.setBorderButton.Text = "Set Border";
            this.setBorderButton.UseVisualStyleBackColor = true;
            this.setBorderButton.Click += new System.EventHandler(this.setBorderButton_Click);
            // 
            // clearBorderButton
            // 
            this.clearBorderButton.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.clearBorderButton.Location = new System.Drawing.Point(514, 457);
            this.clearBorderButton.Name = "clearBorderButton";
            this.clearBorderButton.Size = new System.Drawing.Size(75, 23);
            this.clearBorderButton.TabIndex = 11;
            this.clearBorderButton.Text = "Clear Border";
            this.clearBorderButton.UseVisualStyleBackColor = true;
            this.clearBorderButton.Click += new System.EventHandler(this.clearBorderButton_Click);
            // 
            // Borders
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(96F, 96F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi;
            this.ClientSize = new System.Drawing.Size(857, 527);
            this.Controls.Add(this.clearBorderButton);
            this.Controls.Add(this.setBorderButton);
            this.Controls.Add(this.showGridLine);
            this.Controls.Add(this.borderColorComboBox);
            this.Controls.Add(this.setGridLineButton);
            this.Controls.Add(this.label4);
            this.Controls.Add(this.gridlineColorComboBox);
            this.Controls.Add(this.label3);
            this.Controls.Add(this.lineStyleComboBox);
            this.Controls.Add(this.label2);
            this.Controls.Add(this.label1);
            this.Controls.Add(this.fpSpread1);
            this.Name = "Borders";
            this.Text = "Borders";
            ((System.ComponentModel.ISupportInitialize)(this.fpSpread1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.fpSpread1_Sheet1)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
        #endregion
    }
}
