// Stands in for the report renderer's ReportDocument and ReportClass
// (CrystalDecisions.CrystalReports.Engine). A report's layout is a subclass that overrides
// DefineLayout and calls AddFormula, AddText, AddField and AddBox and sets DetailTable. The
// layout is built on first use; Close (and Dispose) drop it with the data source, the formula
// texts and every font and colour set, so the same instance can be used again afresh.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Text;
using CrystalDecisions.Shared;

namespace CrystalDecisions.CrystalReports.Engine
{
    public class ReportDocument : Component
    {
        private static readonly Encoding Utf8NoMark = new UTF8Encoding(false);

        private bool built;
        private bool building;
        private string detailTable;
        private ReportObjects objects;
        private FormulaFieldDefinitions formulas;
        private ReportDefinition reportDefinition;
        private DataDefinition dataDefinition;
        private object dataSource;

        /// <summary>The report's objects (the layout is built on first use).</summary>
        public ReportDefinition ReportDefinition
        {
            get { EnsureLayout(); return reportDefinition; }
        }

        /// <summary>The report's formula fields (the layout is built on first use).</summary>
        public DataDefinition DataDefinition
        {
            get { EnsureLayout(); return dataDefinition; }
        }

        /// <summary>The table whose rows are the report's records; set in DefineLayout.</summary>
        public string DetailTable
        {
            get { EnsureLayout(); return detailTable; }
            protected set
            {
                RequireBuilding(nameof(DetailTable));
                detailTable = value;
            }
        }

        /// <summary>Picks the records exported, e.g. {Birds.BandNo} = 'GB-1'; empty exports every record.</summary>
        public string RecordSelectionFormula { get; set; } = "";

        /// <summary>Overridden by a report's layout class to add its objects and formula fields.</summary>
        protected virtual void DefineLayout() { }

        protected FormulaFieldDefinition AddFormula(string name)
        {
            RequireBuilding(nameof(AddFormula));
            var formula = new FormulaFieldDefinition(name);
            formulas.Add(formula);
            return formula;
        }

        protected TextObject AddText(string name, string text)
        {
            RequireBuilding(nameof(AddText));
            var item = new TextObject(name, text);
            objects.Add(item);
            return item;
        }

        /// <summary>Adds a field bound to "Table.Field".</summary>
        protected FieldObject AddField(string name, string tableDotField)
        {
            RequireBuilding(nameof(AddField));
            string bound = (tableDotField ?? "").Trim().TrimStart('{').TrimEnd('}');
            int dot = bound.IndexOf('.');
            if (dot <= 0 || dot == bound.Length - 1)
                throw new ArgumentException("Field '" + name + "' must be bound as \"Table.Field\", not \"" + tableDotField + "\".", nameof(tableDotField));
            var item = new FieldObject(name, bound.Substring(0, dot).Trim(), bound.Substring(dot + 1).Trim());
            objects.Add(item);
            return item;
        }

        protected BoxObject AddBox(string name)
        {
            RequireBuilding(nameof(AddBox));
            var item = new BoxObject(name);
            objects.Add(item);
            return item;
        }

        /// <summary>Gives the report its data: a DataSet (tables found by name) or a DataTable.</summary>
        public void SetDataSource(object dataSource)
        {
            if (dataSource == null) throw new ArgumentNullException(nameof(dataSource));
            if (!(dataSource is DataSet) && !(dataSource is DataTable))
                throw new ArgumentException("The report's data source must be a DataSet or a DataTable, not " + dataSource.GetType().FullName + ".", nameof(dataSource));
            EnsureLayout();
            this.dataSource = dataSource;
        }

        /// <summary>Drops the layout, the data source, the formula texts, the record selection and every font and colour set.</summary>
        public void Close()
        {
            Reset();
        }

        protected override void Dispose(bool disposing)
        {
            Reset();
            base.Dispose(disposing);
        }

        /// <summary>Writes the report's plain text (UTF-8), the records RecordSelectionFormula picks, whatever the format.</summary>
        public void ExportToDisk(ExportFormatType formatType, string fileName)
        {
            if (string.IsNullOrEmpty(fileName)) throw new ArgumentException("A file name is needed.", nameof(fileName));
            File.WriteAllText(fileName, RenderText(RecordSelectionFormula), Utf8NoMark);
        }

        /// <summary>The report's plain text (UTF-8), the records RecordSelectionFormula picks, whatever the format, from position 0.</summary>
        public Stream ExportToStream(ExportFormatType formatType)
        {
            return new MemoryStream(Utf8NoMark.GetBytes(RenderText(RecordSelectionFormula)), false);
        }

        /// <summary>The report as plain text for the records the selection formula picks.</summary>
        public string RenderText(string selectionFormula)
        {
            return Render(selectionFormula).ToString();
        }

