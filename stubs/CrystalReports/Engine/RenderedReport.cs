// Stands in for the report renderer's output: a report rendered plainly, one line per formula
// field and per object of each selected record, each line with the font and colours set on its
// object. ReportDocument.Render makes it; the viewer draws it; ToString gives the plain text.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Drawing;

namespace CrystalDecisions.CrystalReports.Engine
{
    /// <summary>One line of a rendered report.</summary>
    public sealed class RenderedLine
    {
        internal RenderedLine(string text, string objectName, Font font, Color foreColor, Color backColor)
        {
            Text = text;
            ObjectName = objectName;
            Font = font;
            ForeColor = foreColor;
            BackColor = backColor;
        }

        /// <summary>The line as shown, e.g. "  BandNo1: GB-21-1234".</summary>
        public string Text { get; }

        /// <summary>The report object or formula field the line shows, or null for a heading.</summary>
        public string ObjectName { get; }

        /// <summary>The font applied to the object, or null for the viewer's own font.</summary>
        public Font Font { get; }

        public Color ForeColor { get; }

        /// <summary>The object's background (a field's Border.BackgroundColor, a box's FillColor); Color.Empty for none.</summary>
        public Color BackColor { get; }

        public override string ToString() => Text;
    }

    /// <summary>A report rendered for one selection formula.</summary>
    public sealed class RenderedReport
    {
        internal RenderedReport(IList<RenderedLine> lines, int recordCount)
        {
            Lines = new ReadOnlyCollection<RenderedLine>(lines);
            RecordCount = recordCount;
        }

        public ReadOnlyCollection<RenderedLine> Lines { get; }

        /// <summary>How many records of the detail table the selection formula picked.</summary>
        public int RecordCount { get; }

        /// <summary>The lines joined with Environment.NewLine.</summary>
        public override string ToString()
        {
            var texts = new string[Lines.Count];
            for (int i = 0; i < texts.Length; i++) texts[i] = Lines[i].Text;
            return string.Join(Environment.NewLine, texts);
        }
    }
}
