// Stand-in for System.Windows.Forms.DataVisualization.Charting.Chart (Mono's copy throws on
// ChartAreas.Add): a control that keeps the chart areas, legends and series the program sets and
// draws them plainly with GDI+: grouped columns with a value axis, or a pie for a Pie series.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Globalization;
using System.Linq;
using System.Text.RegularExpressions;

namespace System.Windows.Forms.DataVisualization.Charting
{
    public class Chart : Control, ISupportInitialize
    {
        private static readonly Dictionary<ChartColorPalette, Color[]> Palettes = new Dictionary<ChartColorPalette, Color[]>
        {
            { ChartColorPalette.None, new[] { Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.Firebrick, Color.SlateBlue, Color.Goldenrod } },
            { ChartColorPalette.Bright, new[] { Color.Green, Color.Blue, Color.Purple, Color.Lime, Color.Fuchsia, Color.Teal, Color.Yellow, Color.Gray, Color.Aqua, Color.Navy } },
            { ChartColorPalette.Excel, new[] { Color.FromArgb(153, 153, 255), Color.FromArgb(153, 51, 102), Color.FromArgb(255, 255, 204), Color.FromArgb(204, 255, 255), Color.FromArgb(102, 0, 102), Color.FromArgb(255, 128, 128), Color.FromArgb(0, 102, 204), Color.FromArgb(204, 204, 255) } },
            { ChartColorPalette.EarthTones, new[] { Color.FromArgb(255, 128, 0), Color.DarkGoldenrod, Color.FromArgb(192, 64, 0), Color.OliveDrab, Color.Peru, Color.FromArgb(192, 192, 0), Color.ForestGreen, Color.Chocolate, Color.Olive, Color.LightSeaGreen } },
            { ChartColorPalette.SeaGreen, new[] { Color.SeaGreen, Color.MediumAquamarine, Color.SteelBlue, Color.DarkCyan, Color.CadetBlue, Color.MediumSeaGreen, Color.MediumTurquoise, Color.LightSteelBlue } },
        };

        private static readonly Regex Keyword = new Regex(@"#VAL(X|Y)?(\{([^}]*)\})?");

        public Chart()
        {
            SetStyle(ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true);
            BackColor = Color.White;
            ChartAreas = new ChartAreaCollection(this);
            Legends = new LegendCollection(this);
            Series = new SeriesCollection(this);
        }

        public ChartAreaCollection ChartAreas { get; }
        public LegendCollection Legends { get; }
        public SeriesCollection Series { get; }
        public ChartColorPalette Palette { get; set; } = ChartColorPalette.None;

        public void BeginInit() { }
        public void EndInit() { Invalidate(); }

        private Color ColorAt(int index)
        {
            var colors = Palettes[Palette];
            return colors[index % colors.Length];
        }

        /// <summary>Replaces the label keywords with the point's values.</summary>
        private static string Expand(string text, DataPoint point)
        {
            return Keyword.Replace(text, m =>
            {
                if (m.Groups[1].Value == "X") return point.AxisLabel.Length > 0 ? point.AxisLabel : point.XValue.ToString(CultureInfo.CurrentCulture);
                return point.YValue.ToString(m.Groups[3].Value, CultureInfo.CurrentCulture);
            });
        }

        private static string FormatAxis(double value, string format)
        {
            return value.ToString(format.Trim('{', '}'), CultureInfo.CurrentCulture);
        }

        private string PointLabel(Series series, DataPoint point)
        {
            if (series.Label.Length > 0) return Expand(series.Label, point);
            return series.IsValueShownAsLabel ? point.YValue.ToString(CultureInfo.CurrentCulture) : "";
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var g = e.Graphics;
            g.SmoothingMode = SmoothingMode.AntiAlias;
            var bounds = new Rectangle(0, 0, Math.Max(1, ClientSize.Width - 1), Math.Max(1, ClientSize.Height - 1));
            var pie = Series.FirstOrDefault(s => s.ChartType == SeriesChartType.Pie);
            var legendItems = new List<KeyValuePair<string, Color>>();
            if (pie != null)
            {
                for (int i = 0; i < pie.Points.Count; i++)
                {
                    var point = pie.Points[i];
                    legendItems.Add(new KeyValuePair<string, Color>(pie.LegendText.Length > 0 ? Expand(pie.LegendText, point) : point.AxisLabel, ColorAt(i)));
                }
            }
            else
            {
                for (int i = 0; i < Series.Count; i++)
                    legendItems.Add(new KeyValuePair<string, Color>(Series[i].LegendText.Length > 0 ? Series[i].LegendText : Series[i].Name, ColorAt(i)));
            }
            var plot = Legends.Count > 0 ? DrawLegend(g, bounds, Legends[0], legendItems) : bounds;
            plot.Inflate(-10, -10);
            if (plot.Width < 10 || plot.Height < 10) return;
            if (pie != null) DrawPie(g, plot, pie);
            else DrawColumns(g, plot);
        }

