// Stand-in for the Infragistics Windows Forms controls: ValueList and ValueListItem, the value/text pairs that
// option sets and combo editors list.
using System;
using System.Collections;
using System.Collections.Generic;

namespace Infragistics.Win
{
    /// <summary>One entry: the value it stands for and the text shown.</summary>
    public class ValueListItem
    {
        private string displayText;

        public ValueListItem() { }

        public ValueListItem(object dataValue) { DataValue = dataValue; }

        public ValueListItem(object dataValue, string displayText)
        {
            DataValue = dataValue;
            this.displayText = displayText;
        }

        public object DataValue { get; set; }
        public object Tag { get; set; }

        /// <summary>The text shown; the value's text when none is set.</summary>
        public string DisplayText
        {
            get { return displayText ?? (DataValue == null ? "" : Convert.ToString(DataValue)); }
            set { displayText = value; }
        }

        public int Index { get; internal set; }

        public override string ToString() { return DisplayText; }
    }

    /// <summary>The items of a list; tells its owner when it changes.</summary>
    public class ValueListItemsCollection : IEnumerable<ValueListItem>
    {
        private readonly List<ValueListItem> items = new List<ValueListItem>();

        internal event EventHandler Changed;

        public int Count { get { return items.Count; } }

        public ValueListItem this[int index] { get { return items[index]; } }

        public ValueListItem Add(ValueListItem item)
        {
            item.Index = items.Count;
            items.Add(item);
            OnChanged();
            return item;
        }

        public ValueListItem Add(object dataValue) { return Add(new ValueListItem(dataValue)); }

        public ValueListItem Add(object dataValue, string displayText) { return Add(new ValueListItem(dataValue, displayText)); }

        public void AddRange(ValueListItem[] range)
        {
            foreach (ValueListItem i in range) { i.Index = items.Count; items.Add(i); }
            OnChanged();
        }

        public void Clear()
        {
            items.Clear();
            OnChanged();
        }

        public int IndexOf(ValueListItem item) { return items.IndexOf(item); }

        /// <summary>The first item whose value equals the given one (by value, or by text), else Nothing.</summary>
        internal ValueListItem FindByDataValue(object value)
        {
            foreach (ValueListItem i in items)
                if (Same(i.DataValue, value)) return i;
            return null;
        }

        internal static bool Same(object a, object b)
        {
            if (a == null || a is DBNull) return b == null || b is DBNull;
            if (b == null || b is DBNull) return false;
            if (a.Equals(b)) return true;
            return string.Equals(Convert.ToString(a), Convert.ToString(b), StringComparison.Ordinal);
        }

        private void OnChanged()
        {
            if (Changed != null) Changed(this, EventArgs.Empty);
        }

        public IEnumerator<ValueListItem> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
    }

    /// <summary>A list of value/text items with one selected item.</summary>
    public class ValueList
    {
        private readonly ValueListItemsCollection items = new ValueListItemsCollection();
        private ValueListItem selected;

        internal event EventHandler SelectedItemChanged;

        internal ValueListItemsCollection ValueListItems { get { return items; } }

        public ValueListItem SelectedItem
        {
            get { return selected; }
            set
            {
                if (selected == value) return;
                selected = value;
                if (SelectedItemChanged != null) SelectedItemChanged(this, EventArgs.Empty);
            }
        }
    }
}
