// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: the chart control (ChartControl drawing its series of points as bars or lines on
// an XY diagram with axes, titles and a legend, in plain GDI+; view types and the custom-draw event).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Globalization;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraCharts
{
    public enum ViewType { Bar, StackedBar, FullStackedBar, SideBySideStackedBar, Point, Bubble, Line, StepLine, Spline, ScatterLine, Area, StackedArea, Pie, Doughnut }
    public enum NumericFormat { General, Scientific, FixedPoint, Currency, Percent, Number }

    public class SeriesViewBase : ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
    }
    public class LineSeriesView : SeriesViewBase { }
    public class BarSeriesView : SeriesViewBase { }

    public class SeriesPoint
    {
        public SeriesPoint(object argument, params double[] values) { Argument = argument; Values = values; }
        public object Argument { get; set; }
        public double[] Values { get; set; }
    }

    public class SeriesBase : ISupportInitialize
    {
        public SeriesViewBase View { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class Series : SeriesBase
    {
        public Series() { }
        public Series(string name, ViewType viewType) { Name = name; ViewType = viewType; }
        public string Name { get; set; } = "";
        public ViewType ViewType { get; set; }
        public DXCollection<SeriesPoint> Points { get; } = new DXCollection<SeriesPoint>();
        /// <summary>Drawn as bars unless its view or view type is a line, point or area kind.</summary>
        internal bool IsBar => View is LineSeriesView ? false : View is BarSeriesView || ViewType <= ViewType.SideBySideStackedBar || ViewType >= ViewType.Pie;
        internal bool IsArea => ViewType == ViewType.Area || ViewType == ViewType.StackedArea;
    }

    /// <summary>The series of a chart; a change repaints it.</summary>
    public class SeriesCollection : DXCollection<Series>
    {
        private readonly Control owner;
        internal SeriesCollection(Control owner) { this.owner = owner; }
        protected override void InsertItem(int index, Series item) { base.InsertItem(index, item); owner.Invalidate(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); owner.Invalidate(); }
        protected override void ClearItems() { base.ClearItems(); owner.Invalidate(); }
    }

    public class Legend
    {
        public bool Visible { get; set; } = true;
    }

    public class AxisTitle
    {
        public string Text { get; set; } = "";
        public bool Visible { get; set; }
    }

    public class NumericOptions
    {
        public NumericFormat Format { get; set; }
        public int Precision { get; set; } = 2;

        internal string GetText(double value)
        {
            string spec = Format == NumericFormat.Number ? "N" : Format == NumericFormat.Currency ? "C" : Format == NumericFormat.Percent ? "P"
                : Format == NumericFormat.FixedPoint ? "F" : Format == NumericFormat.Scientific ? "E" : null;
            return spec == null ? value.ToString("G", CultureInfo.CurrentCulture) : value.ToString(spec + Precision, CultureInfo.CurrentCulture);
        }
    }

    public class AxisLabel
    {
        public NumericOptions NumericOptions { get; } = new NumericOptions();
    }

    public class Axis
    {
        public AxisTitle Title { get; } = new AxisTitle();
        public AxisLabel Label { get; } = new AxisLabel();
        public string VisibleInPanesSerializable { get; set; }
    }

    public class Diagram : ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class XYDiagram : Diagram
    {
        public Axis AxisX { get; } = new Axis();
        public Axis AxisY { get; } = new Axis();
    }

    /// <summary>
    /// Draws its series on one XY diagram: the arguments of all series along X (numbers and dates in order,
    /// other values as they first come), the values along Y from zero, bar series side by side in each
    /// argument's slot and line series through the slot centres, with the legend at the top right.
    /// CustomDrawSeriesPoint, when handled, gives each point's label.
    /// </summary>
    public class ChartControl : Control, ISupportInitialize
    {
        private static readonly Color[] Palette =
        {
            Color.FromArgb(79, 129, 189), Color.FromArgb(192, 80, 77), Color.FromArgb(155, 187, 89), Color.FromArgb(128, 100, 162),
            Color.FromArgb(75, 172, 198), Color.FromArgb(247, 150, 70), Color.FromArgb(44, 77, 117), Color.FromArgb(119, 44, 42),
        };

        public ChartControl()
        {
            Series = new SeriesCollection(this);
            DoubleBuffered = true;
            ResizeRedraw = true;
            BackColor = Color.White;
        }

        public SeriesCollection Series { get; }
        public Series[] SeriesSerializable
        {
            get { var a = new Series[Series.Count]; Series.CopyTo(a, 0); return a; }
            set { Series.Clear(); Series.AddRange(value); }
        }
        public SeriesBase SeriesTemplate { get; } = new SeriesBase();
        public Legend Legend { get; } = new Legend();
        public Diagram Diagram { get; set; } = new XYDiagram();
        public event CustomDrawSeriesPointEventHandler CustomDrawSeriesPoint;
        public void BeginInit() { }
        public void EndInit() { }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            DrawChart(e.Graphics, ClientRectangle);
        }

        private static string ArgumentText(object argument) =>
            argument is DateTime d ? (d.TimeOfDay == TimeSpan.Zero ? d.ToShortDateString() : d.ToString(CultureInfo.CurrentCulture)) : Convert.ToString(argument, CultureInfo.CurrentCulture);

        private void DrawChart(Graphics g, Rectangle bounds)
        {
            var xy = Diagram as XYDiagram ?? new XYDiagram();
            var series = new List<Series>();
            foreach (var s in Series) if (s.Points.Count > 0) series.Add(s);
            if (series.Count == 0) return;
            g.SmoothingMode = SmoothingMode.AntiAlias;

            // Arguments: one slot each, ordered when they are all numbers or all dates.
            var arguments = new List<object>();
            var slotOf = new Dictionary<string, int>();
            double min = 0, max = 0;
            foreach (var s in series)
                foreach (var p in s.Points)
                {
                    if (!slotOf.ContainsKey(ArgumentText(p.Argument))) { slotOf[ArgumentText(p.Argument)] = arguments.Count; arguments.Add(p.Argument); }
                    double v = p.Values != null && p.Values.Length > 0 ? p.Values[0] : 0;
                    min = Math.Min(min, v); max = Math.Max(max, v);
                }
            bool numbers = arguments.TrueForAll(a => a != null && Type.GetTypeCode(a.GetType()) >= TypeCode.SByte && Type.GetTypeCode(a.GetType()) <= TypeCode.Decimal);
            if (numbers) arguments.Sort((a, b) => Convert.ToDouble(a).CompareTo(Convert.ToDouble(b)));
            else if (arguments.TrueForAll(a => a is DateTime)) arguments.Sort((a, b) => ((DateTime)a).CompareTo((DateTime)b));
            for (int i = 0; i < arguments.Count; i++) slotOf[ArgumentText(arguments[i])] = i;

            var font = Font;
            int textHeight = (int)Math.Ceiling(g.MeasureString("0", font).Height);
            int top = bounds.Top + 10 + (Legend.Visible ? textHeight + 8 : 0);
            int bottom = bounds.Bottom - 8 - textHeight - (xy.AxisX.Title.Visible ? textHeight + 4 : 0);

            // Y scale with round steps, as many as fit the height (at most six).
            if (max == min) max = min + 1;
            int ticks = Math.Max(1, Math.Min(6, (bottom - top) / (textHeight + 4)));
            double step = Math.Pow(10, Math.Floor(Math.Log10((max - min) / ticks)));
            foreach (var m in new[] { 1, 2, 5, 10 }) if ((max - min) / (step * m) <= ticks) { step *= m; break; }
            min = Math.Floor(min / step) * step; max = Math.Ceiling(max / step) * step;

            var labels = xy.AxisY.Label.NumericOptions;
            float labelWidth = 0;
            for (double v = min; v <= max + step / 2; v += step) labelWidth = Math.Max(labelWidth, g.MeasureString(labels.GetText(v), font).Width);
            int left = bounds.Left + 8 + (int)labelWidth + (xy.AxisY.Title.Visible ? textHeight + 4 : 0);
            var plot = new Rectangle(left, top, Math.Max(10, bounds.Right - 12 - left), Math.Max(10, bottom - top));
            float Y(double v) => (float)(plot.Bottom - (v - min) / (max - min) * plot.Height);

            using (var grid = new Pen(Color.Gainsboro))
            using (var axis = new Pen(Color.Gray))
            using (var text = new SolidBrush(ForeColor))
            {
                var right = new StringFormat { Alignment = StringAlignment.Far, LineAlignment = StringAlignment.Center };
                var center = new StringFormat { Alignment = StringAlignment.Center };
                for (double v = min; v <= max + step / 2; v += step)
                {
                    g.DrawLine(grid, plot.Left, Y(v), plot.Right, Y(v));
                    g.DrawString(labels.GetText(v), font, text, new RectangleF(bounds.Left, Y(v) - textHeight, plot.Left - 4 - bounds.Left, 2 * textHeight), right);
                }
                g.DrawLine(axis, plot.Left, plot.Top, plot.Left, plot.Bottom);
                g.DrawLine(axis, plot.Left, Y(Math.Max(min, 0)), plot.Right, Y(Math.Max(min, 0)));

                float slot = (float)plot.Width / arguments.Count;
                float widest = 1;
                foreach (var a in arguments) widest = Math.Max(widest, g.MeasureString(ArgumentText(a), font).Width);
                int every = Math.Max(1, (int)Math.Ceiling((widest + 6) / slot));
                for (int i = 0; i < arguments.Count; i += every)
                    g.DrawString(ArgumentText(arguments[i]), font, text, plot.Left + slot * (i + 0.5f), plot.Bottom + 3, center);
                if (xy.AxisX.Title.Visible)
                    g.DrawString(xy.AxisX.Title.Text, font, text, plot.Left + plot.Width / 2f, plot.Bottom + textHeight + 6, center);
                if (xy.AxisY.Title.Visible)
                {
                    var state = g.Save();
                    g.TranslateTransform(bounds.Left + 4, plot.Top + plot.Height / 2f);
                    g.RotateTransform(-90);
                    g.DrawString(xy.AxisY.Title.Text, font, text, 0, 0, center);
                    g.Restore(state);
                }

                int bars = series.FindAll(s => s.IsBar).Count, bar = 0;
                for (int n = 0; n < series.Count; n++)
                {
                    var s = series[n];
                    var color = Palette[Series.IndexOf(s) % Palette.Length];
                    var points = new List<PointF>();
                    foreach (var p in s.Points)
                    {
                        double v = p.Values != null && p.Values.Length > 0 ? p.Values[0] : 0;
                        int i = slotOf[ArgumentText(p.Argument)];
                        PointF at;
                        if (s.IsBar)
                        {
                            float width = slot * 0.8f / bars, x = plot.Left + slot * i + slot * 0.1f + width * bar;
                            float y0 = Y(Math.Max(min, 0)), y1 = Y(v);
                            using (var fill = new SolidBrush(color)) g.FillRectangle(fill, x, Math.Min(y0, y1), Math.Max(1, width - 1), Math.Abs(y1 - y0));
                            at = new PointF(x + width / 2, Math.Min(y0, y1));
                        }
                        else
                        {
                            at = new PointF(plot.Left + slot * (i + 0.5f), Y(v));
                            points.Add(at);
                        }
                        if (CustomDrawSeriesPoint != null)
                        {
                            var args = new CustomDrawSeriesPointEventArgs(s, p, labels.GetText(v));
                            CustomDrawSeriesPoint(this, args);
                            if (!string.IsNullOrEmpty(args.LabelText))
                                g.DrawString(args.LabelText, font, text, at.X, at.Y - textHeight - 2, center);
                        }
                    }
                    if (s.IsBar) { bar++; continue; }
                    points.Sort((a, b) => a.X.CompareTo(b.X));
                    if (s.IsArea && points.Count > 1)
                    {
                        var area = new List<PointF>(points) { new PointF(points[points.Count - 1].X, Y(Math.Max(min, 0))), new PointF(points[0].X, Y(Math.Max(min, 0))) };
                        using (var fill = new SolidBrush(Color.FromArgb(110, color))) g.FillPolygon(fill, area.ToArray());
                    }
                    using (var pen = new Pen(color, 2))
                    {
                        if (points.Count > 1) g.DrawLines(pen, points.ToArray());
                        foreach (var pt in points) using (var dot = new SolidBrush(color)) g.FillEllipse(dot, pt.X - 3, pt.Y - 3, 6, 6);
                    }
                }

                if (Legend.Visible)
                {
                    float x = bounds.Right - 12;
                    for (int n = series.Count - 1; n >= 0; n--)
                    {
                        float w = g.MeasureString(series[n].Name, font).Width;
                        x -= w + textHeight + 12;
                        using (var fill = new SolidBrush(Palette[Series.IndexOf(series[n]) % Palette.Length]))
                            g.FillRectangle(fill, x, bounds.Top + 8, textHeight - 2, textHeight - 2);
                        g.DrawString(series[n].Name, font, text, x + textHeight + 2, bounds.Top + 7);
                    }
                }
            }
        }
    }

    public class CustomDrawSeriesPointEventArgs : EventArgs
    {
        public CustomDrawSeriesPointEventArgs(Series series, SeriesPoint seriesPoint, string labelText) { Series = series; SeriesPoint = seriesPoint; LabelText = labelText; }
        public Series Series { get; }
        public SeriesPoint SeriesPoint { get; }
        public string LabelText { get; set; }
    }

    public delegate void CustomDrawSeriesPointEventHandler(object sender, CustomDrawSeriesPointEventArgs e);
}
