// Stand-in for System.Windows.Forms.DataVisualization.Charting (Microsoft Chart Controls). Mono's own
// assembly is a shell: its Chart constructor works, but BeginInit, Series.Add and ChartAreas.Add throw
// NotImplementedException. It is NOT a rebuild of the chart library: it holds only the members that
// FRM_Historico and FRM_Curvas_Dosagem (Tingimento Textil) set and call, and a Chart that draws each
// enabled series of each chart area as a plain polyline scaled to the control, with the axes' end values.
// Settings that only change the look of the real control are kept and not drawn.
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Linq;

namespace System.Windows.Forms.DataVisualization.Charting
{
    public enum SeriesChartType { Line = 3 }
    public enum AxisEnabled { Auto, True }
    public enum IntervalAutoMode { FixedCount, VariableCount }
    public enum DateTimeIntervalType { Auto, Number }
    public enum TextAntiAliasingQuality { High, SystemDefault }

    public class LabelStyle
    {
        public int Angle { get; set; }
        public Font Font { get; set; }
    }

    public class AxisScrollBar
    {
        public Color BackColor { get; set; }
        public Color ButtonColor { get; set; }
        public Color LineColor { get; set; }
        public double Size { get; set; }
    }

    public class Cursor
    {
        public double IntervalOffset { get; set; }
        public bool IsUserEnabled { get; set; }
        public bool IsUserSelectionEnabled { get; set; }
        public Color LineColor { get; set; }
        public int LineWidth { get; set; }
        public double Position { get; set; }
    }

    public class Axis
    {
        readonly ChartArea area;
        double maximum = double.NaN;
        internal Axis(ChartArea area) { this.area = area; }

        public AxisEnabled Enabled { get; set; }
        public double Interval { get; set; }
        public double Minimum { get; set; } = double.NaN;
        public double Maximum { get => maximum; set { maximum = value; area.Owner?.Invalidate(); } }
        public bool IsLabelAutoFit { get; set; } = true;
        public LabelStyle LabelStyle { get; } = new LabelStyle();
        public AxisScrollBar ScrollBar { get; } = new AxisScrollBar();
        public string Title { get; set; } = "";
        public Color TitleForeColor { get; set; } = Color.Black;
        public Font TitleFont { get; set; }
        public IntervalAutoMode IntervalAutoMode { get; set; }
        public DateTimeIntervalType IntervalType { get; set; }
        public DateTimeIntervalType IntervalOffsetType { get; set; }
    }

    public class ChartArea
    {
        internal Chart Owner;
        public ChartArea() { AxisX = new Axis(this); AxisY = new Axis(this); AxisY2 = new Axis(this); }

        public string Name { get; set; } = "";
        public Color BackColor { get; set; }
        public Axis AxisX { get; }
        public Axis AxisY { get; }
        public Axis AxisY2 { get; }
        public Cursor CursorX { get; } = new Cursor();
        public Cursor CursorY { get; } = new Cursor();
    }

    public class DataPointCollection
    {
        readonly Series series;
        internal readonly List<object> X = new List<object>();
        internal readonly List<double> Y = new List<double>();
        internal DataPointCollection(Series series) { this.series = series; }

        public void Clear() { X.Clear(); Y.Clear(); series.Owner?.Invalidate(); }

        public int AddXY(object xValue, double yValue)
        {
            X.Add(xValue); Y.Add(yValue); series.Owner?.Invalidate();
            return X.Count - 1;
        }
    }

    public class Series
    {
        internal Chart Owner;
        bool enabled = true;
        public Series() { Points = new DataPointCollection(this); }

        public string Name { get; set; } = "";
        public string ChartArea { get; set; } = "";
        public SeriesChartType ChartType { get; set; } = SeriesChartType.Line;
        public Color Color { get; set; }
        public Color ShadowColor { get; set; }
        public int BorderWidth { get; set; } = 1;
        public bool Enabled { get => enabled; set { enabled = value; Owner?.Invalidate(); } }
        public DataPointCollection Points { get; }
    }

    public class ChartAreaCollection
    {
        readonly Chart chart;
        internal readonly List<ChartArea> Items = new List<ChartArea>();
        internal ChartAreaCollection(Chart chart) { this.chart = chart; }

        public void Add(ChartArea area) { area.Owner = chart; Items.Add(area); chart.Invalidate(); }
        public ChartArea this[string name] =>
            Items.Find(a => a.Name == name) ?? throw new ArgumentException("No chart area named '" + name + "'.");
    }

    public class SeriesCollection
    {
        readonly Chart chart;
        internal readonly List<Series> Items = new List<Series>();
        internal SeriesCollection(Chart chart) { this.chart = chart; }

        public void Add(Series series) { series.Owner = chart; Items.Add(series); chart.Invalidate(); }
        public Series this[string name] =>
            Items.Find(s => s.Name == name) ?? throw new ArgumentException("No series named '" + name + "'.");
    }

