/*
 * A button that FarPoint Spread can host in its drawing space through IEmbeddedControlSupport. The
 * three policy properties tell Spread how the child activates, moves and resizes, and ControlPaint
 * draws a static yellow button image for Spread to show. Clicking the live button turns its
 * background red.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

public class SpreadButton : Button, FarPoint.Win.Spread.DrawingSpace.IEmbeddedControlSupport
{
	public SpreadButton()
	{
		this.Click += new EventHandler(Me_Click);
	}
	private FarPoint.Win.Spread.DrawingSpace.Moving _moving;
	private FarPoint.Win.Spread.DrawingSpace.ChildActivationPolicy _activation = FarPoint.Win.Spread.DrawingSpace.ChildActivationPolicy.Click;
	public FarPoint.Win.Spread.DrawingSpace.ChildActivationPolicy ActivationPolicy
	{
		get	{return _activation;}
		set	{}
	}
	public FarPoint.Win.Spread.DrawingSpace.Moving CanMove
	{
		get	{return _moving;}
		set	{_moving = value;}
	}
	private FarPoint.Win.Spread.DrawingSpace.Sizing _sizing;
	public FarPoint.Win.Spread.DrawingSpace.Sizing CanSize
	{
		get	{return _sizing;}
		set	{_sizing = value;}
	}
	public void ControlPaint(Graphics g, Rectangle r, FarPoint.Win.Spread.Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor)
	{
		Region oldClip;
		oldClip = g.Clip;
		// The clip is intersected with r so the picture, which takes the control's own Width and
		// Height rather than r's size, cannot spill outside the area Spread gave; the saved clip
		// is restored afterwards.
		g.SetClip(r, System.Drawing.Drawing2D.CombineMode.Intersect);
		r = new Rectangle(r.X, r.Y, this.Width, this.Height);
		g.FillRectangle(Brushes.Yellow,r);
		System.Windows.Forms.ControlPaint.DrawButton(g, r, ButtonState.All);
		g.SetClip(oldClip, System.Drawing.Drawing2D.CombineMode.Replace);
		oldClip.Dispose();
	}
	public void Me_Click(object sender, EventArgs e)
	{
		this.BackColor = Color.Red;
	}
}
