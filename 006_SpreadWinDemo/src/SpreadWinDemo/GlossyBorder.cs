/*
 * A FarPoint border that draws a bevelled, glossy frame seven pixels deep from one base color. The
 * constructor sets a uniform inset of 20 with matte or 0 without. Paint fills that inset with the
 * matte color, then draws seven nested one-pixel rings per side. Their shades run dark, base,
 * light, lightest, light, base, dark, derived with ControlPaint.Dark, Light and LightLight.
 */
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win;

namespace SpreadWinDemo
{
	public class GlossyBorder : FarPoint.Win.IBorder
	{
		private Inset m_Inset;
		private Color m_clr = Color.Black;
		private Color matteColor = Color.White;
		public GlossyBorder(Color c, bool matte, Color matteColor)
		{
			this.matteColor = matteColor;
			this.m_clr = c;
			// With matte off the inset is 0, so Paint draws no matte lines; the bevel rings are
			// still drawn.
			int s = (matte? 20:0);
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
				SolidBrush clrBrush;
				SolidBrush lightBrush;
				SolidBrush lightLightBrush;
				SolidBrush darkBrush;
				penMatte = new Pen(matteColor);
				bottom = m_Inset.Bottom;
				// Matte lines stop at the inset depth or the cell size, whichever is smaller.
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
				clrBrush = new SolidBrush(m_clr);
				lightBrush = new SolidBrush(ControlPaint.Light(m_clr));
				lightLightBrush = new SolidBrush(ControlPaint.LightLight(m_clr));
				darkBrush = new SolidBrush(ControlPaint.Dark(m_clr));
				// Ring k starts k pixels in from the edge and is the width minus 2k long, so each
				// ring nests inside the previous one; for a 100-pixel-wide cell the seventh top
				// row starts at x + 6 and runs 88 pixels.
				g.FillRectangle(darkBrush, x, y, width, 1);
				g.FillRectangle(clrBrush, x + 1, y + 1, width - 2, 1);
				g.FillRectangle(lightBrush, x + 2, y + 2, width - 4, 1);
				g.FillRectangle(lightLightBrush, x + 3, y + 3, width - 6, 1);
				g.FillRectangle(lightBrush, x + 4, y + 4, width - 8, 1);
				g.FillRectangle(clrBrush, x + 5, y + 5, width - 10, 1);
				g.FillRectangle(darkBrush, x + 6, y + 6, width - 12, 1);

				// The bottom rows mirror the top ones, counting upward from y + height - 1.
				g.FillRectangle(darkBrush, x, y + height - 1, width, 1);
				g.FillRectangle(clrBrush, x + 1, y + height - 2, width - 2, 1);
				g.FillRectangle(lightBrush, x + 2, y + height - 3, width - 4, 1);
				g.FillRectangle(lightLightBrush, x + 3, y + height - 4, width - 6, 1);
				g.FillRectangle(lightBrush, x + 4, y + height - 5, width - 8, 1);
				g.FillRectangle(clrBrush, x + 5, y + height - 6, width - 10, 1);
				g.FillRectangle(darkBrush, x + 6, y + height - 7, width - 12, 1);

				g.FillRectangle(darkBrush, x, y, 1, height);
				g.FillRectangle(clrBrush, x + 1, y + 1, 1, height - 2);
				g.FillRectangle(lightBrush, x + 2, y + 2, 1, height - 4);
				g.FillRectangle(lightLightBrush, x + 3, y + 3, 1, height - 6);
				g.FillRectangle(lightBrush, x + 4, y + 4, 1, height - 8);
				g.FillRectangle(clrBrush, x + 5, y + 5, 1, height - 10);
				g.FillRectangle(darkBrush, x + 6, y + 6, 1, height - 12);

				// The right columns mirror the left ones, counting inward from x + width - 1.
				g.FillRectangle(darkBrush, x + width - 1, y, 1, height);
				g.FillRectangle(clrBrush, x + width - 2, y + 1, 1, height - 2);
				g.FillRectangle(lightBrush, x + width - 3, y + 2, 1, height - 4);
				g.FillRectangle(lightLightBrush, x + width - 4, y + 3, 1, height - 6);
				g.FillRectangle(lightBrush, x + width - 5, y + 4, 1, height - 8);
				g.FillRectangle(clrBrush, x + width - 6, y + 5, 1, height - 10);
				g.FillRectangle(darkBrush, x + width - 7, y + 6, 1, height - 12);
				clrBrush.Dispose();
				lightBrush.Dispose();
				lightLightBrush.Dispose();
				darkBrush.Dispose();
			}
		}
	}
}