        /// <summary>Draws the legend at its docking side and returns what is left for the plot.</summary>
        private Rectangle DrawLegend(Graphics g, Rectangle bounds, Legend legend, List<KeyValuePair<string, Color>> items)
        {
            if (items.Count == 0) return bounds;
            var font = Font;
            int box = font.Height;
            var sizes = items.Select(i => g.MeasureString(i.Key ?? "", font)).ToList();
            if (legend.Docking == Docking.Bottom)
            {
                int width = (int)sizes.Sum(s => s.Width + box + 12);
                int rows = Math.Max(1, (int)Math.Ceiling(width / (double)Math.Max(1, bounds.Width - 20)));
                int height = rows * (box + 4) + 8;
                var area = new Rectangle(bounds.Left, bounds.Bottom - height, bounds.Width, height);
                float x = legend.Alignment == StringAlignment.Center && rows == 1 ? area.Left + (area.Width - width) / 2f
                        : legend.Alignment == StringAlignment.Far && rows == 1 ? area.Right - width - 10 : area.Left + 10;
                float y = area.Top + 4;
                for (int i = 0; i < items.Count; i++)
                {
                    float itemWidth = sizes[i].Width + box + 12;
                    if (x + itemWidth > area.Right && x > area.Left + 10) { x = area.Left + 10; y += box + 4; }
                    DrawLegendItem(g, items[i], font, x, y, box);
                    x += itemWidth;
                }
                return new Rectangle(bounds.Left, bounds.Top, bounds.Width, bounds.Height - height);
            }
            else
            {
                int width = (int)Math.Min(bounds.Width / 3f, sizes.Max(s => s.Width) + box + 16);
                float y = bounds.Top + 10;
                for (int i = 0; i < items.Count; i++, y += box + 4)
                    DrawLegendItem(g, items[i], font, bounds.Right - width, y, box);
                return new Rectangle(bounds.Left, bounds.Top, bounds.Width - width, bounds.Height);
            }
        }

        private static void DrawLegendItem(Graphics g, KeyValuePair<string, Color> item, Font font, float x, float y, int box)
        {
            using (var brush = new SolidBrush(item.Value)) g.FillRectangle(brush, x, y + 1, box - 2, box - 2);
            g.DrawString(item.Key ?? "", font, Brushes.Black, x + box + 2, y);
        }

        private void DrawPie(Graphics g, Rectangle plot, Series series)
        {
            double total = series.Points.Sum(p => Math.Abs(p.YValue));
            bool outside = string.Equals(series["PieLabelStyle"], "Outside", StringComparison.OrdinalIgnoreCase);
            int diameter = (int)(Math.Min(plot.Width, plot.Height) * (outside ? 0.7 : 0.9));
            var circle = new Rectangle(plot.Left + (plot.Width - diameter) / 2, plot.Top + (plot.Height - diameter) / 2, diameter, diameter);
            if (total <= 0 || diameter <= 0) return;
            float start = -90;
            for (int i = 0; i < series.Points.Count; i++)
            {
                var point = series.Points[i];
                float sweep = (float)(Math.Abs(point.YValue) / total * 360);
                using (var brush = new SolidBrush(ColorAt(i))) g.FillPie(brush, circle, start, sweep);
                g.DrawPie(Pens.White, circle, start, sweep);
                string label = PointLabel(series, point);
                if (label.Length > 0 && sweep > 0)
                {
                    double angle = (start + sweep / 2) * Math.PI / 180;
                    double radius = diameter / 2.0 * (outside ? 1.15 : 0.6);
                    var size = g.MeasureString(label, series.Font);
                    float x = (float)(circle.Left + diameter / 2.0 + Math.Cos(angle) * radius);
                    float y = (float)(circle.Top + diameter / 2.0 + Math.Sin(angle) * radius);
                    if (outside) g.DrawLine(Pens.Gray, (float)(circle.Left + diameter / 2.0 + Math.Cos(angle) * diameter / 2), (float)(circle.Top + diameter / 2.0 + Math.Sin(angle) * diameter / 2), x, y);
                    x = Math.Cos(angle) >= 0 || !outside ? (outside ? x : x - size.Width / 2) : x - size.Width;
                    g.DrawString(label, series.Font, Brushes.Black, x, y - size.Height / 2);
                }
                start += sweep;
            }
        }

