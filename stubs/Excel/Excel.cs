// Stand-in for Microsoft.Office.Interop.Excel (Excel's automation interop): only the members that
// FensaVex's clock-file handler calls (Application, Workbooks.Open, Workbook.Worksheets and Close,
// Worksheet.Cells, Range.Value and Text, Application.Quit). It reads the workbook through ClosedXML
// instead of a running Excel; rows and columns count from 1 as in Excel.
using System;
using ClosedXML.Excel;

namespace Microsoft.Office.Interop.Excel
{
    public class Application
    {
        public Workbooks Workbooks { get; } = new Workbooks();

        /// <summary>Closes every workbook still open.</summary>
        public void Quit()
        {
            Workbooks.CloseAll();
        }
    }

    public class Workbooks
    {
        private readonly System.Collections.Generic.List<Workbook> open = new System.Collections.Generic.List<Workbook>();

        /// <summary>Opens the .xlsx file; a file that is not a workbook throws, as Excel's Open does.</summary>
        public Workbook Open(string Filename)
        {
            XLWorkbook book;
            try
            {
                book = new XLWorkbook(Filename);
            }
            catch (Exception ex) when (!(ex is System.IO.FileNotFoundException))
            {
                throw new System.Runtime.InteropServices.COMException("'" + Filename + "' is not a workbook Excel can open: " + ex.Message, ex);
            }
            var workbook = new Workbook(book, this);
            open.Add(workbook);
            return workbook;
        }

        internal void Closed(Workbook workbook)
        {
            open.Remove(workbook);
        }

        internal void CloseAll()
        {
            foreach (var workbook in open.ToArray()) workbook.Close();
        }
    }

    public class Workbook
    {
        private readonly XLWorkbook book;
        private readonly Workbooks owner;

        internal Workbook(XLWorkbook book, Workbooks owner)
        {
            this.book = book;
            this.owner = owner;
            Worksheets = new Sheets(book);
        }

        public Sheets Worksheets { get; }

        /// <summary>Closes the workbook without saving (the stand-in only reads).</summary>
        public void Close(object SaveChanges = null)
        {
            book.Dispose();
            owner.Closed(this);
        }
    }

    public class Sheets
    {
        private readonly XLWorkbook book;

        internal Sheets(XLWorkbook book)
        {
            this.book = book;
        }

        public int Count => book.Worksheets.Count;

        /// <summary>A sheet by its position (from 1) or its name.</summary>
        public Worksheet this[object Index]
        {
            get
            {
                IXLWorksheet sheet;
                if (Index is string name)
                    sheet = book.Worksheet(name);
                else
                    sheet = book.Worksheet(Convert.ToInt32(Index));
                return new Worksheet(sheet);
            }
        }
    }

    public class Worksheet
    {
        private readonly IXLWorksheet sheet;

        internal Worksheet(IXLWorksheet sheet)
        {
            this.sheet = sheet;
            Cells = new Range(sheet, null);
        }

        public string Name => sheet.Name;

        /// <summary>All the sheet's cells: Cells(row, column) is one cell.</summary>
        public Range Cells { get; }
    }

    public class Range
    {
        private readonly IXLWorksheet sheet;
        private readonly IXLCell cell;

        internal Range(IXLWorksheet sheet, IXLCell cell)
        {
            this.sheet = sheet;
            this.cell = cell;
        }

        /// <summary>The cell at row and column (from 1).</summary>
        public Range this[object RowIndex, object ColumnIndex]
        {
            get { return new Range(sheet, sheet.Cell(Convert.ToInt32(RowIndex), Convert.ToInt32(ColumnIndex))); }
        }

        /// <summary>
        /// The cell's value as Excel gives it: Nothing for an empty cell, a Double for a number, a
        /// Date for a date, a Boolean, or a String.
        /// </summary>
        public object Value
        {
            get
            {
                var value = One().Value;
                switch (value.Type)
                {
                    case XLDataType.Blank: return null;
                    case XLDataType.Boolean: return value.GetBoolean();
                    case XLDataType.Number: return value.GetNumber();
                    case XLDataType.DateTime: return value.GetDateTime();
                    case XLDataType.TimeSpan: return value.GetTimeSpan().TotalDays;
                    case XLDataType.Error: return value.GetError().ToString();
                    default: return value.GetText();
                }
            }
        }

        /// <summary>The cell's value as the sheet shows it, with its number format.</summary>
        public string Text => One().GetFormattedString();

        private IXLCell One()
        {
            if (cell == null) throw new InvalidOperationException("Cells is the whole sheet: take one cell with Cells(row, column).");
            return cell;
        }
    }
}
