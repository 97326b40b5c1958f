/*
 * A combo box that FarPoint Spread can embed, activated by a click. ControlPaint draws a yellow
 * box with a fixed label and a drop-down arrow, not the current items or selection. Selecting a
 * value turns the live control orange.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.DrawingSpace;

public class SpreadComboBox : ComboBox, IEmbeddedControlSupport
{
  public SpreadComboBox()
  {
    this.SelectedValueChanged += new EventHandler(Me_SelectedValueChanged);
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
    r = new Rectangle(r.X, r.Y, this.Width, this.Height);
    g.FillRectangle(Brushes.Yellow,r);
    g.DrawString("ComboBox", this.Font,Brushes.Black, r.X, r.Y);
    // The arrow button takes the right edge: with r at X 10, 120 wide, and a caption button width
    // of 18, it is drawn at X 112, 18 wide.
    r.X = r.X + r.Width - SystemInformation.CaptionButtonSize.Width;
    r.Width = SystemInformation.CaptionButtonSize.Width;
    System.Windows.Forms.ControlPaint.DrawComboButton(g, r, ButtonState.Normal);
    g.SetClip(oldClip, System.Drawing.Drawing2D.CombineMode.Replace);
    oldClip.Dispose();
  }
  	public void Me_SelectedValueChanged(object sender, EventArgs e)
	{
		this.BackColor = Color.Orange;
	}
}
