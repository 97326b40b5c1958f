/*
 * A radio button that FarPoint Spread can embed with Click activation. ControlPaint draws the
 * round glyph in the current Checked state, followed by the control's Text. Any change of Checked,
 * on or off, turns the live control plum.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.DrawingSpace;

public class SpreadRadioButton : RadioButton, IEmbeddedControlSupport
{
	public SpreadRadioButton()
	{
		this.CheckedChanged += new EventHandler(Me_CheckChanged);
	}
	private Moving _moving;
	private ChildActivationPolicy _activation = ChildActivationPolicy.Click;
	public virtual ChildActivationPolicy ActivationPolicy
	{
		get	{return _activation;}
		set	{}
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
		// The glyph is capped at 12 by 16 pixels, so a 100 by 20 control yields a 12 by 16 glyph
		// and text starting 12 pixels right of r.X.
		r = new Rectangle(r.X, r.Y, Math.Min(this.Width, 12), Math.Min(this.Height, 16));
		if (this.Checked)
		{
			System.Windows.Forms.ControlPaint.DrawRadioButton(g, r, ButtonState.Checked);
		}
		else
		{
			System.Windows.Forms.ControlPaint.DrawRadioButton(g, r, ButtonState.Normal);
		}
		// An empty ForeColor falls back to black text.
		if (this.ForeColor.IsEmpty)
		{
			g.DrawString(this.Text, this.Font,new SolidBrush(Color.Black), r.X + r.Width, r.Y);
		}
		else
		{
			g.DrawString(this.Text, this.Font,new SolidBrush(this.ForeColor), r.X + r.Width, r.Y);
		}
		g.SetClip(oldClip, System.Drawing.Drawing2D.CombineMode.Replace);
	}
	public void Me_CheckChanged(object sender, EventArgs e)
	{
		this.BackColor = Color.Plum;
	}
}
