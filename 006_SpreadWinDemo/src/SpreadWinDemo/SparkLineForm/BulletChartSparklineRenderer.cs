/*
 * Draws one bullet chart into a cell rectangle from the first value of each of a sparkline's
 * series. PaintSparkline reads the setting and data, converts Forecast, Good, Bad, Measure, Target
 * and Max to integers, and hands them to the horizontal or vertical painter. The values are used
 * directly as pixel lengths from the left edge (horizontal) or the bottom edge (vertical), with no
 * scaling to the rectangle's size. The renderer keeps no state, so its serialization writes only a
 * name and reads nothing.
 */
using System;
using FarPoint.Win.Spread;
using System.Drawing;
using System.Runtime.Serialization;

namespace SpreadWinDemo.SparkLineForm
{
    [Serializable()]
    public class BulletChartSparklineRenderer : ISparklineRenderer, ISerializable
    {
        #region public method
        
        public BulletChartSparklineRenderer()
        {
        }

        protected BulletChartSparklineRenderer(SerializationInfo info, StreamingContext context)
        {
        }

        #endregion
        #region private method

        /// <summary>
        /// Subtracts delta from each channel and clamps to 0–255, so a negative delta lightens:
        /// AliceBlue (240, 248, 255) with delta -100 gives 340, 348, 355, all clamped to 255, which
        /// is white. The result is always opaque; the input alpha is not kept.
        /// </summary>
        private Color Darker(Color color, int delta)
        {
            int red = color.R - delta;
            int green = color.G - delta;
            int blue = color.B - delta;

            if (red > 255) red = 255;
            if (red < 0) red = 0;
            if (green > 255) green = 255;
            if (green < 0) green = 0;
            if (blue > 255) blue = 255;
            if (blue < 0) blue = 0;

            return Color.FromArgb(red, green, blue);
        }

        public void GetObjectData(SerializationInfo info, StreamingContext context)
        {
        }

        /// <summary>
        /// Paint order decides the overlaps: the lighter good range, then the base-colored bad
        /// range over its left part, the tick marks, the measure bar, the forecast line, and the
        /// target marker on top.
        /// </summary>
        private void PaintHorizontalBulletChart(Graphics g, Rectangle r, Color ColorScheme, double Tickunit, int f, int good, int bad, int m, int t, double max)
        {
            System.Drawing.Drawing2D.GraphicsState s = g.Save();
            g.SetClip(r);

            //multiple ranges
            using (System.Drawing.Brush goodScale = new System.Drawing.SolidBrush(Darker(ColorScheme, -100)))
                g.FillRectangle(goodScale, r.X, r.Y, good, r.Height);


            using (System.Drawing.Brush badScale = new System.Drawing.SolidBrush(ColorScheme))
                g.FillRectangle(badScale, r.X, r.Y, bad, r.Height);

            //tick marks on the bottom

            int ticklen = 5;
            int tickX = r.X;
            int tick = (int)System.Math.Round(Tickunit);
            // Ticks every round(Tickunit) pixels from the left edge, 5 px tall at the bottom; with
            // Tickunit 10 and width 35 they fall at offsets 0, 10, 20 and 30. A unit that rounds
            // to 0 or less draws none, which also keeps the loop from running forever.
            while (tick > 0 && tickX < (r.Right))
            {
                g.DrawLine(Pens.Black, tickX, r.Bottom - 1 - ticklen, tickX, r.Bottom - 1);
                tickX = tickX + (tick);
            }



            //measure
            if (m < max)
            {
                // Measure bar 6 px tall, centered; for r.Y 0 and height 20 it starts at 10 - 3 =
                // 7. It is black below max and red at or above it, so m 40 with max 40 is red.
                g.FillRectangle(Brushes.Black, r.X, (int)System.Math.Round((double)(r.Y + (r.Height / 2d) - 3)),
                    m, 6);
            }
            else
            {
                g.FillRectangle(Brushes.Red, r.X, (int)System.Math.Round((double)(r.Y + (r.Height / 2d) - 3)),
                   m, 6);
            }
            //forecast
            g.FillRectangle(Brushes.Gray, r.X, (int)System.Math.Round((double)(r.Y + (r.Height / 2d) - 1)),
                f, 2);

            //target
            g.FillRectangle(Brushes.Gray, r.X + t, r.Y, 3, r.Height);
            g.Restore(s);
        }


