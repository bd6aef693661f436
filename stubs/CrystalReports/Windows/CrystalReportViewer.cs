// Stands in for the report renderer's viewer control (CrystalDecisions.Windows.Forms
// .CrystalReportViewer). It shows a report plainly as text: its formula fields, then each object
// of every record that the selection formula picks, each line drawn with the font and background
// colour set on its object. ShownText holds what it shows.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;

namespace CrystalDecisions.Windows.Forms
{
    public class CrystalReportViewer : UserControl
    {
        private readonly ReportCanvas canvas;
        private object reportSource;
        private string selectionFormula = "";
        private string viewTimeSelectionFormula = "";
        private RenderedReport shownReport;
        private string shownText = "";

        public CrystalReportViewer()
        {
            canvas = new ReportCanvas { Dock = DockStyle.Fill };
            Controls.Add(canvas);
        }

        /// <summary>The report to show (a ReportDocument); setting it shows it at once.</summary>
        [DefaultValue(null)]
        public object ReportSource
        {
            get => reportSource;
            set
            {
                if (value != null && !(value is ReportDocument))
                    throw new ArgumentException("The viewer shows a ReportDocument, not " + value.GetType().FullName + ".", nameof(value));
                reportSource = value;
                ShowReport();
            }
        }

        /// <summary>Picks the records shown, e.g. {Birds.BandNo} = 'GB-1'; empty shows every record.</summary>
        [DefaultValue("")]
        public string SelectionFormula
        {
            get => selectionFormula;
            set
            {
                selectionFormula = value ?? "";
                if (reportSource != null) ShowReport();
            }
        }

        /// <summary>A further condition, joined to SelectionFormula with "and".</summary>
        [DefaultValue("")]
        public string ViewTimeSelectionFormula
        {
            get => viewTimeSelectionFormula;
            set
            {
                viewTimeSelectionFormula = value ?? "";
                if (reportSource != null) ShowReport();
            }
        }

        /// <summary>Kept for the designer; the stand-in has one view.</summary>
        [DefaultValue(-1)]
        public int ActiveViewIndex { get; set; } = -1;

        /// <summary>What the viewer shows, as plain text (empty with no report).</summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public string ShownText => shownText;

        /// <summary>What the viewer shows, line by line with fonts and colours; null with no report or on an error.</summary>
        [Browsable(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public RenderedReport ShownReport => shownReport;

        /// <summary>Renders the report again (after its data, fonts or colours changed).</summary>
        public void RefreshReport()
        {
            ShowReport();
        }

        private string CombinedSelection()
        {
            string a = selectionFormula.Trim();
            string b = viewTimeSelectionFormula.Trim();
            if (a.Length == 0) return b;
            if (b.Length == 0) return a;
            return a + " and " + b;
        }

        private void ShowReport()
        {
            var report = reportSource as ReportDocument;
            if (report == null)
            {
                shownReport = null;
                shownText = "";
                canvas.SetLines(new List<RenderedLine>());
                return;
            }
            try
            {
                shownReport = report.Render(CombinedSelection());
                shownText = shownReport.ToString();
                canvas.SetLines(shownReport.Lines);
            }
            catch (Exception ex) when (ex is FormatException || ex is InvalidOperationException || ex is ArgumentException)
            {
                shownReport = null;
                shownText = "Report error: " + ex.Message;
                canvas.SetLines(new[] { new RenderedLine(shownText, null, null, Color.DarkRed, Color.Empty) });
            }
        }

        /// <summary>Draws the lines, scrolling when they do not fit.</summary>
        private sealed class ReportCanvas : Panel
        {
            private const int Gap = 8;
            private static readonly Bitmap MeasureSurface = new Bitmap(1, 1);
            private IList<RenderedLine> lines = new List<RenderedLine>();
            private readonly List<SizeF> sizes = new List<SizeF>();

            public ReportCanvas()
            {
                AutoScroll = true;
                DoubleBuffered = true;
                BackColor = Color.White;
                SetStyle(ControlStyles.ResizeRedraw, true);
            }

            public void SetLines(IList<RenderedLine> newLines)
            {
                lines = newLines;
                sizes.Clear();
                float width = 0, height = 0;
                using (var g = Graphics.FromImage(MeasureSurface))
                {
                    foreach (var line in lines)
                    {
                        var size = g.MeasureString(line.Text.Length == 0 ? " " : line.Text, line.Font ?? Font);
                        sizes.Add(size);
                        width = Math.Max(width, size.Width);
                        height += size.Height;
                    }
                }
                AutoScrollMinSize = new Size((int)Math.Ceiling(width) + 2 * Gap, (int)Math.Ceiling(height) + 2 * Gap);
                Invalidate();
            }

            protected override void OnPaint(PaintEventArgs e)
            {
                base.OnPaint(e);
                var g = e.Graphics;
                g.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y);
                float y = Gap;
                for (int i = 0; i < lines.Count && i < sizes.Count; i++)
                {
                    var line = lines[i];
                    var size = sizes[i];
                    if (!line.BackColor.IsEmpty)
                        using (var back = new SolidBrush(line.BackColor))
                            g.FillRectangle(back, Gap, y, size.Width, size.Height);
                    using (var fore = new SolidBrush(line.ForeColor.IsEmpty ? ForeColor : line.ForeColor))
                        g.DrawString(line.Text, line.Font ?? Font, fore, Gap, y);
                    y += size.Height;
                }
            }
        }
    }
}
