// Stand-in for the Infragistics Windows Forms controls: column filters of a band. The grid hides the rows whose
// value fails a condition of any filtered column.
using System;
using System.Collections.Generic;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace Infragistics.Win.UltraWinGrid
{
    public class FilterCondition
    {
        public FilterCondition(FilterComparisionOperator comparisionOperator, object compareValue)
        {
            ComparisionOperator = comparisionOperator;
            CompareValue = compareValue;
        }

        public FilterComparisionOperator ComparisionOperator { get; private set; }
        public object CompareValue { get; private set; }

        /// <summary>True when the value meets the condition.</summary>
        public bool MeetsCriteria(object value)
        {
            string s = value == null || value is DBNull ? "" : Convert.ToString(value);
            string c = CompareValue == null || CompareValue is DBNull ? "" : Convert.ToString(CompareValue);
            switch (ComparisionOperator)
            {
                case FilterComparisionOperator.Equals: return Compare(value, s, c) == 0;
                case FilterComparisionOperator.NotEquals: return Compare(value, s, c) != 0;
                case FilterComparisionOperator.LessThan: return Compare(value, s, c) < 0;
                case FilterComparisionOperator.LessThanOrEqualTo: return Compare(value, s, c) <= 0;
                case FilterComparisionOperator.GreaterThan: return Compare(value, s, c) > 0;
                case FilterComparisionOperator.GreaterThanOrEqualTo: return Compare(value, s, c) >= 0;
                case FilterComparisionOperator.Like: return LikeOperator.LikeString(s, c, CompareMethod.Text);
                case FilterComparisionOperator.NotLike: return !LikeOperator.LikeString(s, c, CompareMethod.Text);
                case FilterComparisionOperator.Match: return System.Text.RegularExpressions.Regex.IsMatch(s, c);
                case FilterComparisionOperator.DoesNotMatch: return !System.Text.RegularExpressions.Regex.IsMatch(s, c);
                case FilterComparisionOperator.StartsWith: return s.StartsWith(c, StringComparison.OrdinalIgnoreCase);
                case FilterComparisionOperator.DoesNotStartWith: return !s.StartsWith(c, StringComparison.OrdinalIgnoreCase);
                case FilterComparisionOperator.EndsWith: return s.EndsWith(c, StringComparison.OrdinalIgnoreCase);
                case FilterComparisionOperator.DoesNotEndWith: return !s.EndsWith(c, StringComparison.OrdinalIgnoreCase);
                case FilterComparisionOperator.Contains: return s.IndexOf(c, StringComparison.OrdinalIgnoreCase) >= 0;
                case FilterComparisionOperator.DoesNotContain: return s.IndexOf(c, StringComparison.OrdinalIgnoreCase) < 0;
                default: return true;
            }
        }

        private int Compare(object value, string s, string c)
        {
            decimal a, b;
            if (!(value is string) && decimal.TryParse(s, out a) && decimal.TryParse(c, out b)) return a.CompareTo(b);
            DateTime da, db;
            if (value is DateTime && DateTime.TryParse(c, out db)) { da = (DateTime)value; return da.CompareTo(db); }
            return string.Compare(s, c, StringComparison.OrdinalIgnoreCase);
        }
    }

    public class FilterConditionsCollection
    {
        private readonly List<FilterCondition> items = new List<FilterCondition>();
        private readonly ColumnFilter owner;

        internal FilterConditionsCollection(ColumnFilter owner) { this.owner = owner; }

        public int Count { get { return items.Count; } }
        public FilterCondition this[int index] { get { return items[index]; } }

        public FilterCondition Add(FilterComparisionOperator comparisionOperator, object compareValue)
        {
            FilterCondition f = new FilterCondition(comparisionOperator, compareValue);
            items.Add(f);
            owner.Changed();
            return f;
        }

        public void Clear()
        {
            items.Clear();
            owner.Changed();
        }

        internal IEnumerable<FilterCondition> All { get { return items; } }
    }

    public enum FilterLogicalOperator { And, Or }

    /// <summary>The conditions on one column; with several, all must hold (And) or one (Or).</summary>
    public class ColumnFilter
    {
        private readonly FilterConditionsCollection conditions;
        private readonly UltraGridBand band;

        internal ColumnFilter(UltraGridBand band, string key)
        {
            this.band = band;
            Key = key;
            conditions = new FilterConditionsCollection(this);
        }

        public string Key { get; private set; }
        public FilterConditionsCollection FilterConditions { get { return conditions; } }
        public FilterLogicalOperator LogicalOperator { get; set; }

        public void ClearFilterConditions() { conditions.Clear(); }

        internal void Changed() { band.FiltersChanged(); }

        internal bool Passes(object value)
        {
            if (conditions.Count == 0) return true;
            foreach (FilterCondition c in conditions.All)
            {
                bool ok = c.MeetsCriteria(value);
                if (LogicalOperator == FilterLogicalOperator.Or && ok) return true;
                if (LogicalOperator == FilterLogicalOperator.And && !ok) return false;
            }
            return LogicalOperator == FilterLogicalOperator.And;
        }
    }

    public class ColumnFiltersCollection
    {
        private readonly Dictionary<string, ColumnFilter> items = new Dictionary<string, ColumnFilter>(StringComparer.OrdinalIgnoreCase);
        private readonly UltraGridBand band;

        internal ColumnFiltersCollection(UltraGridBand band) { this.band = band; }

        public ColumnFilter this[string key]
        {
            get
            {
                ColumnFilter f;
                if (!items.TryGetValue(key, out f)) items[key] = f = new ColumnFilter(band, key);
                return f;
            }
        }

        public void ClearAllFilters()
        {
            foreach (ColumnFilter f in items.Values) f.FilterConditions.Clear();
        }

        internal IEnumerable<ColumnFilter> All { get { return items.Values; } }
    }
}
