/*
 * Draws a header strip with a vertical gradient, a top border line and left-aligned, vertically
 * centred text. It switches between inactive and active caption colours as its Target control
 * gains and loses focus. Target must be set before the control is created, because the Enter and
 * Leave handlers are attached only in OnCreateControl. Clicking the header selects the target.
 */
using System;
using System.Windows.Forms;
using System.Drawing;
using System.Drawing.Drawing2D;

public class PanelHeader : Control
{
    private Control _target = null;
    private Color _gradientColor;

    public PanelHeader()
    {
        this.BackColor = SystemColors.InactiveCaption;
        this.ForeColor = SystemColors.InactiveCaptionText;
        this._gradientColor = SystemColors.GradientInactiveCaption;
    }

    protected override void OnCreateControl()
    {
        base.OnCreateControl();

        // The handlers are attached once, here; setting Target afterwards neither attaches them to
        // the new control nor detaches them from the old one.
        if (_target != null)
        {
            _target.Enter += new EventHandler(target_Enter);
            _target.Leave += new EventHandler(target_Leave);
        }
    }

    protected override void OnPaint(PaintEventArgs e)
    {
        if (e.ClipRectangle.IsEmpty != true)
        {

            // The brush spans the whole client area while the fill covers only the clip, so a
            // partial repaint stays continuous with the rest. At 90 degrees, BackColor sits at the
            // top and _gradientColor at the bottom.
            using (LinearGradientBrush brush = new LinearGradientBrush(this.ClientRectangle, BackColor, _gradientColor, 90f))
            {
                e.Graphics.FillRectangle(brush, e.ClipRectangle);
            }


            using (Pen target = new Pen(SystemColors.ControlDark))
            {
                e.Graphics.DrawLine(
                    target,
                    new Point(this.ClientRectangle.X, this.ClientRectangle.Y),
                    new Point(this.ClientRectangle.X + this.ClientRectangle.Width, this.ClientRectangle.Y));
            }

            using (SolidBrush brush = new SolidBrush(ForeColor))
            {
                // The x position is fixed at 10 and y centres the text. For a client height of 31
                // and text measuring 14, the height halves by integer division to 15, giving y =
                // 15 - 7 = 8.
                e.Graphics.DrawString(base.Text, base.Font, brush,
                    new PointF(10f, ((this.ClientRectangle.Height / 2) - (e.Graphics.MeasureString(base.Text, base.Font).Height / 2))));
            }
        }

        base.OnPaint(e);
    }

    protected override void OnClick(EventArgs e)
    {
        base.OnClick(e);
        if (_target != null)
        {
            _target.Select();
        }
    }

    void target_Enter(object sender, EventArgs e)
    {
        this.BackColor = SystemColors.ActiveCaption;
        this.ForeColor = SystemColors.ActiveCaptionText;
        this._gradientColor = SystemColors.GradientActiveCaption;

        // Refresh repaints at once, so the colour change shows as soon as focus moves.
        this.Refresh();
    }

    void target_Leave(object sender, EventArgs e)
    {
        this.BackColor = SystemColors.InactiveCaption;
        this.ForeColor = SystemColors.InactiveCaptionText;
        this._gradientColor = SystemColors.GradientInactiveCaption;

        this.Refresh();
    }

    public Control Target
    {
        get { return this._target; }
        set { this._target = value; }
    }
}
