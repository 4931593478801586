// Stand-in for System.Windows.Forms.DataVisualization.Charting (Mono's copy throws on
// ChartAreas.Add): the chart elements, collections and enums the program's Grafica* forms use.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Drawing;

namespace System.Windows.Forms.DataVisualization.Charting
{
    public enum ChartColorPalette { None, Bright, Excel, EarthTones, SeaGreen }
    public enum SeriesChartType { Column, Pie }
    public enum IntervalAutoMode { FixedCount, VariableCount }
    public enum TextOrientation { Auto, Rotated270 }
    public enum LabelOutsidePlotAreaStyle { Partial, Yes }
    public enum Docking { Right, Bottom }

    /// <summary>A chart element kept in a named collection.</summary>
    public abstract class ChartNamedElement
    {
        public string Name { get; set; }
    }

    /// <summary>Elements with unique names, looked up by index or name; a change redraws the chart.</summary>
    public class ChartNamedElementCollection<T> : Collection<T> where T : ChartNamedElement
    {
        private readonly Chart _chart;

        internal ChartNamedElementCollection(Chart chart)
        {
            _chart = chart;
        }

        public T this[string name]
        {
            get
            {
                foreach (var item in this) if (item.Name == name) return item;
                throw new ArgumentException("No element named '" + name + "' in the collection.");
            }
        }

        protected override void InsertItem(int index, T item)
        {
            if (item == null) throw new ArgumentNullException(nameof(item));
            foreach (var existing in this)
                if (existing.Name == item.Name) throw new ArgumentException("An element named '" + item.Name + "' already exists in the collection.");
            base.InsertItem(index, item);
            _chart?.Invalidate();
        }

        protected override void RemoveItem(int index)
        {
            base.RemoveItem(index);
            _chart?.Invalidate();
        }

        protected override void ClearItems()
        {
            base.ClearItems();
            _chart?.Invalidate();
        }
    }

    public class ChartAreaCollection : ChartNamedElementCollection<ChartArea>
    {
        internal ChartAreaCollection(Chart chart) : base(chart) { }
    }

    public class LegendCollection : ChartNamedElementCollection<Legend>
    {
        internal LegendCollection(Chart chart) : base(chart) { }
    }

    public class SeriesCollection : ChartNamedElementCollection<Series>
    {
        internal SeriesCollection(Chart chart) : base(chart) { }

        /// <summary>Adds a new series with the given name and returns it.</summary>
        public Series Add(string name)
        {
            var series = new Series { Name = name };
            Add(series);
            return series;
        }
    }

    public class ChartArea : ChartNamedElement
    {
        public ChartArea3DStyle Area3DStyle { get; } = new ChartArea3DStyle();
        public Axis AxisX { get; } = new Axis();
        public Axis AxisY { get; } = new Axis();
    }

    /// <summary>3-D settings; the stand-in draws flat.</summary>
    public class ChartArea3DStyle
    {
        public bool Enable3D { get; set; }
        public int Inclination { get; set; } = 30;
        public int Rotation { get; set; } = 30;
    }

    public class Axis
    {
        public IntervalAutoMode IntervalAutoMode { get; set; }
        public TextOrientation TextOrientation { get; set; }
        public LabelStyle LabelStyle { get; } = new LabelStyle();
    }

    public class LabelStyle
    {
        /// <summary>A .NET format string, optionally in braces ("{C}").</summary>
        public string Format { get; set; } = "";
    }

    public class Legend : ChartNamedElement
    {
        public Docking Docking { get; set; } = Docking.Right;
        public StringAlignment Alignment { get; set; } = StringAlignment.Near;
    }

    public class SmartLabelStyle
    {
        public LabelOutsidePlotAreaStyle AllowOutsidePlotArea { get; set; }
    }

    public class Series : ChartNamedElement
    {
        private readonly Dictionary<string, string> _custom = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);

        public Series()
        {
            Points = new DataPointCollection();
        }

        public string ChartArea { get; set; } = "";
        public string Legend { get; set; } = "";
        public SeriesChartType ChartType { get; set; } = SeriesChartType.Column;
        public Font Font { get; set; } = new Font("Microsoft Sans Serif", 8f);
        public bool IsXValueIndexed { get; set; }
        public bool IsValueShownAsLabel { get; set; }
        /// <summary>Label text with keywords: #VALX (the X label), #VAL or #VALY (the value), with an optional {format}.</summary>
        public string Label { get; set; } = "";
        public string LegendText { get; set; } = "";
        public SmartLabelStyle SmartLabelStyle { get; } = new SmartLabelStyle();
        public DataPointCollection Points { get; }

        /// <summary>Custom properties, such as PieLabelStyle = "Outside".</summary>
        public string this[string name]
        {
            get { string value; return _custom.TryGetValue(name, out value) ? value : ""; }
            set { _custom[name] = value; }
        }
    }

    public class DataPoint
    {
        public double XValue { get; set; }
        public double YValue { get; set; }
        /// <summary>The X value's text when it is not a number.</summary>
        public string AxisLabel { get; set; } = "";
    }

    public class DataPointCollection : Collection<DataPoint>
    {
        /// <summary>Adds a point with the next index as its X value.</summary>
        public int AddY(object yValue)
        {
            Add(new DataPoint { XValue = Count + 1, YValue = ToDouble(yValue) });
            return Count - 1;
        }

        /// <summary>Adds a point; a text X value becomes the point's axis label.</summary>
        public int AddXY(object xValue, object yValue)
        {
            var point = new DataPoint { YValue = ToDouble(yValue) };
            if (xValue is string || xValue is DateTime)
            {
                point.XValue = Count + 1;
                point.AxisLabel = Convert.ToString(xValue);
            }
            else
            {
                point.XValue = ToDouble(xValue);
            }
            Add(point);
            return Count - 1;
        }

        private static double ToDouble(object value)
        {
            return value == null || value is DBNull ? 0 : Convert.ToDouble(value);
        }
    }
}