        /// <summary>
        /// Renders the report: a title line, the formula fields (name and value), then for each
        /// record of the detail table that the selection formula picks, one line per object with
        /// its value, font and colours; "(no records)" when none is picked.
        /// </summary>
        public RenderedReport Render(string selectionFormula)
        {
            EnsureLayout();
            var selection = SelectionFormula.Parse(selectionFormula);
            var lines = new List<RenderedLine>();
            lines.Add(new RenderedLine(GetType().Name, null, null, Color.Black, Color.Empty));

            if (formulas.Count > 0)
            {
                lines.Add(new RenderedLine("Formula fields", null, null, Color.Black, Color.Empty));
                foreach (var formula in formulas)
                    lines.Add(new RenderedLine("  " + formula.Name + ": " + formula.Evaluate(), formula.Name, null, Color.Black, Color.Empty));
            }

            var records = new List<DataRow>();
            DataTable detail = string.IsNullOrEmpty(detailTable) ? null : FindTable(detailTable, true);
            if (detail != null)
            {
                selection.CheckAgainst(detail);
                foreach (DataRow row in LiveRows(detail))
                    if (selection.Matches(row)) records.Add(row);
            }

            if (records.Count == 0)
            {
                lines.Add(new RenderedLine("(no records)", null, null, Color.Black, Color.Empty));
            }
            else
            {
                for (int i = 0; i < records.Count; i++)
                {
                    lines.Add(new RenderedLine("Record " + (i + 1) + " of " + records.Count, null, null, Color.Black, Color.Empty));
                    foreach (var item in objects)
                        lines.Add(RenderObject(item, records[i], detail));
                }
            }
            return new RenderedReport(lines, records.Count);
        }

        private RenderedLine RenderObject(ReportObject item, DataRow record, DataTable detail)
        {
            string prefix = "  " + item.Name + ": ";
            switch (item)
            {
                case TextObject text:
                    return new RenderedLine(prefix + text.Text, item.Name, text.Font, text.Color, Color.Empty);
                case FieldObject field:
                    return new RenderedLine(prefix + FieldValue(field, record, detail), item.Name, field.Font, field.Color, field.Border.BackgroundColor);
                case BoxObject box:
                    return new RenderedLine(prefix + "[box]", item.Name, null, Color.Black, box.FillColor);
                default:
                    return new RenderedLine(prefix, item.Name, null, Color.Black, Color.Empty);
            }
        }

        /// <summary>
        /// A field of the detail table shows the record's value; a field of another table shows
        /// that table's first row (blank when the table is missing or empty).
        /// </summary>
        private string FieldValue(FieldObject field, DataRow record, DataTable detail)
        {
            DataTable table;
            DataRow row = null;
            if (string.Equals(field.TableName, detail.TableName, StringComparison.OrdinalIgnoreCase)
                || string.Equals(field.TableName, detailTable, StringComparison.OrdinalIgnoreCase))
            {
                table = detail;
                row = record;
            }
            else
            {
                table = FindTable(field.TableName, false);
                if (table == null) return "";
                foreach (DataRow first in LiveRows(table)) { row = first; break; }
            }
            if (!table.Columns.Contains(field.FieldName))
                throw new InvalidOperationException("Report field '" + field.Name + "' is bound to " + field.DataSource +
                                                    ", but table '" + table.TableName + "' has no field '" + field.FieldName + "'.");
            return row == null ? "" : FormatValue(row[field.FieldName]);
        }

        private static string FormatValue(object value)
        {
            switch (value)
            {
                case null:
                case DBNull _:
                    return "";
                case DateTime date:
                    return date.ToShortDateString();
                case byte[] bytes:
                    return "[picture, " + bytes.Length + " bytes]";
                default:
                    return Convert.ToString(value, CultureInfo.CurrentCulture);
            }
        }

        private static IEnumerable<DataRow> LiveRows(DataTable table)
        {
            foreach (DataRow row in table.Rows)
                if (row.RowState != DataRowState.Deleted && row.RowState != DataRowState.Detached)
                    yield return row;
        }

        /// <summary>
        /// A table of the data source by name. A DataTable given alone serves its own name, and
        /// serves as the detail table too when that is asked for under another name.
        /// </summary>
        private DataTable FindTable(string name, bool isDetail)
        {
            switch (dataSource)
            {
                case DataSet set:
                    return set.Tables.Contains(name) ? set.Tables[name] : null;
                case DataTable table:
                    if (string.Equals(table.TableName, name, StringComparison.OrdinalIgnoreCase) || isDetail) return table;
                    return null;
                default:
                    return null;
            }
        }

        private void EnsureLayout()
        {
            if (built || building) return;
            building = true;
            try
            {
                objects = new ReportObjects();
                formulas = new FormulaFieldDefinitions();
                reportDefinition = new ReportDefinition(objects);
                dataDefinition = new DataDefinition(formulas);
                detailTable = null;
                DefineLayout();
                built = true;
            }
            finally
            {
                building = false;
            }
        }

        private void RequireBuilding(string member)
        {
            if (!building)
                throw new InvalidOperationException(member + " belongs in DefineLayout, which builds the report's layout.");
        }

        private void Reset()
        {
            built = false;
            objects = null;
            formulas = null;
            reportDefinition = null;
            dataDefinition = null;
            detailTable = null;
            dataSource = null;
            RecordSelectionFormula = "";
        }
    }

    /// <summary>The base of a report's layout class.</summary>
    public class ReportClass : ReportDocument
    {
    }
}
