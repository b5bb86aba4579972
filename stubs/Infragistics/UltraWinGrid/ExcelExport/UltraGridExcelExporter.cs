// Stand-in for the Infragistics Windows Forms controls: UltraGridExcelExporter writes a grid's visible columns
// and rows to a workbook file.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Security;
using System.Text;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid.ExcelExport
{
    public class UltraGridExcelExporter : Component
    {
        public UltraGridExcelExporter() { }

        public UltraGridExcelExporter(IContainer container) { if (container != null) container.Add(this); }

        /// <summary>Writes the grid (headers, then each row shown) to the file as an Excel workbook.</summary>
        public void Export(UltraGrid grid, string fileName)
        {
            List<DataGridViewColumn> cols = new List<DataGridViewColumn>();
            foreach (DataGridViewColumn c in grid.Columns) if (c.Visible) cols.Add(c);
            cols.Sort((a, b) => a.DisplayIndex.CompareTo(b.DisplayIndex));

            StringBuilder sb = new StringBuilder();
            sb.Append("<?xml version=\"1.0\"?>\n<?mso-application progid=\"Excel.Sheet\"?>\n");
            sb.Append("<Workbook xmlns=\"urn:schemas-microsoft-com:office:spreadsheet\" xmlns:ss=\"urn:schemas-microsoft-com:office:spreadsheet\">\n");
            sb.Append("<Styles><Style ss:ID=\"h\"><Font ss:Bold=\"1\"/></Style><Style ss:ID=\"d\"><NumberFormat ss:Format=\"General Date\"/></Style></Styles>\n");
            sb.Append("<Worksheet ss:Name=\"Sheet1\"><Table>\n<Row>");
            foreach (DataGridViewColumn c in cols)
                sb.Append("<Cell ss:StyleID=\"h\"><Data ss:Type=\"String\">").Append(SecurityElement.Escape(c.HeaderText)).Append("</Data></Cell>");
            sb.Append("</Row>\n");
            foreach (UltraGridRow r in grid.Rows)
            {
                if (r.Hidden) continue;
                sb.Append("<Row>");
                foreach (DataGridViewColumn c in cols)
                {
                    UltraGridColumn gc = grid.ColumnOf(c);
                    object v = gc == null ? null : r.Cells[gc].Value;
                    if (v == null || v is DBNull) sb.Append("<Cell/>");
                    else if (v is DateTime)
                        sb.Append("<Cell ss:StyleID=\"d\"><Data ss:Type=\"DateTime\">").Append(((DateTime)v).ToString("yyyy-MM-ddTHH:mm:ss")).Append("</Data></Cell>");
                    else if (v is byte || v is short || v is int || v is long || v is float || v is double || v is decimal)
                        sb.Append("<Cell><Data ss:Type=\"Number\">").Append(Convert.ToString(v, System.Globalization.CultureInfo.InvariantCulture)).Append("</Data></Cell>");
                    else if (v is bool)
                        sb.Append("<Cell><Data ss:Type=\"Boolean\">").Append((bool)v ? "1" : "0").Append("</Data></Cell>");
                    else
                        sb.Append("<Cell><Data ss:Type=\"String\">").Append(SecurityElement.Escape(r.Cells[gc].Text)).Append("</Data></Cell>");
                }
                sb.Append("</Row>\n");
            }
            sb.Append("</Table></Worksheet>\n</Workbook>\n");
            File.WriteAllText(fileName, sb.ToString(), new UTF8Encoding(false));
        }
    }
}
