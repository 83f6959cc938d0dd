// Stand-in for DevExpress XtraCharts: a chart that draws one line per series of its bound DataTable (SeriesDataMember, argument, value).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraCharts
{
    public enum SeriesSelectionMode { Point, Series, Argument }

    public class SeriesViewBase : ISupportInitialize { public void BeginInit() { } public void EndInit() { } }
    public class LineSeriesView : SeriesViewBase { }
    /// <summary>
    /// The view type is never read when painting, so every series is drawn as a line in this stub.
    /// DevExpress draws a StackedAreaSeriesView as stacked areas.
    /// </summary>
    public class StackedAreaSeriesView : SeriesViewBase { }

    public class Axis { public string VisibleInPanesSerializable { get; set; } }

    public class XYDiagram : ISupportInitialize
    {
        public Axis AxisX { get; } = new Axis();
        public Axis AxisY { get; } = new Axis();
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>
    /// Legend check boxes are not drawn here. In DevExpress they let the user hide a series.
    /// </summary>
    public class Legend { public bool UseCheckBoxes { get; set; } }

    public class ValueDataMemberCollection : List<string>
    {
        public void AddRange(params string[] members) => base.AddRange(members);
    }

    public class SeriesBase
    {
        public SeriesViewBase View { get; set; }
        public string ArgumentDataMember { get; set; }
        public ValueDataMemberCollection ValueDataMembers { get; } = new ValueDataMemberCollection();
        public DefaultBoolean LabelsVisibility { get; set; }
    }

    public class Series : SeriesBase, ISupportInitialize
    {
        public string Name { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class SeriesNameTemplate { public string BeginText { get; set; } = ""; }

    public class ChartControl : Control, ISupportInitialize
    {
        /// <summary>
        /// Series are colored from this fixed list and PaletteName is ignored. DevExpress colors
        /// series from the named palette.
        /// </summary>
        static readonly Color[] palette = { Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.DarkOrange, Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.SlateGray };
        object dataSource;

        public ChartControl() { DoubleBuffered = true; BackColor = Color.White; }
        public string AppearanceNameSerializable { get; set; }
        public string PaletteName { get; set; }
        public XYDiagram Diagram { get; set; }
        public Legend Legend { get; } = new Legend();
        /// <summary>
        /// Series set here are never drawn, and only rows grouped by SeriesDataMember appear.
        /// DevExpress also draws these fixed series.
        /// </summary>
        public Series[] SeriesSerializable { get; set; }
        public SeriesBase SeriesTemplate { get; } = new SeriesBase();
        public SeriesNameTemplate SeriesNameTemplate { get; } = new SeriesNameTemplate();
        public string SeriesDataMember { get; set; }
        public SeriesSelectionMode RuntimeSeriesSelectionMode { get; set; }
        public object DataSource { get => dataSource; set { dataSource = value; Invalidate(); } }
        public void BeginInit() { }
        public void EndInit() { }

        // Each series: its name and (argument, value) points in argument order.
        List<(string name, List<(object arg, double val)> pts)> Data()
        {
            var t = dataSource as DataTable ?? (dataSource as DataView)?.Table;
            string a = SeriesTemplate.ArgumentDataMember, v = SeriesTemplate.ValueDataMembers.FirstOrDefault();
            if (t == null || a == null || v == null || !t.Columns.Contains(a) || !t.Columns.Contains(v)) return new List<(string, List<(object, double)>)>();
            return t.Rows.Cast<DataRow>()
                .GroupBy(r => SeriesDataMember != null && t.Columns.Contains(SeriesDataMember) ? Convert.ToString(r[SeriesDataMember]) : "")
                .Select(g => (SeriesNameTemplate.BeginText + g.Key, g.Where(r => r[v] != DBNull.Value).Select(r => (r[a], Convert.ToDouble(r[v]))).OrderBy(p => p.Item1 as IComparable).ToList()))
                .ToList();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var data = Data();
            var args = data.SelectMany(s => s.pts.Select(p => p.arg)).Distinct().OrderBy(x => x as IComparable).ToList();
            if (args.Count == 0) return;
            double max = Math.Max(1, data.SelectMany(s => s.pts).Max(p => p.val));
            var area = new Rectangle(50, 10, Math.Max(10, Width - 220), Math.Max(10, Height - 50));
            var g = e.Graphics;
            g.DrawRectangle(Pens.Gray, area);
            g.DrawString(max.ToString("0"), Font, Brushes.Black, 2, area.Top);
            g.DrawString("0", Font, Brushes.Black, 2, area.Bottom - 12);
            float X(object arg) => area.Left + (args.Count == 1 ? area.Width / 2f : args.IndexOf(arg) * area.Width / (float)(args.Count - 1));
            float Y(double val) => area.Bottom - (float)(val / max * area.Height);
            g.DrawString(Convert.ToString(args.First()), Font, Brushes.Black, area.Left, area.Bottom + 4);
            g.DrawString(Convert.ToString(args.Last()), Font, Brushes.Black, area.Right - 80, area.Bottom + 4);
            for (int i = 0; i < data.Count; i++)
            {
                using (var pen = new Pen(palette[i % palette.Length], 2))
                {
                    var pts = data[i].pts.Select(p => new PointF(X(p.arg), Y(p.val))).ToArray();
                    if (pts.Length > 1) g.DrawLines(pen, pts);
                    foreach (var p in pts) g.FillEllipse(pen.Brush, p.X - 3, p.Y - 3, 6, 6);
                    g.DrawLine(pen, area.Right + 10, 20 + i * 18, area.Right + 30, 20 + i * 18);
                    g.DrawString(data[i].name, Font, Brushes.Black, area.Right + 34, 13 + i * 18);
                }
            }
        }

        protected override void OnResize(EventArgs e) { base.OnResize(e); Invalidate(); }
    }
}
