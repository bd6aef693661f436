// Stand-in for the collections of System.Windows.Forms.DataVisualization.Charting (ChartAreaCollection,
// SeriesCollection, TitleCollection, LegendCollection, DataPointCollection) and their data binding,
// written for FensaVex: only the members it uses.
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Globalization;

namespace System.Windows.Forms.DataVisualization.Charting
{
    /// <summary>Elements of a chart, indexed by position or by name. An element added without a name
    /// is given one (prefix + number); names must be unique.</summary>
    public abstract class ChartNamedElementCollection<T> : Collection<T> where T : ChartNamedElement
    {
        private readonly Chart chart;
        private readonly string prefix;

        internal ChartNamedElementCollection(Chart chart, string prefix)
        {
            this.chart = chart;
            this.prefix = prefix;
        }

        public T this[string name]
        {
            get
            {
                int i = IndexOf(name);
                if (i < 0)
                    throw new ArgumentException("The chart has no " + prefix + " named '" + name + "'.", nameof(name));
                return this[i];
            }
            set
            {
                int i = IndexOf(name);
                if (i < 0)
                    Add(value);
                else
                    this[i] = value;
            }
        }

        public int IndexOf(string name)
        {
            for (int i = 0; i < Count; i++)
                if (string.Equals(this[i].Name, name, StringComparison.Ordinal))
                    return i;
            return -1;
        }

        public T FindByName(string name)
        {
            int i = IndexOf(name);
            return i < 0 ? null : this[i];
        }

        protected override void InsertItem(int index, T item)
        {
            Prepare(item, -1);
            base.InsertItem(index, item);
            item.Owner = chart;
            chart?.Invalidate();
        }

        protected override void SetItem(int index, T item)
        {
            Prepare(item, index);
            this[index].Owner = null;
            base.SetItem(index, item);
            item.Owner = chart;
            chart?.Invalidate();
        }

        protected override void RemoveItem(int index)
        {
            this[index].Owner = null;
            base.RemoveItem(index);
            chart?.Invalidate();
        }

        protected override void ClearItems()
        {
            foreach (T item in this)
                item.Owner = null;
            base.ClearItems();
            chart?.Invalidate();
        }

        private void Prepare(T item, int replacing)
        {
            if (item == null)
                throw new ArgumentNullException(nameof(item));
            if (item.Name.Length == 0)
            {
                int n = Count + 1;
                while (IndexOf(prefix + n) >= 0)
                    n++;
                item.Name = prefix + n;
            }
            int same = IndexOf(item.Name);
            if (same >= 0 && same != replacing)
                throw new ArgumentException("A " + prefix + " named '" + item.Name + "' is already in the chart.");
        }
    }

    public class ChartAreaCollection : ChartNamedElementCollection<ChartArea>
    {
        internal ChartAreaCollection(Chart chart) : base(chart, "ChartArea") { }

        public ChartArea Add(string name)
        {
            var area = new ChartArea(name);
            Add(area);
            return area;
        }
    }

    public class SeriesCollection : ChartNamedElementCollection<Series>
    {
        internal SeriesCollection(Chart chart) : base(chart, "Series") { }

        public Series Add(string name)
        {
            var series = new Series(name);
            Add(series);
            return series;
        }
    }

    public class TitleCollection : ChartNamedElementCollection<Title>
    {
        internal TitleCollection(Chart chart) : base(chart, "Title") { }

        public Title Add(string text)
        {
            var title = new Title(text);
            Add(title);
            return title;
        }
    }

    public class LegendCollection : ChartNamedElementCollection<Legend>
    {
        internal LegendCollection(Chart chart) : base(chart, "Legend") { }

        public Legend Add(string name)
        {
            var legend = new Legend(name);
            Add(legend);
            return legend;
        }
    }

    /// <summary>The points of a series.</summary>
    public class DataPointCollection : Collection<DataPoint>
    {
        private readonly Series series;
        private bool quiet;

        internal DataPointCollection(Series series)
        {
            this.series = series;
        }

        /// <summary>Adds a point; x may be a number, a date or a text (which becomes the axis label).
        /// Returns the point's index.</summary>
        public int AddXY(object xValue, params object[] yValue)
        {
            var point = new DataPoint();
            SetX(point, xValue);
            point.YValues = ToDoubles(yValue);
            Add(point);
            return Count - 1;
        }

        /// <summary>Replaces the points with one per pair of x and y values.</summary>
        public void DataBindXY(IEnumerable xValue, IEnumerable yValue)
        {
            // This stub takes one Y sequence. The library's DataBindXY takes a params array of Y
            // sequences, one per Y value of each point.
            if (xValue == null) throw new ArgumentNullException(nameof(xValue));
            if (yValue == null) throw new ArgumentNullException(nameof(yValue));
            var xs = new List<object>();
            foreach (object x in xValue) xs.Add(x);
            var ys = new List<object>();
            foreach (object y in yValue) ys.Add(y);
            if (xs.Count != ys.Count)
                throw new ArgumentException("The X and Y values differ in number (" + xs.Count + " and " + ys.Count + ").");

            var points = new List<DataPoint>();
            for (int i = 0; i < xs.Count; i++)
            {
                var point = new DataPoint();
                SetX(point, xs[i]);
                point.YValues = new[] { ToDouble(ys[i]) };
                points.Add(point);
            }
            Replace(points);
        }

