// Stand-in for the Excel automation server (no COM here): Mono's CreateObject("Excel.Application")
// makes this class through its ProgId. It has the members the program calls late-bound
// (Workbooks.Add, Worksheets(n), Cells(row, column).Value, SaveAs, DisplayAlerts, Quit) and writes the workbook
// with NPOI: .xls as BIFF8, .xlsx as Office Open XML.
using System;
using System.Collections.Generic;
using System.IO;
using System.Runtime.InteropServices;
using NPOI.HSSF.UserModel;
using NPOI.SS.UserModel;
using NPOI.XSSF.UserModel;

namespace ExcelAutomation
{
    [ProgId("Excel.Application")]
    public class Application
    {
        public Workbooks Workbooks { get; } = new Workbooks();

        /// <summary>Kept as set; this stand-in never asks the user anything.</summary>
        public bool DisplayAlerts { get; set; } = true;

        /// <summary>Closes the open workbooks without saving them.</summary>
        public void Quit()
        {
            Workbooks.Close();
        }
    }

    public class Workbooks
    {
        private readonly List<Workbook> _open = new List<Workbook>();

        /// <summary>A new workbook with one empty sheet.</summary>
        public Workbook Add()
        {
            var workbook = new Workbook();
            _open.Add(workbook);
            return workbook;
        }

        internal void Close()
        {
            _open.Clear();
        }
    }

    /// <summary>A workbook kept as cells until SaveAs picks the file format from the extension.</summary>
    public class Workbook
    {
        private readonly List<Worksheet> _sheets = new List<Worksheet> { new Worksheet("Hoja1") };

        /// <summary>The sheet at a 1-based index.</summary>
        public Worksheet Worksheets(int index)
        {
            return _sheets[index - 1];
        }

        /// <summary>Writes the workbook: .xlsx as Office Open XML, any other name as an Excel 97-2003 (.xls) file.</summary>
        public void SaveAs(string filename)
        {
            IWorkbook book = string.Equals(Path.GetExtension(filename), ".xlsx", StringComparison.OrdinalIgnoreCase)
                ? (IWorkbook)new XSSFWorkbook() : new HSSFWorkbook();
            ICellStyle dateStyle = book.CreateCellStyle();
            dateStyle.DataFormat = book.CreateDataFormat().GetFormat("dd/mm/yyyy hh:mm");
            foreach (var sheet in _sheets)
            {
                ISheet target = book.CreateSheet(sheet.Name);
                foreach (var cell in sheet.Cells())
                {
                    IRow row = target.GetRow(cell.Row - 1) ?? target.CreateRow(cell.Row - 1);
                    ICell c = row.CreateCell(cell.Column - 1);
                    object value = cell.Value;
                    if (value is string) c.SetCellValue((string)value);
                    else if (value is bool) c.SetCellValue((bool)value);
                    else if (value is DateTime) { c.SetCellValue((DateTime)value); c.CellStyle = dateStyle; }
                    else if (value is IConvertible && IsNumber(value)) c.SetCellValue(Convert.ToDouble(value));
                    else c.SetCellValue(Convert.ToString(value));
                }
            }
            using (var stream = new FileStream(filename, FileMode.Create, FileAccess.Write))
            {
                book.Write(stream);
            }
        }

        private static bool IsNumber(object value)
        {
            switch (Type.GetTypeCode(value.GetType()))
            {
                case TypeCode.Byte: case TypeCode.SByte: case TypeCode.Int16: case TypeCode.UInt16:
                case TypeCode.Int32: case TypeCode.UInt32: case TypeCode.Int64: case TypeCode.UInt64:
                case TypeCode.Single: case TypeCode.Double: case TypeCode.Decimal:
                    return true;
                default:
                    return false;
            }
        }
    }

    public class Worksheet
    {
        private readonly SortedDictionary<long, Range> _cells = new SortedDictionary<long, Range>();

        internal Worksheet(string name)
        {
            Name = name;
        }

        public string Name { get; set; }

        /// <summary>The cell at a 1-based row and column.</summary>
        public Range Cells(int row, int column)
        {
            if (row < 1 || column < 1) throw new ArgumentOutOfRangeException(row < 1 ? nameof(row) : nameof(column));
            long key = (long)row << 16 | (uint)column;
            Range cell;
            if (!_cells.TryGetValue(key, out cell)) _cells[key] = cell = new Range(row, column);
            return cell;
        }

        /// <summary>The cells that hold a value, row by row.</summary>
        internal IEnumerable<Range> Cells()
        {
            foreach (var cell in _cells.Values)
                if (cell.Value != null && !(cell.Value is DBNull)) yield return cell;
        }
    }

    /// <summary>One cell.</summary>
    public class Range
    {
        internal Range(int row, int column)
        {
            Row = row;
            Column = column;
        }

        public int Row { get; }
        public int Column { get; }
        public object Value { get; set; }
    }
}
