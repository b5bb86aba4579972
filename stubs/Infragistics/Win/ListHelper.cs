// Stand-in for the Infragistics Windows Forms controls: finds the list a DataSource/DataMember pair stands for and
// the fields of its items (Mono's ListBindingHelper lacks parts of this).
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Windows.Forms;

namespace Infragistics.Win
{
    internal static class ListHelper
    {
        /// <summary>The list: a DataSet's DataMember table (first table without one), a table's view, or the source.</summary>
        internal static object List(object source, string member)
        {
            if (source == null) return null;
            DataSet set = source as DataSet;
            if (set != null)
            {
                string table = string.IsNullOrEmpty(member) ? null : member.Split('.')[0];
                DataTable t = table != null ? (set.Tables.Contains(table) ? set.Tables[table] : null) : (set.Tables.Count > 0 ? set.Tables[0] : null);
                return t == null ? null : t.DefaultView;
            }
            DataTable dt = source as DataTable;
            if (dt != null) return dt.DefaultView;
            if (source is BindingSource || source is IList) return source;
            IListSource ls = source as IListSource;
            if (ls != null) return ls.GetList();
            return source;
        }

        /// <summary>The fields of the list's items.</summary>
        internal static PropertyDescriptorCollection Fields(object list)
        {
            ITypedList typed = list as ITypedList;
            if (typed != null) return typed.GetItemProperties(null);
            IList l = list as IList;
            if (l != null)
            {
                Type t = ItemType(l);
                if (t != null && t != typeof(object)) return TypeDescriptor.GetProperties(t);
                if (l.Count > 0 && l[0] != null) return TypeDescriptor.GetProperties(l[0]);
                return new PropertyDescriptorCollection(null);
            }
            return list == null ? new PropertyDescriptorCollection(null) : TypeDescriptor.GetProperties(list);
        }

        private static Type ItemType(IList list)
        {
            Type t = list.GetType();
            if (t.IsArray) return t.GetElementType();
            foreach (Type i in t.GetInterfaces())
                if (i.IsGenericType && i.GetGenericTypeDefinition() == typeof(System.Collections.Generic.IList<>)) return i.GetGenericArguments()[0];
            return null;
        }

        /// <summary>The name of the list: its table's name, else the member.</summary>
        internal static string Name(object source, string member)
        {
            if (!string.IsNullOrEmpty(member)) return member.Substring(member.LastIndexOf('.') + 1);
            DataView v = List(source, member) as DataView;
            if (v != null && v.Table != null) return v.Table.TableName;
            ITypedList typed = source as ITypedList;
            return typed != null ? typed.GetListName(null) : "";
        }

        internal static bool IsChildList(PropertyDescriptor pd)
        {
            return typeof(IList).IsAssignableFrom(pd.PropertyType) && pd.PropertyType != typeof(byte[]);
        }
    }
}
