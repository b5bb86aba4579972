// Stand-in for the Infragistics Windows Forms controls: date, check, option-set and combo editors, each derived
// from its Windows Forms counterpart; Value is what was chosen and ValueChanged tells of a change.
using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinEditors
{
    /// <summary>
    /// A date picker whose Value may be empty (Nothing): it then shows blank, or its NullText. The date typed
    /// or picked is Value and DateTime.
    /// </summary>
    public class UltraDateTimeEditor : DateTimePicker, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly AppearanceSlot appearance;
        private bool isNull;
        private bool setting;
        private string maskInput, formatString;
        private string nullText = "";

        public UltraDateTimeEditor()
        {
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
            Format = DateTimePickerFormat.Short;
            // Infragistics' editor starts at today's date (no time), so the editors of one form are equal.
            base.Value = DateTime.Today;
        }

        public new event EventHandler ValueChanged;
        public event CancelEventHandler BeforeDropDown;

        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }
        public IFormatProvider FormatProvider { get; set; }
        public bool ReadOnly { get; set; }

        /// <summary>"dd/mm/yyyy hh:mm" style masks: shown with the same fields.</summary>
        public string MaskInput
        {
            get { return maskInput; }
            set { maskInput = value; ShowFormat(); }
        }

        public string FormatString
        {
            get { return formatString; }
            set { formatString = value; ShowFormat(); }
        }

        public string NullText
        {
            get { return nullText; }
            set { nullText = value ?? ""; ShowFormat(); }
        }

        /// <summary>The date, or Nothing when empty.</summary>
        public new object Value
        {
            get { return isNull ? null : (object)base.Value; }
            set
            {
                if (value == null || value is DBNull || (value is string && ((string)value).Trim() == ""))
                {
                    bool was = isNull;
                    isNull = true;
                    ShowFormat();
                    if (!was) RaiseValueChanged();
                    return;
                }
                DateTime d = value is DateTime ? (DateTime)value : Convert.ToDateTime(value, FormatProvider as CultureInfo ?? CultureInfo.CurrentCulture);
                SetDate(d);
            }
        }

        /// <summary>The date as shown; "" when empty. Setting "" empties it.</summary>
        public override string Text
        {
            get { return isNull ? "" : base.Text; }
            set
            {
                if (string.IsNullOrEmpty(value) || value.Trim() == "") Value = null;
                else Value = value;
            }
        }

        /// <summary>The date (today's when empty).</summary>
        public DateTime DateTime
        {
            get { return isNull ? DateTime.Today : base.Value; }
            set { SetDate(value); }
        }

        private void SetDate(DateTime d)
        {
            if (d < MinDate) d = MinDate;
            if (d > MaxDate) d = MaxDate;
            object old = Value;
            isNull = false;
            setting = true;
            try { base.Value = d; }
            finally { setting = false; }
            ShowFormat();
            if (!Equals(old, Value)) RaiseValueChanged();
        }

        private void ShowFormat()
        {
            if (isNull)
            {
                Format = DateTimePickerFormat.Custom;
                CustomFormat = nullText == "" ? " " : "'" + nullText.Replace("'", "") + "'";
                Invalidate();
                return;
            }
            string f = !string.IsNullOrEmpty(formatString) ? formatString : ToNetFormat(maskInput);
            if (string.IsNullOrEmpty(f)) Format = DateTimePickerFormat.Short;
            else { Format = DateTimePickerFormat.Custom; CustomFormat = f; }
            Invalidate();
        }

        /// <summary>"dd/mm/yyyy hh:mm:ss" to "dd/MM/yyyy HH:mm:ss" (mm after hh means minutes).</summary>
        private static string ToNetFormat(string mask)
        {
            if (string.IsNullOrEmpty(mask)) return null;
            // {LOC}: the culture's separators, which "/" and ":" of a .NET format already are.
            string m = mask.Replace("{LOC}", "").Replace("{date}", CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern)
                           .Replace("{time}", CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern);
            int time = m.IndexOf("hh", StringComparison.OrdinalIgnoreCase);
            string date = time < 0 ? m : m.Substring(0, time);
            string rest = time < 0 ? "" : m.Substring(time);
            return date.Replace("mm", "MM") + rest.Replace("hh", "HH");
        }

        protected override void OnValueChanged(EventArgs e)
        {
            base.OnValueChanged(e);
            if (setting) return;
            if (ReadOnly) return;
            if (isNull) { isNull = false; ShowFormat(); }
            RaiseValueChanged();
        }

        /// <summary>Takes the focus; the picker then has its first field selected, ready to type over.</summary>
        public void SelectAll()
        {
            if (CanFocus) Focus();
        }

        protected override void OnDropDown(EventArgs e)
        {
            CancelEventArgs c = new CancelEventArgs();
            if (BeforeDropDown != null) BeforeDropDown(this, c);
            base.OnDropDown(e);
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            if (ReadOnly) { e.Handled = true; e.SuppressKeyPress = true; return; }
            if (e.KeyCode == Keys.Delete && !isNull) { Value = null; e.Handled = true; return; }
            base.OnKeyDown(e);
        }

        private void RaiseValueChanged()
        {
            if (ValueChanged != null) ValueChanged(this, EventArgs.Empty);
        }
    }

    /// <summary>A check box; CheckedValue is its checked state as a value.</summary>
    public class UltraCheckEditor : CheckBox, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly AppearanceSlot appearance;

        public UltraCheckEditor()
        {
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
        }

        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public UIElementButtonStyle ButtonStyle { get; set; }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }

        public object CheckedValue
        {
            get { return Checked; }
            set { Checked = value != null && !(value is DBNull) && Convert.ToBoolean(value); }
        }

    }

    /// <summary>A panel of radio buttons, one per item; Value is the DataValue of the checked one.</summary>
    public class UltraOptionSet : Panel, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly ValueList valueList = new ValueList();
        private readonly AppearanceSlot appearance;
        private UIElementBorderStyle borderStyle;
        private bool syncing;

        public UltraOptionSet()
        {
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
            valueList.ValueListItems.Changed += (s, e) => Rebuild();
            valueList.SelectedItemChanged += (s, e) => SelectionChanged();
        }

        public event EventHandler ValueChanged;

        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }
        public ValueListItemsCollection Items { get { return valueList.ValueListItems; } }
        public ValueList ValueList { get { return valueList; } }

        public new UIElementBorderStyle BorderStyle
        {
            get { return borderStyle; }
            set
            {
                borderStyle = value;
                base.BorderStyle = value == UIElementBorderStyle.None || value == UIElementBorderStyle.Default
                    ? System.Windows.Forms.BorderStyle.None
                    : value == UIElementBorderStyle.Solid || value == UIElementBorderStyle.Dotted || value == UIElementBorderStyle.Dashed
                        ? System.Windows.Forms.BorderStyle.FixedSingle : System.Windows.Forms.BorderStyle.Fixed3D;
            }
        }

        public object Value
        {
            get { return valueList.SelectedItem == null ? null : valueList.SelectedItem.DataValue; }
            set { valueList.SelectedItem = value == null || value is DBNull ? null : Items.FindByDataValue(value); }
        }

        /// <summary>The checked item's text ("" when none); setting it checks the item with that text.</summary>
        public override string Text
        {
            get { return valueList.SelectedItem == null ? "" : valueList.SelectedItem.DisplayText; }
            set
            {
                ValueListItem found = null;
                foreach (ValueListItem i in Items) if (i.DisplayText == value) { found = i; break; }
                valueList.SelectedItem = found;
            }
        }

        private void Rebuild()
        {
            SuspendLayout();
            Controls.Clear();
            int y = 2;
            foreach (ValueListItem item in Items)
            {
                RadioButton rb = new RadioButton();
                rb.Text = item.DisplayText;
                rb.Tag = item;
                rb.AutoSize = true;
                rb.Location = new Point(4, y);
                rb.BackColor = Color.Transparent;
                rb.Checked = item == valueList.SelectedItem;
                rb.CheckedChanged += RadioChanged;
                Controls.Add(rb);
                y += rb.PreferredSize.Height + 2;
            }
            ResumeLayout();
            if (valueList.SelectedItem != null && Items.IndexOf(valueList.SelectedItem) < 0) valueList.SelectedItem = null;
        }

        private void RadioChanged(object sender, EventArgs e)
        {
            RadioButton rb = (RadioButton)sender;
            if (syncing || !rb.Checked) return;
            valueList.SelectedItem = (ValueListItem)rb.Tag;
        }

        private void SelectionChanged()
        {
            syncing = true;
            try
            {
                foreach (Control c in Controls)
                {
                    RadioButton rb = c as RadioButton;
                    if (rb != null) rb.Checked = rb.Tag == valueList.SelectedItem;
                }
            }
            finally { syncing = false; }
            if (ValueChanged != null) ValueChanged(this, EventArgs.Empty);
        }
    }

    /// <summary>
    /// A combo box listing its Items (value/text pairs) or the rows of its DataSource; Value is the chosen
    /// item's value (the text typed when none matches, in a DropDown combo).
    /// </summary>
    public class UltraComboEditor : ComboBox, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly ValueListItemsCollection items = new ValueListItemsCollection();
        private readonly AppearanceSlot appearance;
        private DropDownStyle style;
        private object lastValue;
        private bool filling;

        public UltraComboEditor()
        {
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
            items.Changed += (s, e) => Fill();
            DropDownStyle = Infragistics.Win.DropDownStyle.DropDown;
        }

        public event EventHandler ValueChanged;
        public event EventHandler SelectionChanged;

        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }
        public bool ShowOverflowIndicator { get; set; }
        public bool LimitToList { get; set; }
        public bool Nullable { get; set; }
        public bool ReadOnly { get; set; }
        public string NullText { get; set; }

        public bool AutoComplete
        {
            get { return AutoCompleteMode != AutoCompleteMode.None; }
            set
            {
                AutoCompleteMode = value ? AutoCompleteMode.SuggestAppend : AutoCompleteMode.None;
                AutoCompleteSource = value ? AutoCompleteSource.ListItems : AutoCompleteSource.None;
            }
        }

        public new DropDownStyle DropDownStyle
        {
            get { return style; }
            set
            {
                style = value;
                base.DropDownStyle = value == Infragistics.Win.DropDownStyle.DropDownList ? ComboBoxStyle.DropDownList : ComboBoxStyle.DropDown;
            }
        }

        public new ValueListItemsCollection Items { get { return items; } }

        public int TextLength { get { return Text.Length; } }

        /// <summary>Emptying the text empties the Value too.</summary>
        public override string Text
        {
            get { return base.Text; }
            set
            {
                base.Text = value;
                if (string.IsNullOrEmpty(value) && SelectedIndex >= 0) SelectedIndex = -1;
            }
        }

        private object dataSource;
        private IBindingList watched;

        /// <summary>
        /// Rows listed instead of the Items, by DisplayMember and ValueMember. The combo lists them itself: a bound
        /// Mono ComboBox takes the binding's position as a choice, where Infragistics leaves the Value as it was.
        /// </summary>
        [AttributeProvider(typeof(IListSource))]
        public new object DataSource
        {
            get { return dataSource; }
            set
            {
                if (watched != null) watched.ListChanged -= ListChanged;
                dataSource = value;
                watched = ListHelper.List(value, "") as IBindingList;
                if (watched != null) watched.ListChanged += ListChanged;
                Fill();
            }
        }

        private void ListChanged(object sender, ListChangedEventArgs e) { Fill(); }

        /// <summary>A closed form's combo no longer follows a list that outlives it (the program's catalogs).</summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && watched != null) { watched.ListChanged -= ListChanged; watched = null; }
            base.Dispose(disposing);
        }

        private void Fill()
        {
            filling = true;
            try
            {
                object keep = Value;
                base.Items.Clear();
                IEnumerable rows = dataSource != null ? ListHelper.List(dataSource, "") as IEnumerable : items;
                if (rows != null) foreach (object i in rows) base.Items.Add(i);
                Value = keep;
            }
            finally { filling = false; }
        }

        public object Value
        {
            get
            {
                if (SelectedIndex >= 0)
                {
                    return ItemValue(base.SelectedItem);
                }
                return Text == "" ? null : Text;
            }
            set
            {
                int found = -1;
                // An Enum member also matches the item whose value is its number.
                object number = value is Enum ? (object)Convert.ToInt64(value) : value;
                if (value != null && !(value is DBNull))
                    for (int i = 0; i < base.Items.Count; i++)
                        if (ValueListItemsCollection.Same(ItemValue(base.Items[i]), value) || ValueListItemsCollection.Same(ItemValue(base.Items[i]), number)) { found = i; break; }
                SelectedIndex = found;
                if (found < 0 && base.DropDownStyle == ComboBoxStyle.DropDown)
                    Text = value == null || value is DBNull ? "" : Convert.ToString(value);
                RaiseValueChanged();
            }
        }

        private object ItemValue(object item)
        {
            ValueListItem v = item as ValueListItem;
            if (v != null) return v.DataValue;
            return string.IsNullOrEmpty(ValueMember) ? item : FilterItemOnProperty(item, ValueMember);
        }

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            if (filling) return;
            if (SelectionChanged != null) SelectionChanged(this, EventArgs.Empty);
            RaiseValueChanged();
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (!filling && SelectedIndex < 0) RaiseValueChanged();
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            if (ReadOnly) e.Handled = true;
            base.OnKeyPress(e);
        }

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
    }
}
