// Stand-in for the Infragistics Windows Forms controls: UltraGrid, a DataGridView that binds DataSource and
// DataMember, shows the root band's columns with the settings of DisplayLayout (hidden, caption, width,
// activation, order, sort, filters, appearances) and raises the grid events the program handles.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    /// <summary>The selected rows of a grid.</summary>
    public class SelectedRowsCollection : IEnumerable<UltraGridRow>, IEnumerable
    {
        private readonly List<UltraGridRow> rows;
        internal SelectedRowsCollection(List<UltraGridRow> rows) { this.rows = rows; }
        public int Count { get { return rows.Count; } }
        public UltraGridRow this[int index] { get { return rows[index]; } }
        public IEnumerator<UltraGridRow> GetEnumerator() { return rows.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return rows.GetEnumerator(); }
    }

    public class Selected
    {
        private readonly UltraGrid grid;
        internal Selected(UltraGrid grid) { this.grid = grid; }
        public SelectedRowsCollection Rows { get { return new SelectedRowsCollection(grid.SelectedGridRows()); } }
    }

    public class UltraGrid : DataGridView, IGridHost
    {
        private readonly UltraGridLayout layout;
        private readonly Dictionary<DataGridViewRow, UltraGridRow> rowCache = new Dictionary<DataGridViewRow, UltraGridRow>();
        private object dataSource;
        private string dataMember = "";
        private bool applying;
        private Control editingControl;

        public UltraGrid()
        {
            layout = new UltraGridLayout(this);
            AllowUserToAddRows = false;
            AllowUserToDeleteRows = true;
            BackgroundColor = SystemColors.Window;
            RowHeadersWidth = 24;
        }

        public event DoubleClickRowEventHandler DoubleClickRow;
        public event DoubleClickCellEventHandler DoubleClickCell;
        public event InitializeLayoutEventHandler InitializeLayout;
        public event InitializeRowEventHandler InitializeRow;
        public event CellEventHandler CellChange;
        public event CellEventHandler AfterCellUpdate;
        public event CellEventHandler ClickCellButton;
        public event EventHandler AfterRowActivate;

        public UltraGridLayout DisplayLayout { get { return layout; } }

        public DefaultableBoolean UseOsThemes { get; set; }
        public DefaultableBoolean UseFlatMode { get; set; }
        public DefaultableBoolean UseAppStyling { get; set; }

        /// <summary>A DataSet (its DataMember table, else its first table), DataTable, DataView, list or binding source.</summary>
        [AttributeProvider(typeof(IListSource))]
        public new object DataSource
        {
            get { return dataSource; }
            set { dataSource = value; Bind(); }
        }

        public new string DataMember
        {
            get { return dataMember; }
            set { dataMember = value ?? ""; Bind(); }
        }

        public void DataBind() { Bind(); }

        /// <summary>The rows of the root band, in the order shown.</summary>
        public new RowsCollection Rows
        {
            get { return new RowsCollection(layout.Bands[0], DataRowCount, i => GridRow(base.Rows[i])); }
        }

        public UltraGridRow ActiveRow
        {
            get
            {
                DataGridViewRow r = CurrentCell != null ? base.Rows[CurrentCell.RowIndex] : CurrentRow;
                return r == null ? null : GridRow(r);
            }
            set
            {
                if (value == null || value.View == null) { CurrentCell = null; return; }
                foreach (DataGridViewCell c in value.View.Cells)
                    if (c.Visible) { CurrentCell = c; return; }
            }
        }

        public UltraGridCell ActiveCell
        {
            get
            {
                DataGridViewCell c = CurrentCell;
                if (c == null) return null;
                UltraGridColumn col = ColumnOf(Columns[c.ColumnIndex]);
                return col == null ? null : new UltraGridCell(GridRow(base.Rows[c.RowIndex]), col);
            }
        }

        public Selected Selected { get { return new Selected(this); } }

        /// <summary>Deletes the selected rows (the active row when none is selected).</summary>
        public void DeleteSelectedRows() { DeleteSelectedRows(false); }

        public void DeleteSelectedRows(bool displayPrompt)
        {
            List<UltraGridRow> rows = SelectedGridRows();
            if (rows.Count == 0 && ActiveRow != null) rows.Add(ActiveRow);
            if (rows.Count == 0) return;
            if (displayPrompt && MessageBox.Show("Delete the " + rows.Count + " selected row(s)?", "Delete rows", MessageBoxButtons.YesNo) != DialogResult.Yes)
                return;
            foreach (UltraGridRow r in rows) DeleteRow(r.View);
        }

        /// <summary>Ends the edit in progress and writes it to the data.</summary>
        public void UpdateData()
        {
            EndEdit();
            if (BindingContext != null && base.DataSource != null)
            {
                try { BindingContext[base.DataSource, base.DataMember].EndCurrentEdit(); }
                catch (ArgumentException) { }
            }
        }

        // ---- rows ----

        private int DataRowCount()
        {
            int n = base.Rows.Count;
            if (n > 0 && AllowUserToAddRows && base.Rows[n - 1].IsNewRow) n--;
            return n;
        }

        internal UltraGridRow GridRow(DataGridViewRow view)
        {
            UltraGridRow r;
            if (!rowCache.TryGetValue(view, out r))
                rowCache[view] = r = new UltraGridRow(this, layout.Bands[0], view.DataBoundItem, view, null);
            return r;
        }

        internal List<UltraGridRow> SelectedGridRows()
        {
            List<UltraGridRow> list = new List<UltraGridRow>();
            List<int> seen = new List<int>();
            foreach (DataGridViewRow r in SelectedRows)
                if (!r.IsNewRow && !seen.Contains(r.Index)) seen.Add(r.Index);
            if (SelectionMode != DataGridViewSelectionMode.FullRowSelect && SelectedRows.Count == 0)
                foreach (DataGridViewCell c in SelectedCells)
                    if (!seen.Contains(c.RowIndex) && !base.Rows[c.RowIndex].IsNewRow && SelectedCells.Count > 1) seen.Add(c.RowIndex);
            seen.Sort();
            foreach (int i in seen) list.Add(GridRow(base.Rows[i]));
            return list;
        }

        internal int ListIndexOf(DataGridViewRow view)
        {
            if (view.DataBoundItem == null || BindingContext == null || base.DataSource == null) return view.Index;
            IList list = ((CurrencyManager)BindingContext[base.DataSource, base.DataMember]).List;
            return list.IndexOf(view.DataBoundItem);
        }

        /// <summary>Removes a row's item from the bound list (a table row is marked deleted).</summary>
        internal bool DeleteRow(DataGridViewRow view)
        {
            if (view == null || view.IsNewRow || view.Index < 0) return false;
            object item = view.DataBoundItem;
            DataRowView drv = item as DataRowView;
            rowCache.Remove(view);
            if (drv != null) { drv.Delete(); return true; }
            if (item != null && BindingContext != null && base.DataSource != null)
            {
                IList list = ((CurrencyManager)BindingContext[base.DataSource, base.DataMember]).List;
                if (!list.IsFixedSize && !list.IsReadOnly) { list.Remove(item); return true; }
                return false;
            }
            base.Rows.Remove(view);
            return true;
        }

        // ---- binding ----

        private void Bind()
        {
            rowCache.Clear();
            object ds = dataSource;
            string dm = dataMember;
            DataSet set = ds as DataSet;
            if (set != null && dm == "" && set.Tables.Count > 0) dm = set.Tables[0].TableName;
            base.DataSource = null;
            base.DataMember = dm;
            base.DataSource = ds;

            UltraGridBand band = layout.Bands[0];
            if (ds != null)
            {
                string name = ListName(ds, dm);
                if (band.Key == "" || layout.Bands.Find(name) == null && !IsDesignerBand(band)) band.Key = name;
                PropertyDescriptorCollection props;
                try { props = ListBindingHelper.GetListItemProperties(ds, dm, null); }
                catch (ArgumentException) { props = new PropertyDescriptorCollection(null); }
                foreach (PropertyDescriptor pd in props)
                {
                    if (typeof(IList).IsAssignableFrom(pd.PropertyType) && pd.PropertyType != typeof(byte[])) continue;
                    UltraGridColumn c = band.Columns.Find(pd.Name) ?? band.Columns.Add(pd.Name);
                    c.DataType = pd.PropertyType;
                }
            }
            LinkColumns();
            if (ds != null && InitializeLayout != null) InitializeLayout(this, new InitializeLayoutEventArgs(layout));
            RaiseInitializeRows();
        }

        private static bool IsDesignerBand(UltraGridBand band) { return band.Columns.Count > 0; }

        private static string ListName(object ds, string dm)
        {
            if (!string.IsNullOrEmpty(dm)) return dm.Substring(dm.LastIndexOf('.') + 1);
            DataTable t = ds as DataTable;
            if (t != null) return t.TableName;
            DataView v = ds as DataView;
            if (v != null && v.Table != null) return v.Table.TableName;
            return ListBindingHelper.GetListName(ds, null);
        }

        /// <summary>Ties each DataGridView column to its band column and applies the settings.</summary>
        private void LinkColumns()
        {
            UltraGridBand band = layout.Bands[0];
            foreach (UltraGridColumn c in band.Columns) c.View = null;
            foreach (DataGridViewColumn v in Columns)
            {
                string key = string.IsNullOrEmpty(v.DataPropertyName) ? v.Name : v.DataPropertyName;
                UltraGridColumn c = band.Columns.Find(key) ?? band.Columns.Add(key);
                c.View = v;
                ApplyColumn(c);
            }
            ApplyOrder();
            ApplyLayout();
            ApplySort();
            ApplyFilters();
        }

        protected override void OnColumnAdded(DataGridViewColumnEventArgs e)
        {
            base.OnColumnAdded(e);
            if (applying) return;
            DataGridViewColumn v = e.Column;
            string key = string.IsNullOrEmpty(v.DataPropertyName) ? v.Name : v.DataPropertyName;
            UltraGridBand band = layout.Bands[0];
            UltraGridColumn c = band.Columns.Find(key) ?? band.Columns.Add(key);
            c.View = v;
            ApplyColumn(c);
        }

        protected override void OnDataBindingComplete(DataGridViewBindingCompleteEventArgs e)
        {
            base.OnDataBindingComplete(e);
            if (applying) return;
            rowCache.Clear();
            if (e.ListChangedType == ListChangedType.Reset)
            {
                ApplyOrder();
                ApplySort();
            }
            ApplyFilters();
        }

        protected override void OnBindingContextChanged(EventArgs e)
        {
            base.OnBindingContextChanged(e);
            if (!applying && Columns.Count > 0) LinkColumns();
        }

        private void RaiseInitializeRows()
        {
            if (InitializeRow == null) return;
            int n = DataRowCount();
            for (int i = 0; i < n; i++) InitializeRow(this, new InitializeRowEventArgs(GridRow(base.Rows[i]), false));
        }

        protected override void OnRowsAdded(DataGridViewRowsAddedEventArgs e)
        {
            base.OnRowsAdded(e);
            if (InitializeRow == null || applying) return;
            for (int i = e.RowIndex; i < e.RowIndex + e.RowCount && i < base.Rows.Count; i++)
                if (!base.Rows[i].IsNewRow) InitializeRow(this, new InitializeRowEventArgs(GridRow(base.Rows[i]), false));
        }

        internal UltraGridColumn ColumnOf(DataGridViewColumn v)
        {
            foreach (UltraGridColumn c in layout.Bands[0].Columns)
                if (c.View == v) return c;
            return null;
        }

        // ---- settings ----

        void IGridHost.LayoutChanged(string setting)
        {
            if (setting == "ColumnFilters") ApplyFilters();
            else ApplyLayout();
        }

        void IGridHost.ColumnChanged(UltraGridColumn column, string setting)
        {
            if (column.Band != null && column.Band.Index != 0) return;
            if (setting == "Header.VisiblePosition") ApplyOrder();
            else if (setting == "SortIndicator") ApplySort();
            else ApplyColumn(column);
        }

        private T Resolve<T>(string name, T fallback)
        {
            object v = layout.Bands.Count > 0 ? layout.Bands[0].Override.Peek(name) : null;
            if (v == null) v = layout.Override.Peek(name);
            return v == null ? fallback : (T)v;
        }

        private void ApplyLayout()
        {
            UltraGridOverride o = layout.Override;
            UltraGridOverride bo = layout.Bands.Count > 0 ? layout.Bands[0].Override : null;

            AllowAddNew add = Resolve("AllowAddNew", AllowAddNew.No);
            AllowUserToAddRows = add != AllowAddNew.No;
            AllowUserToDeleteRows = Resolve("AllowDelete", DefaultableBoolean.True) != DefaultableBoolean.False;
            ReadOnly = Resolve("AllowUpdate", DefaultableBoolean.True) == DefaultableBoolean.False;
            RowHeadersVisible = Resolve("RowSelectors", DefaultableBoolean.True) != DefaultableBoolean.False;
            int rsw = Resolve("RowSelectorWidth", 0);
            if (rsw > 0) RowHeadersWidth = Math.Max(4, rsw);
            AllowUserToResizeColumns = Resolve("AllowColSizing", AllowColSizing.Free) != AllowColSizing.None;
            AllowColMoving moving = Resolve("AllowColMoving", AllowColMoving.NotAllowed);
            AllowUserToOrderColumns = moving == AllowColMoving.WithinBand || moving == AllowColMoving.WithinGroup;
            SelectType rowSelect = Resolve("SelectTypeRow", SelectType.Extended);
            MultiSelect = rowSelect == SelectType.Extended || rowSelect == SelectType.ExtendedAutoDrag;

            switch (Resolve("CellClickAction", CellClickAction.Edit))
            {
                case CellClickAction.RowSelect:
                    SelectionMode = DataGridViewSelectionMode.FullRowSelect;
                    EditMode = DataGridViewEditMode.EditProgrammatically;
                    break;
                case CellClickAction.CellSelect:
                    SelectionMode = DataGridViewSelectionMode.CellSelect;
                    EditMode = DataGridViewEditMode.EditProgrammatically;
                    break;
                case CellClickAction.EditAndSelectText:
                    SelectionMode = DataGridViewSelectionMode.RowHeaderSelect;
                    EditMode = DataGridViewEditMode.EditOnEnter;
                    break;
                default:
                    SelectionMode = DataGridViewSelectionMode.RowHeaderSelect;
                    EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2;
                    break;
            }

            // Colours and fonts: the band's appearance over the layout's.
            DataGridViewCellStyle cell = new DataGridViewCellStyle();
            DataGridViewCellStyle alt = new DataGridViewCellStyle();
            DataGridViewCellStyle head = new DataGridViewCellStyle(ColumnHeadersDefaultCellStyle);
            DataGridViewCellStyle sel = new DataGridViewCellStyle(RowHeadersDefaultCellStyle);
            bool headerColours = false;
            foreach (UltraGridOverride ov in new[] { o, bo })
            {
                if (ov == null) continue;
                if (ov.IsSet("RowAppearance")) ov.RowAppearance.ApplyTo(cell, Font, false);
                if (ov.IsSet("CellAppearance")) ov.CellAppearance.ApplyTo(cell, Font, false);
                if (ov.IsSet("RowAlternateAppearance")) ov.RowAlternateAppearance.ApplyTo(alt, Font, false);
                if (ov.IsSet("ActiveRowAppearance")) ov.ActiveRowAppearance.ApplyTo(cell, Font, true);
                if (ov.IsSet("SelectedRowAppearance")) ov.SelectedRowAppearance.ApplyTo(cell, Font, true);
                if (ov.IsSet("HeaderAppearance"))
                {
                    ov.HeaderAppearance.ApplyTo(head, Font, false);
                    headerColours |= ov.HeaderAppearance.HasBackColor || ov.HeaderAppearance.HasForeColor;
                }
                if (ov.IsSet("RowSelectorAppearance")) ov.RowSelectorAppearance.ApplyTo(sel, Font, false);
            }
            DefaultCellStyle = Merge(DefaultCellStyle, cell);
            if (!alt.BackColor.IsEmpty || !alt.ForeColor.IsEmpty) AlternatingRowsDefaultCellStyle = alt;
            ColumnHeadersDefaultCellStyle = head;
            RowHeadersDefaultCellStyle = sel;
            if (headerColours) EnableHeadersVisualStyles = false;

            if (layout.IsSet("Appearance") && layout.Appearance.HasBackColor && layout.Appearance.BackColorAlpha != Alpha.Transparent)
                BackgroundColor = layout.Appearance.BackColor;

            switch (layout.AutoFitStyle)
            {
                case AutoFitStyle.ResizeAllColumns: AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill; break;
                default: AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None; break;
            }
            if (layout.AutoFitStyle == AutoFitStyle.ExtendLastColumn)
            {
                DataGridViewColumn last = Columns.GetLastColumn(DataGridViewElementStates.Visible, DataGridViewElementStates.None);
                if (last != null) last.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            }
            switch (layout.Scrollbars)
            {
                case Scrollbars.None: ScrollBars = ScrollBars.None; break;
                case Scrollbars.Horizontal: ScrollBars = ScrollBars.Horizontal; break;
                case Scrollbars.Vertical: ScrollBars = ScrollBars.Vertical; break;
                default: ScrollBars = ScrollBars.Both; break;
            }
        }

        private static DataGridViewCellStyle Merge(DataGridViewCellStyle basis, DataGridViewCellStyle over)
        {
            DataGridViewCellStyle s = new DataGridViewCellStyle(basis);
            if (!over.BackColor.IsEmpty) s.BackColor = over.BackColor;
            if (!over.ForeColor.IsEmpty) s.ForeColor = over.ForeColor;
            if (!over.SelectionBackColor.IsEmpty) s.SelectionBackColor = over.SelectionBackColor;
            if (!over.SelectionForeColor.IsEmpty) s.SelectionForeColor = over.SelectionForeColor;
            if (over.Font != null) s.Font = over.Font;
            if (over.Alignment != DataGridViewContentAlignment.NotSet) s.Alignment = over.Alignment;
            return s;
        }

        private void ApplyColumn(UltraGridColumn c)
        {
            DataGridViewColumn v = c.View;
            if (v == null || v.DataGridView != this) return;
            applying = true;
            try
            {
                if (c.EditorControl is UltraCombo || c.ValueList != null) v = UseListColumn(c, v);
                if (v.Visible == c.Hidden)
                {
                    if (c.Hidden && CurrentCell != null && CurrentCell.ColumnIndex == v.Index) CurrentCell = null;
                    v.Visible = !c.Hidden;
                }
                if (c.IsSet("Width") && c.Width > 0) v.Width = c.Width;
                if (c.Header.Caption != null) v.HeaderText = c.Header.Caption;
                if (c.IsSet("CellActivation") && !ReadOnly) v.ReadOnly = c.CellActivation != Activation.AllowEdit;
                if (c.Format != null) v.DefaultCellStyle.Format = c.Format;
                if (c.NullText != null) v.DefaultCellStyle.NullValue = c.NullText;
                DataGridViewTextBoxColumn tb = v as DataGridViewTextBoxColumn;
                if (tb != null && c.MaxLength > 0) tb.MaxInputLength = c.MaxLength;
                if (c.CellMultiLine == DefaultableBoolean.True) v.DefaultCellStyle.WrapMode = DataGridViewTriState.True;
                if (c.SortIndicator == SortIndicator.Disabled) v.SortMode = DataGridViewColumnSortMode.NotSortable;
                switch (c.AutoSizeMode)
                {
                    case ColumnAutoSizeMode.AllRowsInBand: v.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells; break;
                    case ColumnAutoSizeMode.VisibleRows: v.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells; break;
                }
                if (c.IsSet("CellAppearance")) c.CellAppearance.ApplyTo(v.DefaultCellStyle, Font, false);
                if (c.Header.IsSet("Appearance")) c.Header.Appearance.ApplyTo(v.HeaderCell.Style, Font, false);
            }
            finally { applying = false; }
        }

        /// <summary>A column edited with an UltraCombo or a ValueList becomes a drop-down list column.</summary>
        private DataGridViewColumn UseListColumn(UltraGridColumn c, DataGridViewColumn v)
        {
            DataGridViewComboBoxColumn cb = v as DataGridViewComboBoxColumn;
            if (cb == null)
            {
                cb = new DataGridViewComboBoxColumn();
                cb.Name = v.Name;
                cb.DataPropertyName = v.DataPropertyName;
                cb.HeaderText = v.HeaderText;
                cb.Width = v.Width;
                cb.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing;
                int index = v.Index;
                int display = v.DisplayIndex;
                Columns.RemoveAt(index);
                Columns.Insert(index, cb);
                cb.DisplayIndex = display;
                c.View = cb;
            }
            UltraCombo combo = c.EditorControl as UltraCombo;
            if (combo != null)
            {
                object list = combo.ListSource();
                if (list != null && cb.DataSource != list)
                {
                    cb.ValueMember = combo.ValueMember;
                    cb.DisplayMember = string.IsNullOrEmpty(combo.DisplayMember) ? combo.ValueMember : combo.DisplayMember;
                    cb.DataSource = list;
                }
            }
            else if (c.ValueList != null)
            {
                cb.Items.Clear();
                cb.ValueMember = "DataValue";
                cb.DisplayMember = "DisplayText";
                foreach (ValueListItem i in c.ValueList.ValueListItems) cb.Items.Add(i);
            }
            return cb;
        }

        /// <summary>Columns in the order of their headers' VisiblePosition.</summary>
        private void ApplyOrder()
        {
            List<UltraGridColumn> cols = new List<UltraGridColumn>();
            foreach (UltraGridColumn c in layout.Bands[0].Columns)
                if (c.View != null && c.View.DataGridView == this) cols.Add(c);
            if (cols.Count == 0) return;
            cols.Sort((a, b) =>
            {
                int pa = a.Header.VisiblePosition < 0 ? int.MaxValue : a.Header.VisiblePosition;
                int pb = b.Header.VisiblePosition < 0 ? int.MaxValue : b.Header.VisiblePosition;
                return pa != pb ? pa.CompareTo(pb) : a.View.Index.CompareTo(b.View.Index);
            });
            applying = true;
            try
            {
                for (int i = 0; i < cols.Count; i++) cols[i].View.DisplayIndex = i;
            }
            finally { applying = false; }
        }

        private void ApplySort()
        {
            if (!(ListSupportsSorting())) return;
            foreach (UltraGridColumn c in layout.Bands[0].Columns)
            {
                if (c.View == null || c.View.DataGridView != this) continue;
                if (c.SortIndicator == SortIndicator.Ascending || c.SortIndicator == SortIndicator.Descending)
                {
                    Sort(c.View, c.SortIndicator == SortIndicator.Ascending ? ListSortDirection.Ascending : ListSortDirection.Descending);
                    return;
                }
            }
        }

        private bool ListSupportsSorting()
        {
            if (base.DataSource == null || BindingContext == null) return false;
            try
            {
                IBindingList bl = ((CurrencyManager)BindingContext[base.DataSource, base.DataMember]).List as IBindingList;
                return bl != null && bl.SupportsSorting && base.Rows.Count > 0;
            }
            catch (ArgumentException) { return false; }
        }

        /// <summary>Hides the rows that fail the band's column filters.</summary>
        private void ApplyFilters()
        {
            UltraGridBand band = layout.Bands[0];
            List<ColumnFilter> active = new List<ColumnFilter>();
            foreach (ColumnFilter f in band.ColumnFilters.All)
                if (f.FilterConditions.Count > 0) active.Add(f);
            int n = DataRowCount();
            if (n == 0) return;
            DataGridViewRow current = CurrentRow;
            bool needMove = false;
            CurrencyManager cm = null;
            try { if (BindingContext != null && base.DataSource != null) cm = (CurrencyManager)BindingContext[base.DataSource, base.DataMember]; }
            catch (ArgumentException) { }
            if (cm != null) cm.SuspendBinding();
            try
            {
                for (int i = 0; i < n; i++)
                {
                    DataGridViewRow r = base.Rows[i];
                    bool show = true;
                    if (active.Count > 0)
                    {
                        UltraGridRow gr = GridRow(r);
                        foreach (ColumnFilter f in active)
                        {
                            UltraGridColumn col = band.Columns.Find(f.Key);
                            if (col != null && !f.Passes(gr.GetValue(col))) { show = false; break; }
                        }
                    }
                    if (r.Visible != show)
                    {
                        if (!show && r == current) { CurrentCell = null; needMove = true; }
                        r.Visible = show;
                    }
                }
            }
            finally { if (cm != null) cm.ResumeBinding(); }
            if (needMove)
                for (int i = 0; i < n; i++)
                    if (base.Rows[i].Visible) { ActiveRow = GridRow(base.Rows[i]); break; }
        }

        // ---- events ----

        protected override void OnCellDoubleClick(DataGridViewCellEventArgs e)
        {
            base.OnCellDoubleClick(e);
            if (e.RowIndex < 0 || e.RowIndex >= base.Rows.Count) return;
            UltraGridRow row = GridRow(base.Rows[e.RowIndex]);
            if (e.ColumnIndex >= 0 && DoubleClickCell != null)
            {
                UltraGridColumn col = ColumnOf(Columns[e.ColumnIndex]);
                if (col != null) DoubleClickCell(this, new DoubleClickCellEventArgs(new UltraGridCell(row, col)));
            }
            if (DoubleClickRow != null)
                DoubleClickRow(this, new DoubleClickRowEventArgs(row, e.ColumnIndex < 0 ? RowArea.RowSelector : RowArea.Cell));
        }

        protected override void OnCellContentClick(DataGridViewCellEventArgs e)
        {
            base.OnCellContentClick(e);
            if (ClickCellButton == null || e.RowIndex < 0 || e.ColumnIndex < 0) return;
            if (!(Columns[e.ColumnIndex] is DataGridViewButtonColumn)) return;
            UltraGridColumn col = ColumnOf(Columns[e.ColumnIndex]);
            if (col != null) ClickCellButton(this, new CellEventArgs(new UltraGridCell(GridRow(base.Rows[e.RowIndex]), col)));
        }

        protected override void OnEditingControlShowing(DataGridViewEditingControlShowingEventArgs e)
        {
            base.OnEditingControlShowing(e);
            if (editingControl != null) editingControl.TextChanged -= EditingTextChanged;
            editingControl = e.Control;
            editingControl.TextChanged += EditingTextChanged;
            TextBox tb = e.Control as TextBox;
            UltraGridColumn col = CurrentCell != null ? ColumnOf(Columns[CurrentCell.ColumnIndex]) : null;
            if (tb != null) tb.CharacterCasing = col != null ? col.CharacterCasing : CharacterCasing.Normal;
        }

        private void EditingTextChanged(object sender, EventArgs e)
        {
            if (CellChange != null && IsCurrentCellInEditMode && ActiveCell != null) CellChange(this, new CellEventArgs(ActiveCell));
        }

        protected override void OnCurrentCellDirtyStateChanged(EventArgs e)
        {
            base.OnCurrentCellDirtyStateChanged(e);
            if (IsCurrentCellDirty && CurrentCell is DataGridViewCheckBoxCell)
            {
                CommitEdit(DataGridViewDataErrorContexts.Commit);
                if (CellChange != null && ActiveCell != null) CellChange(this, new CellEventArgs(ActiveCell));
            }
        }

        protected override void OnCellValueChanged(DataGridViewCellEventArgs e)
        {
            base.OnCellValueChanged(e);
            if (AfterCellUpdate == null || applying || e.RowIndex < 0 || e.ColumnIndex < 0) return;
            UltraGridColumn col = ColumnOf(Columns[e.ColumnIndex]);
            if (col != null) AfterCellUpdate(this, new CellEventArgs(new UltraGridCell(GridRow(base.Rows[e.RowIndex]), col)));
        }

        protected override void OnCurrentCellChanged(EventArgs e)
        {
            base.OnCurrentCellChanged(e);
            if (AfterRowActivate != null && CurrentCell != null) AfterRowActivate(this, EventArgs.Empty);
        }

        /// <summary>A value the column cannot hold is refused without the DataGridView's message box.</summary>
        protected override void OnDataError(bool displayErrorDialogIfNoHandler, DataGridViewDataErrorEventArgs e)
        {
            base.OnDataError(false, e);
        }
    }
}