        /// <summary>Replaces the points with one per item of dataSource (DataRowViews, DataRows or objects
        /// with properties). xField may be "" (the points are then numbered); yFields is a comma-separated
        /// list of fields; otherFields is "" or a comma-separated list of Attribute=Field where Attribute is
        /// Label or AxisLabel (other attributes are accepted and ignored).</summary>
        public void DataBind(IEnumerable dataSource, string xField, string yFields, string otherFields)
        {
            if (dataSource == null) throw new ArgumentNullException(nameof(dataSource));
            string[] ys = SplitFields(yFields);
            if (ys.Length == 0)
                throw new ArgumentException("No Y field is named.", nameof(yFields));

            var others = new List<KeyValuePair<string, string>>();
            foreach (string part in SplitFields(otherFields))
            {
                int eq = part.IndexOf('=');
                if (eq <= 0 || eq == part.Length - 1)
                    throw new ArgumentException("'" + part + "' is not of the form Attribute=Field.", nameof(otherFields));
                others.Add(new KeyValuePair<string, string>(part.Substring(0, eq).Trim(), part.Substring(eq + 1).Trim()));
            }

            var points = new List<DataPoint>();
            foreach (object item in dataSource)
            {
                var point = new DataPoint();
                if (!string.IsNullOrEmpty(xField))
                    SetX(point, ReadField(item, xField));
                else
                    point.XValue = points.Count + 1;

                var values = new double[ys.Length];
                for (int i = 0; i < ys.Length; i++)
                    values[i] = ToDouble(ReadField(item, ys[i]));
                point.YValues = values;

                foreach (var other in others)
                {
                    string text = Convert.ToString(ReadField(item, other.Value), CultureInfo.CurrentCulture) ?? "";
                    if (other.Key.Equals("Label", StringComparison.OrdinalIgnoreCase))
                        point.Label = text;
                    else if (other.Key.Equals("AxisLabel", StringComparison.OrdinalIgnoreCase))
                        point.AxisLabel = text;
                }
                points.Add(point);
            }
            Replace(points);
        }

        private void Replace(List<DataPoint> points)
        {
            quiet = true;
            try
            {
                Clear();
                foreach (DataPoint p in points)
                    Add(p);
            }
            finally
            {
                quiet = false;
            }
            series.Changed();
        }

        protected override void InsertItem(int index, DataPoint item)
        {
            if (item == null) throw new ArgumentNullException(nameof(item));
            base.InsertItem(index, item);
            if (!quiet) series.Changed();
        }

        protected override void SetItem(int index, DataPoint item)
        {
            if (item == null) throw new ArgumentNullException(nameof(item));
            base.SetItem(index, item);
            if (!quiet) series.Changed();
        }

        protected override void RemoveItem(int index)
        {
            base.RemoveItem(index);
            if (!quiet) series.Changed();
        }

        protected override void ClearItems()
        {
            base.ClearItems();
            if (!quiet) series.Changed();
        }

        internal static string[] SplitFields(string fields)
        {
            var list = new List<string>();
            if (!string.IsNullOrEmpty(fields))
                foreach (string f in fields.Split(','))
                    if (f.Trim().Length > 0)
                        list.Add(f.Trim());
            return list.ToArray();
        }

        /// <summary>Reads a field of an item: a column of a DataRowView or DataRow, else a property.</summary>
        internal static object ReadField(object item, string field)
        {
            if (item == null)
                return null;
            if (item is DataRowView view)
                item = view.Row;
            if (item is DataRow row)
            {
                if (!row.Table.Columns.Contains(field))
                    throw new ArgumentException("The data source has no field named '" + field + "'.");
                return row[field];
            }
            PropertyDescriptor property = TypeDescriptor.GetProperties(item).Find(field, true);
            if (property == null)
                throw new ArgumentException("The data source has no field named '" + field + "'.");
            return property.GetValue(item);
        }

        private static void SetX(DataPoint point, object x)
        {
            if (x == null || x is DBNull)
                return;
            if (x is string s)
                point.AxisLabel = s;
            else if (x is DateTime d)
            {
                point.XValue = d.ToOADate();
                point.AxisLabel = d.ToShortDateString();
            }
            else
                point.XValue = ToDouble(x);
        }

        private static double[] ToDoubles(object[] values)
        {
            if (values == null || values.Length == 0)
                return new[] { 0.0 };
            var result = new double[values.Length];
            for (int i = 0; i < values.Length; i++)
                result[i] = ToDouble(values[i]);
            return result;
        }

        /// <summary>Numbers, dates, booleans and numeric texts become doubles; empty values become 0.</summary>
        internal static double ToDouble(object value)
        {
            if (value == null || value is DBNull)
                return 0.0;
            if (value is DateTime d)
                return d.ToOADate();
            if (value is string s)
            {
                double parsed;
                if (double.TryParse(s, NumberStyles.Float, CultureInfo.CurrentCulture, out parsed) ||
                    double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, out parsed))
                    return parsed;
                return 0.0;
            }
            if (value is IConvertible)
                return Convert.ToDouble(value, CultureInfo.InvariantCulture);
            throw new ArgumentException("A value of type " + value.GetType().Name + " cannot be charted.");
        }
    }
}
