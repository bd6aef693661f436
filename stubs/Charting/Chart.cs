// Stand-in for System.Windows.Forms.DataVisualization.Charting.Chart (the Windows Forms chart control),
// written for FensaVex: Mono's own assembly throws NotImplementedException as soon as a ChartArea is
// added. It binds its series to a data source and draws plain column, line and point charts.
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;

namespace System.Windows.Forms.DataVisualization.Charting
{
    public class Chart : Control, ISupportInitialize
    {
        private static readonly Color[] Palette =
        {
            Color.FromArgb(65, 140, 240), Color.FromArgb(252, 180, 65), Color.FromArgb(224, 64, 10),
            Color.FromArgb(5, 100, 146), Color.FromArgb(120, 170, 60), Color.FromArgb(150, 60, 150)
        };

        private object dataSource;
        private IBindingList watchedList;
        private int initializing;
        private bool binding;

        public Chart()
        {
            SetStyle(ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint |
                     ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true);
            BackColor = Color.White;
            ChartAreas = new ChartAreaCollection(this);
            Series = new SeriesCollection(this);
            Titles = new TitleCollection(this);
            Legends = new LegendCollection(this);
        }

        public ChartAreaCollection ChartAreas { get; }
        public SeriesCollection Series { get; }
        public TitleCollection Titles { get; }
        /// <summary>
        /// This stub keeps the legends but OnPaint never draws them, unlike the library's Chart,
        /// which draws each legend in the collection.
        /// </summary>
        public LegendCollection Legends { get; }

        /// <summary>Items (a BindingSource, DataView, DataTable, list...) that series with YValueMembers
        /// take their points from. The chart binds when this is set, on DataBind() and whenever the
        /// source's list changes.</summary>
        public object DataSource
        {
            get { return dataSource; }
            set
            {
                Watch(null);
                dataSource = value;
                Watch(ListOf(value) as IBindingList);
                if (initializing == 0)
                    DataBind();
            }
        }

        /// <summary>Fills each series that names YValueMembers from DataSource.</summary>
        public void DataBind()
        {
            IEnumerable items = ListOf(dataSource);
            if (items == null || binding)
                return;
            binding = true;
            try
            {
                foreach (Series s in Series)
                    if (DataPointCollection.SplitFields(s.YValueMembers).Length > 0)
                        s.Points.DataBind(items, s.XValueMember, s.YValueMembers, "");
            }
            finally
            {
                binding = false;
            }
            Invalidate();
        }

        public void BeginInit()
        {
            initializing++;
        }

        public void EndInit()
        {
            if (initializing > 0 && --initializing == 0 && dataSource != null)
                DataBind();
        }

        private static IEnumerable ListOf(object source)
        {
            if (source is IListSource listSource)
                return listSource.GetList();
            return source as IEnumerable;
        }

        private void Watch(IBindingList list)
        {
            if (watchedList != null)
                watchedList.ListChanged -= SourceListChanged;
            watchedList = list;
            if (watchedList != null)
                watchedList.ListChanged += SourceListChanged;
        }

        private void SourceListChanged(object sender, ListChangedEventArgs e)
        {
            if (initializing == 0)
                DataBind();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing)
                Watch(null);
            base.Dispose(disposing);
        }

        // ---- drawing ----

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Graphics g = e.Graphics;
            Rectangle rest = Rectangle.Inflate(ClientRectangle, -4, -4);

            foreach (Title title in Titles)
            {
                if (title.Text.Length == 0 || rest.Height <= 0)
                    continue;
                Font font = title.Font;
                int height = (int)Math.Ceiling(g.MeasureString(title.Text, font, rest.Width).Height) + 2;
                using (var brush = new SolidBrush(title.ForeColor))
                using (var format = new StringFormat { Alignment = StringAlignment.Center })
                    g.DrawString(title.Text, font, brush, new RectangleF(rest.X, rest.Y, rest.Width, height), format);
                rest.Y += height;
                rest.Height -= height;
            }

            var areas = new List<ChartArea>();
            foreach (ChartArea area in ChartAreas)
                if (area.Visible)
                    areas.Add(area);
            if (areas.Count == 0 || rest.Height <= 0)
                return;

