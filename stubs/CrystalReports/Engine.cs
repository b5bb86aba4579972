// Stand-in for Crystal Reports (CrystalDecisions.CrystalReports.Engine). No .rpt layout was shipped
// and no renderer is rebuilt: a report keeps the data and parameter values the code hands it, the
// viewer shows them, export writes them out, print prints them as text. Written from the callers.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using CrystalDecisions.Shared;

namespace CrystalDecisions.CrystalReports.Engine
{
    /// <summary>A report (or a subreport): its data tables, parameters, print options.</summary>
    public class ReportDocument : Component
    {
        readonly List<DataTable> tables = new List<DataTable>();
        readonly string name;

        public ReportDocument() : this(null) { }

        internal ReportDocument(string name)
        {
            this.name = name;
            ReportDefinition = new ReportDefinition();
            DataDefinition = new DataDefinition();
            PrintOptions = new PrintOptions();
            Subreports = new Subreports();
        }

        public ReportDefinition ReportDefinition { get; }
        public DataDefinition DataDefinition { get; }
        public PrintOptions PrintOptions { get; }
        /// <summary>The layout that would name the subreports is missing, so a subreport exists
        /// from the first time the code asks for it by position.</summary>
        public Subreports Subreports { get; }

        /// <summary>Takes a copy of every table, as the report reads its data at this point.</summary>
        public void SetDataSource(DataSet dataSet)
        {
            DataSet copy = dataSet.Copy();
            tables.Clear();
            foreach (DataTable t in copy.Tables) tables.Add(t);
        }

        public void SetDataSource(DataTable dataTable)
        {
            tables.Clear();
            tables.Add(dataTable.Copy());
        }

        public void SetParameterValue(string name, object val)
        {
            DataDefinition.ParameterFields.Set(name, val);
        }

        public Stream ExportToStream(ExportFormatType formatType)
        {
            return new MemoryStream(ReportRenderer.Export(this, formatType));
        }

        public void ExportToDisk(ExportFormatType formatType, string fileName)
        {
            File.WriteAllBytes(fileName, ReportRenderer.Export(this, formatType));
        }

        /// <summary>Prints the report's text rendering; pages 0 to 0 means all pages.</summary>
        public void PrintToPrinter(int nCopies, bool collated, int startPageN, int endPageN)
        {
            string[] lines = ReportRenderer.Text(this).Replace("\r", "").Split('\n');
            using (var doc = new PrintDocument())
            using (var font = new Font(FontFamily.GenericMonospace, 8f))
            {
                doc.DocumentName = Title;
                doc.PrinterSettings.Copies = (short)Math.Max(1, nCopies);
                doc.PrinterSettings.Collate = collated;
                if (PrintOptions.PaperOrientation != PaperOrientation.DefaultPaperOrientation)
                    doc.DefaultPageSettings.Landscape = PrintOptions.PaperOrientation == PaperOrientation.Landscape;
                if (PrintOptions.PaperSize == CrystalDecisions.Shared.PaperSize.PaperLetter)
                    doc.DefaultPageSettings.PaperSize = new System.Drawing.Printing.PaperSize("Letter", 850, 1100);
                int line = 0, page = 1;
                doc.BeginPrint += (s, e) => { line = 0; page = 1; };
                doc.PrintPage += (s, e) =>
                {
                    float height = font.GetHeight(e.Graphics);
                    int perPage = Math.Max(1, (int)(e.MarginBounds.Height / height));
                    for (; page < startPageN && line < lines.Length; page++) line += perPage;
                    float y = e.MarginBounds.Top;
                    for (int i = 0; i < perPage && line < lines.Length; i++, line++, y += height)
                        e.Graphics.DrawString(lines[line], font, Brushes.Black, e.MarginBounds.Left, y);
                    page++;
                    e.HasMorePages = line < lines.Length && (endPageN <= 0 || page <= endPageN);
                };
                doc.Print();
            }
        }

        /// <summary>Lets go of the data and parameter values.</summary>
        public void Close()
        {
            tables.Clear();
            DataDefinition.ParameterFields.Clear();
        }

        internal virtual string Title => name ?? GetType().Name;

        /// <summary>The tables that hold rows, the report's first, then each subreport's.</summary>
        internal IEnumerable<KeyValuePair<string, DataTable>> ShownTables()
        {
            foreach (DataTable t in tables)
                if (t.Rows.Count > 0) yield return new KeyValuePair<string, DataTable>(t.TableName, t);
            foreach (ReportDocument sub in Subreports)
                foreach (DataTable t in sub.tables)
                    if (t.Rows.Count > 0) yield return new KeyValuePair<string, DataTable>(sub.Title + ": " + t.TableName, t);
        }
    }

    /// <summary>Base of the report classes; each names its layout through these overrides.</summary>
    public class ReportClass : ReportDocument
    {
        public virtual string ResourceName { get; set; }
        public virtual bool NewGenerator { get; set; }
        public virtual string FullResourceName { get; set; }

        internal override string Title => ResourceName ?? GetType().Name;
    }

    public class Subreports : IEnumerable<ReportDocument>
    {
        readonly List<ReportDocument> items = new List<ReportDocument>();

        public ReportDocument this[int index]
        {
            get
            {
                if (index < 0) throw new ArgumentOutOfRangeException(nameof(index));
                while (items.Count <= index) items.Add(new ReportDocument("Subinforme " + (items.Count + 1)));
                return items[index];
            }
        }

        public int Count => items.Count;
        public IEnumerator<ReportDocument> GetEnumerator() => items.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    /// <summary>Named by a declaration in 013's print code.</summary>
    public class SubreportObject
    {
    }

    public class ReportDefinition
    {
        public Sections Sections { get; } = new Sections();
    }

    /// <summary>Sections by position; like subreports, one exists once the code asks for it.</summary>
    public class Sections
    {
        readonly List<Section> items = new List<Section>();

        public Section this[int index]
        {
            get
            {
                if (index < 0) throw new ArgumentOutOfRangeException(nameof(index));
                while (items.Count <= index) items.Add(new Section("Section" + (items.Count + 1)));
                return items[index];
            }
        }
    }

    public class Section
    {
        internal Section(string name) { Name = name; }
        public string Name { get; }
    }

    public class DataDefinition
    {
        public ParameterFieldDefinitions ParameterFields { get; } = new ParameterFieldDefinitions();
    }

    /// <summary>The parameters in the order the code first set them; names match without case.</summary>
    public class ParameterFieldDefinitions : IEnumerable<ParameterFieldDefinition>
    {
        readonly List<ParameterFieldDefinition> items = new List<ParameterFieldDefinition>();

        public ParameterFieldDefinition this[int index] => items[index];

        public int Count => items.Count;

        internal void Set(string name, object val)
        {
            ParameterFieldDefinition p = items.Find(x => string.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase));
            if (p == null) items.Add(p = new ParameterFieldDefinition(name));
            p.Value = val;
        }

        internal void Clear() => items.Clear();
        public IEnumerator<ParameterFieldDefinition> GetEnumerator() => items.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => GetEnumerator();
    }

    public class ParameterFieldDefinition : IParameterField
    {
        internal ParameterFieldDefinition(string name) { Name = name; }
        public string Name { get; }
        public object Value { get; internal set; }
    }

    public class PrintOptions
    {
        public CrystalDecisions.Shared.PaperSize PaperSize { get; set; }
        public PaperOrientation PaperOrientation { get; set; }
    }
}
