/*
 * A check box that FarPoint Spread can embed, reporting Click activation and settable move and
 * size policies. ControlPaint renders only the check glyph in the current Checked state. Each
 * change of CheckState recolours the live control: green when checked, and coral otherwise,
 * Indeterminate included.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win.Spread.DrawingSpace;
using FarPoint.Win.Spread;

public class SpreadCheckBox : CheckBox, IEmbeddedControlSupport
{
	public SpreadCheckBox()
	{
		this.CheckStateChanged += new EventHandler(Me_CheckStateChanged);
	}
	private Moving _moving;
	private ChildActivationPolicy _activation = ChildActivationPolicy.Click;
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
		Region oldClip;
		oldClip = g.Clip;
		g.SetClip(r, System.Drawing.Drawing2D.CombineMode.Intersect);
		// The glyph keeps r's top-left corner but takes the control's own size, and the narrowed
		// clip keeps it within r.
		r = new Rectangle(r.X, r.Y, this.Width, this.Height);
		if (this.Checked)
		{
			System.Windows.Forms.ControlPaint.DrawCheckBox(g, r, ButtonState.Checked);
		}
		else
		{
			System.Windows.Forms.ControlPaint.DrawCheckBox(g, r, ButtonState.Normal);
		}
		g.SetClip(oldClip, System.Drawing.Drawing2D.CombineMode.Replace);
	}
	public void Me_CheckStateChanged(object sender, EventArgs e)
	{
		if (this.CheckState == CheckState.Checked)
		{
			this.BackColor = Color.Green;
		}
		else
		{
			this.BackColor = Color.Coral;
		}
	}
}
