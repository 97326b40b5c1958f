// Stand-in for an outside library (FarPoint.* grid) that can't be had: the painters of line, column and win/loss sparklines.
using System;
using System.Collections.Generic;
using System.Drawing;
using FarPoint.Win.Spread.Chart;

namespace FarPoint.Win.Spread
{
    /// <summary>Shared work of the three painters: the values in drawing order, their scale and the cell's inner area.</summary>
    public abstract partial class ExcelSparklineRendererBase : ISparklineRenderer
    {
        public void PaintSparkline(Graphics g, Rectangle rectangle, Sparkline sparkline)
        {
            var line = sparkline.Data as ExcelSparkline;
            var setting = sparkline.Setting as ExcelSparklineSetting ?? new ExcelSparklineSetting();
            if (line == null) return;
            var values = line.Values(line.Owner);
            if (setting.RightToLeft) values.Reverse();
            if (setting.DisplayEmptyCellsAs == EmptyValueStyle.Zero)
                for (int i = 0; i < values.Count; i++) if (values[i] == null) values[i] = 0;
            double min = double.MaxValue, max = double.MinValue;
            foreach (var v in values) if (v.HasValue) { min = Math.Min(min, v.Value); max = Math.Max(max, v.Value); }
            if (min > max) return;
            if (setting.MinAxisType == SparklineAxisMinMax.Custom) min = setting.ManualMin;
            if (setting.MaxAxisType == SparklineAxisMinMax.Custom) max = setting.ManualMax;
            if (max <= min) max = min + 1;
            var r = Rectangle.Inflate(rectangle, -3, -3);
            if (r.Width <= 0 || r.Height <= 0) return;
            Paint(g, r, setting, values, min, max);
        }

        internal abstract void Paint(Graphics g, Rectangle r, ExcelSparklineSetting setting, List<double?> values, double min, double max);

        internal static float Y(Rectangle r, double v, double min, double max) { return (float)(r.Bottom - (v - min) / (max - min) * r.Height); }

        /// <summary>The colour of the point at index i: a marker colour when the setting marks it, else the default.</summary>
        internal static Color PointColor(ExcelSparklineSetting s, List<double?> values, int i, Color fallback, out bool marked)
        {
            double v = values[i].Value, hi = double.MinValue, lo = double.MaxValue;
            int first = -1, last = -1;
            for (int k = 0; k < values.Count; k++)
                if (values[k].HasValue) { hi = Math.Max(hi, values[k].Value); lo = Math.Min(lo, values[k].Value); if (first < 0) first = k; last = k; }
            marked = true;
            if (s.ShowHigh && v == hi) return s.HighMarkerColor;
            if (s.ShowLow && v == lo) return s.LowMarkerColor;
            if (s.ShowFirst && i == first) return s.FirstMarkerColor;
            if (s.ShowLast && i == last) return s.LastMarkerColor;
            if (s.ShowNegative && v < 0) return s.NegativeColor;
            marked = false;
            return fallback;
        }
    }

    public partial class LineSparklineRenderer : ExcelSparklineRendererBase
    {
        internal override void Paint(Graphics g, Rectangle r, ExcelSparklineSetting s, List<double?> values, double min, double max)
        {
            float step = values.Count > 1 ? (float)r.Width / (values.Count - 1) : 0;
            PointF? previous = null;
            using (var pen = new Pen(s.SeriesColor))
                for (int i = 0; i < values.Count; i++)
                {
                    if (!values[i].HasValue) { if (s.DisplayEmptyCellsAs == EmptyValueStyle.Gaps) previous = null; continue; }
                    var p = new PointF(r.Left + i * step, Y(r, values[i].Value, min, max));
                    if (previous.HasValue) g.DrawLine(pen, previous.Value, p);
                    previous = p;
                }
            for (int i = 0; i < values.Count; i++)
            {
                if (!values[i].HasValue) continue;
                bool marked;
                var c = PointColor(s, values, i, s.MarkersColor, out marked);
                if (!marked && !s.ShowMarkers) continue;
                using (var b = new SolidBrush(c)) g.FillRectangle(b, r.Left + i * step - 2, Y(r, values[i].Value, min, max) - 2, 4, 4);
            }
        }
    }

    public partial class ColumnSparklineRenderer : ExcelSparklineRendererBase
    {
        internal override void Paint(Graphics g, Rectangle r, ExcelSparklineSetting s, List<double?> values, double min, double max)
        {
            if (values.Count == 0) return;
            float w = (float)r.Width / values.Count;
            double bottom = Math.Min(Math.Max(0, min), max);
            float y0 = Y(r, bottom, min, max);
            for (int i = 0; i < values.Count; i++)
            {
                if (!values[i].HasValue) continue;
                bool marked;
                var c = PointColor(s, values, i, s.SeriesColor, out marked);
                float y = Y(r, values[i].Value, min, max);
                using (var b = new SolidBrush(c)) g.FillRectangle(b, r.Left + i * w + 1, Math.Min(y, y0), Math.Max(1, w - 2), Math.Max(1, Math.Abs(y0 - y)));
            }
        }
    }

    public partial class WinLossSparklineRenderer : ExcelSparklineRendererBase
    {
        internal override void Paint(Graphics g, Rectangle r, ExcelSparklineSetting s, List<double?> values, double min, double max)
        {
            if (values.Count == 0) return;
            float w = (float)r.Width / values.Count, half = r.Height / 2f;
            for (int i = 0; i < values.Count; i++)
            {
                if (!values[i].HasValue || values[i].Value == 0) continue;
                bool marked;
                var c = PointColor(s, values, i, values[i].Value < 0 ? s.NegativeColor : s.SeriesColor, out marked);
                using (var b = new SolidBrush(c))
                    g.FillRectangle(b, r.Left + i * w + 1, values[i].Value > 0 ? r.Top : r.Top + half, Math.Max(1, w - 2), half);
            }
        }
    }
}
