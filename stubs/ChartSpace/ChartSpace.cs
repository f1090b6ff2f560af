// Stand-in for the chart component (COM class with ProgId OWC10.ChartSpace), which this machine
// cannot have. VB's CreateObject finds it by that ProgId in the program's folder. It holds only the
// members that the suite reaches through AxOWC10.AxChartSpace, late-bound, and draws with
// System.Drawing a scatter-line chart of the literal series it was given: axes scaled as set,
// titles and legend, saved as GIF, PNG or JPEG.
namespace ChartSpaceStandIn
{
    using System;
    using System.Collections.Generic;
    using System.Drawing;
    using System.Drawing.Imaging;
    using System.Globalization;
    using System.Runtime.InteropServices;

    [ProgId("OWC10.ChartSpace")]
    public class ChartSpace
    {
        public ChCharts Charts { get; } = new ChCharts();

        public ChartConstants Constants { get; } = new ChartConstants();

        public void Clear()
        {
            Charts.List.Clear();
        }

        /// <summary>
        /// Draws the charts one above the other in a picture of the given size and saves it in the
        /// format that FilterName names.
        /// </summary>
        public void ExportPicture(string Filename, string FilterName, int Width, int Height)
        {
            ImageFormat format;
            switch (FilterName.ToLowerInvariant())
            {
                case "gif": format = ImageFormat.Gif; break;
                case "png": format = ImageFormat.Png; break;
                case "jpg": case "jpeg": format = ImageFormat.Jpeg; break;
                default: throw new ArgumentException("Unknown picture filter: " + FilterName);
            }

            using (var picture = new Bitmap(Width, Height))
            {
                using (var graphics = Graphics.FromImage(picture))
                {
                    graphics.Clear(Color.White);
                    int count = Charts.List.Count;
                    for (int i = 0; i < count; i++)
                        Charts.List[i].Draw(graphics, new Rectangle(0, Height * i / count, Width, Height / count));
                }
                using (var file = System.IO.File.Create(Filename))
                    picture.Save(file, format);
            }
        }
    }

    public class ChartConstants
    {
        public int chDataLiteral => -1;
    }

    public class ChCharts
    {
        internal readonly List<ChChart> List = new List<ChChart>();

        public ChChart Add()
        {
            var chart = new ChChart();
            List.Add(chart);
            return chart;
        }

        public ChChart this[int Index] => List[Index];
    }

    public class ChTitle
    {
        public string Caption { get; set; } = "";
    }

    public class ChScaling
    {
        public bool HasAutoMaximum { get; set; } = true;
        public bool HasAutoMinimum { get; set; } = true;
        public double Maximum { get; set; }
        public double Minimum { get; set; }
    }

    /// <summary>
    /// Axes(0) is the vertical (value) axis and Axes(1) the horizontal one. A MajorUnit of 0, as
    /// until one is set, gives a step of about a fifth of the data's range.
    /// </summary>
    public class ChAxis
    {
        public double MajorUnit { get; set; }
        public bool HasTitle { get; set; }
        public ChTitle Title { get; } = new ChTitle();
        public ChScaling Scaling { get; } = new ChScaling();

        // The range and step drawn, from the scaling set and the values of the axis's dimension.
        internal void Range(IEnumerable<double> values, out double min, out double max, out double step)
        {
            double low = double.MaxValue, high = double.MinValue;
            foreach (double value in values)
            {
                low = Math.Min(low, value);
                high = Math.Max(high, value);
            }
            if (low > high) { low = 0; high = 1; }
            if (!Scaling.HasAutoMinimum) low = Scaling.Minimum;
            if (!Scaling.HasAutoMaximum) high = Scaling.Maximum;
            if (low == high) { low -= 1; high += 1; }

            step = MajorUnit;
            if (step <= 0)
            {
                double rough = (high - low) / 5;
                double magnitude = Math.Pow(10, Math.Floor(Math.Log10(rough)));
                double ratio = rough / magnitude;
                step = (ratio < 1.5 ? 1 : ratio < 3 ? 2 : ratio < 7 ? 5 : 10) * magnitude;
            }
            min = Scaling.HasAutoMinimum ? Math.Floor(low / step) * step : low;
            max = Scaling.HasAutoMaximum ? Math.Ceiling(high / step) * step : high;
        }
    }

