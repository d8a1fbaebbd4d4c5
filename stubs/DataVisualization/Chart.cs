// Stand-in for System.Windows.Forms.DataVisualization.Charting (Microsoft Chart Controls), which under Mono
// is an empty shell (its Chart throws NotImplementedException). It is NOT a rebuild of the chart library:
// it holds only the members that FRM_Historico and FRM_Curvas_Dosagem (Tingimento Textil) set and call,
// and a Chart that draws each enabled series of each chart area as a plain polyline scaled to the control,
// with the axes' end values, a few X labels and the axis titles. Settings that only change the look of the
// real control (scroll bar, cursor, label fit, interval modes, anti-aliasing) are kept and not drawn.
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

        // A text X value is a category: the point stands at its position (1, 2, ...) with the text as label.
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
            if (!double.IsNaN(area.AxisX.Minimum)) xMin = area.AxisX.Minimum;
            if (!double.IsNaN(area.AxisX.Maximum)) xMax = area.AxisX.Maximum;
            if (!double.IsNaN(area.AxisY.Minimum)) yMin = area.AxisY.Minimum;
            if (!double.IsNaN(area.AxisY.Maximum)) yMax = area.AxisY.Maximum;
            if (xMax <= xMin) xMax = xMin + 1;
            if (yMax <= yMin) yMax = yMin + 1;
            // About five Y labels a round step apart (1, 2 or 5 times a power of ten); the ends that the
            // caller did not set widen to a whole step.
            double yStep = Math.Pow(10, Math.Floor(Math.Log10((yMax - yMin) / 5))), f = (yMax - yMin) / 5 / yStep;
            yStep *= f > 5 ? 10 : f > 2 ? 5 : f > 1 ? 2 : 1;
            if (double.IsNaN(area.AxisY.Minimum)) yMin = Math.Floor(yMin / yStep) * yStep;
            if (double.IsNaN(area.AxisY.Maximum)) yMax = Math.Ceiling(yMax / yStep) * yStep;
            var yLabels = Enumerable.Range(0, (int)Math.Floor((yMax - yMin) / yStep + 1e-9) + 1).Select(k => yMin + k * yStep).ToList();

            // X labels: the category texts (the first series with points gives them) or numbers.
            Font xFont = area.AxisX.LabelStyle.Font ?? Font, yFont = area.AxisY.LabelStyle.Font ?? Font;
            Font xTitleFont = area.AxisX.TitleFont ?? Font, yTitleFont = area.AxisY.TitleFont ?? Font;
            bool vertical = Math.Abs(area.AxisX.LabelStyle.Angle) == 90;
            var labels = new List<KeyValuePair<double, string>>();
            if (byIndex)
            {
                var first = shown[0];
                for (int i = 0; i < first.Points.X.Count; i++) labels.Add(new KeyValuePair<double, string>(i + 1, Convert.ToString(first.Points.X[i])));
            }
            else
            {
                double step = area.AxisX.Interval > 0 ? area.AxisX.Interval : (xMax - xMin) / 10;
                for (double x = xMin; x <= xMax + step / 1000; x += step) labels.Add(new KeyValuePair<double, string>(x, Num(x)));
            }
            float labelSize = labels.Count == 0 ? 0 : labels.Max(l => g.MeasureString(l.Value, xFont).Width);
            float xLabelsHeight = vertical ? labelSize : xFont.GetHeight(g);
            float yLabelsWidth = yLabels.Max(y => g.MeasureString(Num(y), yFont).Width);
            float left = yLabelsWidth + 8 + (area.AxisY.Title.Length > 0 ? yTitleFont.GetHeight(g) + 4 : 0);
            float right = area.AxisY2.Enabled == AxisEnabled.True ? yLabelsWidth + 8 : 12;
            float bottom = xLabelsHeight + 8 + (area.AxisX.Title.Length > 0 ? xTitleFont.GetHeight(g) + 4 : 0);
            var plot = new RectangleF(bounds.X + left, bounds.Y + 10, bounds.Width - left - right, bounds.Height - 10 - bottom);
            if (plot.Width < 10 || plot.Height < 10) return;

            Func<double, float> px = x => plot.Left + (float)((x - xMin) / (xMax - xMin) * plot.Width);
            Func<double, float> py = y => plot.Bottom - (float)((y - yMin) / (yMax - yMin) * plot.Height);

            if (!area.BackColor.IsEmpty) using (var b = new SolidBrush(area.BackColor)) g.FillRectangle(b, plot);
            using (var grid = new Pen(Color.LightGray))
            using (var text = new SolidBrush(ForeColor))
            {
                foreach (double y in yLabels)
                {
                    float yy = py(y);
                    g.DrawLine(grid, plot.Left, yy, plot.Right, yy);
                    string s = Num(y);
                    var size = g.MeasureString(s, yFont);
                    g.DrawString(s, yFont, text, plot.Left - size.Width - 4, yy - size.Height / 2);
                    if (area.AxisY2.Enabled == AxisEnabled.True) g.DrawString(s, yFont, text, plot.Right + 4, yy - size.Height / 2);
                }
                // Only as many X labels as fit side by side.
                float across = vertical ? xFont.GetHeight(g) : labelSize + 6;
                int every = Math.Max(1, (int)Math.Ceiling(labels.Count * across / plot.Width));
                for (int k = 0; k < labels.Count; k += every)
                {
                    float xx = px(labels[k].Key);
                    if (xx < plot.Left - 1 || xx > plot.Right + 1) continue;
                    g.DrawLine(grid, xx, plot.Top, xx, plot.Bottom);
                    var state = g.Save();
                    g.TranslateTransform(xx, plot.Bottom + 4);
                    if (vertical) { g.RotateTransform(90); g.DrawString(labels[k].Value, xFont, text, 0, -xFont.GetHeight(g) / 2); }
                    else g.DrawString(labels[k].Value, xFont, text, -g.MeasureString(labels[k].Value, xFont).Width / 2, 0);
                    g.Restore(state);
                }
            }
            g.DrawRectangle(Pens.Black, plot.X, plot.Y, plot.Width, plot.Height);

            using (var b = new SolidBrush(area.AxisX.TitleForeColor))
                g.DrawString(area.AxisX.Title, xTitleFont, b, plot.Left + (plot.Width - g.MeasureString(area.AxisX.Title, xTitleFont).Width) / 2, plot.Bottom + xLabelsHeight + 8);
            using (var b = new SolidBrush(area.AxisY.TitleForeColor))
            {
                var state = g.Save();
                g.TranslateTransform(bounds.X + 2, plot.Top + (plot.Height + g.MeasureString(area.AxisY.Title, yTitleFont).Width) / 2);
                g.RotateTransform(-90);
                g.DrawString(area.AxisY.Title, yTitleFont, b, 0, 0);
                g.Restore(state);
            }

            var clip = g.Clip;
            g.SetClip(plot);
            foreach (var s in shown)
                using (var pen = new Pen(s.Color, s.BorderWidth))
                {
                    var pts = Enumerable.Range(0, s.Points.Y.Count).Select(i => new PointF(px(xOf(s, i)), py(s.Points.Y[i]))).ToArray();
                    if (pts.Length > 1) g.DrawLines(pen, pts);
                    else g.DrawEllipse(pen, pts[0].X - 2, pts[0].Y - 2, 4, 4);
                }
            g.Clip = clip;
        }
    }
}
