/*
 * Builds a one-row grid from a border template, with a frozen left header cell and no new-row
 * line, and attaches two handlers to it. One handler paints custom outlines on three named cells.
 * The other opens the border editor for a named cell when that cell is clicked. It writes the
 * chosen border into the template's own cell style and then assigns the template again.
 */
namespace Demo.Appearance
{
    using System;
    using System.ComponentModel;
    using System.Drawing;
    using System.Drawing.Design;
    using System.Windows.Forms;
	using GrapeCity.Win.MultiRow;
	using System.Drawing.Drawing2D;

	/// <summary>
	/// Control for the "Borders" demo.
	/// </summary>
	public class BordersUserControl : DemoBaseUserControl
    {
        #region NothingServiceProvider
        /// <summary>
        /// Gives the border editor a service provider that answers null for every service type it
        /// asks for.
        /// </summary>
        private class NothingServiceProvider : IServiceProvider
        {
            public object GetService(Type serviceType)
            {
                return null;
            }
        }
        #endregion

        private System.ComponentModel.IContainer components = null;
        private GrapeCity.Win.MultiRow.GcMultiRow gcMultiRow1;

        /// <summary>
        /// Constructor.
        /// </summary>
        public BordersUserControl()
            : base()
        {
            this.InitializeComponent();
        }

		/// <summary>
		/// Load event handler.
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void BordersUserControl_Load(object sender, EventArgs e)
		{
			gcMultiRow1.Template = new BordersTemplate() as GrapeCity.Win.MultiRow.Template;
			gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1";
			gcMultiRow1.FreezeLines = new GrapeCity.Win.MultiRow.FreezeLines(new Line(LineStyle.None, Color.Transparent));
			gcMultiRow1.AllowUserToAddRows = false;
			gcMultiRow1.RowCount = 1;

			// Removing the handler before adding it keeps it attached only once if Load runs more
			// than once; removing a handler that is not attached does nothing.
			gcMultiRow1.CellClick -= new EventHandler<CellEventArgs>(this.CellClick);
			gcMultiRow1.CellClick += new EventHandler<CellEventArgs>(this.CellClick);

			// Subscribes CellPaintingEvent.
			this.gcMultiRow1.CellPainting -= new EventHandler<CellPaintingEventArgs>(this.OwnerDrawCell);
			this.gcMultiRow1.CellPainting += new EventHandler<CellPaintingEventArgs>(this.OwnerDrawCell);
		}

