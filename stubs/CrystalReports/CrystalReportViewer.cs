// Stand-in for Crystal Reports (CrystalDecisions.Windows.Forms.CrystalReportViewer). It renders no
// layout: it shows the report's title and parameter values as text and each table the code gave the
// report (and its subreports) as a grid in its own tab, with Imprimir and Exportar buttons.
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;
using CrystalDecisions.ReportSource;
using CrystalDecisions.Shared;

namespace CrystalDecisions.Windows.Forms
{
    public class CrystalReportViewer : UserControl
    {
        readonly ToolStrip toolStrip = new ToolStrip { GripStyle = ToolStripGripStyle.Hidden };
        readonly TextBox header = new TextBox { Dock = DockStyle.Top, Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Vertical };
        readonly TabControl tabs = new TabControl { Dock = DockStyle.Fill };
        object reportSource;
        ReportDocument report;

        public CrystalReportViewer()
        {
            toolStrip.Items.Add("Imprimir", null, (s, e) => Imprimir());
            toolStrip.Items.Add("Exportar...", null, (s, e) => Exportar());
            Controls.Add(tabs);
            Controls.Add(header);
            Controls.Add(toolStrip);
            RefreshReport();
        }

        /// <summary>A report object, or an ICachedReport whose report is created once here.</summary>
        public object ReportSource
        {
            get { return reportSource; }
            set
            {
                reportSource = value;
                report = value as ReportDocument ?? (value as ICachedReport)?.CreateReport();
                RefreshReport();
            }
        }

        // Display settings the designers set; kept as given (the stand-in has no group tree or views).
        public int ActiveViewIndex { get; set; }
        public bool DisplayGroupTree { get; set; } = true;
        public string SelectionFormula { get; set; } = "";
        public string ViewTimeSelectionFormula { get; set; } = "";

        /// <summary>Shows what the report holds when the viewer first appears, as print options and
        /// parameters may be set after ReportSource.</summary>
        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            RefreshReport();
        }

        /// <summary>Shows the report's current data and parameter values again.</summary>
        public void RefreshReport()
        {
            foreach (TabPage page in tabs.TabPages) page.Dispose();
            tabs.TabPages.Clear();
            foreach (ToolStripItem item in toolStrip.Items) item.Enabled = report != null;
            if (report == null)
            {
                header.Text = "(sin informe)";
                header.Height = 2 * header.Font.Height + 8;
                return;
            }
            header.Text = ReportRenderer.Header(report);
            header.Height = Math.Min(header.Text.Split('\n').Length, 8) * header.Font.Height + 8;
            foreach (KeyValuePair<string, DataTable> shown in report.ShownTables())
            {
                var grid = new DataGridView
                {
                    Dock = DockStyle.Fill,
                    ReadOnly = true,
                    AllowUserToAddRows = false,
                    AllowUserToDeleteRows = false,
                    AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells,
                    DataSource = shown.Value
                };
                grid.DataError += (s, e) => e.ThrowException = false;
                // Mono's grid makes no column for byte[] (the barcode images): add an image column.
                grid.DataBindingComplete += (s, e) =>
                {
                    foreach (DataColumn c in shown.Value.Columns)
                        if (c.DataType == typeof(byte[]) && !grid.Columns.Contains(c.ColumnName))
                            grid.Columns.Add(new DataGridViewImageColumn { Name = c.ColumnName, HeaderText = c.ColumnName, DataPropertyName = c.ColumnName });
                };
                var page = new TabPage(shown.Key);
                page.Controls.Add(grid);
                tabs.TabPages.Add(page);
            }
        }

        void Imprimir()
        {
            try
            {
                report.PrintToPrinter(1, false, 0, 0);
            }
            catch (Exception ex)
            {
                MessageBox.Show(this, ex.Message, "Imprimir", MessageBoxButtons.OK, MessageBoxIcon.Warning);
            }
        }

        void Exportar()
        {
            using (var dialog = new SaveFileDialog())
            {
                dialog.Filter = "Texto (*.txt)|*.txt|CSV (*.csv)|*.csv|HTML (*.html)|*.html";
                dialog.FileName = Path.GetFileNameWithoutExtension(report.Title);
                if (dialog.ShowDialog(this) != DialogResult.OK) return;
                var formats = new[] { ExportFormatType.Text, ExportFormatType.CharacterSeparatedValues, ExportFormatType.HTML40 };
                try
                {
                    report.ExportToDisk(formats[dialog.FilterIndex - 1], dialog.FileName);
                }
                catch (Exception ex)
                {
                    MessageBox.Show(this, ex.Message, "Exportar", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                }
            }
        }
    }
}