            int each = rest.Height / areas.Count;
            for (int i = 0; i < areas.Count; i++)
                DrawArea(g, areas[i], new Rectangle(rest.X, rest.Y + i * each, rest.Width, each));
        }

        /// <summary>Series drawn in an area: those naming it; the first area also takes those naming
        /// no existing area.</summary>
        private List<Series> SeriesOf(ChartArea area)
        {
            var list = new List<Series>();
            bool first = ChartAreas.Count > 0 && ChartAreas[0] == area;
            foreach (Series s in Series)
                if (s.ChartArea == area.Name || (first && ChartAreas.IndexOf(s.ChartArea) < 0))
                    list.Add(s);
            return list;
        }

        private void DrawArea(Graphics g, ChartArea area, Rectangle rect)
        {
            if (area.BackColor.A > 0)
                using (var brush = new SolidBrush(area.BackColor))
                    g.FillRectangle(brush, rect);

            List<Series> series = SeriesOf(area);
            int categories = 0;
            double lowest = 0, highest = double.NegativeInfinity;
            foreach (Series s in series)
            {
                categories = Math.Max(categories, s.Points.Count);
                foreach (DataPoint p in s.Points)
                {
                    lowest = Math.Min(lowest, p.YValues[0]);
                    highest = Math.Max(highest, p.YValues[0]);
                }
            }

            Axis axisY = area.AxisY;
            double min = double.IsNaN(axisY.Minimum) ? lowest : axisY.Minimum;
            double max = double.IsNaN(axisY.Maximum) ? Math.Max(highest, 1.0) : axisY.Maximum;
            if (double.IsInfinity(min) || double.IsInfinity(max) || max <= min)
                max = min + 1.0;
            double interval = axisY.Interval;
            if (double.IsNaN(interval) || interval <= 0 || (max - min) / interval > 50)
                interval = NiceInterval(max - min);

            Font font = Font;
            int lineHeight = font.Height;
            float labelWidth = 0;
            var ticks = new List<double>();
            for (double v = min; v <= max + interval * 1e-9; v += interval)
            {
                ticks.Add(v);
                labelWidth = Math.Max(labelWidth, g.MeasureString(FormatValue(v), font).Width);
            }

            int left = (int)Math.Ceiling(labelWidth) + 6 + (area.AxisY.Title.Length > 0 ? lineHeight + 2 : 0);
            int bottom = lineHeight * 2 + 6 + (area.AxisX.Title.Length > 0 ? lineHeight + 2 : 0);
            int top = lineHeight + 4;
            var plot = new Rectangle(rect.X + left, rect.Y + top, rect.Width - left - 8, rect.Height - top - bottom);
            if (plot.Width < 10 || plot.Height < 10)
                return;

            Func<double, float> yPixel = v =>
                plot.Bottom - (float)((Math.Max(min, Math.Min(max, v)) - min) / (max - min) * plot.Height);

            using (var gridPen = new Pen(Color.FromArgb(220, 220, 220)))
            using (var format = new StringFormat { Alignment = StringAlignment.Far, LineAlignment = StringAlignment.Center })
            {
                foreach (double v in ticks)
                {
                    float y = yPixel(v);
                    g.DrawLine(gridPen, plot.Left, y, plot.Right, y);
                    g.DrawString(FormatValue(v), font, Brushes.Black,
                        new RectangleF(rect.X, y - lineHeight, left - 4, lineHeight * 2), format);
                }
            }

            if (area.AxisY.Title.Length > 0)
                using (var format = new StringFormat(StringFormatFlags.DirectionVertical) { Alignment = StringAlignment.Center })
                    g.DrawString(area.AxisY.Title, font, Brushes.Black, new RectangleF(rect.X, plot.Top, lineHeight + 2, plot.Height), format);

            // In this stub each point takes a slot by its index, and XValue only supplies a label.
            // The library's Chart places points at their XValue on the X axis unless the series is
            // indexed.
            float width = plot.Width / (float)Math.Max(categories, 1);

            // Category labels, from the series with the most points.
            Series longest = null;
            foreach (Series s in series)
                if (longest == null || s.Points.Count > longest.Points.Count)
                    longest = s;
            if (longest != null)
            {
                bool numbered = true;
                foreach (DataPoint p in longest.Points)
                    if (p.XValue != 0)
                        numbered = false;
                using (var format = new StringFormat { Alignment = StringAlignment.Center, Trimming = StringTrimming.EllipsisCharacter })
                    for (int i = 0; i < longest.Points.Count; i++)
                    {
                        DataPoint p = longest.Points[i];
                        string text = p.AxisLabel.Length > 0 ? p.AxisLabel
                                    : numbered ? (i + 1).ToString(CultureInfo.CurrentCulture) : FormatValue(p.XValue);
                        g.DrawString(text, font, Brushes.Black,
                            new RectangleF(plot.X + i * width, plot.Bottom + 3, width, lineHeight * 2 + 2), format);
                    }
            }

            if (area.AxisX.Title.Length > 0)
                using (var format = new StringFormat { Alignment = StringAlignment.Center })
                    g.DrawString(area.AxisX.Title, font, Brushes.Black,
                        new RectangleF(plot.X, plot.Bottom + lineHeight * 2 + 6, plot.Width, lineHeight + 2), format);

            // Series: columns side by side within each category, lines and points at its centre.
            var columnSeries = new List<Series>();
            // In this stub every chart type other than Line and Point is drawn as columns. The
            // library's Chart draws types such as Pie, Area or Bar in their own shapes.
            foreach (Series s in series)
                if (s.ChartType != SeriesChartType.Line && s.ChartType != SeriesChartType.Point)
                    columnSeries.Add(s);
            float columnWidth = width * 0.8f / Math.Max(columnSeries.Count, 1);
            float baseline = yPixel(Math.Max(min, Math.Min(max, 0.0)));

            foreach (Series s in series)
            {
                Color color = s.Color.IsEmpty ? Palette[Series.IndexOf(s) % Palette.Length] : s.Color;
                int column = columnSeries.IndexOf(s);
                using (var brush = new SolidBrush(color))
                using (var pen = new Pen(color, 2))
                {
                    PointF previous = PointF.Empty;
                    for (int i = 0; i < s.Points.Count; i++)
                    {
                        DataPoint p = s.Points[i];
                        double value = p.YValues[0];
                        float y = yPixel(value);
                        float x;
                        if (column >= 0)
                        {
                            x = plot.X + i * width + width * 0.1f + column * columnWidth;
                            var bar = new RectangleF(x, Math.Min(y, baseline), Math.Max(columnWidth - 1, 1), Math.Abs(baseline - y));
                            g.FillRectangle(brush, bar);
                            g.DrawRectangle(Pens.DimGray, bar.X, bar.Y, bar.Width, bar.Height);
                            x += columnWidth / 2;
                        }
                        else
                        {
                            x = plot.X + (i + 0.5f) * width;
                            if (s.ChartType == SeriesChartType.Line && i > 0)
                                g.DrawLine(pen, previous, new PointF(x, y));
                            g.FillEllipse(brush, x - 3, y - 3, 6, 6);
                            previous = new PointF(x, y);
                        }

                        string label = p.Label.Length > 0 ? p.Label : s.IsValueShownAsLabel ? FormatValue(value) : "";
                        if (label.Length > 0)
                        {
                            SizeF size = g.MeasureString(label, font);
                            float labelY = value >= 0 ? Math.Min(y, baseline) - size.Height - 1 : Math.Max(y, baseline) + 1;
                            g.DrawString(label, font, Brushes.Black, x - size.Width / 2, labelY);
                        }
                    }
                }
            }

            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom);
            g.DrawLine(Pens.Black, plot.Left, baseline, plot.Right, baseline);
        }

        private static string FormatValue(double v)
        {
            return Math.Round(v, 6).ToString("G", CultureInfo.CurrentCulture);
        }

        /// <summary>A step of 1, 2 or 5 times a power of ten giving about five grid lines.</summary>
        private static double NiceInterval(double range)
        {
            double raw = range / 5;
            double magnitude = Math.Pow(10, Math.Floor(Math.Log10(raw)));
            double n = raw / magnitude;
            return (n <= 1 ? 1 : n <= 2 ? 2 : n <= 5 ? 5 : 10) * magnitude;
        }
    }
}