        #endregion
        #region ISparklineRenderer Members
         /// <summary>
         /// Only the first value of each series is drawn; Convert.ToInt32 rounds halves to the
         /// nearest even number, so 2.5 becomes 2. The setting cast throws unless it is a
         /// BulletChartSparklineSetting, and Data must be a BulletChartSparkline or b is null and
         /// the member access throws.
         /// </summary>
         public void PaintSparkline(Graphics g, Rectangle rectangle, Sparkline sparkline)
        {
            BulletChartSparklineSetting setting = (BulletChartSparklineSetting)sparkline.Setting;
            BulletChartSparkline b = sparkline.Data as BulletChartSparkline;
            if (setting.Vertical)
            {
                PaintVerticalBulletChart(g, rectangle, setting.Color, 
                    setting.TickUnit, Convert.ToInt32(b.Forecast.GetValue(0)), Convert.ToInt32(b.Good.GetValue(0)), 
                    Convert.ToInt32(b.Bad.GetValue(0)), Convert.ToInt32(b.Measure.GetValue(0)), Convert.ToInt32(b.Target.GetValue(0)),
                    Convert.ToInt32(b.Max.GetValue(0)));
            }
            else
            {
                PaintHorizontalBulletChart(g, rectangle, setting.Color,
                    setting.TickUnit, Convert.ToInt32(b.Forecast.GetValue(0)), Convert.ToInt32(b.Good.GetValue(0)), 
                    Convert.ToInt32(b.Bad.GetValue(0)), Convert.ToInt32(b.Measure.GetValue(0)), Convert.ToInt32(b.Target.GetValue(0)),Convert.ToInt32(b.Max.GetValue(0)));
            }
        }

        /// <summary>
        /// Same layers as the horizontal chart, grown upward from the bottom edge with ticks on the
        /// right edge. The graphics state is saved and restored in finally so the clip to r does
        /// not leak into later painting, even if a draw call throws.
        /// </summary>
        private void PaintVerticalBulletChart(Graphics g, Rectangle r, Color ColorScheme, double Tickunit, int f, int good, int bad, int m, int t, double max)
        {
            System.Drawing.Drawing2D.GraphicsState s = g.Save();

            try
            {
                g.SetClip(r);
                //multiple ranges

                using (System.Drawing.Brush goodScale = new System.Drawing.SolidBrush(Darker(ColorScheme, -100)))
                    g.FillRectangle(goodScale, r.X, r.Bottom - good, r.Width, good);


                using (System.Drawing.Brush badScale = new System.Drawing.SolidBrush(ColorScheme))
                    g.FillRectangle(badScale, r.X, r.Y + r.Height - bad, r.Width, bad);

                //tick marks on the bottom

                int ticklen = 5;
                int tickX = r.Y + r.Height - 1;

                int tick = (int)System.Math.Round(Tickunit);
                // Ticks step upward from the last pixel row by the rounded unit, stopping at the
                // top; a unit of 0 or less draws none.
                while (tick > 0 && tickX > r.Y)
                {
                    g.DrawLine(System.Drawing.Pens.Black, r.Right - 1 - ticklen, tickX, r.Right - 1, tickX);
                    tickX = tickX - (tick);
                }



                //measure
                if (m < max)
                {
                    // The measure and forecast bars start one pixel above the bottom edge (bottom
                    // - m - 1), while the range fills start at the bottom itself.
                    g.FillRectangle(Brushes.Black, (int)System.Math.Round((double)(r.X + (r.Width / 2d) - 3)), r.Y + r.Height - m - 1,
                        6, m);
                }
                else
                {
                    g.FillRectangle(Brushes.Red,
                        (int)System.Math.Round((double)(r.X + (r.Width / 2d) - 3)), r.Y + r.Height - m - 1,
                       6, m);
                }
                //forecast
                g.FillRectangle(Brushes.Gray,
                    (int)System.Math.Round((double)(r.X + (r.Width / 2d) - 1)), r.Y + r.Height - f - 1,
                    2, f);
                //target
                g.FillRectangle(Brushes.Gray, r.X, r.Y + r.Height - t, r.Width, 3);


            }
            finally { g.Restore(s); }
        }

        /// <summary>
        /// Writes only a Name value; Deserialize reads nothing because there is no state to
        /// restore.
        /// </summary>
        public bool Serialize(System.Xml.XmlTextWriter w)
        {
            FarPoint.Win.Serializer.SerializeString("BulletChartSparklineRenderer", "Name", w);
            return true;
        }

        public bool Deserialize(System.Xml.XmlNodeReader r)
        {
            return true;
        }

        #endregion
    }

}
