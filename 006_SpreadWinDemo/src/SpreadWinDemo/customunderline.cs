/*
 * A FarPoint border that wraps an optional base border and adds red underlines at the bottom of
 * the cell. The inset keeps the base's sides and enlarges the bottom to fit 2n - 1 rows for n
 * lines. Paint whitens that band, lets the base border draw, then draws a line on every other row,
 * centered and 75% of the cell width.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win;

namespace SpreadWinDemo
{
	public class customunderline : FarPoint.Win.IBorder
	{
		private int underlineCount;
		private IBorder baseBorder;
		private Inset m_Inset;
		public customunderline(int underlineCount, IBorder baseBorder)
		{
			// Fewer than one line throws, so the underline band is always at least one row deep.
			if (underlineCount < 1)
			{
				throw new System.ArgumentException();
			}
			Inset baseInset;
			if (baseBorder == null)
			{
				baseInset = new Inset(0, 0, 0, 0);
			}
			else
			{
				baseInset = baseBorder.Inset;
			}
			this.underlineCount = underlineCount;
			this.baseBorder = baseBorder;
			this.m_Inset = new Inset(baseInset.Left, baseInset.Top, baseInset.Right, Math.Max(baseInset.Bottom, (2 * underlineCount) - 1));
		}

		public Inset Inset
		{
			get {return this.m_Inset;}
		}

		void FarPoint.Win.IBorder.Paint(System.Drawing.Graphics g, int x, int y, int width, int height)
		{
			if (width > 0 && height > 0)
			{
				int n;
				int w;
				int xx;
				int yy;
				// With 3 lines and a 40-pixel-tall cell, n is 5, and lines fall at rows yy + 4, yy
				// + 2 and yy, with a white row between each pair.
				n = Math.Min((2 * this.underlineCount) - 1, height);
				w = 75 * width / 100;
				xx = x + (width - w) / 2;
				yy = y + height - n;
				g.FillRectangle(Brushes.White, x, yy, width, n);
				if (this.baseBorder != null)
				{
					this.baseBorder.Paint(g, x, y, width, height);
				}
				while (n > 0)
				{
					g.FillRectangle(Brushes.Red, xx, yy + n - 1, w, 1);
					n -= 2;
				}
			}
		}
	}
}