    public class Chart : Control, ISupportInitialize
    {
        public Chart()
        {
            ChartAreas = new ChartAreaCollection(this);
            Series = new SeriesCollection(this);
            BackColor = Color.White;
            DoubleBuffered = true;
            SetStyle(ControlStyles.ResizeRedraw, true);
        }

        public ChartAreaCollection ChartAreas { get; }
        public SeriesCollection Series { get; }
        public TextAntiAliasingQuality TextAntiAliasingQuality { get; set; }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { Invalidate(); }

        /// <summary>
        /// Only a frame, the polylines and four end values are drawn. There are no grid lines, tick
        /// labels, legend or axis titles, which the Chart Controls draw.
        /// </summary>
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var areas = ChartAreas.Items;
            for (int i = 0; i < areas.Count; i++)
            {
                int h = ClientSize.Height / areas.Count;
                DrawArea(e.Graphics, areas[i], new Rectangle(0, i * h, ClientSize.Width, h));
            }
        }

        static string Num(double v) => v.ToString("0.###", CultureInfo.CurrentCulture);

        void DrawArea(Graphics g, ChartArea area, Rectangle bounds)
        {
            var shown = Series.Items.Where(s => s.Enabled && s.ChartArea == area.Name && s.Points.Y.Count > 0).ToList();
            // A text X value is a category: the point stands at its position (1, 2, ...).
            bool byIndex = shown.Any(s => s.Points.X.Any(x => x is string));
            Func<Series, int, double> xOf = (s, i) => byIndex ? i + 1 : Convert.ToDouble(s.Points.X[i], CultureInfo.InvariantCulture);

            double xMin = 0, xMax = 1, yMin = 0, yMax = 1;
            if (shown.Count > 0)
            {
                xMin = shown.Min(s => Enumerable.Range(0, s.Points.Y.Count).Min(i => xOf(s, i)));
                xMax = shown.Max(s => Enumerable.Range(0, s.Points.Y.Count).Max(i => xOf(s, i)));
                yMin = Math.Min(0, shown.Min(s => s.Points.Y.Min()));
                yMax = shown.Max(s => s.Points.Y.Max());
            }
            // Only AxisX and AxisY limits are read. AxisY2 is kept but never used for scaling, so
            // no series is plotted against a secondary axis as it can be in the Chart Controls.
            if (!double.IsNaN(area.AxisX.Minimum)) xMin = area.AxisX.Minimum;
            if (!double.IsNaN(area.AxisX.Maximum)) xMax = area.AxisX.Maximum;
            if (!double.IsNaN(area.AxisY.Minimum)) yMin = area.AxisY.Minimum;
            if (!double.IsNaN(area.AxisY.Maximum)) yMax = area.AxisY.Maximum;
            if (xMax <= xMin) xMax = xMin + 1;
            if (yMax <= yMin) yMax = yMin + 1;

            float h = Font.GetHeight(g), left = Math.Max(g.MeasureString(Num(yMin), Font).Width, g.MeasureString(Num(yMax), Font).Width) + 6;
            var plot = new RectangleF(bounds.X + left, bounds.Y + h, bounds.Width - left - 12, bounds.Height - 3 * h);
            if (plot.Width < 10 || plot.Height < 10) return;
            if (!area.BackColor.IsEmpty) using (var b = new SolidBrush(area.BackColor)) g.FillRectangle(b, plot);
            g.DrawRectangle(Pens.Black, plot.X, plot.Y, plot.Width, plot.Height);

            // The axes' end values: Y beside the top and bottom, X (or the end categories) under the ends.
            string first = byIndex ? Convert.ToString(shown[0].Points.X[0]) : Num(xMin);
            string last = byIndex ? Convert.ToString(shown[0].Points.X.Last()) : Num(xMax);
            using (var text = new SolidBrush(ForeColor))
            {
                g.DrawString(Num(yMax), Font, text, bounds.X, plot.Top - h / 2);
                g.DrawString(Num(yMin), Font, text, bounds.X, plot.Bottom - h / 2);
                g.DrawString(first, Font, text, plot.Left, plot.Bottom + 2);
                g.DrawString(last, Font, text, plot.Right - g.MeasureString(last, Font).Width, plot.Bottom + 2);
            }

            var clip = g.Clip;
            g.SetClip(plot);
            foreach (var s in shown)
                using (var pen = new Pen(s.Color, s.BorderWidth))
                {
                    var pts = Enumerable.Range(0, s.Points.Y.Count).Select(i => new PointF(
                        plot.Left + (float)((xOf(s, i) - xMin) / (xMax - xMin) * plot.Width),
                        plot.Bottom - (float)((s.Points.Y[i] - yMin) / (yMax - yMin) * plot.Height))).ToArray();
                    if (pts.Length > 1) g.DrawLines(pen, pts);
                    else g.DrawEllipse(pen, pts[0].X - 2, pts[0].Y - 2, 4, 4);
                }
            g.Clip = clip;
        }
    }
}