    public class ChSeriesCollection
    {
        internal readonly List<ChSeries> List = new List<ChSeries>();

        public ChSeries Add()
        {
            var series = new ChSeries();
            List.Add(series);
            return series;
        }

        public ChSeries this[int Index] => List[Index];
    }

    /// <summary>
    /// Keeps the literal values given for the X (chDimXValues, 4) and Y (chDimYValues, 3)
    /// dimensions. An empty value leaves a gap in the line.
    /// </summary>
    public class ChSeries
    {
        internal const int XValues = 4, YValues = 3;
        internal readonly Dictionary<int, double[]> Data = new Dictionary<int, double[]>();

        public string Caption { get; set; } = "";

        /// <summary>
        /// DataSourceIndex is ignored, and DataReference is always read as a list of literal
        /// values. The chart component instead reads from a bound data source when the index is not
        /// chDataLiteral. Of the stored dimensions, only 3 and 4 are ever drawn here.
        /// </summary>
        public void SetData(int Dimension, int DataSourceIndex, object DataReference)
        {
            var values = new List<double>();
            foreach (object value in (System.Collections.IEnumerable)DataReference)
                values.Add(value == null ? double.NaN : Convert.ToDouble(value, CultureInfo.InvariantCulture));
            Data[Dimension] = values.ToArray();
        }

        internal IEnumerable<PointF> Points()
        {
            double[] x, y;
            if (!Data.TryGetValue(XValues, out x) || !Data.TryGetValue(YValues, out y)) yield break;
            for (int i = 0; i < Math.Min(x.Length, y.Length); i++)
                yield return new PointF((float)x[i], (float)y[i]);
        }
    }

    public class ChChart
    {
        private static readonly Color[] Palette =
        {
            Color.FromArgb(0, 51, 204), Color.FromArgb(204, 0, 0), Color.FromArgb(0, 153, 51),
            Color.FromArgb(255, 153, 0), Color.FromArgb(153, 0, 153), Color.FromArgb(0, 153, 153),
        };

        private readonly ChAxis[] axes = { new ChAxis(), new ChAxis() };

        /// <summary>
        /// Type is stored but never read, so every chart is drawn as lines with square markers over
        /// two value axes. The chart component instead draws the chart type that Type sets.
        /// </summary>
        public int Type { get; set; }
        public bool HasTitle { get; set; }
        public ChTitle Title { get; } = new ChTitle();
        public bool HasLegend { get; set; }
        public ChSeriesCollection SeriesCollection { get; } = new ChSeriesCollection();

        public ChAxis Axes(int Index)
        {
            return axes[Index];
        }

