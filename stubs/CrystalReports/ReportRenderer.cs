// Stand-in for Crystal Reports: writes what a report was given (its parameter values and the
// tables that hold rows) as plain text, comma-separated values or an HTML page. The viewer's
// header, ExportToDisk/ExportToStream and PrintToPrinter use it.
using System;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Net;
using System.Text;
using CrystalDecisions.Shared;

namespace CrystalDecisions.CrystalReports.Engine
{
    internal static class ReportRenderer
    {
        internal static byte[] Export(ReportDocument report, ExportFormatType format)
        {
            string text;
            switch (format)
            {
                case ExportFormatType.Text: text = Text(report); break;
                case ExportFormatType.CharacterSeparatedValues: text = Csv(report); break;
                case ExportFormatType.HTML40: text = Html(report); break;
                default: throw new NotSupportedException("Export format " + format);
            }
            return new UTF8Encoding(true).GetPreamble().Concat(Encoding.UTF8.GetBytes(text)).ToArray();
        }

        internal static string Cell(object value)
        {
            if (value == null || value is DBNull) return "";
            if (value is byte[] bytes) return "[imagen, " + bytes.Length + " bytes]";
            return Convert.ToString(value, CultureInfo.CurrentCulture);
        }

        static string OneLine(object value) => Cell(value).Replace("\r\n", " ").Replace('\n', ' ').Replace('\r', ' ');

        /// <summary>The title, the paper asked for and the parameter values, one per line.</summary>
        internal static string Header(ReportDocument report)
        {
            var sb = new StringBuilder(report.Title).Append("\r\n");
            PrintOptions po = report.PrintOptions;
            if (po.PaperSize != PaperSize.DefaultPaperSize || po.PaperOrientation != PaperOrientation.DefaultPaperOrientation)
                sb.Append("Papel: ").Append(po.PaperSize).Append(", ").Append(po.PaperOrientation).Append("\r\n");
            foreach (ParameterFieldDefinition p in report.DataDefinition.ParameterFields)
                sb.Append(p.Name).Append(": ").Append(OneLine(p.Value)).Append("\r\n");
            if (!report.ShownTables().Any()) sb.Append("(sin datos)\r\n");
            return sb.ToString();
        }

        internal static string Text(ReportDocument report)
        {
            var sb = new StringBuilder(Header(report));
            foreach (KeyValuePair<string, DataTable> shown in report.ShownTables())
            {
                DataTable t = shown.Value;
                var rows = new List<string[]>();
                rows.Add(t.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToArray());
                foreach (DataRow r in t.Rows) rows.Add(r.ItemArray.Select(OneLine).ToArray());
                int[] width = Enumerable.Range(0, t.Columns.Count).Select(i => rows.Max(x => x[i].Length)).ToArray();
                sb.Append("\r\n").Append(shown.Key).Append("\r\n");
                for (int n = 0; n < rows.Count; n++)
                {
                    sb.Append(string.Join("  ", rows[n].Select((v, i) => v.PadRight(width[i]))).TrimEnd()).Append("\r\n");
                    if (n == 0) sb.Append(string.Join("  ", width.Select(w => new string('-', w)))).Append("\r\n");
                }
            }
            return sb.ToString();
        }

        static string CsvField(string s) =>
            s.IndexOfAny(new[] { ',', '"', '\r', '\n' }) >= 0 ? "\"" + s.Replace("\"", "\"\"") + "\"" : s;

        static string CsvLine(IEnumerable<string> fields) => string.Join(",", fields.Select(CsvField)) + "\r\n";

        /// <summary>The parameters as name,value lines, then each table under its name.</summary>
        internal static string Csv(ReportDocument report)
        {
            var sb = new StringBuilder(CsvLine(new[] { report.Title }));
            foreach (ParameterFieldDefinition p in report.DataDefinition.ParameterFields)
                sb.Append(CsvLine(new[] { p.Name, Cell(p.Value) }));
            foreach (KeyValuePair<string, DataTable> shown in report.ShownTables())
            {
                sb.Append("\r\n").Append(CsvLine(new[] { shown.Key }));
                sb.Append(CsvLine(shown.Value.Columns.Cast<DataColumn>().Select(c => c.ColumnName)));
                foreach (DataRow r in shown.Value.Rows) sb.Append(CsvLine(r.ItemArray.Select(Cell)));
            }
            return sb.ToString();
        }

        static string H(object value) => WebUtility.HtmlEncode(Cell(value)).Replace("\n", "<br>");

        internal static string Html(ReportDocument report)
        {
            var sb = new StringBuilder("<!DOCTYPE html>\n<html><head><meta charset=\"utf-8\"><title>")
                .Append(H(report.Title)).Append("</title></head><body>\n<h1>").Append(H(report.Title)).Append("</h1>\n");
            if (report.DataDefinition.ParameterFields.Count > 0)
            {
                sb.Append("<table border=\"1\">\n");
                foreach (ParameterFieldDefinition p in report.DataDefinition.ParameterFields)
                    sb.Append("<tr><th>").Append(H(p.Name)).Append("</th><td>").Append(H(p.Value)).Append("</td></tr>\n");
                sb.Append("</table>\n");
            }
            foreach (KeyValuePair<string, DataTable> shown in report.ShownTables())
            {
                sb.Append("<h2>").Append(H(shown.Key)).Append("</h2>\n<table border=\"1\">\n<tr>");
                foreach (DataColumn c in shown.Value.Columns) sb.Append("<th>").Append(H(c.ColumnName)).Append("</th>");
                sb.Append("</tr>\n");
                foreach (DataRow r in shown.Value.Rows)
                    sb.Append("<tr>").Append(string.Concat(r.ItemArray.Select(v => "<td>" + H(v) + "</td>"))).Append("</tr>\n");
                sb.Append("</table>\n");
            }
            return sb.Append("</body></html>\n").ToString();
        }
    }
}
