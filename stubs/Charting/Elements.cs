// Stand-in for the chart elements of System.Windows.Forms.DataVisualization.Charting (ChartArea, Axis,
// Series, DataPoint, Title, Legend, SeriesChartType), written for FensaVex: only the members it uses.
using System.Drawing;

namespace System.Windows.Forms.DataVisualization.Charting
{
    /// <summary>Kinds of series this stand-in knows. Column is drawn as columns, Line and Point as
    /// lines and markers; Bar and Pie are drawn as columns.</summary>
    public enum SeriesChartType
    {
        Column,
        Bar,
        Line,
        Point,
        Pie
    }

    /// <summary>Something that belongs to a chart and asks it to repaint when it changes.</summary>
    public abstract class ChartElement
    {
        private Chart chart;

        internal virtual Chart Owner
        {
            get { return chart; }
            set { chart = value; }
        }

        internal void Changed()
        {
            Owner?.Invalidate();
        }
    }

    public abstract class ChartNamedElement : ChartElement
    {
        private string name = "";

        public string Name
        {
            get { return name; }
            set { name = value ?? ""; Changed(); }
        }

        public override string ToString()
        {
            return GetType().Name + "-" + Name;
        }
    }

    public class Axis : ChartElement
    {
        private readonly ChartArea area;
        private double maximum = double.NaN;
        private double minimum = double.NaN;
        private double interval;
        private string title = "";

        internal Axis(ChartArea area)
        {
            this.area = area;
        }

        internal override Chart Owner
        {
            get { return area.Owner; }
            set { }
        }

        /// <summary>Top of the scale; NaN means the highest value shown (at least 1).</summary>
        public double Maximum
        {
            get { return maximum; }
            set { maximum = value; Changed(); }
        }

        /// <summary>Bottom of the scale; NaN means 0 (or the lowest value, if below 0).</summary>
        public double Minimum
        {
            get { return minimum; }
            set { minimum = value; Changed(); }
        }

        /// <summary>Distance between grid lines; 0 or NaN chooses one.</summary>
        public double Interval
        {
            get { return interval; }
            set { interval = value; Changed(); }
        }

        public string Title
        {
            get { return title; }
            set { title = value ?? ""; Changed(); }
        }
    }

    public class ChartArea : ChartNamedElement
    {
        private bool visible = true;
        private Color backColor = Color.Empty;

        public ChartArea()
        {
            AxisX = new Axis(this);
            AxisY = new Axis(this);
        }

        public ChartArea(string name) : this()
        {
            Name = name;
        }

        public Axis AxisX { get; }
        public Axis AxisY { get; }

        /// <summary>An invisible area draws nothing, and its series are hidden with it.</summary>
        public bool Visible
        {
            get { return visible; }
            set { visible = value; Changed(); }
        }

        public Color BackColor
        {
            get { return backColor; }
            set { backColor = value; Changed(); }
        }
    }

    public class Series : ChartNamedElement
    {
        private string chartArea = "";
        private SeriesChartType chartType = SeriesChartType.Column;
        private string xValueMember = "";
        private string yValueMembers = "";
        private bool isValueShownAsLabel;
        private Color color = Color.Empty;
        private string legend = "";

        public Series()
        {
            Points = new DataPointCollection(this);
        }

        public Series(string name) : this()
        {
            Name = name;
        }

        /// <summary>Name of the ChartArea the series is drawn in ("" = the first one).</summary>
        public string ChartArea
        {
            get { return chartArea; }
            set { chartArea = value ?? ""; Changed(); }
        }

        public SeriesChartType ChartType
        {
            get { return chartType; }
            set { chartType = value; Changed(); }
        }

        /// <summary>Field of the chart's DataSource items giving the X value.</summary>
        public string XValueMember
        {
            get { return xValueMember; }
            set { xValueMember = value ?? ""; }
        }

        /// <summary>Comma-separated fields of the chart's DataSource items giving the Y values.</summary>
        public string YValueMembers
        {
            get { return yValueMembers; }
            set { yValueMembers = value ?? ""; }
        }

        public bool IsValueShownAsLabel
        {
            get { return isValueShownAsLabel; }
            set { isValueShownAsLabel = value; Changed(); }
        }

        /// <summary>Colour of the series; Color.Empty picks one from a palette.</summary>
        public Color Color
        {
            get { return color; }
            set { color = value; Changed(); }
        }

        /// <summary>Name of the legend the series belongs to (kept; legends are not drawn).</summary>
        public string Legend
        {
            get { return legend; }
            set { legend = value ?? ""; }
        }

        public DataPointCollection Points { get; }
    }

    public class DataPoint
    {
        private double[] yValues = { 0.0 };

        public DataPoint()
        {
        }

        public DataPoint(double xValue, double yValue)
        {
            XValue = xValue;
            yValues = new[] { yValue };
        }

        public double XValue { get; set; }

        public double[] YValues
        {
            get { return yValues; }
            set { yValues = (value == null || value.Length == 0) ? new[] { 0.0 } : value; }
        }

        /// <summary>Text under the point on the X axis; "" shows the X value.</summary>
        public string AxisLabel { get; set; } = "";

        /// <summary>Text shown at the point; "" shows the Y value if the series asks for labels.</summary>
        public string Label { get; set; } = "";
    }

    public class Title : ChartNamedElement
    {
        private string text = "";
        private Font font;
        private Color foreColor = Color.Black;

        public Title()
        {
        }

        public Title(string text)
        {
            this.text = text ?? "";
        }

        public string Text
        {
            get { return text; }
            set { text = value ?? ""; Changed(); }
        }

        /// <summary>Font of the title; the chart's font unless set.</summary>
        public Font Font
        {
            get { return font ?? Owner?.Font ?? Control.DefaultFont; }
            set { font = value; Changed(); }
        }

        public Color ForeColor
        {
            get { return foreColor; }
            set { foreColor = value; Changed(); }
        }
    }

    /// <summary>Kept so that designer code adding legends compiles; legends are not drawn.</summary>
    public class Legend : ChartNamedElement
    {
        public Legend()
        {
        }

        public Legend(string name)
        {
            Name = name;
        }
    }
}
