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
        internal bool MeetsCriteria(object value)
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

        /// <summary>The condition as a DataView filter expression on the column; Nothing when it has none.</summary>
        internal string Expression(string column)
        {
            string col = "[" + column.Replace("]", "\\]") + "]";
            string text = "CONVERT(" + col + ", 'System.String')";
            string v = Literal(CompareValue);
            string sv = "'" + (CompareValue == null ? "" : Convert.ToString(CompareValue)).Replace("'", "''") + "'";
            string raw = (CompareValue == null ? "" : Convert.ToString(CompareValue)).Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]");
            switch (ComparisionOperator)
            {
                case FilterComparisionOperator.Equals: return col + " = " + v;
                case FilterComparisionOperator.NotEquals: return col + " <> " + v;
                case FilterComparisionOperator.LessThan: return col + " < " + v;
                case FilterComparisionOperator.LessThanOrEqualTo: return col + " <= " + v;
                case FilterComparisionOperator.GreaterThan: return col + " > " + v;
                case FilterComparisionOperator.GreaterThanOrEqualTo: return col + " >= " + v;
                case FilterComparisionOperator.Like: return text + " LIKE " + sv;
                case FilterComparisionOperator.NotLike: return "NOT " + text + " LIKE " + sv;
                case FilterComparisionOperator.StartsWith: return text + " LIKE '" + raw + "%'";
                case FilterComparisionOperator.DoesNotStartWith: return "NOT " + text + " LIKE '" + raw + "%'";
                case FilterComparisionOperator.EndsWith: return text + " LIKE '%" + raw + "'";
                case FilterComparisionOperator.DoesNotEndWith: return "NOT " + text + " LIKE '%" + raw + "'";
                case FilterComparisionOperator.Contains: return text + " LIKE '%" + raw + "%'";
                case FilterComparisionOperator.DoesNotContain: return "NOT " + text + " LIKE '%" + raw + "%'";
                default: return null;
            }
        }

        private static string Literal(object v)
        {
            if (v == null || v is DBNull) return "NULL";
            if (v is DateTime) return "#" + ((DateTime)v).ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "#";
            if (v is bool) return (bool)v ? "TRUE" : "FALSE";
            if (v is byte || v is short || v is int || v is long || v is float || v is double || v is decimal)
                return Convert.ToString(v, System.Globalization.CultureInfo.InvariantCulture);
            return "'" + Convert.ToString(v).Replace("'", "''") + "'";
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

        internal IEnumerable<FilterCondition> All { get { return items; } }
    }

    /// <summary>The conditions on one column; with several, all must hold.</summary>
    public class ColumnFilter
    {
        internal readonly FilterConditionsCollection conditions;
        private readonly UltraGridBand band;

        internal ColumnFilter(UltraGridBand band, string key)
        {
            this.band = band;
            Key = key;
            conditions = new FilterConditionsCollection(this);
        }

        public string Key { get; private set; }
        public FilterConditionsCollection FilterConditions { get { return conditions; } }
        internal void Changed() { band.FiltersChanged(); }

        /// <summary>
        /// The filters as a DataView RowFilter expression ("" for none); Nothing when a condition has no
        /// expression form (regular expressions).
        /// </summary>
        internal static string RowFilter(List<ColumnFilter> filters)
        {
            List<string> all = new List<string>();
            foreach (ColumnFilter f in filters)
            {
                List<string> parts = new List<string>();
                foreach (FilterCondition c in f.conditions.All)
                {
                    string e = c.Expression(f.Key);
                    if (e == null) return null;
                    parts.Add(e);
                }
                if (parts.Count > 0)
                    all.Add("(" + string.Join(" AND ", parts.ToArray()) + ")");
            }
            return string.Join(" AND ", all.ToArray());
        }

        internal bool Passes(object value)
        {
            foreach (FilterCondition c in conditions.All)
                if (!c.MeetsCriteria(value)) return false;
            return true;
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

        internal IEnumerable<ColumnFilter> All { get { return items.Values; } }
    }
}
