/*
 * Drives the SpreadWinDemo launcher and its demo forms as a user would, then checks sheet state or
 * screen pixels. Each test opens a form through Open and reaches its private controls by field
 * name with Field from Grid. It acts through PerformClick, property sets and protected handlers
 * such as OnMouseDown or OnKeyDown, called through Raise, while Snapshot captures a grid's drawing
 * for pixel checks. Pixel positions come from CellRect, which assumes an unscrolled sheet with a
 * 40 px row header and one column header row. Forms are disposed by using blocks, except the
 * launcher's, which are closed in finally.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using FarPoint.Win;
using FarPoint.Win.Spread;
using SpreadWinDemo.SparkLineForm;
using Xunit;
using static Samples.Tests.Grid;

namespace Samples.Tests
{
    /// <summary>Part 006: the launcher and the seven demo forms, driven as a user would.</summary>
    public class SpreadWinDemoTests
    {
        /// <summary>
        /// Unlike Grid.Click, which takes a row and a column, this takes pixel coordinates inside
        /// the grid and sends a left-button press and release there through the protected mouse
        /// handlers.
        /// </summary>
        static void Click(FpSpread spread, int x, int y)
        {
            Raise(spread, "OnMouseDown", new MouseEventArgs(MouseButtons.Left, 1, x, y, 0));
            Raise(spread, "OnMouseUp", new MouseEventArgs(MouseButtons.Left, 1, x, y, 0));
        }

        /// <summary>The on-screen rectangle of a cell of an unscrolled sheet (row header 40 wide, one header row).</summary>
        static Rectangle CellRect(SheetView s, int row, int column)
        {
            // Starts right of the 40 px row header and below the header row, then adds the widths
            // of earlier columns and the heights of earlier rows. With columns 60 px wide, column
            // 3 starts at x = 40 + 3 × 60 = 220. Frozen bands, spans and scrolling are not taken
            // into account.
            int x = 40, y = (int)s.ColumnHeader.Rows[0].Height;
            for (int c = 0; c < column; c++) x += (int)s.Columns[c].Width;
            for (int r = 0; r < row; r++) y += (int)s.Rows[r].Height;
            return new Rectangle(x, y, (int)s.Columns[column].Width, (int)s.Rows[row].Height);
        }

        static T Open<T>(T form) where T : Form
        {
            // DoEvents runs the window messages queued by Show, so layout and painting are done
            // before the test reads controls or pixels.
            form.Show();
            Application.DoEvents();
            return form;
        }

        [Fact]
        public void LauncherOpensEachDemo()
        {
            // The forms open before the launcher, and the launcher itself, are excluded, so only
            // forms opened by its buttons are compared.
            var before = Application.OpenForms.Cast<Form>().ToList();
            var launcher = Open(new SpreadWinDemo.Launcher());
            before.Add(launcher);
            var opened = new List<Form>();
            try
            {
                // Every control on the launcher must be a Button, or the foreach cast throws.
                foreach (Button b in launcher.Controls) b.PerformClick();
                opened = Application.OpenForms.Cast<Form>().Except(before).ToList();
                // The names are sorted, so the order of the buttons does not matter.
                Assert.Equal(new[] { "Borders", "ConditionalFormat", "Filtering", "Formulas", "FreezingRowsColumns", "PDFExport", "SparkLineForm" },
                    opened.Select(f => f.GetType().Name).OrderBy(n => n).ToArray());
            }
            finally
            {
                // finally closes the demos and the launcher even when an assertion fails, so no
                // forms stay open for later tests.
                foreach (var f in opened) f.Close();
                launcher.Close();
            }
        }

        [Fact]
        public void BordersShowsSamplesThenSetsAndClearsTheChosenBorderOnTheSelection()
        {
            using (var form = Open(new SpreadWinDemo.Borders.Borders()))
            {
                var sheet = Field<FpSpread>(form, "fpSpread1").ActiveSheet;
                // Cell B2 holds a ComplexBorder sample with a double top and a red left side, and
                // C15 spans 5 rows and 6 columns.
                var sample = (ComplexBorder)sheet.Cells[1, 1].Border;
                Assert.Equal(ComplexBorderSideStyle.Double, sample.Top.Style);
                Assert.Equal(Color.Red, sample.Left.Color);
                Assert.Equal(5, sheet.Cells[14, 2].RowSpan);
                Assert.Equal(6, sheet.Cells[14, 2].ColumnSpan);
                Assert.NotNull(sheet.Cells[1, 11].Border);   // the "top" sample of the pattern strip

                Field<ComboBox>(form, "lineStyleComboBox").SelectedItem = ComplexBorderSideStyle.Dotted;
                Field<ComboBox>(form, "borderColorComboBox").SelectedItem = "Blue";
                // AddSelection takes a row, a column, a row count and a column count, so this
                // selects D4:D5.
                sheet.AddSelection(3, 3, 2, 1);
                Field<Button>(form, "setBorderButton").PerformClick();
                sheet.ClearSelection();
                sheet.AddSelection(-1, 9, -1, 1);   // a whole column
                Field<Button>(form, "setBorderButton").PerformClick();
                // Both selections get a dotted bottom and a blue right side, down to the last row
                // of column J; D6, outside them, has no border.
                foreach (var cell in new[] { sheet.Cells[3, 3], sheet.Cells[4, 3], sheet.Cells[0, 9], sheet.Cells[sheet.RowCount - 1, 9] })
                {
                    var b = (ComplexBorder)cell.Border;
                    Assert.Equal(ComplexBorderSideStyle.Dotted, b.Bottom.Style);
                    Assert.Equal(Color.Blue, b.Right.Color);
                }
                Assert.Null(sheet.Cells[5, 3].Border);

                // Clear acts on the current selection, column J alone, so D4 keeps the border set
                // earlier.
                Field<Button>(form, "clearBorderButton").PerformClick();
                Assert.Null(sheet.Cells[0, 9].Border);
                Assert.NotNull(sheet.Cells[3, 3].Border);
                Assert.Null(sheet.Cells[sheet.RowCount - 1, 9].Border);
            }
        }

        [Fact]
        public void BordersPatternStripFillsEveryCellOfEachTwoByTwoBlock()
        {
            using (var form = Open(new SpreadWinDemo.Borders.Borders()))
            {
                var sheet = Field<FpSpread>(form, "fpSpread1").ActiveSheet;
                // Rows 0 to 127 of columns K to R must hold a border in every cell; the failure
                // message names the first cell without one.
                for (int row = 0; row < 128; row++)
                    for (int column = 10; column < 18; column++)
                        Assert.True(sheet.Cells[row, column].Border != null, "no sample at (" + row + ", " + column + ")");
            }
        }

        [Fact]
        public void BordersSetsTheBorderOnTheCellTheArrowKeyMovedTo()
        {
            using (var form = Open(new SpreadWinDemo.Borders.Borders()))
            {
                var spread = Field<FpSpread>(form, "fpSpread1");
                // Grid.Click makes D4, row 3 and column 3, active, and the Down key moves it to
                // D5. Set Border must act on D5 and leave D4 without a border.
                Grid.Click(spread, 3, 3);
                Raise(spread, "OnKeyDown", new KeyEventArgs(Keys.Down));
                Field<Button>(form, "setBorderButton").PerformClick();
                Assert.NotNull(spread.ActiveSheet.Cells[4, 3].Border);
                Assert.Null(spread.ActiveSheet.Cells[3, 3].Border);
            }
        }

        [Fact]
        public void BordersSetsGridLinesAndHidesThemUntilShownAgain()
        {
            using (var form = Open(new SpreadWinDemo.Borders.Borders()))
            {
                var spread = Field<FpSpread>(form, "fpSpread1");
                var sheet = spread.ActiveSheet;
                int repaints = 0;
                // Counting Invalidated shows that setting grid lines asks the grid to repaint.
                spread.Invalidated += (o, e) => repaints++;
                Field<ComboBox>(form, "gridlineColorComboBox").SelectedItem = "Red";
                Field<Button>(form, "setGridLineButton").PerformClick();
                Assert.NotEqual(0, repaints);
                Assert.Equal(GridLineType.Flat, sheet.VerticalGridLine.Type);
                Assert.Equal(Color.Red, sheet.HorizontalGridLine.Color);

                var visible = Field<CheckBox>(form, "showGridLine");
                // Hiding sets the lines' type to None; showing them again restores the flat red
                // lines set before.
                visible.Checked = false;
                Assert.Equal(GridLineType.None, sheet.VerticalGridLine.Type);
                visible.Checked = true;
                Assert.Equal(Color.Red, sheet.VerticalGridLine.Color);
                Assert.Equal(GridLineType.Flat, sheet.HorizontalGridLine.Type);
            }
        }

        [Fact]
        public void FreezingSetsTheCountsTypedIgnoresOtherTextAndReportsABadCount()
        {
            using (var form = Open(new SpreadWinDemo.FreezingRowsColumns.FreezingRowsColumns()))
            {
                var sheet = Field<FpSpread>(form, "fpSpread1").ActiveSheet;
                var boxes = new[] { "lrCount", "lcCount", "trCount", "tcCount" };
                var buttons = new[] { "SetFreezeRowCount", "SetFreezeColumnCount", "SetTrailingRowCount", "SetTrailingColumnCount" };
                // Box i gets the text i + 2, so the frozen leading rows, leading columns, trailing
                // rows and trailing columns become 2, 3, 4 and 5.
                for (int i = 0; i < 4; i++)
                {
                    Field<TextBox>(form, boxes[i]).Text = (i + 2).ToString();
                    Field<Button>(form, buttons[i]).PerformClick();
                }
                Assert.Equal(new[] { 2, 3, 4, 5 }, new[] { sheet.FrozenRowCount, sheet.FrozenColumnCount, sheet.FrozenTrailingRowCount, sheet.FrozenTrailingColumnCount });

                // scrolled down, a click on D1 lands on D1; scrolled right too, a click in the corner lands on A1
                var spread = Field<FpSpread>(form, "fpSpread1");
                // A wheel delta of -120 is one notch down. D1 lies in the frozen rows, so its
                // unscrolled rectangle still finds it.
                Raise(spread, "OnMouseWheel", new MouseEventArgs(MouseButtons.None, 0, 0, 0, -120));
                var d1 = CellRect(sheet, 0, 3);
                Click(spread, d1.X + 5, d1.Y + 5);
                Assert.Equal(new[] { 0, 3 }, new[] { sheet.ActiveRowIndex, sheet.ActiveColumnIndex });
                var hScroll = Field<HScrollBar>(spread, "hScroll");
                // The scroll bar's value is set and its OnScroll raised, as a thumb drag would. x
                // = 45 is just right of the 40 px row header, in frozen column A, so the click
                // lands in frozen cells whatever the scroll position.
                hScroll.Value = 3;
                Raise(hScroll, "OnScroll", new ScrollEventArgs(ScrollEventType.ThumbPosition, 3));
                Click(spread, 45, d1.Y + 25);
                Assert.Equal(new[] { 1, 0 }, new[] { sheet.ActiveRowIndex, sheet.ActiveColumnIndex });

                // Text that is not a number is ignored without a dialog. -1 is refused with one
                // message naming FrozenRowCount, and the count stays 2.
                Field<TextBox>(form, "lrCount").Text = "abc";
                var seen = Dialogs.Answer(() => Field<Button>(form, "SetFreezeRowCount").PerformClick());
                Assert.Empty(seen);
                Field<TextBox>(form, "lrCount").Text = "-1";
                seen = Dialogs.Answer(() => Field<Button>(form, "SetFreezeRowCount").PerformClick());
                Assert.Single(seen);
                Assert.Contains("FrozenRowCount", seen[0]);
                Assert.Equal(2, sheet.FrozenRowCount);
            }
        }

        [Fact]
        public void FrozenRowShowsNoCellScrolledUnderItAndEnterBringsTheNextCellBelowIt()
        {
            using (var form = Open(new SpreadWinDemo.FreezingRowsColumns.FreezingRowsColumns()))
            {
                var spread = Field<FpSpread>(form, "fpSpread1");
                var sheet = spread.ActiveSheet;
                Field<TextBox>(form, "lrCount").Text = "1";
                Field<Button>(form, "SetFreezeRowCount").PerformClick();
                Grid.Click(spread, 6, 4);   // E7, then scrolled to just under the band
                Raise(spread, "OnMouseWheel", new MouseEventArgs(MouseButtons.None, 0, 0, 0, -120));
                Raise(spread, "OnMouseWheel", new MouseEventArgs(MouseButtons.None, 0, 0, 0, -120));
                var e1 = CellRect(sheet, 0, 4);
                // After two notches, rows scrolled up lie under the frozen row; the point 4 px
                // inside E1 must show only the window colour.
                using (var shot = Snapshot(spread)) Assert.Equal(SystemColors.Window.ToArgb(), shot.GetPixel(e1.X + 4, e1.Y + 4).ToArgb());

                Grid.Click(spread, 0, 3);   // D1, Enter: D2 shows below the band, where a click finds it
                // Return from D1 moves the active cell to D2, which must then sit below the band,
                // so a click at D2's unscrolled rectangle selects it.
                Raise(spread, "OnKeyDown", new KeyEventArgs(Keys.Return));
                var d2 = CellRect(sheet, 1, 3);
                Click(spread, d2.X + 5, d2.Y + 5);
                Assert.Equal(new[] { 1, 3 }, new[] { sheet.ActiveRowIndex, sheet.ActiveColumnIndex });
            }
        }

        [Fact]
        public void RightKeyScrollsTheSheetSidewaysToTheActiveCell()
        {
            using (var form = Open(new SpreadWinDemo.FreezingRowsColumns.FreezingRowsColumns()))
            {
                var spread = Field<FpSpread>(form, "fpSpread1");
                Grid.Click(spread, 1, 6);   // G2, 12 x Right: S2
                for (int i = 0; i < 12; i++) Raise(spread, "OnKeyDown", new KeyEventArgs(Keys.Right));
                // CellCenter gives the point where S2 is drawn now, and it must fall inside the
                // grid's client area.
                Assert.True(spread.ClientRectangle.Contains(CellCenter(spread, 1, 18)));
            }
        }

        [Fact]
        public void KeyMovesBringACellOutFromUnderTheTrailingBandsAndKeepTheSheetStillInABand()
        {
            using (var form = Open(new SpreadWinDemo.FreezingRowsColumns.FreezingRowsColumns()))
            {
                var spread = Field<FpSpread>(form, "fpSpread1");
                var sheet = spread.ActiveSheet;
                Field<TextBox>(form, "trCount").Text = Field<TextBox>(form, "tcCount").Text = "2";
                Field<Button>(form, "SetTrailingRowCount").PerformClick();
                Field<Button>(form, "SetTrailingColumnCount").PerformClick();
                // move clicks a cell by row and column, then presses one key the given number of
                // times.
                Action<int, int, Keys, int> move = (row, column, key, times) => { Grid.Click(spread, row, column); for (int i = 0; i < times; i++) Raise(spread, "OnKeyDown", new KeyEventArgs(key)); };
                move(15, 4, Keys.Down, 2);   // E16 to E18 and I7 to L7: each shows clear of the bands, where a click finds it
                Grid.Click(spread, 17, 4);
                Assert.Equal(new[] { 17, 4 }, new[] { sheet.ActiveRowIndex, sheet.ActiveColumnIndex });
                move(6, 8, Keys.Right, 3);
                Grid.Click(spread, 6, 11);
                Assert.Equal(new[] { 6, 11 }, new[] { sheet.ActiveRowIndex, sheet.ActiveColumnIndex });
                move(498, 11, Keys.Return, 1);   // L499 to L500 in the band: E18 stays where it was
                Grid.Click(spread, 17, 4);
                Assert.Equal(new[] { 17, 4 }, new[] { sheet.ActiveRowIndex, sheet.ActiveColumnIndex });
            }
        }

        [Fact]
        public void FilteringComboPicksTheFilterMode()
        {
            using (var form = Open(new SpreadWinDemo.Filtering.Filtering()))
            {
                var sheet = Field<FpSpread>(form, "fpSpread1").ActiveSheet;
                var combo = Field<ComboBox>(form, "comboBox1");
                var modes = new[] { AutoFilterMode.EnhancedContextMenu, AutoFilterMode.FilterBar, AutoFilterMode.FilterGadget };
                // modes[i] is the mode for combo index i; the loop sets indexes 2, 1 and 0 in turn
                // and checks the sheet's AutoFilterMode after each.
                for (int mode = 2; mode >= 0; mode--)
                {
                    combo.SelectedIndex = mode;
                    Assert.Equal(modes[mode], sheet.AutoFilterMode);
                }
            }
        }

        [Fact]
        public void FilteringSortShowsOnlyTheFilteredRowsInTheNewOrder()
        {
            using (var form = Open(new SpreadWinDemo.Filtering.Filtering()))
            {
                var spread = Field<FpSpread>(form, "fpSpread1");
                var sheet = spread.ActiveSheet;
                Action<int, string> menu = (column, item) =>
                {
                    // The filter button sits in the column header, 9 px in from the column's right
                    // edge and 10 px above row 0. The menu item is found by its text in the grid's
                    // filter menu and clicked.
                    var header = CellRect(sheet, 0, column);
                    Click(spread, header.Right - 9, header.Y - 10);   // the column's filter button
                    Field<ContextMenuStrip>(spread, "filterMenu").Items.Cast<ToolStripItem>().Single(i => i.Text == item).PerformClick();
                };
                // Filtering column 1 to Seafood and then sorting column 2 descending leaves two
                // visible rows, read from column 0 in display order.
                menu(1, "Seafood");
                menu(2, "Sort Descending");
                Assert.Equal(new[] { "Ikura", "Konbu" }, Enumerable.Range(0, sheet.RowCount).Where(r => sheet.Rows[r].Visible).Select(r => sheet.Cells[r, 0].Text).ToArray());
            }
        }

        [Fact]
        public void PdfExportShowsProductsAndWritesThemToThePdfChosen()
        {
            // The expected rows come from the same data the form loads, so the grid must show one
            // row per product.
            var products = SpreadWinDemo.Databinding.Databinding.GetNWINDData("Products");
            var path = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() + ".pdf");
            using (var form = Open(new SpreadWinDemo.PDFExport.PDFExport()))
            {
                Assert.Equal(products.Rows.Count, Field<FpSpread>(form, "FpSpread1").Sheets[0].RowCount);

                // the question afterwards, which has no file name box, is answered No by closing it
                var seen = Dialogs.Answer(() => Field<Button>(form, "btnExport").PerformClick(), dialog => Dialogs.ChooseFile(dialog, path, "Save"));
                Assert.Contains(seen, s => s.Contains("Would you like to view your PDF File now?"));
            }
            var pdf = File.ReadAllText(path, System.Text.Encoding.GetEncoding(28591));
            File.Delete(path);
            Assert.StartsWith("%PDF", pdf);
            // PDF text strings are written in parentheses, so the first product's name and the
            // last product's quantity text are searched as "(" + value + ")". The file is deleted
            // before these checks.
            Assert.Contains("(" + products.Rows[0]["ProductName"] + ")", pdf);
            Assert.Contains("(" + products.Rows[products.Rows.Count - 1]["QuantityPerUnit"] + ")", pdf);
        }

        [Fact]
        public void FormulasTotalAcrossSheetsWithTaxAndFollowAnEditedAmount()
        {
            using (var form = Open(new SpreadWinDemo.Formulas.Formulas()))
            {
                var spread = Field<FpSpread>(form, "FpSpread1");
                // B5 of each customer sheet totals that sheet, and the fourth sheet collects the
                // totals. Its A5 holds 85% of its B5: 9427.71 × 0.85 = 8013.5535.
                Assert.Equal(3089.40, (double)spread.Sheets[0].Cells[4, 1].Value, 2);
                Assert.Equal(2933.01, (double)spread.Sheets[1].Cells[4, 1].Value, 2);
                var totals = spread.Sheets[3];
                Assert.Equal(1737.40, (double)totals.Cells[0, 1].Value, 2);
                Assert.Equal(9427.71, (double)totals.Cells[4, 1].Value, 2);
                Assert.Equal(8013.5535, (double)totals.Cells[4, 0].Value, 4);
                Assert.EndsWith("9427.71", totals.Cells[4, 1].Text);

                // CustomerA's 0-30 amount of the first invoice is typed in anew
                spread.ActiveSheetIndex = 0;
                spread.ActiveSheet.SetActiveCell(0, 2);
                spread.StartCellEditing();
                spread.EditingControl.Text = "603.20";
                spread.StopCellEditing();
                // Typing 603.20 into C1 raises that amount by 100. The sheet total, the totals
                // sheet's B1 and its grand total each rise by 100, and A5 stays at 85% of the new
                // grand total.
                Assert.Equal(3189.40, (double)spread.Sheets[0].Cells[4, 1].Value, 2);
                Assert.Equal(1837.40, (double)totals.Cells[0, 1].Value, 2);
                Assert.Equal(9527.71, (double)totals.Cells[4, 1].Value, 2);
                Assert.Equal(9527.71 * 0.85, (double)totals.Cells[4, 0].Value, 4);

                spread.ActiveSheet.SetActiveCell(0, 3);   // a mistyped function name
                spread.StartCellEditing();
                spread.EditingControl.Text = "=NOSUCH(1)";
                spread.StopCellEditing();
                // An unknown function name and a formula with an unclosed parenthesis both show
                // #NAME?.
                Assert.Equal("#NAME?", spread.ActiveSheet.Cells[0, 3].Text);
                Type(spread, 0, 4, "=SUM(A1");   // a formula cut short
                Assert.Equal("#NAME?", spread.ActiveSheet.Cells[0, 4].Text);
            }
        }

        [Fact]
        public void FormulaTextBoxShowsAndSetsTheActiveCellsFormulaWhileAttached()
        {
            using (var form = Open(new SpreadWinDemo.Formulas.Formulas()))
            {
                var spread = Field<FpSpread>(form, "FpSpread1");
                var box = Field<FormulaTextBox>(form, "formulaTextBox1");
                // With the box attached, making B1 active shows its formula.
                Field<CheckBox>(form, "checkBox1").Checked = true;
                spread.ActiveSheet.SetActiveCell(0, 1);
                Assert.Equal("=SUM(C1:E1)", box.Text);

                spread.ActiveSheet.SetActiveCell(0, 3);
                box.Text = "=C1*2";
                Raise(box, "OnKeyDown", new KeyEventArgs(Keys.Return));
                // D1 becomes =C1*2 and reads 1006.40, so C1 holds 503.20; B1, =SUM(C1:E1), becomes
                // 1509.60.
                Assert.Equal(1006.40, (double)spread.ActiveSheet.Cells[0, 3].Value, 2);
                Assert.Equal(1509.60, (double)spread.ActiveSheet.Cells[0, 1].Value, 2);
                box.Text = "=SUM(A1";   // cut short
                Raise(box, "OnKeyDown", new KeyEventArgs(Keys.Return));
                Assert.Equal("#NAME?", spread.ActiveSheet.Cells[0, 3].Text);

                // Detaching clears the box, and it stays empty when the active cell changes.
                Field<CheckBox>(form, "checkBox1").Checked = false;
                Assert.Equal("", box.Text);
                spread.ActiveSheet.SetActiveCell(0, 1);
                Assert.Equal("", box.Text);
            }
        }

        [Fact]
        public void ACellClickedInTheFrozenTotalRowIsHighlightedBelowTheBandsLine()
        {
            using (var form = Open(new SpreadWinDemo.Formulas.Formulas()))
            {
                var spread = Field<FpSpread>(form, "FpSpread1");
                // clicked makes the cell of the given row in column B active and returns the pixel
                // 30 px left of its centre from a fresh snapshot. B5, in the frozen total row,
                // must look as B4 did, and the pixel 10 px above A5's centre must be black.
                Func<int, Color> clicked = row => { Grid.Click(spread, row, 1); var p = CellCenter(spread, row, 1); using (var shot = Snapshot(spread)) return shot.GetPixel(p.X - 30, p.Y); };
                Assert.Equal(clicked(3).ToArgb(), clicked(4).ToArgb());   // B5 shows as B4 did
                var a5 = CellCenter(spread, 4, 0);
                using (var shot = Snapshot(spread)) Assert.Equal(Color.Black.ToArgb(), shot.GetPixel(a5.X, a5.Y - 10).ToArgb());
            }
        }

        [Fact]
        public void ConditionalFormatShowsItsRuleSamples()
        {
            using (var form = Open(new SpreadWinDemo.ConditionalFormat.ConditionalFormat()))
            {
                var spread = Field<FpSpread>(form, "fpSpread1");
                var sheet = spread.ActiveSheet;
                using (var shot = Snapshot(spread))
                {
                    // back reads the pixel 4 px inside a cell's unscrolled rectangle from the
                    // single snapshot taken above.
                    Func<int, int, Color> back = (r, c) => { var rect = CellRect(sheet, r, c); return shot.GetPixel(rect.X + 4, rect.Y + 4); };
                    Assert.Equal(Color.FromArgb(198, 239, 206).ToArgb(), back(5, 6).ToArgb());   // 110 > 100: green
                    Assert.Equal(Color.White.ToArgb(), back(5, 5).ToArgb());                     // 100
                    Assert.Equal(Color.FromArgb(255, 199, 206).ToArgb(), back(5, 8).ToArgb());   // 60 in 60..120: red
                    Assert.Equal(Color.FromArgb(247, 181, 128).ToArgb(), back(9, 1).ToArgb());   // lowest of the two-colour scale
                    Assert.Equal(Color.FromArgb(99, 190, 123).ToArgb(), back(11, 13).ToArgb());  // highest of the three-colour scale
                }
                Type(spread, 4, 1, "150");   // typed text that reads as a number is a number: > 100 is green
                // Clearing the selection and moving the active cell to A1 keep any selection
                // highlight off B5 before its pixel is read.
                sheet.ClearSelection();
                sheet.SetActiveCell(0, 0);
                using (var shot = Snapshot(spread))
                {
                    var rect = CellRect(sheet, 4, 1);
                    Assert.Equal(Color.FromArgb(198, 239, 206).ToArgb(), shot.GetPixel(rect.X + 4, rect.Y + 4).ToArgb());
                }
            }
        }

        static void OpenMenu(SparkLineForm form)
        {
            // Opening and closing the Sparkline drop-down lets any handler of its opening run
            // before item states are read, and leaves no menu open.
            Field<ToolStripMenuItem>(form, "SparklineToolStripMenuItem").ShowDropDown();
            Field<ToolStripMenuItem>(form, "SparklineToolStripMenuItem").HideDropDown();
        }

        [Fact]
        public void SparklinesGroupUngroupAndClearTheSelectedSparklines()
        {
            using (var form = Open(new SparkLineForm()))
            {
                var spread = Field<FpSpread>(form, "FpSpread1");
                var sheet = spread.ActiveSheet;
                // The sheet starts with six sparkline groups; six wheel notches scroll it down
                // before the pixel check.
                Assert.Equal(6, sheet.SparklineContainer.Count);
                for (int i = 0; i < 6; i++) Raise(spread, "OnMouseWheel", new MouseEventArgs(MouseButtons.None, 0, 0, 0, -120));
                using (var shot = Snapshot(spread))   // row 19 shows in the box A16:D22 whose first row is scrolled off
                    Assert.NotEqual(sheet.GrayAreaBackColor.ToArgb(), shot.GetPixel(45, CellRect(sheet, 0, 0).Y + 5).ToArgb());
                ISparklineGroup column, line, group; ISparkline item;
                // K5 holds a column sparkline and K6 a line sparkline, in different groups.
                sheet.SparklineContainer.GetSparkline(4, 10, out column, out item);
                sheet.SparklineContainer.GetSparkline(5, 10, out line, out item);
                Assert.NotSame(column, line);

                sheet.SetActiveCell(4, 10);
                // Selecting K5:K6 and grouping puts K6 into K5's group, so the container holds one
                // group fewer.
                sheet.AddSelection(4, 10, 2, 1);
                OpenMenu(form);
                Assert.True(Field<ToolStripMenuItem>(form, "GroupSparklinesToolStripMenuItem").Enabled);
                Field<ToolStripMenuItem>(form, "GroupSparklinesToolStripMenuItem").PerformClick();
                sheet.SparklineContainer.GetSparkline(5, 10, out group, out item);
                Assert.Same(column, group);
                Assert.Equal(5, sheet.SparklineContainer.Count);

                OpenMenu(form);
                Assert.True(Field<ToolStripMenuItem>(form, "UngroupSparklinesToolStripMenuItem").Enabled);
                // Ungrouping gives K6 a group of its own holding one sparkline.
                Field<ToolStripMenuItem>(form, "UngroupSparklinesToolStripMenuItem").PerformClick();
                sheet.SparklineContainer.GetSparkline(4, 10, out column, out item);
                sheet.SparklineContainer.GetSparkline(5, 10, out group, out item);
                Assert.NotSame(column, group);
                Assert.Equal(1, group.Count);

                OpenMenu(form);
                // Clearing removes the sparklines of both selected cells.
                Field<ToolStripMenuItem>(form, "ClearSparklinesToolStripMenuItem").PerformClick();
                sheet.SparklineContainer.GetSparkline(4, 10, out group, out item);
                Assert.Null(item);
                sheet.SparklineContainer.GetSparkline(5, 10, out group, out item);
                Assert.Null(item);
            }
        }

        [Fact]
        public void GroupIsOfferedWhenALaterCellOfTheSelectionHoldsAnotherGroupsSparkline()
        {
            using (var form = Open(new SparkLineForm()))
            {
                var sheet = Field<FpSpread>(form, "FpSpread1").ActiveSheet;
                sheet.SetActiveCell(4, 10);
                sheet.AddSelection(4, 9, 2, 2);   // J5:K6 with K5 active: J5 and J6 are empty, K6 holds the line sparkline
                OpenMenu(form);
                Assert.True(Field<ToolStripMenuItem>(form, "GroupSparklinesToolStripMenuItem").Enabled);
            }
        }

        [Fact]
        public void BulletChartLoadedFromXmlAsksToBeRedrawnWhenASourceCellChanges()
        {
            using (var form = Open(new SparkLineForm()))
            {
                var spread = Field<FpSpread>(form, "FpSpread1");
                var sheet = spread.ActiveSheet;
                ISparklineGroup saved; ISparkline line;
                // M37's bullet chart is written to XML inside a "sparkline" element and read back
                // into a new object. reader.Read moves onto that element first, and ReLoadFormula
                // ties the new group's ranges to this sheet.
                sheet.SparklineContainer.GetSparkline(36, 12, out saved, out line);
                var text = new StringWriter();
                using (var w = new System.Xml.XmlTextWriter(text))
                {
                    w.WriteStartElement("sparkline");
                    Assert.True(((ISerializeSupport)line).Serialize(w));
                    w.WriteEndElement();
                }
                var doc = new System.Xml.XmlDocument();
                doc.LoadXml(text.ToString());
                var reader = new System.Xml.XmlNodeReader(doc.DocumentElement);
                reader.Read();
                var loaded = new BulletChartSparkline();
                Assert.True(loaded.Deserialize(reader));
                var group = new BulletChartSparklineGroup();
                group.Add(loaded);
                group.ReLoadFormula(spread, sheet);

                int updates = 0;
                group.Updated += (s, e) => updates++;
                sheet.Cells[36, 10].Value = 60;   // the chart's "bad" cell
                // The loaded chart reads the new value, and its group raises Updated exactly once.
                Assert.Equal(60.0, loaded.Bad.GetValue(0));
                Assert.Equal(1, updates);
            }
        }

        [Fact]
        public void CustomVerticalAxisMinimumIsTypedInItsDialog()
        {
            using (var form = Open(new SparkLineForm()))
            {
                var sheet = Field<FpSpread>(form, "FpSpread1").ActiveSheet;
                sheet.SetActiveCell(4, 10);
                OpenMenu(form);
                string shown = null;
                // The dialog's box starts at "0". The handler types -5 and presses the accept
                // button, after which the group's setting holds a custom minimum of -5.
                var seen = Dialogs.Answer(() => Field<ToolStripMenuItem>(form, "MinimumCustomToolStripMenuItem").PerformClick(), dialog =>
                {
                    var box = Field<TextBox>(dialog, "textBox1");
                    shown = box.Text;
                    box.Text = "-5";
                    dialog.AcceptButton.PerformClick();
                    return true;
                });
                Assert.Contains("Specify Custom Axis Minimum", seen.Single());
                Assert.Equal("0", shown);
                ISparklineGroup group; ISparkline line;
                sheet.SparklineContainer.GetSparkline(4, 10, out group, out line);
                var setting = (ExcelSparklineSetting)group.Setting;
                Assert.Equal(-5.0, setting.ManualMin);
                Assert.Equal(SparklineAxisMinMax.Custom, setting.MinAxisType);
            }
        }

        [Fact]
        public void NewLineSparklineMenuItemOpensTheGridsDialog()
        {
            using (var form = Open(new SparkLineForm()))
            {
                Field<ToolStripMenuItem>(form, "LineSparklineToolStripMenuItem").PerformClick();
                // Exactly one of the library's select-data dialogs must be open afterwards, or
                // Single throws; it is then closed.
                Application.OpenForms.OfType<FarPoint.Win.Spread.UI.ExcelSparklineSelectDataForm>().Single().Close();
            }
        }

        [Fact]
        public void EditGroupReplacesTheBulletGroupAndEditSparklineChangesTheItemInPlace()
        {
            using (var form = Open(new SparkLineForm()))
            {
                var sheet = Field<FpSpread>(form, "FpSpread1").ActiveSheet;
                ISparklineGroup old, group; ISparkline line;
                sheet.SetActiveCell(36, 12);
                sheet.SparklineContainer.GetSparkline(36, 12, out old, out line);
                OpenMenu(form);
                // Editing the group data shows a location starting at M37 on the Sparklines sheet.
                // OK builds a new group object that keeps the old one's setting and count.
                Field<ToolStripMenuItem>(form, "EditGroupDataToolStripMenuItem").PerformClick();
                var dialog = Application.OpenForms.OfType<SparklineSelectDataForm>().Single();
                Assert.StartsWith("=Sparklines!$M$37,", Field<ModelessTextBox>(dialog, "LocationTextBox").Text);
                Field<Button>(dialog, "OK").PerformClick();
                sheet.SparklineContainer.GetSparkline(36, 12, out group, out line);
                Assert.NotSame(old, group);
                Assert.Same(old.Setting, group.Setting);
                Assert.Equal(old.Count, group.Count);

                OpenMenu(form);
                Field<ToolStripMenuItem>(form, "EditSparklineToolStripMenuItem").PerformClick();
                dialog = Application.OpenForms.OfType<SparklineSelectDataForm>().Single();
                var boxes = Field<GroupBox>(dialog, "GroupBox1").Controls.OfType<ModelessTextBox>().ToArray();
                // boxes[4] is the fifth range box, the "bad" range; editing the sparkline changes
                // the same object in place.
                boxes[4].Text = "=Sparklines!$G$37";   // the "bad" range now reads 70
                Field<Button>(dialog, "OK").PerformClick();
                ISparkline edited;
                sheet.SparklineContainer.GetSparkline(36, 12, out group, out edited);
                Assert.Same(line, edited);
                Assert.Equal(70.0, ((BulletChartSparkline)edited).Bad.GetValue(0));
            }
        }

        [Fact]
        public void NewBulletChartFromTheDialogsRangesIsDrawnByTheProjectsRenderer()
        {
            using (var form = Open(new SparkLineForm()))
            {
                var sheet = Field<FpSpread>(form, "FpSpread1").ActiveSheet;
                sheet.SetActiveCell(19, 12);
                Field<ToolStripMenuItem>(form, "bulletChartSparklineToolStripMenuItem").PerformClick();
                var dialog = Application.OpenForms.OfType<SparklineSelectDataForm>().Single();
                var boxes = Field<GroupBox>(dialog, "GroupBox1").Controls.OfType<ModelessTextBox>().ToArray();
                Assert.Equal(6, boxes.Length);
                // 'G' + i gives columns G to L of row 37, one per range box.
                for (int i = 0; i < 6; i++) boxes[i].Text = "=Sparklines!$" + (char)('G' + i) + "$37";   // 70, 135, 200, 100, 30, 135
                // The location defaults to the active cell, M20.
                Assert.Equal("=Sparklines!$M$20", Field<ModelessTextBox>(dialog, "LocationTextBox").Text);
                Field<Button>(dialog, "OK").PerformClick();
                Assert.False(dialog.Visible);

                ISparklineGroup group; ISparkline line;
                sheet.SparklineContainer.GetSparkline(19, 12, out group, out line);
                Assert.IsType<BulletChartSparklineGroup>(group);
                Assert.Equal(30.0, ((BulletChartSparkline)line).Bad.GetValue(0));

                var cell = CellRect(sheet, 19, 12);
                // A point 15 px into the cell is gray and one 45 px in is not, matching a bad
                // value of 30. After K37 becomes 60, the 45 px point turns gray too.
                using (var shot = Snapshot(Field<FpSpread>(form, "FpSpread1")))
                {
                    Assert.Equal(Color.Gray.ToArgb(), shot.GetPixel(cell.X + 15, cell.Y + 2).ToArgb());    // the "bad" range, 30 px
                    Assert.NotEqual(Color.Gray.ToArgb(), shot.GetPixel(cell.X + 45, cell.Y + 2).ToArgb());
                }

                int updates = 0;
                group.Updated += (s, e) => updates++;
                sheet.Cells[36, 10].Value = 60;   // the bad range grows to 60 px: the group asks to be drawn again
                Assert.Equal(1, updates);
                using (var shot = Snapshot(Field<FpSpread>(form, "FpSpread1")))
                    Assert.Equal(Color.Gray.ToArgb(), shot.GetPixel(cell.X + 45, cell.Y + 2).ToArgb());
            }
        }
    }
}
