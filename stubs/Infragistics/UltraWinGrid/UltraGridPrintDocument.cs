// Stand-in for the Infragistics Windows Forms controls: prints a grid's visible columns and rows as a table.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    public class UltraGridPrintDocument : PrintDocument
    {
        private int nextRow;

        public UltraGridPrintDocument() { }

        public UltraGridPrintDocument(IContainer container) { if (container != null) container.Add(this); }

        public UltraGrid Grid { get; set; }

        protected override void OnBeginPrint(PrintEventArgs e)
        {
            nextRow = 0;
            base.OnBeginPrint(e);
        }

        protected override void OnPrintPage(PrintPageEventArgs e)
        {
            base.OnPrintPage(e);
            if (Grid == null) { e.HasMorePages = false; return; }
            List<DataGridViewColumn> cols = new List<DataGridViewColumn>();
            foreach (DataGridViewColumn c in Grid.Columns) if (c.Visible) cols.Add(c);
            cols.Sort((a, b) => a.DisplayIndex.CompareTo(b.DisplayIndex));
            Rectangle m = e.MarginBounds;
            int total = 0;
            foreach (DataGridViewColumn c in cols) total += c.Width;
            float scale = total > m.Width ? (float)m.Width / total : 1f;
            using (Font font = new Font(Grid.Font.FontFamily, Grid.Font.SizeInPoints * Math.Max(scale, 0.6f)))
            using (Font bold = new Font(font, FontStyle.Bold))
            {
                float lineH = font.GetHeight(e.Graphics) + 4;
                float y = m.Top;
                e.Graphics.DrawString(DocumentName, bold, Brushes.Black, m.Left, y);
                y += lineH * 1.5f;
                DrawLine(e.Graphics, cols, scale, m.Left, y, bold, c => c.HeaderText);
                y += lineH;
                e.Graphics.DrawLine(Pens.Black, m.Left, y - 2, m.Left + total * scale, y - 2);
                RowsCollection rows = Grid.Rows;
                while (nextRow < rows.Count && y + lineH <= m.Bottom)
                {
                    UltraGridRow r = rows[nextRow++];
                    if (r.Hidden) continue;
                    DrawLine(e.Graphics, cols, scale, m.Left, y, font, c =>
                    {
                        UltraGridColumn gc = Grid.ColumnOf(c);
                        return gc == null ? "" : r.Cells[gc].Text;
                    });
                    y += lineH;
                }
                e.HasMorePages = nextRow < rows.Count;
            }
        }

        private static void DrawLine(Graphics g, List<DataGridViewColumn> cols, float scale, float x, float y, Font f, Func<DataGridViewColumn, string> text)
        {
            foreach (DataGridViewColumn c in cols)
            {
                RectangleF r = new RectangleF(x, y, c.Width * scale - 2, f.GetHeight(g) + 2);
                g.DrawString(text(c), f, Brushes.Black, r);
                x += c.Width * scale;
            }
        }
    }
}
