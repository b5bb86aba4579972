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
        internal Type DataType { get; set; }
    }

    public class UltraDataColumnsCollection : IEnumerable<UltraDataColumn>, IEnumerable
    {
        private readonly List<UltraDataColumn> items = new List<UltraDataColumn>();
        private readonly UltraDataBand band;
        internal UltraDataColumnsCollection(UltraDataBand band) { this.band = band; }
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
