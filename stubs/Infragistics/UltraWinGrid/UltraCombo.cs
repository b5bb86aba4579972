// Stand-in for the Infragistics Windows Forms controls: UltraCombo, a ComboBox listing the rows of its
// DataSource/DataMember by DisplayMember and giving the ValueMember of the chosen row as Value.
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
            set { dataSource = value; Bind(); }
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
            binding = true;
            try
            {
                object list = ListSource();
                PropertyDescriptorCollection props = ListHelper.Fields(list);
                base.DataSource = null;
                if (list == null) return;
                string display = displayMember, value = valueMember;
                if (props.Find(display, true) == null) display = props.Find(value, true) != null ? value : "";
                if (props.Find(value, true) == null) value = "";
                base.DataSource = list;
                base.DisplayMember = display;
                base.ValueMember = value;
                SelectedIndex = -1;
                UltraGridBand band = layout.Bands[0];
                foreach (PropertyDescriptor pd in props)
                    if (band.Columns.Find(pd.Name) == null && !ListHelper.IsChildList(pd))
                        band.Columns.Add(pd.Name).DataType = pd.PropertyType;
            }
            finally { binding = false; }
            RaiseValueChanged();
        }

        /// <summary>The chosen row's ValueMember (the text typed, in a DropDown combo with no match); Nothing when none.</summary>
        public object Value
        {
            get
            {
                if (SelectedIndex >= 0) return valueMember != "" && base.ValueMember != "" ? SelectedValue : SelectedItem;
                if (style == UltraComboStyle.DropDown && Text != "") return Text;
                return null;
            }
            set
            {
                int found = -1;
                if (value != null && !(value is DBNull))
                    for (int i = 0; i < Items.Count; i++)
                        if (ValueListItemsCollection.Same(ItemValue(Items[i]), value)) { found = i; break; }
                SelectedIndex = found;
                if (found < 0)
                    Text = style == UltraComboStyle.DropDown && value != null && !(value is DBNull) ? Convert.ToString(value) : "";
                RaiseValueChanged();
            }
        }

        private object ItemValue(object item)
        {
            return base.ValueMember != "" ? FilterItemOnProperty(item, base.ValueMember) : item;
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
            if (!binding) RaiseValueChanged();
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (!binding && SelectedIndex < 0) RaiseValueChanged();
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
            if (Equals(v, lastValue)) return;
            lastValue = v;
            if (ValueChanged != null) ValueChanged(this, EventArgs.Empty);
        }

        void IGridHost.LayoutChanged(string setting) { }
        void IGridHost.ColumnChanged(UltraGridColumn column, string setting) { }
    }
}