		private void OwnerDrawCell(object sender, CellPaintingEventArgs e)
		{
			// Only cell painting in the body of gcMultiRow is registered.
			if (e.Scope == CellScope.Cell)
			{
				// The outline is drawn 2 pixels smaller than the cell so the pen stays inside its
				// right and bottom edges, for example a 100x20 cell gives a 98x18 rectangle at the
				// same origin.
				var width = e.CellBounds.Width - 2;
				var height = e.CellBounds.Height - 2;
				var rectangle = new Rectangle(e.CellBounds.X, e.CellBounds.Y, width, height);
				if (e.CellName == "ownerDrawCell1")
				{
					// Rounded border with line.
					var lineX = rectangle.X + (height / 2);
					System.Drawing.Drawing2D.GraphicsPath path = new System.Drawing.Drawing2D.GraphicsPath();
					// The path climbs the left side to mid-height, then turns a quarter arc (180°
					// to 270°) inside a height-by-height square, runs 50 pixels along the top and
					// drops diagonally to the bottom-right corner; CloseAllFigures adds the bottom
					// edge back to the start. With height 18 the arc square is 18x18 and lineX is
					// X+9.
					path.AddLine(rectangle.X, rectangle.Bottom, rectangle.X, rectangle.Y + (height / 2));
					path.AddArc(new Rectangle(rectangle.X, rectangle.Y, height, height), 180, 90);
					path.AddLine(lineX, rectangle.Y, lineX + 50, rectangle.Y);
					path.AddLine(lineX + 50, rectangle.Y, rectangle.Right, rectangle.Bottom);
					path.CloseAllFigures();
					using (Pen p = new Pen(Color.Black))
					{
						// The Graphics object is shared with the rest of the painting, so its
						// smoothing mode is saved here and put back after drawing.
						var smoothingMode = e.Graphics.SmoothingMode;
						e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality;

						e.Graphics.DrawPath(p, path);

						e.Graphics.SmoothingMode = smoothingMode;
					}
					path.Dispose();
				}
				else if (e.CellName == "ownerDrawCell2")
				{
					// Rounded border with two arcs.
					System.Drawing.Drawing2D.GraphicsPath path = new System.Drawing.Drawing2D.GraphicsPath();
					// An ellipse twice the rectangle's height, swept 180° from 180°, yields only
					// its top half, which spans the full width and meets the rectangle's bottom at
					// both ends; closing the figure adds the straight base.
					path.AddArc(new Rectangle(rectangle.X, rectangle.Y, width, height * 2), 180, 180);
					path.CloseAllFigures();
					using (Pen p = new Pen(Color.Black))
					{
						var smoothingMode = e.Graphics.SmoothingMode;
						e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality;

						e.Graphics.DrawPath(p, path);

						e.Graphics.SmoothingMode = smoothingMode;
					}
					path.Dispose();
				}
				else if (e.CellName == "ownerDrawCell3")
				{
					// Ellipse type.
					using (Pen p = new Pen(Color.Black))
					{
						var smoothingMode = e.Graphics.SmoothingMode;
						e.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality;

						// The ellipse is fitted to the shrunken rectangle, so it touches all four
						// of its sides.
						e.Graphics.DrawEllipse(p, rectangle);

						e.Graphics.SmoothingMode = smoothingMode;
					}
				}
			}
		}

		/// <summary>
		/// Click a cell event handler.
		/// </summary>
		/// <param name="sender"></param>
		/// <param name="e"></param>
		private void CellClick(object sender, CellEventArgs e)
        {
            if (e.Scope == CellScope.Cell)
            {
                if (e.CellName == "experimentCell")
                {
                    // Looks up the UITypeEditor registered for CellStyle's Border property through
                    // TypeDescriptor.
                    var editor = TypeDescriptor.GetProperties(typeof(CellStyle))["Border"].GetEditor(typeof(UITypeEditor)) as UITypeEditor;
                    // The cell is taken from the template row, not from a displayed row, so the
                    // edit changes the template definition.
                    var cell = this.gcMultiRow1.Template.Row.Cells["experimentCell"];
                    if (cell != null)
                    {
                        var v = editor.EditValue(new NothingServiceProvider(), cell.Style.Border) as BorderBase;
                        // A null result, or one that is not a BorderBase, leaves the current
                        // border unchanged.
                        if (v != null)
                        {
                            cell.Style.Border = v;
                            // Assigning the same template again makes the grid take up the edited
                            // cell style.
                            this.gcMultiRow1.Template = this.gcMultiRow1.Template;
                        }
                    }
                }
            }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.gcMultiRow1 = new GrapeCity.Win.MultiRow.GcMultiRow();
            this.panelMain.SuspendLayout();
            this.SuspendLayout();
            // 
            // panelMain
            // 
            this.panelMain.Controls.Add(this.gcMultiRow1);
            // 
            // gcMultiRow1
            // 
            this.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.gcMultiRow1.Location = new System.Drawing.Point(0, 0);
            this.gcMultiRow1.Name = "gcMultiRow1";
            this.gcMultiRow1.Size = new System.Drawing.Size(588, 471);
            this.gcMultiRow1.TabIndex = 0;
            this.gcMultiRow1.Text = "gcMultiRow1";
            // 
            // BordersUserControl
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.Description = "Displays Normal border, 3D border, Rounded border and Ownerdraw border.";
            this.Name = "BordersUserControl";
            this.Title = "Cell Borders";
            this.Load += new System.EventHandler(this.BordersUserControl_Load);
            this.panelMain.ResumeLayout(false);
            this.ResumeLayout(false);
        }
	}
}
