/*
 * A property grid that FarPoint Spread can embed, activated by double-click by default; here the
 * ActivationPolicy setter stores new values. ControlPaint fills r with the grid's BackColor and
 * draws a fixed white label at its top-left corner, clipped to r.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.DrawingSpace;

public class SpreadPropertyGrid : PropertyGrid, IEmbeddedControlSupport
{
	private Moving _moving;
	private ChildActivationPolicy _activation = ChildActivationPolicy.DblClick;
	public virtual ChildActivationPolicy ActivationPolicy
	{
		get	{return _activation;}
		set	{_activation = value;}
	}
	public virtual Moving CanMove
	{
		get	{return _moving;}
		set	{_moving = value;}
	}
	private Sizing _sizing;
	public virtual Sizing CanSize
	{
		get	{return _sizing;}
		set	{_sizing = value;}
	}
	public void ControlPaint(Graphics g, Rectangle r, FarPoint.Win.Spread.Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor)
	{
		if (value != null)
		{
			if (value is string)
			{
				string formattedString;
				formattedString = Convert.ToString(value);
			}
			else
			{
				string objstring;
				objstring = value.ToString();
			}
		}
		Region oldClip;
		oldClip = g.Clip;
		g.SetClip(r, System.Drawing.Drawing2D.CombineMode.Intersect);
		// Unlike the button and combo box painters, the fill covers r itself rather than a
		// rectangle sized from the control.
		using (SolidBrush backBrush = new SolidBrush(this.BackColor))
			g.FillRectangle(backBrush,r);
		using (SolidBrush textBrush = new SolidBrush(Color.White))
			g.DrawString("PropertyGrid", this.Font,textBrush, r.X, r.Y);
		g.SetClip(oldClip, System.Drawing.Drawing2D.CombineMode.Replace);
		oldClip.Dispose();
	}
}