        internal void Draw(Graphics graphics, Rectangle bounds)
        {
            var series = SeriesCollection.List;
            var points = new List<PointF>();
            foreach (ChSeries item in series) points.AddRange(item.Points());
            double xMin, xMax, xStep, yMin, yMax, yStep;
            axes[1].Range(points.ConvertAll(p => (double)p.X).FindAll(v => !double.IsNaN(v)), out xMin, out xMax, out xStep);
            axes[0].Range(points.ConvertAll(p => (double)p.Y).FindAll(v => !double.IsNaN(v)), out yMin, out yMax, out yStep);

            using (var font = new Font(FontFamily.GenericSansSerif, 8f))
            using (var bold = new Font(FontFamily.GenericSansSerif, 10f, FontStyle.Bold))
            using (var grid = new Pen(Color.Gainsboro))
            {
                int line = font.Height, top = bounds.Top + 6, right = bounds.Right - 8;
                var centred = new StringFormat { Alignment = StringAlignment.Center, LineAlignment = StringAlignment.Center };
                var rightAligned = new StringFormat { Alignment = StringAlignment.Far, LineAlignment = StringAlignment.Center };

                if (HasTitle)
                {
                    graphics.DrawString(Title.Caption, bold, Brushes.Black, new RectangleF(bounds.Left, top, bounds.Width, bold.Height), centred);
                    top += bold.Height + 4;
                }

                if (HasLegend)
                {
                    float width = 0;
                    foreach (ChSeries item in series) width = Math.Max(width, graphics.MeasureString(item.Caption, font).Width);
                    int left = right - (int)width - 28, y = (top + bounds.Bottom) / 2 - series.Count * line / 2;
                    for (int i = 0; i < series.Count; i++, y += line)
                    {
                        using (var pen = new Pen(Palette[i % Palette.Length], 2))
                            graphics.DrawLine(pen, left, y + line / 2, left + 20, y + line / 2);
                        graphics.DrawString(series[i].Caption, font, Brushes.Black, left + 24, y);
                    }
                    right = left - 10;
                }

                float labelWidth = 0;
                foreach (double v in Ticks(yMin, yMax, yStep))
                    labelWidth = Math.Max(labelWidth, graphics.MeasureString(Label(v), font).Width);
                int plotLeft = bounds.Left + 8 + (axes[0].HasTitle ? line + 4 : 0) + (int)labelWidth + 4;
                int plotBottom = bounds.Bottom - 8 - (axes[1].HasTitle ? line + 4 : 0) - line - 2;
                var plot = new Rectangle(plotLeft, top + line / 2, Math.Max(1, right - plotLeft), Math.Max(1, plotBottom - top - line / 2));

                Func<double, float> toX = v => (float)(plot.Left + (v - xMin) / (xMax - xMin) * plot.Width);
                Func<double, float> toY = v => (float)(plot.Bottom - (v - yMin) / (yMax - yMin) * plot.Height);

                foreach (double v in Ticks(yMin, yMax, yStep))
                {
                    graphics.DrawLine(grid, plot.Left, toY(v), plot.Right, toY(v));
                    graphics.DrawString(Label(v), font, Brushes.Black, new RectangleF(bounds.Left, toY(v) - line, plot.Left - 4 - bounds.Left, 2 * line), rightAligned);
                }
                foreach (double v in Ticks(xMin, xMax, xStep))
                {
                    graphics.DrawLine(grid, toX(v), plot.Top, toX(v), plot.Bottom);
                    graphics.DrawString(Label(v), font, Brushes.Black, new RectangleF(toX(v) - 40, plot.Bottom + 2, 80, line), centred);
                }
                graphics.DrawRectangle(Pens.Gray, plot);

                if (axes[1].HasTitle)
                    graphics.DrawString(axes[1].Title.Caption, font, Brushes.Black, new RectangleF(plot.Left, plot.Bottom + line + 4, plot.Width, line), centred);
                if (axes[0].HasTitle)
                {
                    var state = graphics.Save();
                    graphics.TranslateTransform(bounds.Left + 8 + line / 2, plot.Top + plot.Height / 2);
                    graphics.RotateTransform(-90);
                    graphics.DrawString(axes[0].Title.Caption, font, Brushes.Black, new RectangleF(-plot.Height / 2, -line / 2, plot.Height, line), centred);
                    graphics.Restore(state);
                }

                graphics.SetClip(plot);
                for (int i = 0; i < series.Count; i++)
                {
                    using (var pen = new Pen(Palette[i % Palette.Length], 2))
                    using (var brush = new SolidBrush(pen.Color))
                    {
                        PointF? last = null;
                        foreach (PointF p in series[i].Points())
                        {
                            if (float.IsNaN(p.X) || float.IsNaN(p.Y)) { last = null; continue; }
                            var here = new PointF(toX(p.X), toY(p.Y));
                            if (last.HasValue) graphics.DrawLine(pen, last.Value, here);
                            graphics.FillRectangle(brush, here.X - 2, here.Y - 2, 4, 4);
                            last = here;
                        }
                    }
                }
                graphics.ResetClip();
            }
        }

        private static IEnumerable<double> Ticks(double min, double max, double step)
        {
            for (int i = 0; min + i * step <= max + step / 1e6; i++)
                yield return min + i * step;
        }

        private static string Label(double value)
        {
            return Math.Round(value, 6).ToString("0.##", CultureInfo.CurrentCulture);
        }
    }
}
