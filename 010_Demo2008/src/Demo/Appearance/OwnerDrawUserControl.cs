/*
 * Shows a mail list in a GcMultiRow grid and draws selected cells by hand. On load it sets the
 * template, binds the grid to the Mails binding source, freezes the row header, blocks new rows
 * and fills the Mails table. CellPainting picks a painter by cell name. Each painter marks the
 * event handled, paints the background and a border, then draws the value with a font scaled by
 * the zoom factor. Some painters then add a frame or a double underline.
 */
using GrapeCity.Win.MultiRow;
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Demo.Appearance
{
    /// <summary>
    /// This sample shows the ownerdraw of cells in GcMultiRow by using CellPainting.
    /// </summary>
    public partial class OwnerDrawUserControl : DemoBaseUserControl
    {
        #region Initialization

        public OwnerDrawUserControl()
        {
            // Creates the grid and data components and hooks up the Load and CellPainting handlers
            // that the rest of the class depends on.
            InitializeComponent();
        }

        #endregion

        #region Events

        private void OwnerDrawUserControl_Load(object sender, EventArgs e)
        {
            //
            // Set the template of GcMultiRow.
            //
            this.gcMultiRow1.Template = new OwnerDrawTemplate();

            //
            // Set the bindingSource for DataSource of GcMultiRow.
            //
            this.gcMultiRow1.DataSource = this.MailsBindingSource;

            //
            // Set Frozen Split line
            //
            this.gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1";
            // The freeze line is transparent, so columns left of the split are fixed without any
            // visible divider.
            this.gcMultiRow1.FreezeLines = new FreezeLines(new Line(LineStyle.LargeDot,Color.Transparent));

            //
            // Set AllowUserToAddRows to false.
            //
            this.gcMultiRow1.AllowUserToAddRows = false;

            //
            // Fill Mails table using SampleDataSet.
            //
            this.MailsTableAdapter.Fill(this.sampleDataSet.Mails);
        }

        /// <summary>
        /// Paint it in CellPainting.
        /// </summary>
        private void gcMultiRow1_CellPainting(object sender, CellPaintingEventArgs e)
        {
            // Cells not named here keep Handled false, so the grid paints them normally.
            switch (e.CellName)
            {
                case "textBoxCell1":
                case "textBoxCell2":
                    OwnerDrawMarker(e);
                    break;
                case "textBoxCell3":
                case "textBoxCell4":
                    OwnerDrawBox(e);
                    break;
                case "dateTimePickerCell1":
                case "dateTimePickerCell2":
                    OwnerDrawStrikethrough(e);
                    break;
                case "dateTimePickerCell3":
                    OwnerDrawUnderLine(e);
                    break;
            }
        }

        #endregion

        #region Helper methods

        /// <summary>
        /// Painting like marker.
        /// </summary>
        private void OwnerDrawMarker(CellPaintingEventArgs e)
        {
            // Once Handled is set the grid skips its own drawing of this cell, so background,
            // border and text must all be drawn below.
            e.Handled = true;

            e.PaintBackground(e.CellBounds);
            // The border rectangle starts one pixel up and left and is one pixel larger; bounds
            // (10,20,100,21) become (9,19,101,22).
            e.PaintBorder(new Rectangle(e.CellBounds.X - 1, e.CellBounds.Y - 1, e.CellBounds.Width + 1, e.CellBounds.Height + 1));

            // ZoomFont returns a new Font on each paint, so it is disposed at the end of the
            // method.
            Font zoomedFont = ZoomFont(e.CellStyle.Font, e.ZoomFactor);

            // TextFormatFlags
            TextRenderer.DrawText(e.Graphics, e.Value.ToString(), zoomedFont, e.CellBounds, e.CellStyle.ForeColor, Color.Silver, TextFormatFlags.PreserveGraphicsClipping | TextFormatFlags.PreserveGraphicsTranslateTransform | TextFormatFlags.VerticalCenter);

            zoomedFont.Dispose();
        }

        /// <summary>
        /// Painting to surround with a frame.
        /// </summary>
        private void OwnerDrawBox(CellPaintingEventArgs e)
        {
            e.Handled = true;

            e.PaintBackground(e.CellBounds);
            e.PaintBorder(new Rectangle(e.CellBounds.X - 1, e.CellBounds.Y - 1, e.CellBounds.Width + 1, e.CellBounds.Height + 1));

            Font zoomedFont = ZoomFont(e.CellStyle.Font, e.ZoomFactor);

            // TextFormatFlags
            TextRenderer.DrawText(e.Graphics, e.Value.ToString(), zoomedFont, e.CellBounds, e.CellStyle.ForeColor, TextFormatFlags.PreserveGraphicsClipping | TextFormatFlags.PreserveGraphicsTranslateTransform | TextFormatFlags.VerticalCenter);

            // Measured with the same zoomed font, so the frame fits the drawn text at any zoom.
            SizeF txtSize = TextRenderer.MeasureText(e.Value.ToString(), zoomedFont);
            using (Pen p = new Pen(Color.Black))
            {
                Size pSize = new Size((int)txtSize.Width + 1, (int)txtSize.Height + 1);
                // Centers the frame vertically: cell height 21 and text height 13 give a frame
                // height of 14 and an offset of (21-14)/2 = 3.
                Point pLoc = new Point(e.CellBounds.X, e.CellBounds.Y + (e.CellBounds.Height - pSize.Height) / 2);
                Rectangle pRect = new Rectangle(pLoc, pSize);
                // Clipping to the cell keeps a long value's frame inside the cell.
                pRect.Intersect(e.CellBounds);
                e.Graphics.DrawRectangle(p, pRect);
            }
            zoomedFont.Dispose();
        }

        /// <summary>
        /// Paint with the underscore like quote.
        /// </summary>
        private void OwnerDrawUnderLine(CellPaintingEventArgs e)
        {
            e.Handled = true;

            e.PaintBackground(e.CellBounds);
            e.PaintBorder(new Rectangle(e.CellBounds.X - 1, e.CellBounds.Y - 1, e.CellBounds.Width + 1, e.CellBounds.Height + 1));

            Font zoomedFont = ZoomFont(e.CellStyle.Font, e.ZoomFactor);
            TextRenderer.DrawText(e.Graphics, e.Value.ToString(), zoomedFont, e.CellBounds, e.CellStyle.ForeColor, TextFormatFlags.PreserveGraphicsClipping | TextFormatFlags.PreserveGraphicsTranslateTransform | TextFormatFlags.VerticalCenter);

            SizeF txtSize = TextRenderer.MeasureText(e.Value.ToString(), zoomedFont);

            // Places the line at the bottom of the vertically centered text. With Y=40, Height=21
            // and text height 13, (21+13)/2 = 17, so yPos = 57.
            int yPos = e.CellBounds.Y + (int)(e.CellBounds.Height + txtSize.Height) / 2;
            using (Pen pen = new Pen(e.CellStyle.ForeColor))
            {
                e.Graphics.DrawLine(pen, e.CellBounds.X, yPos, e.CellBounds.X + txtSize.Width, yPos);
                // A second line two pixels lower makes a double underline as wide as the measured
                // text.
                e.Graphics.DrawLine(pen, e.CellBounds.X, yPos + 2, e.CellBounds.X + txtSize.Width, yPos + 2);
            }
            zoomedFont.Dispose();
        }

        /// <summary>
        /// Strikethrough
        /// </summary>
        private void OwnerDrawStrikethrough(CellPaintingEventArgs e)
        {
            e.Handled = true;

            e.PaintBackground(e.CellBounds);
            e.PaintBorder(new Rectangle(e.CellBounds.X - 1, e.CellBounds.Y - 1, e.CellBounds.Width + 1, e.CellBounds.Height + 1));

            // The strikeout style comes from the font, so DrawText draws the line itself. Both
            // fonts are disposed below.
            Font fontStrikeout = new Font(e.CellStyle.Font, FontStyle.Strikeout);
            Font zoomedFont = ZoomFont(fontStrikeout, e.ZoomFactor);

            // TextFormatFlags
            TextRenderer.DrawText(e.Graphics, e.Value.ToString(), zoomedFont, e.CellBounds, e.CellStyle.ForeColor, TextFormatFlags.PreserveGraphicsClipping | TextFormatFlags.SingleLine | TextFormatFlags.PreserveGraphicsTranslateTransform | TextFormatFlags.VerticalCenter);

            zoomedFont.Dispose();
            fontStrikeout.Dispose();
        }

        private Font ZoomFont(Font oldFont, float zoomFactor)
        {
            // Only the size is scaled and every other font property is copied: 9 at zoom 1.5
            // becomes 13.5 in the same unit.
            return new Font(oldFont.Name, oldFont.Size * zoomFactor, oldFont.Style, oldFont.Unit, oldFont.GdiCharSet, oldFont.GdiVerticalFont);
        }
        #endregion
    }
}
