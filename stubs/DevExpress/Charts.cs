// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: the chart control (ChartControl with its series of points, XY diagram, axes,
// legend, view types and the custom-draw event).
using System;
using System.Collections.Generic;
using System.ComponentModel;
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

    public class ChartControl : Control, ISupportInitialize
    {
        public DXCollection<Series> Series { get; } = new DXCollection<Series>();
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
