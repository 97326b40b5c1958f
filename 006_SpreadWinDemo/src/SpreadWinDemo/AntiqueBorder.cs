/*
 * A FarPoint border that frames a cell with a matte band and dark edges with stepped corner tabs.
 * The constructor fixes a uniform inset: 20 pixels per side with matte, 8 without. Paint first
 * fills that inset with the matte color line by line. It then layers matte and border-color strips
 * whose sizes are clamped to the cell.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win;

namespace SpreadWinDemo
{
	public class AntiqueBorder : FarPoint.Win.IBorder
	{
		private Inset m_Inset;
		private Color m_clr = Color.Black;
		private Color matteColor = Color.White;
		public AntiqueBorder(Color c, bool matte, Color matteColor)
		{
			this.m_clr = c;
			this.matteColor = matteColor;
			// Only the inset's Bottom value is read in Paint, where it serves as the matte depth
			// on all four sides.
			int s = (matte? 20:8);
			m_Inset = new Inset(s, s, s, s);
		}

		public Inset Inset
		{
			get {return this.m_Inset;}
		}

		public Color Color
		{
			get {return this.m_clr;}
		}

		public Color MatteColor
		{
			get {return this.matteColor;}
		}

		void FarPoint.Win.IBorder.Paint(Graphics g, int x, int y, int width, int height)
		{
			if ((width > 0) & (height > 0))
			{
				Pen penMatte;
				int bottom;
				int i;
				penMatte = new Pen(matteColor);
				bottom = m_Inset.Bottom;
				// Each loop stops at the inset depth or the cell extent, whichever is smaller; a
				// 10-pixel-wide cell with a 20-pixel inset gets only 10 vertical matte lines from
				// each side.
				for (i = 0;i < bottom & i < width;i++)
				{
					g.DrawLine(penMatte, x + i, y, x + i, y + height - 1);
				}
				for (i = 0;i < bottom & i < height;i++)
				{
					g.DrawLine(penMatte, x, y + i, x + width - 1, y + i);
				}
				for (i = 0;i < bottom & i < width;i++)
				{
					g.DrawLine(penMatte, x + width - 1 - i, y, x + width - 1 - i, y + height - 1);
				}
				for (i = 0;i < bottom & i < height;i++)
				{
					g.DrawLine(penMatte, x, y + height - 1 - i, x + width - 1, y + height - 1 - i);
				}
				penMatte.Dispose();
				SolidBrush brush;
				SolidBrush brushMatte;
				int nDot;
				int nHalf;
				int nFull;
				int nDotH;
				int nHalfH;
				int nFullH;
				brush = new SolidBrush(m_clr);
				brushMatte = new SolidBrush(matteColor);
				// Strip sizes are 3, 5 and 7 pixels, shrunk to the cell size so small cells never
				// get rectangles larger than themselves.
				nDot = Math.Min(3, width);
				nHalf = Math.Min(5, width);
				nFull = Math.Min(7, width);
				nDotH = Math.Min(3, height);
				nHalfH = Math.Min(5, height);
				nFullH = Math.Min(7, height);
				g.FillRectangle(brushMatte, x, y, nHalf, height);
				g.FillRectangle(brushMatte, x, y, width, nHalfH);
				g.FillRectangle(brushMatte, x + width - nHalf, y, nHalf, height);
				g.FillRectangle(brushMatte, x, y + height - nHalfH, width, nHalfH);
				g.FillRectangle(brush, x, y, nDot, height);
				g.FillRectangle(brush, x, y, width, nDotH);
				g.FillRectangle(brush, x + width - nDot, y, nDot, height);
				g.FillRectangle(brush, x, y + height - nDotH, width, nDotH);
				// The 7 by 5 and 5 by 7 rectangles at each corner form L-shaped tabs that thicken
				// the 3-pixel edge lines near the corners.
				g.FillRectangle(brush, x, y, nFull, nHalfH);
				g.FillRectangle(brush, x, y, nHalf, nFullH);
				g.FillRectangle(brush, x + width - nFull, y, nFull, nHalfH);
				g.FillRectangle(brush, x + width - nHalf, y, nHalf, nFullH);
				g.FillRectangle(brush, x + width - nFull, y + height - nHalfH, nFull, nHalfH);
				g.FillRectangle(brush, x + width - nHalf, y + height - nFullH, nHalf, nFullH);
				g.FillRectangle(brush, x, y + height - nHalfH, nFull, nHalfH);
				g.FillRectangle(brush, x, y + height - nFullH, nHalf, nFullH);
				brush.Dispose();
				brushMatte.Dispose();
			}
		}
	}
}
