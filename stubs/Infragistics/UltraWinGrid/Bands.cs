// Stand-in for the Infragistics Windows Forms controls: bands (one per table or relation) and their columns.
// A column's settings are applied by the grid to the DataGridView column that shows the same field.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    public class BandsCollection : IEnumerable<UltraGridBand>, IEnumerable
    {
        private readonly List<UltraGridBand> items = new List<UltraGridBand>();
        private readonly UltraGridLayout layout;

        internal BandsCollection(UltraGridLayout layout) { this.layout = layout; }

        public int Count { get { return items.Count; } }

        /// <summary>The band at the index; band 0 (the root) is made when nothing gave one yet.</summary>
        public UltraGridBand this[int index]
        {
            get
            {
                if (index == 0 && items.Count == 0) Add(new UltraGridBand("", -1) { Implicit = true });
                return items[index];
            }
        }

        public UltraGridBand this[string key]
        {
            get
            {
                UltraGridBand b = Find(key);
                if (b == null) throw new ArgumentException("No band has the key '" + key + "'.", "key");
                return b;
            }
        }

        internal UltraGridBand Find(string key)
        {
            foreach (UltraGridBand b in items)
                if (string.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase)) return b;
            return null;
        }

        internal void Clear() { items.Clear(); }

        internal void Add(UltraGridBand band)
        {
            band.Layout = layout;
            band.Index = items.Count;
            items.Add(band);
        }

        public IEnumerator<UltraGridBand> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
    }

    /// <summary>The header of a band.</summary>
    public class BandHeader : SettingsBag
    {
        public string Caption { get { return Get(""); } set { Set(value); } }
        public Appearance Appearance { get { return GetAppearance(); } set { Set(value); } }
    }

    /// <summary>One level of the data: the root table, or the rows of a relation.</summary>
    public class UltraGridBand : SettingsBag
    {
        private readonly ColumnsCollection columns;
        private readonly UltraGridOverride over = new UltraGridOverride();
        private readonly BandHeader header = new BandHeader();
        private readonly ColumnFiltersCollection columnFilters;

        public UltraGridBand(string key, int parentIndex)
        {
            Key = key;
            ParentIndex = parentIndex;
            columns = new ColumnsCollection(this);
            columnFilters = new ColumnFiltersCollection(this);
            over.Changed += n => { if (Layout != null && Layout.Host != null) Layout.Host.LayoutChanged("Band." + n); };
        }

        public string Key { get; set; }
        public int Index { get; internal set; }
        internal int ParentIndex { get; private set; }
        internal UltraGridLayout Layout { get; set; }

        /// <summary>True for the root band made before the designer gave its own.</summary>
        internal bool Implicit { get; set; }

        public ColumnsCollection Columns { get { return columns; } }
        public UltraGridOverride Override { get { return over; } }
        public BandHeader Header { get { return header; } }
        public ColumnFiltersCollection ColumnFilters { get { return columnFilters; } }

        public string AddButtonCaption { get { return Get(""); } set { Set(value); } }
        public bool CardView { get { return Get(false); } set { Set(value); } }
        public bool HeaderVisible { get { return Get(false); } set { Set(value); } }
        public bool Hidden { get { return Get(false); } set { Set(value); } }

        internal void ColumnChanged(UltraGridColumn column, string setting)
        {
            if (Layout != null && Layout.Host != null) Layout.Host.ColumnChanged(column, setting);
        }

        internal void FiltersChanged()
        {
            if (Layout != null && Layout.Host != null) Layout.Host.LayoutChanged("ColumnFilters");
        }
    }

    public class ColumnsCollection : IEnumerable<UltraGridColumn>, IEnumerable
    {
        private readonly List<UltraGridColumn> items = new List<UltraGridColumn>();
        private readonly UltraGridBand band;

        internal ColumnsCollection(UltraGridBand band) { this.band = band; }

        public int Count { get { return items.Count; } }

        public UltraGridColumn this[int index] { get { return items[index]; } }

        public UltraGridColumn this[string key]
        {
            get
            {
                UltraGridColumn c = Find(key);
                if (c == null) throw new ArgumentException("No column has the key '" + key + "' in band '" + band.Key + "'.", "key");
                return c;
            }
        }

        internal UltraGridColumn Find(string key)
        {
            foreach (UltraGridColumn c in items)
                if (string.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase)) return c;
            return null;
        }

        /// <summary>The designer's columns (objects, as it writes them).</summary>
        public void AddRange(object[] range)
        {
            foreach (object o in range) Add((UltraGridColumn)o);
        }

        internal UltraGridColumn Add(string key)
        {
            UltraGridColumn c = Find(key);
            return c ?? Add(new UltraGridColumn(key));
        }

        internal UltraGridColumn Add(UltraGridColumn column)
        {
            column.Band = band;
            column.Index = items.Count;
            items.Add(column);
            return column;
        }

        public IEnumerator<UltraGridColumn> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
    }

    /// <summary>The header of a column: caption, position among the columns, frozen.</summary>
    public class ColumnHeader : SettingsBag
    {
        internal ColumnHeader() { }
        public string Caption { get { return Get<string>(null); } set { Set(value); } }
        public int VisiblePosition { get { return Get(-1); } set { Set(value); } }
        public bool Fixed { get { return Get(false); } set { Set(value); } }
        public FixedHeaderIndicator FixedHeaderIndicator { get { return Get<FixedHeaderIndicator>(); } set { Set(value); } }
        public Appearance Appearance { get { return GetAppearance(); } set { Set(value); } }
    }

    /// <summary>A column of a band, shown by the DataGridView column of the same field.</summary>
    public class UltraGridColumn : SettingsBag
    {
        private readonly ColumnHeader header = new ColumnHeader();

        public UltraGridColumn(string key)
        {
            Key = key;
            header.Changed += n => OnChanged("Header." + n);
        }

        public UltraGridColumn(string key, int index, object valueList, int sortPriority, SortIndicator sortIndicator, bool hidden)
            : this(key)
        {
            SortIndicator = sortIndicator;
            if (hidden) Hidden = true;
        }

        public string Key { get; private set; }
        public int Index { get; internal set; }
        public UltraGridBand Band { get; internal set; }
        public ColumnHeader Header { get { return header; } }

        /// <summary>The DataGridView column showing this field (Nothing when not shown).</summary>
        internal DataGridViewColumn View { get; set; }

        /// <summary>The field's type, once the data is bound.</summary>
        internal Type DataType { get; set; }

        public bool Hidden { get { return Get(false); } set { Set(value); } }
        public int Width { get { return View != null ? View.Width : Get(0); } set { Set(value); } }

        /// <summary>The width the program gave (0 when none).</summary>
        internal int GivenWidth { get { return Get(0, "Width"); } }
        public Activation CellActivation { get { return Get(Activation.AllowEdit); } set { Set(value); } }
        public ColumnStyle Style { get { return Get<ColumnStyle>(); } set { Set(value); } }
        public string Format { get { return Get<string>(null); } set { Set(value); } }
        public string NullText { get { return Get<string>(null); } set { Set(value); } }
        public int MaxLength { get { return Get(0); } set { Set(value); } }
        public CharacterCasing CharacterCasing { get { return Get(CharacterCasing.Normal); } set { Set(value); } }
        public DefaultableBoolean CellMultiLine { get { return Get<DefaultableBoolean>(); } set { Set(value); } }
        public CellDisplayStyle CellDisplayStyle { get { return Get<CellDisplayStyle>(); } set { Set(value); } }
        public SortIndicator SortIndicator { get { return Get<SortIndicator>(); } set { Set(value); } }
        public ColumnAutoSizeMode AutoSizeMode { get { return Get<ColumnAutoSizeMode>(); } set { Set(value); } }
        public DefaultableBoolean AutoSizeEdit { get { return Get<DefaultableBoolean>(); } set { Set(value); } }
        public bool AutoEdit { get { return Get(true); } set { Set(value); } }
        public DefaultableBoolean AllowGroupBy { get { return Get<DefaultableBoolean>(); } set { Set(value); } }
        public DefaultableBoolean AllowRowFiltering { get { return Get<DefaultableBoolean>(); } set { Set(value); } }
        public AllowRowSummaries AllowRowSummaries { get { return Get<AllowRowSummaries>(); } set { Set(value); } }
        public Appearance CellAppearance { get { return GetAppearance(); } set { Set(value); } }

        /// <summary>
        /// A control editing the column's cells: an UltraCombo lists the values to choose from, an
        /// UltraCheckEditor makes them check boxes.
        /// </summary>
        public Control EditorControl { get { return Get<Control>(); } set { Set(value); } }

        protected override void OnChanged(string name)
        {
            base.OnChanged(name);
            if (Band != null) Band.ColumnChanged(this, name);
        }

        public override string ToString() { return Key; }
    }
}