        private void DrawColumns(Graphics g, Rectangle plot)
        {
            var series = Series.Where(s => s.ChartType == SeriesChartType.Column).ToList();
            int categories = series.Count == 0 ? 0 : series.Max(s => s.Points.Count);
            var values = series.SelectMany(s => s.Points).Select(p => p.YValue).ToList();
            double max = Math.Max(0, values.Count == 0 ? 0 : values.Max());
            double min = Math.Min(0, values.Count == 0 ? 0 : values.Min());
            if (max == min) max = min + 1;
            var area = ChartAreas.Count > 0 ? ChartAreas[0] : new ChartArea();
            var font = Font;
            bool rotated = area.AxisX.TextOrientation == TextOrientation.Rotated270;

            // Room for the value axis labels at the left and the category labels below.
            const int ticks = 5;
            float labelWidth = Enumerable.Range(0, ticks + 1).Max(t => g.MeasureString(FormatAxis(min + (max - min) * t / ticks, area.AxisY.LabelStyle.Format), font).Width);
            var labels = Enumerable.Range(0, categories).Select(c => CategoryLabel(series, c)).ToList();
            float labelHeight = labels.Count == 0 ? 0 : rotated ? labels.Max(l => g.MeasureString(l, font).Width) : font.Height;
            var inner = new Rectangle(plot.Left + (int)labelWidth + 6, plot.Top + font.Height, plot.Width - (int)labelWidth - 6, plot.Height - (int)labelHeight - font.Height - 6);
            if (inner.Width < 10 || inner.Height < 10) return;
            Func<double, float> yOf = v => (float)(inner.Bottom - (v - min) / (max - min) * inner.Height);

            for (int t = 0; t <= ticks; t++)
            {
                double v = min + (max - min) * t / ticks;
                float y = yOf(v);
                g.DrawLine(Pens.Gainsboro, inner.Left, y, inner.Right, y);
                string text = FormatAxis(v, area.AxisY.LabelStyle.Format);
                g.DrawString(text, font, Brushes.Black, inner.Left - 4 - g.MeasureString(text, font).Width, y - font.Height / 2f);
            }
            g.DrawLine(Pens.Black, inner.Left, inner.Top, inner.Left, inner.Bottom);
            g.DrawLine(Pens.Black, inner.Left, yOf(0), inner.Right, yOf(0));
            if (categories == 0) return;

            float slot = inner.Width / (float)categories;
            float bar = slot * 0.8f / Math.Max(1, series.Count);
            for (int c = 0; c < categories; c++)
            {
                float left = inner.Left + c * slot + slot * 0.1f;
                for (int s = 0; s < series.Count; s++)
                {
                    if (c >= series[s].Points.Count) continue;
                    var point = series[s].Points[c];
                    float top = Math.Min(yOf(point.YValue), yOf(0)), bottom = Math.Max(yOf(point.YValue), yOf(0));
                    using (var brush = new SolidBrush(ColorAt(s))) g.FillRectangle(brush, left + s * bar, top, Math.Max(1, bar - 1), Math.Max(1, bottom - top));
                    string label = PointLabel(series[s], point);
                    if (label.Length > 0)
                    {
                        var size = g.MeasureString(label, series[s].Font);
                        g.DrawString(label, series[s].Font, Brushes.Black, left + s * bar + bar / 2 - size.Width / 2, top - size.Height);
                    }
                }
                var labelSize = g.MeasureString(labels[c], font);
                float center = inner.Left + c * slot + slot / 2;
                if (rotated)
                {
                    var state = g.Save();
                    g.TranslateTransform(center - font.Height / 2f, inner.Bottom + 4 + labelSize.Width);
                    g.RotateTransform(-90);
                    g.DrawString(labels[c], font, Brushes.Black, 0, 0);
                    g.Restore(state);
                }
                else
                {
                    g.DrawString(labels[c], font, Brushes.Black, center - labelSize.Width / 2, inner.Bottom + 4);
                }
            }
        }

        private static string CategoryLabel(List<Series> series, int index)
        {
            foreach (var s in series)
                if (index < s.Points.Count && s.Points[index].AxisLabel.Length > 0) return s.Points[index].AxisLabel;
            var first = series.FirstOrDefault(s => index < s.Points.Count);
            return first == null ? "" : first.Points[index].XValue.ToString(CultureInfo.CurrentCulture);
        }
    }
}
