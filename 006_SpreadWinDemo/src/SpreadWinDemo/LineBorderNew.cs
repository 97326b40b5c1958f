/*
 * A FarPoint border made of a solid band of the border color, seven pixels thick, with an optional
 * matte band. The constructor sets a uniform inset of 20 with matte or 0 without. Paint converts
 * the integer bounds to float, and InnerPaint draws one-pixel lines inward from each edge. It
 * draws first in the matte color to the inset depth, then in the border color to the thickness.
 */
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win;

namespace SpreadWinDemo
{
	public class LineBorderNew : IBorder
	{
		private Color color;
		private Inset inset;
		private Color matteColor;
		private int thickness = 7;
		public LineBorderNew(Color color, bool matte, Color matteColor)
		{
			this.color = color;
			this.matteColor = matteColor;
			inset = new Inset((matte ?20 : 0));
		}

		public Color Color
		{
			get {return color;}
		}

		public Color MatteColor
		{
			get {return matteColor;}
		}

		public Inset Inset
		{
			get {return inset;}
		}

		public int Thickness
		{
			get {return thickness;}
		}

		public virtual void Paint(Graphics g, int x, int y, int width, int height)
		{
			InnerPaint(g, (float) x, (float) y, (float) width, (float) height);
		}

		private void InnerPaint(Graphics g, float x, float y, float width, float height)
		{
			Pen pen;
			int bottom;
			int i;
			pen = new Pen(matteColor);
			bottom = this.inset.Bottom;
			// Each loop is also bounded by the cell extent, so a cell 4 pixels wide gets only four
			// vertical lines from each side.
			for (i = 0;i < bottom && i < width;i++)
			{
				g.DrawLine(pen, x + i, y, x + i, y + height - 1);
			}
			for (i = 0;i < bottom && i < height;i++)
			{
				g.DrawLine(pen, x, y + i, x + width - 1, y + i);
			}
			for (i = 0;i < bottom && i < width;i++)
			{
				g.DrawLine(pen, x + width - 1 - i, y, x + width - 1 - i, y + height - 1);
			}
			for (i = 0;i < bottom && i < height;i++)
			{
				g.DrawLine(pen, x, y + height - 1 - i, x + width - 1, y + height - 1 - i);
			}
			pen.Dispose();
			Pen br;
			br = new Pen(this.color);
			// The color band is drawn after the matte, so it covers the outer 7 pixels of a
			// 20-pixel matte, leaving 13 pixels of matte visible inside it.
			for (i = 0;i < thickness && i < width;i++)
			{
				g.DrawLine(br, x + i, y, x + i, y + height - 1);
			}
			for (i = 0;i < thickness && i < height;i++)
			{
				g.DrawLine(br, x, y + i, x + width - 1, y + i);
			}
			for (i = 0;i < thickness && i < width;i++)
			{
				g.DrawLine(br, x + width - 1 - i, y, x + width - 1 - i, y + height - 1);
			}
			for (i = 0;i < thickness && i < height;i++)
			{
				g.DrawLine(br, x, y + height - 1 - i, x + width - 1, y + height - 1 - i);
			}
			br.Dispose();
		}
	}
}
