// Stand-in for the Infragistics Windows Forms controls: UltraGridExcelExporter writes a grid's visible columns
// (in their order, with their captions) and its shown rows to an Excel 97-2003 workbook (.xls), through NPOI
// (a served package).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Windows.Forms;
using NPOI.HSSF.UserModel;
using NPOI.SS.UserModel;

namespace Infragistics.Win.UltraWinGrid.ExcelExport
{
    public class UltraGridExcelExporter : Component
    {
        public UltraGridExcelExporter() { }

        public UltraGridExcelExporter(IContainer container) { if (container != null) container.Add(this); }

        public void Export(UltraGrid grid, string fileName)
        {
            List<DataGridViewColumn> cols = new List<DataGridViewColumn>();
            foreach (DataGridViewColumn c in grid.Columns) if (c.Visible) cols.Add(c);
            cols.Sort((a, b) => a.DisplayIndex.CompareTo(b.DisplayIndex));

            IWorkbook book = new HSSFWorkbook();
            ISheet sheet = book.CreateSheet(string.IsNullOrEmpty(grid.DisplayLayout.Bands[0].Key) ? "Sheet1" : grid.DisplayLayout.Bands[0].Key);
            IFont bold = book.CreateFont();
            bold.Boldweight = (short)FontBoldWeight.Bold;
            ICellStyle header = book.CreateCellStyle();
            header.SetFont(bold);
            ICellStyle date = book.CreateCellStyle();
            date.DataFormat = book.CreateDataFormat().GetFormat("dd/mm/yyyy hh:mm");

            IRow head = sheet.CreateRow(0);
            for (int i = 0; i < cols.Count; i++)
            {
                ICell cell = head.CreateCell(i);
                cell.SetCellValue(cols[i].HeaderText);
                cell.CellStyle = header;
            }
            int r = 1;
            foreach (UltraGridRow row in grid.Rows)
            {
                if (row.Hidden) continue;
                IRow line = sheet.CreateRow(r++);
                for (int i = 0; i < cols.Count; i++)
                {
                    UltraGridColumn gc = grid.ColumnOf(cols[i]);
                    if (gc == null) continue;
                    object v = row.Cells[gc].Value;
                    if (v == null || v is DBNull) continue;
                    ICell cell = line.CreateCell(i);
                    if (v is DateTime) { cell.SetCellValue((DateTime)v); cell.CellStyle = date; }
                    else if (v is bool) cell.SetCellValue((bool)v);
                    else if (v is byte || v is short || v is int || v is long || v is float || v is double || v is decimal)
                        cell.SetCellValue(Convert.ToDouble(v));
                    else cell.SetCellValue(row.Cells[gc].Text);
                }
            }
            for (int i = 0; i < cols.Count; i++) sheet.SetColumnWidth(i, Math.Min(255, Math.Max(8, cols[i].Width / 7)) * 256);
            using (FileStream fs = new FileStream(fileName, FileMode.Create, FileAccess.Write))
                book.Write(fs);
        }
    }
}
