// Stand-in for the Infragistics Windows Forms controls: a base for the settings objects (layout, override,
// band, column ...) that remember what was set and tell their control, which applies it.
using System;
using System.Collections.Generic;
using System.Runtime.CompilerServices;

namespace Infragistics.Win
{
    public abstract class SettingsBag
    {
        private readonly Dictionary<string, object> values = new Dictionary<string, object>();

        /// <summary>Raised with the name of the setting that changed (or whose Appearance changed).</summary>
        internal event Action<string> Changed;

        protected T Get<T>(T defaultValue = default(T), [CallerMemberName] string name = null)
        {
            object v;
            return values.TryGetValue(name, out v) ? (T)v : defaultValue;
        }

        protected void Set<T>(T value, [CallerMemberName] string name = null)
        {
            object old;
            if (values.TryGetValue(name, out old) && old is Appearance && !ReferenceEquals(old, value))
                ((Appearance)old).Changed -= AppearanceChanged;
            values[name] = value;
            Appearance a = value as Appearance;
            if (a != null && !ReferenceEquals(old, value))
            {
                a.Changed -= AppearanceChanged;
                a.Changed += AppearanceChanged;
            }
            OnChanged(name);
        }

        /// <summary>An appearance setting: made on first use, so callers may set its properties directly.</summary>
        protected Appearance GetAppearance([CallerMemberName] string name = null)
        {
            object v;
            if (values.TryGetValue(name, out v) && v != null) return (Appearance)v;
            Appearance a = new Appearance();
            values[name] = a;
            a.Changed += AppearanceChanged;
            return a;
        }

        /// <summary>True when the setting was given (so a band's setting wins over the layout's).</summary>
        internal bool IsSet(string name)
        {
            return values.ContainsKey(name);
        }

        /// <summary>The setting's value if set and not an enum "Default", else Nothing.</summary>
        internal object Peek(string name)
        {
            object v;
            if (!values.TryGetValue(name, out v)) return null;
            if (v is Enum && v.ToString() == "Default") return null;
            return v;
        }

        private void AppearanceChanged(object sender, EventArgs e)
        {
            foreach (KeyValuePair<string, object> kv in values)
                if (ReferenceEquals(kv.Value, sender)) { OnChanged(kv.Key); return; }
        }

        protected virtual void OnChanged(string name)
        {
            Action<string> h = Changed;
            if (h != null) h(name);
        }
    }
}
