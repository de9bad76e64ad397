// Stands in for Excel's interop (Microsoft.Office.Interop.Excel): only what the configuration export calls, handed on to NPOI (HSSF, .xls).
using System;
using System.IO;
using NPOI.HSSF.UserModel;
using NPOI.SS.UserModel;
using NPOI.SS.Util;

namespace Microsoft.Office.Interop.Excel
{
    public interface Application
    {
        Workbooks Workbooks { get; }
        void Quit();
    }

    public class ApplicationClass : Application
    {
        public Workbooks Workbooks { get; } = new Workbooks();

        // No process stands behind this stand-in: each workbook is let go by its own Close.
        public void Quit()
        {
        }
    }

    public class Workbooks
    {
        public Workbook Open(string Filename)
        {
            return new Workbook(Filename);
        }
    }

    public class Workbook
    {
        private readonly string path;
        private HSSFWorkbook book;

        internal Workbook(string path)
        {
            this.path = path;
            using (FileStream fs = File.OpenRead(path)) book = new HSSFWorkbook(fs);
        }

        // Excel counts sheets from 1.
        public Worksheet Sheets(int Index)
        {
            return new Worksheet(book.GetSheetAt(Index - 1));
        }

        public void Save()
        {
            using (FileStream fs = File.Create(path)) book.Write(fs);
        }

        // Changes not saved before are dropped (the callers save first or pass SaveChanges False).
        public void Close(bool SaveChanges = false)
        {
            book.Close();
            book = null;
        }
    }

    public class Worksheet
    {
        private readonly ISheet sheet;

        internal Worksheet(ISheet sheet)
        {
            this.sheet = sheet;
        }

        // The whole sheet; Cells(row, col) goes through the Range indexer.
        public Range Cells
        {
            get { return new Range(sheet, 0, 0, 65535, 255); }
        }

        // An address such as "A3:E17" (Excel ignores the blank in "A267 :D300").
        public Range Range(string Cell1)
        {
            CellRangeAddress a = CellRangeAddress.ValueOf(Cell1.Replace(" ", ""));
            return new Range(sheet, a.FirstRow, a.FirstColumn, a.LastRow, a.LastColumn);
        }
    }

    public class Range
    {
        private readonly ISheet sheet;
        private readonly int row1, col1, row2, col2;

        internal Range(ISheet sheet, int row1, int col1, int row2, int col2)
        {
            this.sheet = sheet;
            this.row1 = row1;
            this.col1 = col1;
            this.row2 = row2;
            this.col2 = col2;
        }

        // Cells(row, col), counted from 1 like Excel.
        public object this[object RowIndex, object ColumnIndex]
        {
            get
            {
                ICell cell = sheet.GetRow(row1 + Convert.ToInt32(RowIndex) - 1)?.GetCell(col1 + Convert.ToInt32(ColumnIndex) - 1);
                if (cell == null || cell.CellType == CellType.Blank) return null;
                return cell.CellType == CellType.Numeric ? (object)cell.NumericCellValue : cell.StringCellValue;
            }
            set { Put(row1 + Convert.ToInt32(RowIndex) - 1, col1 + Convert.ToInt32(ColumnIndex) - 1, value); }
        }

        // Writes the same value into every cell of the range.
        public object Value
        {
            set
            {
                for (int r = row1; r <= row2; r++)
                    for (int c = col1; c <= col2; c++) Put(r, c, value);
            }
        }

        // Removes the rows of the range and moves the rows below up (the sheet's layout spans columns A to E only).
        public void Delete()
        {
            int last = sheet.LastRowNum;
            for (int r = row1; r <= row2; r++)
            {
                IRow row = sheet.GetRow(r);
                if (row != null) sheet.RemoveRow(row);
            }
            if (row2 < last) sheet.ShiftRows(row2 + 1, last, row1 - row2 - 1);
        }

        // Text stays text, numbers become numeric cells, an empty value empties the cell.
        private void Put(int r, int c, object value)
        {
            IRow row = sheet.GetRow(r) ?? sheet.CreateRow(r);
            ICell cell = row.GetCell(c) ?? row.CreateCell(c);
            if (value == null || value as string == "") cell.SetBlank();
            else if (value is string) cell.SetCellValue((string)value);
            else cell.SetCellValue(Convert.ToDouble(value));
        }
    }
}
