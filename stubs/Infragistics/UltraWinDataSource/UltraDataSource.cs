// Stand-in for the Infragistics Windows Forms controls: UltraDataSource, a data source whose band and columns are
// given in the designer. It gives a grid a table with those columns.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;

namespace Infragistics.Win.UltraWinDataSource
{
    public class UltraDataColumn
    {
        public UltraDataColumn(string key) { Key = key; DataType = typeof(string); }
        public string Key { get; set; }
        public Type DataType { get; set; }
        public object DefaultValue { get; set; }
        public DefaultableBoolean ReadOnly { get; set; }
    }

    public class UltraDataColumnsCollection : IEnumerable<UltraDataColumn>, IEnumerable
    {
        private readonly List<UltraDataColumn> items = new List<UltraDataColumn>();
        private readonly UltraDataBand band;
        internal UltraDataColumnsCollection(UltraDataBand band) { this.band = band; }
        public int Count { get { return items.Count; } }
        public UltraDataColumn this[int index] { get { return items[index]; } }
        public UltraDataColumn this[string key] { get { return items.Find(c => string.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase)); } }

        public UltraDataColumn Add(string key)
        {
            UltraDataColumn c = new UltraDataColumn(key);
            items.Add(c);
            band.Changed();
            return c;
        }

        public void AddRange(object[] columns)
        {
            foreach (object o in columns) items.Add((UltraDataColumn)o);
            band.Changed();
        }

        public IEnumerator<UltraDataColumn> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
    }

    public class UltraDataBand
    {
        private readonly UltraDataColumnsCollection columns;
        private readonly UltraDataSource owner;
        private string key = "Band 0";

        internal UltraDataBand(UltraDataSource owner)
        {
            this.owner = owner;
            columns = new UltraDataColumnsCollection(this);
        }

        public string Key { get { return key; } set { key = value; Changed(); } }
        public UltraDataColumnsCollection Columns { get { return columns; } }
        public DefaultableBoolean AllowAdd { get; set; }
        public DefaultableBoolean AllowDelete { get; set; }
        public DefaultableBoolean ReadOnly { get; set; }

        internal void Changed() { owner.SchemaChanged(); }
    }

    /// <summary>Binds as a table whose columns are the band's.</summary>
    public class UltraDataSource : Component, IListSource, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly UltraDataBand band;
        private readonly DataTable table = new DataTable();

        public UltraDataSource() { band = new UltraDataBand(this); }

        public UltraDataSource(IContainer container) : this() { if (container != null) container.Add(this); }

        public UltraDataBand Band { get { return band; } }

        /// <summary>The rows, as a table with the band's columns.</summary>
        public DataRowCollection Rows { get { return table.Rows; } }

        internal void SchemaChanged()
        {
            table.TableName = band.Key;
            foreach (UltraDataColumn c in band.Columns)
                if (!table.Columns.Contains(c.Key)) table.Columns.Add(c.Key, c.DataType ?? typeof(string));
            table.DefaultView.AllowNew = band.AllowAdd != DefaultableBoolean.False;
            table.DefaultView.AllowDelete = band.AllowDelete != DefaultableBoolean.False;
            table.DefaultView.AllowEdit = band.ReadOnly != DefaultableBoolean.True;
        }

        bool IListSource.ContainsListCollection { get { return false; } }

        IList IListSource.GetList()
        {
            SchemaChanged();
            return table.DefaultView;
        }
    }
}
