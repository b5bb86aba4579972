// Stand-in for the Infragistics Windows Forms controls: UltraCombo, a ComboBox listing the rows of its
// DataSource/DataMember by DisplayMember and giving the ValueMember of the chosen row as Value. It lists the rows
// itself and follows the list's changes (Mono's bound ComboBox drops its selection when the rows change), and it
// keeps the Value given until the list has its row, as Infragistics keeps an editor's Value.
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    public class UltraCombo : ComboBox, IGridHost, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly UltraGridLayout layout;
        private readonly AppearanceSlot appearance;
        private object dataSource;
        private string dataMember = "", displayMember = "", valueMember = "";
        private UltraComboStyle style;
        private bool binding;
        private object lastValue;
        private object held;                 // the Value: shown by its row once the list has it
        private IList shown;                 // the list whose rows are listed
        private IBindingList watched;        // the same list, followed as its rows change
        private string shownValue = "";      // ValueMember when the list has that field

        public UltraCombo()
        {
            layout = new UltraGridLayout(this);
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
            DropDownStyle = UltraComboStyle.DropDown;
        }

        public event EventHandler ValueChanged;

        public UltraGridLayout DisplayLayout { get { return layout; } }
        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }
        public bool LimitToList { get; set; }
        public bool AutoEdit { get; set; }
        public string NullText { get; set; }
        public CharacterCasing CharacterCasing { get; set; }

        public new UltraComboStyle DropDownStyle
        {
            get { return style; }
            set
            {
                style = value;
                base.DropDownStyle = value == UltraComboStyle.DropDownList ? ComboBoxStyle.DropDownList : ComboBoxStyle.DropDown;
            }
        }

        [AttributeProvider(typeof(IListSource))]
        public new object DataSource
        {
            get { return dataSource; }
            set
            {
                BindingSource old = dataSource as BindingSource, bs = value as BindingSource;
                if (old != null) { old.DataSourceChanged -= SourceChanged; old.DataMemberChanged -= SourceChanged; }
                if (bs != null) { bs.DataSourceChanged += SourceChanged; bs.DataMemberChanged += SourceChanged; }
                dataSource = value; Bind();
            }
        }

        /// <summary>A binding source that is given another source or member later binds the combo anew.</summary>
        private void SourceChanged(object sender, EventArgs e) { Bind(); }

        /// <summary>A closed form's combo no longer follows a list that outlives it (the program's catalogs).</summary>
        protected override void Dispose(bool disposing)
        {
            BindingSource bs = dataSource as BindingSource;
            if (disposing && bs != null) { bs.DataSourceChanged -= SourceChanged; bs.DataMemberChanged -= SourceChanged; }
            if (disposing && watched != null) { watched.ListChanged -= ListChanged; watched = null; }
            base.Dispose(disposing);
        }

        public string DataMember
        {
            get { return dataMember; }
            set { dataMember = value ?? ""; Bind(); }
        }

        public new string DisplayMember
        {
            get { return displayMember; }
            set { displayMember = value ?? ""; Bind(); }
        }

        public new string ValueMember
        {
            get { return valueMember; }
            set { valueMember = value ?? ""; Bind(); }
        }

        public void DataBind() { Bind(); }

        /// <summary>The list shown: the DataMember table of a DataSet (its first table without one), or the source.</summary>
        internal object ListSource() { return ListHelper.List(dataSource, dataMember); }

        private void Bind()
        {
            bool was = binding;
            binding = true;
            try
            {
                if (watched != null) watched.ListChanged -= ListChanged;
                object list = ListSource();
                PropertyDescriptorCollection props = ListHelper.Fields(list);
                string display = displayMember, value = valueMember;
                if (props.Find(display, true) == null) display = props.Find(value, true) != null ? value : "";
                if (props.Find(value, true) == null) value = "";
                shown = list as IList;
                watched = list as IBindingList;
                if (watched != null) watched.ListChanged += ListChanged;
                shownValue = value;
                base.DisplayMember = display;
                Fill();
                if (list == null) return;
                UltraGridBand band = layout.Bands[0];
                foreach (PropertyDescriptor pd in props)
                    if (band.Columns.Find(pd.Name) == null && !ListHelper.IsChildList(pd))
                        band.Columns.Add(pd.Name).DataType = pd.PropertyType;
            }
            finally { binding = was; }
            ShowHeld();
        }

        /// <summary>Lists the rows anew.</summary>
        private void Fill()
        {
            BeginUpdate();
            try
            {
                Items.Clear();
                if (shown != null) foreach (object row in shown) Items.Add(row);
            }
            finally { EndUpdate(); }
        }

        /// <summary>Rows added are listed as they come; any other change lists them again.</summary>
        private void ListChanged(object sender, ListChangedEventArgs e)
        {
            bool was = binding;
            binding = true;
            try
            {
                if (e.ListChangedType == ListChangedType.ItemAdded && shown.Count == Items.Count + 1 && e.NewIndex >= 0 && e.NewIndex < shown.Count)
                    Items.Insert(e.NewIndex, shown[e.NewIndex]);
                else if (e.ListChangedType == ListChangedType.Reset || e.ListChangedType.ToString().StartsWith("PropertyDescriptor"))
                {
                    if (!was) { Bind(); return; }
                }
                else Fill();
            }
            finally { binding = was; }
            if (!was) ShowHeld();
        }

        /// <summary>Shows the Value held: its row when the list has it, else its text (in a DropDown combo).</summary>
        private void ShowHeld()
        {
            bool was = binding;
            binding = true;
            try
            {
                int found = -1;
                if (held != null)
                    for (int i = 0; i < Items.Count && found < 0; i++)
                        if (ValueListItemsCollection.Same(ItemValue(Items[i]), held)) found = i;
                if (SelectedIndex != found) SelectedIndex = found;
                if (found < 0) base.Text = style == UltraComboStyle.DropDown && held != null ? Convert.ToString(held) : "";
                else base.Text = GetItemText(Items[found]);
            }
            finally { binding = was; }
            RaiseValueChanged();
        }

        /// <summary>
        /// The chosen row's ValueMember (Nothing while the list lacks that field); with no row chosen, the Value
        /// given (or the text typed, in a DropDown combo). Nothing when none.
        /// </summary>
        public object Value
        {
            get
            {
                if (SelectedIndex >= 0) return shownValue != "" ? ItemValue(SelectedItem) : valueMember != "" ? null : SelectedItem;
                return held;
            }
            set
            {
                held = value is DBNull ? null : value;
                ShowHeld();
            }
        }

        private object ItemValue(object item)
        {
            return shownValue != "" ? FilterItemOnProperty(item, shownValue) : item;
        }

        /// <summary>Emptying the text empties the Value too.</summary>
        public override string Text
        {
            get { return base.Text; }
            set
            {
                base.Text = value;
                if (binding || !string.IsNullOrEmpty(value)) return;
                if (SelectedIndex >= 0) SelectedIndex = -1;
                held = null;
                RaiseValueChanged();
            }
        }

        /// <summary>The chosen row, with its cells.</summary>
        public UltraGridRow SelectedRow
        {
            get { return SelectedIndex < 0 ? null : new UltraGridRow(this, layout.Bands[0], SelectedItem, null); }
            set { SelectedIndex = value == null ? -1 : Items.IndexOf(value.ListObject); }
        }

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            if (!binding) Chosen();
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (!binding && SelectedIndex < 0) Chosen();
        }

        /// <summary>The row chosen, or the text typed (in a DropDown combo), becomes the Value.</summary>
        private void Chosen()
        {
            held = SelectedIndex >= 0 ? Value : style == UltraComboStyle.DropDown && Text != "" ? Text : null;
            RaiseValueChanged();
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            if (CharacterCasing == CharacterCasing.Upper) e.KeyChar = char.ToUpper(e.KeyChar);
            else if (CharacterCasing == CharacterCasing.Lower) e.KeyChar = char.ToLower(e.KeyChar);
            base.OnKeyPress(e);
        }

        /// <summary>With LimitToList, text that matches no row is cleared on leaving.</summary>
        protected override void OnValidating(CancelEventArgs e)
        {
            if (LimitToList && SelectedIndex < 0 && Text != "")
            {
                int i = FindStringExact(Text);
                if (i >= 0) SelectedIndex = i; else Text = "";
            }
            base.OnValidating(e);
        }

        private void RaiseValueChanged()
        {
            object v = Value;
            if (ValueListItemsCollection.Same(v, lastValue)) return;
            lastValue = v;
            if (ValueChanged != null) ValueChanged(this, EventArgs.Empty);
        }

        void IGridHost.LayoutChanged(string setting) { }
        void IGridHost.ColumnChanged(UltraGridColumn column, string setting) { }
    }
}
