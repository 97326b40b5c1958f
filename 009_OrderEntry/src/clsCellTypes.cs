/*
 * Two header cell types for the Spread grid paint their cell as a vertical gradient from a top
 * colour to a bottom colour, then draw any string value over it, horizontally centred and in a
 * bold font. Both colours start with fixed defaults and can be changed through TopColor and
 * BottomColor before the grid next paints. The burgundy variant always writes white text, while
 * the green one takes its text colour from the cell appearance.
 */
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using Microsoft.Win32;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;

public class cellTypes
{

}

internal class BurgandyGradientHeader : TextCellType
{
    private Color TopColorValue = Color.FromArgb(128, 64, 64);
    private Color BottomColorValue = Color.FromArgb(193, 132, 132);


    public Color TopColor
    {
        get { return TopColorValue; }
        set { TopColorValue = value; }
    }
    public Color BottomColor
    {
        get { return BottomColorValue; }
        set { BottomColorValue = value; }
    }

    public override void PaintCell(Graphics g, System.Drawing.Rectangle r, Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor)
    {
        // The gradient brush spans the whole cell rectangle, so the colour runs from TopColor at
        // the top edge to BottomColor at the bottom edge whatever the row height.
        Brush topbrush = new LinearGradientBrush(r, TopColorValue, BottomColorValue, LinearGradientMode.Vertical);
        Brush textBrush = new System.Drawing.SolidBrush(System.Drawing.Color.White);
        RectangleF textRec;

        Font fnt = new Font("Papyrus", 10, FontStyle.Bold);
        //Draw the backgound gradient 
        g.FillRectangle(topbrush, r);

        //Draw the cell text on top
        if (value is string)
        {
            // The text box is exactly as wide as the measured string and starts half the spare
            // width in from the left: in a 200-pixel cell with an 80-pixel string it starts at r.X
            // + 60.
            textRec = new RectangleF(r.X + (r.Width - g.MeasureString(value.ToString(), fnt).Width) / 2, r.Y, g.MeasureString(value.ToString(), fnt).Width, r.Height);
            g.DrawString(Convert.ToString(value), fnt, textBrush, textRec);
        }
        topbrush.Dispose();
        textBrush.Dispose();
        fnt.Dispose();
    }

}

internal class GreenGradientHeader : TextCellType
{
    private Color TopColorValue = Color.FromArgb(188, 218, 134);
    private Color BottomColorValue = Color.FromArgb(242, 242, 177);

    public Color TopColor
    {
        get { return TopColorValue; }
        set { TopColorValue = value; }
    }
    public Color BottomColor
    {
        get { return BottomColorValue; }
        set { BottomColorValue = value; }
    }


    public override void PaintCell(Graphics g, System.Drawing.Rectangle r, Appearance appearance, object value, bool isSelected, bool isLocked, float zoomFactor)
    {
        Brush topbrush = new LinearGradientBrush(r, TopColorValue, BottomColorValue, LinearGradientMode.Vertical);
        // Unlike the burgundy header, the text colour here follows the cell appearance's
        // ForeColor.
        Brush textBrush = new System.Drawing.SolidBrush(appearance.ForeColor);
        Font fnt = new Font("Papyrus", 10, FontStyle.Bold);
        RectangleF textRec;
        //Draw the backgound gradient 
        g.FillRectangle(topbrush, r);

        //Draw the cell text on top
        if (value is string)
        {
            textRec = new RectangleF(r.X + (r.Width - g.MeasureString(value.ToString(), fnt).Width) / 2, r.Y, g.MeasureString(value.ToString(), fnt).Width, r.Height);
            g.DrawString(Convert.ToString(value), fnt, textBrush, textRec);
        }
        topbrush.Dispose();
        textBrush.Dispose();
        fnt.Dispose();
    }

}
