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
            // The columns are made from the band's columns, in their order (see MakeColumns).
            AutoGenerateColumns = false;
            AllowUserToAddRows = false;
            AllowUserToDeleteRows = true;
            BackgroundColor = SystemColors.Window;
            RowHeadersWidth = 24;
        }

        public event DoubleClickRowEventHandler DoubleClickRow;
        public event DoubleClickCellEventHandler DoubleClickCell;
        public event InitializeLayoutEventHandler InitializeLayout;
        public event CellEventHandler CellChange;

        public UltraGridLayout DisplayLayout { get { return layout; } }

        public DefaultableBoolean UseOsThemes { get; set; }
        public DefaultableBoolean UseFlatMode { get; set; }

        /// <summary>A DataSet (its DataMember table, else its first table), DataTable, DataView, list or binding source.</summary>
        [AttributeProvider(typeof(IListSource))]
        public new object DataSource
        {
            get { return dataSource; }
            set { dataSource = value; Bind(); }
        }

        private readonly List<BindingSource> watched = new List<BindingSource>();

        /// <summary>Binding sources (the grid's, and those it sits on) that are given another source or member later bind the grid anew.</summary>
        private void Watch()
        {
            foreach (BindingSource b in watched) { b.DataSourceChanged -= SourceChanged; b.DataMemberChanged -= MemberChanged; b.ListChanged -= SourceListChanged; }
            watched.Clear();
            for (BindingSource b = dataSource as BindingSource; b != null && !watched.Contains(b); b = b.DataSource as BindingSource)
            {
                b.DataSourceChanged += SourceChanged; b.DataMemberChanged += MemberChanged; b.ListChanged += SourceListChanged;
                watched.Add(b);
            }
        }

        private void SourceChanged(object sender, EventArgs e) { Bind(); }

        // The member each binding source was given: Mono's drops, unannounced, one that its source cannot give yet.
        private readonly Dictionary<BindingSource, string> givenMembers = new Dictionary<BindingSource, string>();

        private void MemberChanged(object sender, EventArgs e)
        {
            BindingSource b = (BindingSource)sender;
            string old;
            if (b.DataMember != "" || !givenMembers.TryGetValue(b, out old) || ListHelper.Fields(b.DataSource is IListSource ? ((IListSource)b.DataSource).GetList() : b.DataSource).Find(old, true) != null)
                givenMembers[b] = b.DataMember;
            Bind();
        }

        private string GivenMember(BindingSource b)
        {
            string m;
            return !string.IsNullOrEmpty(b.DataMember) || !givenMembers.TryGetValue(b, out m) ? b.DataMember ?? "" : m;
        }

        /// <summary>
        /// A binding source whose list comes later (its own source set afterwards, or its EndInit after the grid's)
        /// gives the grid its columns then: without columns the DataGridView takes no rows.
        /// </summary>
        private void SourceListChanged(object sender, ListChangedEventArgs e)
        {
            if (Columns.Count == 0 && e.ListChangedType == ListChangedType.Reset) Bind();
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
            get { return new RowsCollection(DataRowCount, i => GridRow(base.Rows[i])); }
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

        /// <summary>Deletes the selected rows (the active row when none is selected).</summary>
        public void DeleteSelectedRows() { DeleteSelectedRows(false); }

        public void DeleteSelectedRows(bool displayPrompt)
        {
            List<UltraGridRow> rows = SelectedGridRows();
            if (rows.Count == 0 && ActiveRow != null) rows.Add(ActiveRow);
            if (rows.Count == 0) return;
            if (displayPrompt && MessageBox.Show("Delete the " + rows.Count + " selected row(s)?", "Delete rows", MessageBoxButtons.YesNo) != DialogResult.Yes)
                return;
            // Mono's grid moves the current cell off a row that goes onto the next one before it drops the row, and
            // opens there an editor with what the list holds at that place then, later written into the row that took
            // the removed one's place: an edit open in a row that goes is dropped, one in a row that stays is written
            // to it, and no editor opens while the rows go.
            if (CurrentCell != null && rows.Exists(r => r.View.Index == CurrentCell.RowIndex)) CancelEdit();
            EndEdit();
            removing = true;
            try { foreach (UltraGridRow r in rows) DeleteRow(r.View); }
            finally { removing = false; }
        }

        private bool removing;

        /// <summary>Delete removes the selected rows as DeleteSelectedRows does.</summary>
        protected override bool ProcessDataGridViewKey(KeyEventArgs e)
        {
            if (e.KeyCode != Keys.Delete || !AllowUserToDeleteRows || SelectedRows.Count == 0) return base.ProcessDataGridViewKey(e);
            DeleteSelectedRows();
            return true;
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
                rowCache[view] = r = new UltraGridRow(this, layout.Bands[0], view.DataBoundItem, view);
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
            Watch();
            rowCache.Clear();
            object ds = dataSource;
            string dm = dataMember;
            // Mono binds no rows through binding sources that reach a whole DataSet: the DataSet is bound with the table
            // named above it (the grid's member, or a binding source over that one), else the table of band 0's key,
            // else its first table. A member the binding source's items lack is left off.
            string member = dm;
            for (BindingSource b = ds as BindingSource; b != null; b = b.DataSource as BindingSource)
            {
                DataSet whole = b.DataSource as DataSet;
                string table = member != "" ? member : whole != null && whole.Tables.Contains(layout.Bands[0].Key) ? layout.Bands[0].Key : whole != null && whole.Tables.Count > 0 ? whole.Tables[0].TableName : "";
                if (whole != null && GivenMember(b) == "" && table != "" && whole.Tables.Contains(table)) { ds = whole; dm = table; break; }
                if (GivenMember(b) != "") member = GivenMember(b);
            }
            if (ds is BindingSource && dm != "" && ListHelper.Fields(ds).Find(dm, true) == null) dm = "";
            DataSet set = ds as DataSet;
            if (set != null && dm == "" && set.Tables.Count > 0) dm = set.Tables[0].TableName;
            Detach();

            UltraGridBand band = layout.Bands[0];
            foreach (UltraGridColumn c in band.Columns) c.DataType = null;
            if (ds != null)
            {
                string name = ListHelper.Name(ds, dm);
                if (band.Key == "" || layout.Bands.Find(name) == null && !IsDesignerBand(band)) band.Key = name;
                foreach (PropertyDescriptor pd in ListHelper.Fields(ListHelper.List(ds, dm)))
                {
                    if (ListHelper.IsChildList(pd)) continue;
                    UltraGridColumn c = band.Columns.Find(pd.Name) ?? band.Columns.Add(pd.Name);
                    c.DataType = pd.PropertyType;
                }
            }
            MakeColumns();
            Attach(ds, dm);
            ApplyLayout();
            ApplySort();
            ApplyFilters();
            if (ds != null && InitializeLayout != null) InitializeLayout(this, new InitializeLayoutEventArgs(layout));
        }

        private void Detach()
        {
            base.DataSource = null;
            base.DataMember = "";
        }

        /// <summary>Binds the rows (the columns are made first); the member after the source, or Mono binds nothing.</summary>
        private void Attach(object ds, string dm)
        {
            base.DataSource = ds;
            if (!string.IsNullOrEmpty(dm)) base.DataMember = dm;
        }

        /// <summary>Makes the columns again, with the rows bound anew (the active row is kept).</summary>
        private void RemakeColumns()
        {
            object ds = base.DataSource;
            string dm = base.DataMember;
            int active = CurrentCell != null ? CurrentCell.RowIndex : -1;
            Detach();
            MakeColumns();
            Attach(ds, dm);
            ApplyLayout();
            ApplySort();
            if (active >= 0 && active < DataRowCount()) ActiveRow = GridRow(base.Rows[active]);
        }

        private static bool IsDesignerBand(UltraGridBand band) { return band.Columns.Count > 0; }

        /// <summary>
        /// Makes the DataGridView's columns: one per field of the bound list that the root band has, in the
        /// order of the headers' VisiblePosition, of the kind the column asks for (check box for Boolean fields
        /// or the CheckBox style or an UltraCheckEditor, drop-down list for an UltraCombo editor, text otherwise).
        /// </summary>
        private void MakeColumns()
        {
            UltraGridBand band = layout.Bands[0];
            List<UltraGridColumn> cols = new List<UltraGridColumn>();
            foreach (UltraGridColumn c in band.Columns)
            {
                c.View = null;
                if (c.DataType != null) cols.Add(c);
            }
            cols.Sort((a, b) =>
            {
                int pa = a.Header.VisiblePosition < 0 ? int.MaxValue : a.Header.VisiblePosition;
                int pb = b.Header.VisiblePosition < 0 ? int.MaxValue : b.Header.VisiblePosition;
                return pa != pb ? pa.CompareTo(pb) : a.Index.CompareTo(b.Index);
            });
            applying = true;
            try
            {
                CurrentCell = null;
                Columns.Clear();
                List<DataGridViewColumn> views = new List<DataGridViewColumn>();
                foreach (UltraGridColumn c in cols)
                {
                    DataGridViewColumn v;
                    if (c.EditorControl is UltraCombo) v = new DataGridViewComboBoxColumn { CellTemplate = new ListCell(), DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing };
                    else if (c.DataType == typeof(bool) || c.Style == ColumnStyle.CheckBox || c.EditorControl is UltraWinEditors.UltraCheckEditor)
                        // A check box over text holds "True"/"False", as a Boolean put in a text column reads.
                        v = c.DataType == typeof(string) ? new DataGridViewCheckBoxColumn { CellTemplate = new TextCheckCell(), TrueValue = "True", FalseValue = "False" } : new DataGridViewCheckBoxColumn();
                    else v = new DataGridViewTextBoxColumn();
                    v.Name = c.Key;
                    v.DataPropertyName = c.Key;
                    v.HeaderText = c.Key;
                    v.ValueType = c.DataType;
                    c.View = v;
                    views.Add(v);
                }
                Columns.AddRange(views.ToArray());
            }
            finally { applying = false; }
            foreach (UltraGridColumn c in cols) ApplyColumn(c);
            rowCache.Clear();
        }

        protected override void OnDataBindingComplete(DataGridViewBindingCompleteEventArgs e)
        {
            base.OnDataBindingComplete(e);
            rowCache.Clear();
            if (applying) return;
            if (sortPending) ApplySort();
            if (e.ListChangedType == ListChangedType.Reset && appliedFilter == null) ApplyFilters();
        }

        protected override void OnRowsRemoved(DataGridViewRowsRemovedEventArgs e)
        {
            base.OnRowsRemoved(e);
            rowCache.Clear();
        }

        private bool sortPending;

        internal UltraGridColumn ColumnOf(DataGridViewColumn v)
        {
            foreach (UltraGridColumn c in layout.Bands[0].Columns)
                if (c.View == v) return c;
            return null;
        }

        // ---- settings ----

        void IGridHost.LayoutChanged(string setting)
        {
            if (setting == "Bands") Bind();
            else if (setting == "ColumnFilters") ApplyFilters();
            else ApplyLayout();
        }

        void IGridHost.ColumnChanged(UltraGridColumn column, string setting)
        {
            if (column.Band != null && column.Band.Index != 0) return;
            if (setting == "Header.VisiblePosition" || setting == "Style" || setting == "EditorControl")
            {
                if (column.View != null) RemakeColumns();
            }
            else if (setting == "SortIndicator") ApplySort();
            else
            {
                ApplyColumn(column);
                FitColumns();
                UpdateTemplate();
            }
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

            // Yes adds rows from code only; the template kinds give the template row (see UpdateTemplate).
            templateWanted = Resolve("AllowAddNew", AllowAddNew.No) >= AllowAddNew.TemplateOnBottom;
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

            FitColumns();
            switch (layout.Scrollbars)
            {
                case Scrollbars.None: ScrollBars = ScrollBars.None; break;
                case Scrollbars.Horizontal: ScrollBars = ScrollBars.Horizontal; break;
                case Scrollbars.Vertical: ScrollBars = ScrollBars.Vertical; break;
                default: ScrollBars = ScrollBars.Both; break;
            }
            UpdateTemplate();
        }

        private bool fitting;

        /// <summary>
        /// AutoFitStyle: ResizeAllColumns shares the width among the shown columns as their widths stand;
        /// ExtendLastColumn widens the last shown column to the grid's edge.
        /// </summary>
        private void FitColumns()
        {
            AutoFitStyle fit = layout.AutoFitStyle;
            if (fit == AutoFitStyle.None || fitting) return;
            List<DataGridViewColumn> shown = new List<DataGridViewColumn>();
            foreach (DataGridViewColumn c in Columns) if (c.Visible) shown.Add(c);
            if (shown.Count == 0) return;
            shown.Sort((a, b) => a.DisplayIndex.CompareTo(b.DisplayIndex));
            int room = ClientSize.Width - (RowHeadersVisible ? RowHeadersWidth : 0) - SystemInformation.VerticalScrollBarWidth - 2;
            if (room <= 0) return;
            fitting = true;
            try
            {
                if (fit == AutoFitStyle.ExtendLastColumn)
                {
                    int others = 0;
                    for (int i = 0; i < shown.Count - 1; i++) others += shown[i].Width;
                    DataGridViewColumn last = shown[shown.Count - 1];
                    if (room - others > last.MinimumWidth) last.Width = room - others;
                }
                else
                {
                    int total = 0;
                    foreach (DataGridViewColumn c in shown) total += c.Width;
                    int used = 0;
                    for (int i = 0; i < shown.Count; i++)
                    {
                        int w = i == shown.Count - 1 ? room - used : (int)((long)shown[i].Width * room / Math.Max(total, 1));
                        shown[i].Width = Math.Max(shown[i].MinimumWidth, w);
                        used += shown[i].Width;
                    }
                }
            }
            finally { fitting = false; }
        }

        protected override void OnSizeChanged(EventArgs e)
        {
            base.OnSizeChanged(e);
            FitColumns();
            UpdateTemplate();
        }

        /// <summary>Mono places the scroll bars at a layout, only those shown then: a grid laid out while hidden is laid out again.</summary>
        protected override void OnVisibleChanged(EventArgs e)
        {
            base.OnVisibleChanged(e);
            if (Visible) PerformLayout();
        }

        // ---- the template row ----
        // Mono's own new row (AllowUserToAddRows on a bound grid) adds empty items whenever it is entered and
        // hides rows the program adds, so the grid never uses it: the template row is a one-row grid laid over
        // the lower part of the column headers, and what is typed in it goes to the bound table as a new row,
        // shown at once. Leaving the template row, or its last cell, starts the next one.

        private bool templateWanted;
        private DataGridView template;
        private DataRow templateRow;
        private int plainHeaderHeight;
        private bool clearing;

        private void UpdateTemplate()
        {
            bool on = templateWanted && Columns.Count > 0 && ColumnHeadersVisible;
            if (template == null)
            {
                if (!on) return;
                template = new DataGridView
                {
                    AllowUserToAddRows = false, AllowUserToDeleteRows = false, AllowUserToResizeRows = false,
                    ColumnHeadersVisible = false, ScrollBars = ScrollBars.None, BorderStyle = BorderStyle.None,
                    EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
                };
                template.CellValueChanged += (s, e) => { if (!clearing && e.RowIndex == 0) AddFromTemplate(); };
                template.Leave += (s, e) => { EndTemplate(); template.ClearSelection(); };
                template.CellEndEdit += (s, e) => { if (LastShown(e.ColumnIndex)) EndTemplate(); };
                // A click gives the add row the focus: Mono's click gives it only while the window holds the focus, which
                // goes to no control once the one holding it is disabled (as the screens disable theirs to sign a document).
                template.MouseDown += (s, e) => { if (!template.ContainsFocus) template.Focus(); };
                plainHeaderHeight = ColumnHeadersHeight;
                Controls.Add(template);
            }
            template.Visible = on;
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing;
            // The template row lies over the headers' lower part (their captions are drawn above it, see OnCellPainting).
            ColumnHeadersHeight = plainHeaderHeight + (on ? RowTemplate.Height : 0);
            if (!on) return;
            bool same = template.Columns.Count == Columns.Count;
            for (int i = 0; same && i < Columns.Count; i++) same = template.Columns[i].Name == Columns[i].Name;
            if (!same)
            {
                EndTemplate();
                template.Rows.Clear();
                template.Columns.Clear();
                foreach (DataGridViewColumn c in Columns)
                {
                    DataGridViewColumn k = (DataGridViewColumn)c.Clone();
                    k.HeaderCell = new DataGridViewColumnHeaderCell();   // Mono's clone shares the column's own, which the add row would take
                    k.DataPropertyName = "";
                    k.AutoSizeMode = DataGridViewAutoSizeColumnMode.None;   // as wide as the column it lies under, not its own empty cells
                    template.Columns.Add(k);
                }
                template.Rows.Add();
            }
            for (int i = 0; i < Columns.Count; i++)
            {
                DataGridViewColumn c = Columns[i], k = template.Columns[i];
                UltraGridColumn u = ColumnOf(c);
                k.Visible = c.Visible;
                k.Width = c.Width;
                // Mono's columns read only with their grid: the add row's take AllowUpdate and the column's own activation.
                k.ReadOnly = ReadOnly || u != null && u.IsSet("CellActivation") && u.CellActivation != Activation.AllowEdit;
                k.DisplayIndex = c.DisplayIndex;
                k.DefaultCellStyle = new DataGridViewCellStyle(c.DefaultCellStyle);
            }
            template.DefaultCellStyle = new DataGridViewCellStyle(DefaultCellStyle);
            template.BackgroundColor = BackgroundColor;
            template.RowHeadersVisible = RowHeadersVisible;
            template.RowHeadersWidth = RowHeadersWidth;
            template.Rows[0].Height = RowTemplate.Height;
            template.Rows[0].HeaderCell.Value = "*";
            template.SetBounds(1, plainHeaderHeight, ClientSize.Width - 2, RowTemplate.Height);
            template.HorizontalScrollingOffset = HorizontalScrollingOffset;
        }

        /// <summary>The table a new row goes to: the bound list's (through a binding source too).</summary>
        private DataTable BoundTable()
        {
            IList list = BoundList();
            BindingSource bs = list as BindingSource;
            DataView view = (bs != null ? bs.List : list) as DataView;
            return view == null ? null : view.Table;
        }

        /// <summary>The first value typed adds the row (once the table takes it); later ones go to that row.</summary>
        private void AddFromTemplate()
        {
            DataTable table = BoundTable();
            if (table == null) return;
            if (templateRow != null && (templateRow.RowState == DataRowState.Detached || templateRow.RowState == DataRowState.Deleted)) templateRow = null;
            DataRow r = templateRow ?? table.NewRow();
            foreach (DataGridViewCell c in template.Rows[0].Cells)
            {
                DataColumn dc = table.Columns[template.Columns[c.ColumnIndex].Name];
                if (dc == null || dc.ReadOnly) continue;
                object v = ValueOfText(c.ColumnIndex, c.Value);
                if (v == null || (v is string && (string)v == "" && dc.DataType != typeof(string))) v = DBNull.Value;
                if (templateRow == null && v is DBNull) continue;
                if (!Equals(r[dc], v)) r[dc] = v;
            }
            if (templateRow != null) return;
            try { table.Rows.Add(r); templateRow = r; }
            catch (ConstraintException) { }   // a required field not typed yet: the row is added once it is
            catch (NoNullAllowedException) { }
        }

        /// <summary>Mono centres the captions in the headers: with the template row over their lower part, they are drawn above it.</summary>
        protected override void OnCellPainting(DataGridViewCellPaintingEventArgs e)
        {
            base.OnCellPainting(e);
            if (e.RowIndex != -1 || e.Handled || template == null || !template.Visible) return;
            e.Graphics.TranslateTransform(0, -RowTemplate.Height / 2);
            e.Paint(e.CellBounds, DataGridViewPaintParts.All);
            e.Graphics.TranslateTransform(0, RowTemplate.Height / 2);
            e.Handled = true;
        }

        /// <summary>True for the template's last shown column (Mono's Columns.GetLastColumn finds none).</summary>
        private bool LastShown(int column)
        {
            foreach (DataGridViewColumn c in template.Columns)
                if (c.Visible && c.DisplayIndex > template.Columns[column].DisplayIndex) return false;
            return true;
        }

        /// <summary>Ends the row typed in the template and empties it for the next one.</summary>
        private void EndTemplate()
        {
            if (template == null || template.Rows.Count == 0) return;
            template.EndEdit();
            if (templateRow == null) return;
            templateRow = null;
            clearing = true;
            try { foreach (DataGridViewCell c in template.Rows[0].Cells) c.Value = null; }
            finally { clearing = false; }
        }

        protected override void OnColumnWidthChanged(DataGridViewColumnEventArgs e)
        {
            base.OnColumnWidthChanged(e);
            if (template != null && template.Visible && e.Column.Index < template.Columns.Count) template.Columns[e.Column.Index].Width = e.Column.Width;
        }

        protected override void OnScroll(ScrollEventArgs e)
        {
            base.OnScroll(e);
            if (template != null && template.Visible) template.HorizontalScrollingOffset = HorizontalScrollingOffset;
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
                if (v is DataGridViewComboBoxColumn) FillListColumn(c, (DataGridViewComboBoxColumn)v);
                if (v.Visible == c.Hidden)
                {
                    if (c.Hidden && CurrentCell != null && CurrentCell.ColumnIndex == v.Index) CurrentCell = null;
                    v.Visible = !c.Hidden;
                }
                if (c.GivenWidth > 0) v.Width = c.GivenWidth;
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

        /// <summary>The choices of a drop-down list column: the UltraCombo's rows.</summary>
        private static void FillListColumn(UltraGridColumn c, DataGridViewComboBoxColumn cb)
        {
            UltraCombo combo = (UltraCombo)c.EditorControl;
            object list = combo.ListSource();
            if (list != null && cb.DataSource != list)
            {
                cb.ValueMember = combo.ValueMember;
                cb.DisplayMember = string.IsNullOrEmpty(combo.DisplayMember) ? combo.ValueMember : combo.DisplayMember;
                cb.DataSource = list;
            }
        }

        private void ApplySort()
        {
            sortPending = true;
            if (!(ListSupportsSorting())) return;
            sortPending = false;
            PropertyDescriptorCollection properties = ((CurrencyManager)BindingContext[base.DataSource, base.DataMember]).GetItemProperties();
            foreach (UltraGridColumn c in layout.Bands[0].Columns)
            {
                if (c.View == null || c.View.DataGridView != this) continue;
                // A column kept from an earlier binding that the new list lacks can't be sorted on.
                if (properties[c.View.DataPropertyName] == null) continue;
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

        /// <summary>
        /// Applies the band's column filters: a table's view gets the matching RowFilter; other lists hide the
        /// rows that fail.
        /// </summary>
        private void ApplyFilters()
        {
            UltraGridBand band = layout.Bands[0];
            List<ColumnFilter> active = new List<ColumnFilter>();
            foreach (ColumnFilter f in band.ColumnFilters.All)
                if (f.FilterConditions.Count > 0) active.Add(f);
            DataView view = BoundList() as DataView;
            if (view != null)
            {
                string expr = ColumnFilter.RowFilter(active);
                if (expr != null)
                {
                    // A RowFilter the program set itself stays until a column filter is given.
                    if ((expr != "" || appliedFilter != null) && view.RowFilter != expr) view.RowFilter = expr;
                    appliedFilter = expr == "" ? null : expr;
                    return;
                }
            }
            int n = DataRowCount();
            if (n == 0 || active.Count == 0 && !anyHidden) return;
            bool[] show = new bool[n];
            int firstShown = -1;
            for (int i = 0; i < n; i++)
            {
                show[i] = true;
                UltraGridRow gr = GridRow(base.Rows[i]);
                foreach (ColumnFilter f in active)
                {
                    UltraGridColumn col = band.Columns.Find(f.Key);
                    if (col != null && !f.Passes(gr.GetValue(col))) { show[i] = false; break; }
                }
                if (show[i] && firstShown < 0) firstShown = i;
            }
            // The row at the list's position cannot be hidden: move to a row that stays (the list's position too, before
            // the grid has a current row).
            int current = CurrentRow != null ? CurrentRow.Index : ListPosition();
            if (firstShown >= 0 && current >= 0 && current < n && !show[current])
            {
                if (CurrentRow != null) ActiveRow = GridRow(base.Rows[firstShown]);
                else ((CurrencyManager)BindingContext[base.DataSource, base.DataMember]).Position = firstShown;
                current = firstShown;
            }
            anyHidden = false;
            for (int i = 0; i < n; i++)
            {
                DataGridViewRow r = base.Rows[i];
                bool keep = show[i] || (current == i && firstShown < 0);
                if (r.Visible != keep) r.Visible = keep;
                anyHidden |= !keep;
            }
        }

        private bool anyHidden;
        private string appliedFilter;

        private int ListPosition()
        {
            if (base.DataSource == null || BindingContext == null) return -1;
            try { return ((CurrencyManager)BindingContext[base.DataSource, base.DataMember]).Position; }
            catch (ArgumentException) { return -1; }
        }

        private IList BoundList()
        {
            if (base.DataSource == null || BindingContext == null) return null;
            try { return ((CurrencyManager)BindingContext[base.DataSource, base.DataMember]).List; }
            catch (ArgumentException) { return null; }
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
                DoubleClickRow(this, new DoubleClickRowEventArgs(row));
        }

        protected override void OnEditingControlShowing(DataGridViewEditingControlShowingEventArgs e)
        {
            base.OnEditingControlShowing(e);
            if (editingControl != null) { editingControl.TextChanged -= EditingTextChanged; editingControl.MouseDown -= EditingMouseDown; }
            editingControl = e.Control;
            editingControl.TextChanged += EditingTextChanged;
            editingControl.MouseDown += EditingMouseDown;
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

        // Mono's DataGridView fails when a sorted list moves the row it is leaving (its sort field was edited):
        // the row's edit is written before the grid moves to another row, so the list moves it while the grid
        // stands still.
        protected override bool ProcessDialogKey(Keys keyData)
        {
            Keys k = keyData & Keys.KeyCode;
            if (k == Keys.Enter || k == Keys.Tab || k == Keys.Up || k == Keys.Down) EndRowEdit();
            return base.ProcessDialogKey(keyData);
        }

        private bool clicked;

        /// <summary>
        /// A cell is edited only when the user clicks it or moves to it in the grid that has the focus: Mono's EditOnEnter
        /// edits the current cell as soon as a row becomes current (at binding, before the sort, or on a row the program
        /// adds), and a later click wrote that stale text to whatever row was current then.
        /// </summary>
        public override bool BeginEdit(bool selectAll)
        {
            return (clicked || ContainsFocus) && !doubleClicking && !removing && base.BeginEdit(selectAll);
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            HitTestInfo hit = HitTest(e.X, e.Y);
            if (CurrentCell != null && hit.RowIndex != CurrentCell.RowIndex) EndRowEdit();
            clicked = true;
            lastDown = DateTime.UtcNow;
            try { base.OnMouseDown(e); }
            finally { clicked = false; }
        }

        /// <summary>
        /// The click that opens a cell's editor and a second one on that editor are a double-click of the row (the
        /// editor, a window of its own, takes the second click, so the grid would see none). No cell is edited while
        /// the handlers run: a row they remove moves the grid, which has the focus, onto the next row's cell, and that
        /// edit was written back blank into the row that took the removed one's place (015 Solicitudes Múltiples).
        /// </summary>
        private void EditingMouseDown(object sender, MouseEventArgs e)
        {
            bool twice = (DateTime.UtcNow - lastDown).TotalMilliseconds <= SystemInformation.DoubleClickTime;
            lastDown = DateTime.UtcNow;
            if (!twice || CurrentCell == null || !EndEdit()) return;
            doubleClicking = true;
            try { OnCellDoubleClick(new DataGridViewCellEventArgs(CurrentCell.ColumnIndex, CurrentCell.RowIndex)); }
            finally { doubleClicking = false; }
        }

        private DateTime lastDown;
        private bool doubleClicking;

        private void EndRowEdit()
        {
            if (!IsCurrentCellInEditMode || CurrentRow == null || CurrentRow.IsNewRow || base.DataSource == null) return;
            if (!EndEdit()) return;
            try { ((CurrencyManager)BindingContext[base.DataSource, base.DataMember]).EndCurrentEdit(); }
            catch (ArgumentException) { }
        }

        /// <summary>The rows of a drop-down list column, with their value and display fields; null for other columns.</summary>
        private IList ListOf(int column, out PropertyDescriptor value, out PropertyDescriptor display)
        {
            value = display = null;
            DataGridViewComboBoxColumn cb = column < 0 ? null : Columns[column] as DataGridViewComboBoxColumn;
            IList list = cb == null ? null : ListHelper.List(cb.DataSource, "") as IList;
            if (list == null || string.IsNullOrEmpty(cb.ValueMember) || string.IsNullOrEmpty(cb.DisplayMember)) return null;
            PropertyDescriptorCollection fields = ListHelper.Fields(list);
            value = fields.Find(cb.ValueMember, true);
            display = fields.Find(cb.DisplayMember, true);
            return value == null || display == null ? null : list;
        }

        /// <summary>A drop-down list column shows the text of its value's row (Mono's grid shows the value itself).</summary>
        protected override void OnCellFormatting(DataGridViewCellFormattingEventArgs e)
        {
            base.OnCellFormatting(e);
            if (e.FormattingApplied || e.Value == null || e.Value is DBNull) return;
            PropertyDescriptor value, display;
            IList list = ListOf(e.ColumnIndex, out value, out display);
            if (list == null) return;
            foreach (object item in list)
                if (ValueListItemsCollection.Same(value.GetValue(item), e.Value))
                {
                    e.Value = Convert.ToString(display.GetValue(item));
                    e.FormattingApplied = true;
                    return;
                }
        }

        /// <summary>The value of the row of a drop-down list column whose text is given; the text itself when none has it.</summary>
        internal object ValueOfText(int column, object text)
        {
            PropertyDescriptor value, display;
            IList list = ListOf(column, out value, out display);
            if (list != null && text != null)
                foreach (object item in list)
                    if (Convert.ToString(display.GetValue(item)) == Convert.ToString(text)) return value.GetValue(item);
            return text;
        }

        /// <summary>A check box over text: "True" shows checked (Mono's cell reads only a Boolean value).</summary>
        private sealed class TextCheckCell : DataGridViewCheckBoxCell
        {
            protected override object GetValue(int rowIndex)
            {
                object v = base.GetValue(rowIndex);
                return v is string ? (object)string.Equals((string)v, "True", StringComparison.OrdinalIgnoreCase) : v;
            }
        }

        /// <summary>A drop-down list cell that stores the value of the row whose text was chosen (Mono's cell stores the text).</summary>
        private sealed class ListCell : DataGridViewComboBoxCell
        {
            public override object ParseFormattedValue(object formattedValue, DataGridViewCellStyle cellStyle, TypeConverter formattedValueTypeConverter, TypeConverter valueTypeConverter)
            {
                UltraGrid grid = DataGridView as UltraGrid;
                if (grid != null) formattedValue = grid.ValueOfText(ColumnIndex, formattedValue);
                return base.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter);
            }

            /// <summary>The drop-down opens on the cell's own row (Mono's opens on the first).</summary>
            public override void InitializeEditingControl(int rowIndex, object initialFormattedValue, DataGridViewCellStyle dataGridViewCellStyle)
            {
                base.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle);
                ComboBox box = DataGridView.EditingControl as ComboBox;
                if (box != null) box.SelectedIndex = box.FindStringExact(Convert.ToString(initialFormattedValue));
            }
        }

        /// <summary>Mono's grid leaves a current cell whose row went with a cleared table: there is nothing to leave then.</summary>
        protected override void OnCellLeave(DataGridViewCellEventArgs e)
        {
            if (e.RowIndex >= 0 && e.RowIndex < base.Rows.Count && e.ColumnIndex >= 0 && e.ColumnIndex < Columns.Count) base.OnCellLeave(e);
        }

        /// <summary>A value the column cannot hold is refused without the DataGridView's message box.</summary>
        protected override void OnDataError(bool displayErrorDialogIfNoHandler, DataGridViewDataErrorEventArgs e)
        {
            base.OnDataError(false, e);
        }
    }
}
