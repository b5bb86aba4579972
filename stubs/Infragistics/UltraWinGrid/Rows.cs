// Stand-in for the Infragistics Windows Forms controls: rows and cells of a grid. A row stands for one item of
// the bound list (a DataRowView or an object); cells read and write that item's fields. Rows of the root band
// are the DataGridView's rows; rows of child bands (relations) are reached through ChildBands.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    /// <summary>A list of rows, worked out when asked (the data may change at any time).</summary>
    public class RowsCollection : IEnumerable<UltraGridRow>, IEnumerable
    {
        private readonly Func<int> count;
        private readonly Func<int, UltraGridRow> item;

        internal RowsCollection(Func<int> count, Func<int, UltraGridRow> item)
        {
            this.count = count;
            this.item = item;
        }

        public int Count { get { return count(); } }

        public UltraGridRow this[int index]
        {
            get
            {
                if (index < 0 || index >= count()) throw new ArgumentOutOfRangeException("index");
                return item(index);
            }
        }

        public IEnumerator<UltraGridRow> GetEnumerator()
        {
            int n = count();
            for (int i = 0; i < n; i++) yield return item(i);
        }

        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    /// <summary>The rows of one child band below a row.</summary>
    public class UltraGridChildBand
    {
        internal UltraGridChildBand(UltraGridRow parent, UltraGridBand band, IList list)
        {
            Band = band;
            Rows = new RowsCollection(() => list.Count, i => new UltraGridRow(parent.Host, band, list[i], null));
        }

        public UltraGridBand Band { get; private set; }
        public RowsCollection Rows { get; private set; }
        public string Key { get { return Band.Key; } }
    }

    public class ChildBandsCollection : IEnumerable<UltraGridChildBand>, IEnumerable
    {
        private readonly List<UltraGridChildBand> items = new List<UltraGridChildBand>();

        internal ChildBandsCollection(IEnumerable<UltraGridChildBand> bands) { items.AddRange(bands); }

        public int Count { get { return items.Count; } }
        public UltraGridChildBand this[int index] { get { return items[index]; } }

        public UltraGridChildBand this[string key]
        {
            get
            {
                foreach (UltraGridChildBand b in items)
                    if (string.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase)) return b;
                throw new ArgumentException("No child band has the key '" + key + "'.", "key");
            }
        }

        public IEnumerator<UltraGridChildBand> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
    }

    /// <summary>One row: an item of the bound list, shown by a DataGridView row when in the root band.</summary>
    public class UltraGridRow
    {
        private readonly object listObject;
        private readonly DataGridViewRow view;
        private PropertyDescriptorCollection props;
        private AppearanceSlot appearance;

        internal UltraGridRow(IGridHost host, UltraGridBand band, object listObject, DataGridViewRow view)
        {
            Host = host;
            Band = band;
            this.listObject = listObject;
            this.view = view;
        }

        internal IGridHost Host { get; private set; }
        internal DataGridViewRow View { get { return view; } }

        public UltraGridBand Band { get; private set; }

        /// <summary>The item of the list this row shows (a DataRowView for tables).</summary>
        internal object ListObject { get { return view != null && view.DataBoundItem != null ? view.DataBoundItem : listObject; } }

        public int Index
        {
            get
            {
                if (view != null) return view.Index;
                return -1;
            }
        }

        public CellsCollection Cells { get { return new CellsCollection(this); } }

        public bool Selected
        {
            get { return view != null && view.Selected; }
            set { if (view != null) view.Selected = value; }
        }

        public bool Hidden
        {
            get { return view != null && !view.Visible; }
            set { if (view != null) view.Visible = !value; }
        }

        /// <summary>Colours and font of this row's cells.</summary>
        public Appearance Appearance
        {
            get { return Slot().Value; }
            set { Slot().Value = value; }
        }

        private AppearanceSlot Slot()
        {
            if (appearance == null)
                appearance = new AppearanceSlot(a =>
                {
                    if (view != null && view.Index >= 0)
                        a.ApplyTo(view.DefaultCellStyle, view.DataGridView != null ? view.DataGridView.Font : null, false);
                });
            return appearance;
        }

        public void Activate()
        {
            UltraGrid g = Host as UltraGrid;
            if (g != null) g.ActiveRow = this;
        }

        public void Delete() { Delete(false); }

        /// <summary>Removes the row's item from its list (a table row is marked deleted).</summary>
        public bool Delete(bool displayPrompt)
        {
            UltraGrid g = Host as UltraGrid;
            if (displayPrompt && MessageBox.Show("Delete the selected row?", "Delete rows", MessageBoxButtons.YesNo) != DialogResult.Yes)
                return false;
            if (g != null && view != null) return g.DeleteRow(view);
            DataRowView drv = ListObject as DataRowView;
            if (drv != null) { drv.Delete(); return true; }
            return false;
        }

        public void Refresh()
        {
            if (view != null && view.DataGridView != null && view.Index >= 0) view.DataGridView.InvalidateRow(view.Index);
        }

        public void Update()
        {
            DataRowView drv = ListObject as DataRowView;
            if (drv != null && drv.IsEdit) drv.EndEdit();
        }

        // ---- children (relations of a table) ----

        private IEnumerable<UltraGridChildBand> Children()
        {
            DataRowView drv = ListObject as DataRowView;
            if (drv == null || drv.Row.RowState == DataRowState.Detached || Band == null || Band.Layout == null) yield break;
            foreach (DataRelation rel in drv.Row.Table.ChildRelations)
            {
                UltraGridBand cb = Band.Layout.Bands.Find(rel.RelationName);
                if (cb == null)
                {
                    cb = new UltraGridBand(rel.RelationName, Band.Index);
                    Band.Layout.Bands.Add(cb);
                }
                yield return new UltraGridChildBand(this, cb, drv.CreateChildView(rel));
            }
        }

        public ChildBandsCollection ChildBands { get { return new ChildBandsCollection(Children()); } }

        public bool HasChild()
        {
            foreach (UltraGridChildBand b in Children())
                if (b.Rows.Count > 0) return true;
            return false;
        }

        public bool HasChild(UltraGridBand band)
        {
            foreach (UltraGridChildBand b in Children())
                if (b.Band == band && b.Rows.Count > 0) return true;
            return false;
        }

        // ---- values ----

        internal PropertyDescriptor Property(string key)
        {
            object item = ListObject;
            if (item == null) return null;
            if (props == null) props = TypeDescriptor.GetProperties(item);
            return props.Find(key, true);
        }

        internal IEnumerable<UltraGridColumn> DataColumns()
        {
            if (Band == null) yield break;
            foreach (UltraGridColumn c in Band.Columns)
                if (Property(c.Key) != null || c.View != null) yield return c;
        }

        internal UltraGridColumn Column(string key)
        {
            UltraGridColumn c = Band != null ? Band.Columns.Find(key) : null;
            if (c == null && Band != null && Property(key) != null) c = Band.Columns.Add(key);
            if (c == null) throw new ArgumentException("No column has the key '" + key + "'.", "key");
            return c;
        }

        internal object GetValue(UltraGridColumn column)
        {
            PropertyDescriptor pd = Property(column.Key);
            if (pd != null) return pd.GetValue(ListObject);
            if (view != null && column.View != null && column.View.DataGridView == view.DataGridView)
                return view.Cells[column.View.Index].Value;
            return null;
        }

        internal void SetValue(UltraGridColumn column, object value)
        {
            PropertyDescriptor pd = Property(column.Key);
            if (pd != null)
            {
                Type t = Nullable.GetUnderlyingType(pd.PropertyType) ?? pd.PropertyType;
                if (ListObject is DataRowView)
                {
                    if (value == null || (value is string && (string)value == "" && t != typeof(string))) value = DBNull.Value;
                }
                else if (value != null && !(value is DBNull) && !t.IsInstanceOfType(value) && value is IConvertible)
                {
                    value = Convert.ChangeType(value, t);
                }
                pd.SetValue(ListObject, value);
                Refresh();
            }
            else if (view != null && column.View != null)
            {
                view.Cells[column.View.Index].Value = value;
            }
        }

        internal DataGridViewCell ViewCell(UltraGridColumn column)
        {
            if (view == null || column.View == null || column.View.DataGridView != view.DataGridView || view.Index < 0) return null;
            return view.Cells[column.View.Index];
        }
    }

    public class CellsCollection : IEnumerable<UltraGridCell>, IEnumerable
    {
        private readonly UltraGridRow row;

        internal CellsCollection(UltraGridRow row) { this.row = row; }

        private List<UltraGridColumn> Columns() { return new List<UltraGridColumn>(row.DataColumns()); }

        public int Count { get { return Columns().Count; } }

        public UltraGridCell this[int index] { get { return new UltraGridCell(row, Columns()[index]); } }

        public UltraGridCell this[string key] { get { return new UltraGridCell(row, row.Column(key)); } }

        public UltraGridCell this[UltraGridColumn column] { get { return new UltraGridCell(row, column); } }

        public IEnumerator<UltraGridCell> GetEnumerator()
        {
            foreach (UltraGridColumn c in Columns()) yield return new UltraGridCell(row, c);
        }

        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    /// <summary>The value of one column in one row.</summary>
    public class UltraGridCell
    {
        private AppearanceSlot appearance;

        internal UltraGridCell(UltraGridRow row, UltraGridColumn column)
        {
            Row = row;
            Column = column;
        }

        public UltraGridRow Row { get; private set; }
        public UltraGridColumn Column { get; private set; }
        public UltraGridBand Band { get { return Row.Band; } }

        public object Value
        {
            get { return Row.GetValue(Column); }
            set { Row.SetValue(Column, value); }
        }

        /// <summary>The text shown; while the cell is being edited, the text typed so far.</summary>
        public string Text
        {
            get
            {
                DataGridViewCell c = Row.ViewCell(Column);
                if (c != null && c.IsInEditMode && c.DataGridView.EditingControl != null)
                    return c.DataGridView.EditingControl.Text;
                if (c != null)
                {
                    object f = c.FormattedValue;
                    if (f is string) return (string)f;
                }
                object v = Value;
                if (v == null || v is DBNull) return "";
                if (!string.IsNullOrEmpty(Column.Format) && v is IFormattable) return ((IFormattable)v).ToString(Column.Format, null);
                return Convert.ToString(v);
            }
        }

        public Activation Activation
        {
            get { return Column.CellActivation; }
            set
            {
                DataGridViewCell c = Row.ViewCell(Column);
                if (c != null) c.ReadOnly = value != Activation.AllowEdit;
            }
        }

        public bool Selected
        {
            get { DataGridViewCell c = Row.ViewCell(Column); return c != null && c.Selected; }
            set { DataGridViewCell c = Row.ViewCell(Column); if (c != null) c.Selected = value; }
        }

        public Appearance Appearance
        {
            get { return Slot().Value; }
            set { Slot().Value = value; }
        }

        private AppearanceSlot Slot()
        {
            if (appearance == null)
                appearance = new AppearanceSlot(a =>
                {
                    DataGridViewCell c = Row.ViewCell(Column);
                    if (c != null) a.ApplyTo(c.Style, c.DataGridView.Font, false);
                });
            return appearance;
        }

        public void Activate()
        {
            DataGridViewCell c = Row.ViewCell(Column);
            if (c != null && c.Visible) c.DataGridView.CurrentCell = c;
        }

        public override string ToString() { return Text; }
    }
}
