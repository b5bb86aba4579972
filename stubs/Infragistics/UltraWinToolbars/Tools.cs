// Stand-in for the Infragistics Windows Forms controls: the toolbar manager's tools, ribbon tabs and groups,
// and toolbars. A tool placed in a group, toolbar or menu is an instance of the tool with the same key in the
// manager's Tools: it shares that tool's SharedProps (caption, enabled, visible, image ...).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;

namespace Infragistics.Win.UltraWinToolbars
{
    public enum DockedPosition { Left, Right, Top, Bottom }
    public enum RibbonToolSize { Default, Normal, Large }
    public enum ToolDisplayStyle { Default, TextOnlyAlways, ImageAndText }
    public enum ToolbarStyle { Default, Office2007 }

    public class AppearancesSettings : SettingsBag
    {
        public Appearance Appearance { get { return GetAppearance(); } set { Set(value); } }
    }

    /// <summary>What all instances of a tool share.</summary>
    public class SharedProps : SettingsBag
    {
        private readonly AppearancesSettings large = new AppearancesSettings();

        internal SharedProps()
        {
            large.Changed += n => OnChanged("AppearancesLarge");
        }

        public string Caption { get { return Get(""); } set { Set(value); } }
        public string Category { get { return Get(""); } set { Set(value); } }
        public string CustomizerCaption { get { return Get(""); } set { Set(value); } }
        public bool Enabled { get { return Get(true); } set { Set(value); } }
        public bool Visible { get { return Get(true); } set { Set(value); } }
        public string ToolTipText { get { return Get(""); } set { Set(value); } }
        public ToolDisplayStyle DisplayStyle { get { return Get<ToolDisplayStyle>(); } set { Set(value); } }
        public object Tag { get { return Get<object>(); } set { Set(value); } }
        public AppearancesSettings AppearancesLarge { get { return large; } }

        internal Image Image { get { return large.IsSet("Appearance") ? large.Appearance.ImageObject : null; } }
    }

    /// <summary>What belongs to one placement of a tool.</summary>
    public class InstanceProps : SettingsBag
    {
        public RibbonToolSize MinimumSizeOnRibbon { get { return Get<RibbonToolSize>(); } set { Set(value); } }
        public RibbonToolSize PreferredSizeOnRibbon { get { return Get<RibbonToolSize>(); } set { Set(value); } }
    }

    public abstract class ToolBase
    {
        private readonly SharedProps sharedProps = new SharedProps();
        private readonly InstanceProps instanceProps = new InstanceProps();

        protected ToolBase(string key)
        {
            Key = key;
            sharedProps.Changed += n => { if (Manager != null) Manager.ToolChanged(Key); };
        }

        public string Key { get; private set; }

        /// <summary>The manager the tool belongs to (set once it is placed).</summary>
        internal UltraToolbarsManager Manager { get; set; }

        /// <summary>The manager's tool of this key: the one whose SharedProps every instance shares.</summary>
        internal ToolBase Root
        {
            get
            {
                if (Manager == null) return this;
                ToolBase r = Manager.Tools.Find(Key);
                return r ?? this;
            }
        }

        public SharedProps SharedProps { get { return Root == this ? sharedProps : Root.SharedProps; } }
        public InstanceProps InstanceProps { get { return instanceProps; } }

        public override string ToString() { return Key; }
    }

    public class ButtonTool : ToolBase
    {
        public ButtonTool(string key) : base(key) { }
    }

    /// <summary>A drop-down menu of tools.</summary>
    public class PopupMenuTool : ToolBase
    {
        private readonly ToolsCollection tools;
        public PopupMenuTool(string key) : base(key) { tools = new ToolsCollection(this); }
        public ToolsCollection Tools { get { return tools; } }
    }

    /// <summary>A drop-down of tools shown as a gallery (here: as a menu).</summary>
    public class PopupGalleryTool : ToolBase
    {
        private readonly ToolsCollection tools;
        public PopupGalleryTool(string key) : base(key) { tools = new ToolsCollection(this); }
        public ToolsCollection Tools { get { return tools; } }
    }

    /// <summary>Tools of the manager, a group, a toolbar or a menu.</summary>
    public class ToolsCollection : IEnumerable<ToolBase>, IEnumerable
    {
        private readonly List<ToolBase> items = new List<ToolBase>();
        private readonly object owner;

        internal ToolsCollection(object owner) { this.owner = owner; }

        public int Count { get { return items.Count; } }
        public ToolBase this[int index] { get { return items[index]; } }

        public ToolBase this[string key]
        {
            get
            {
                ToolBase t = Find(key);
                if (t == null) throw new ArgumentException("No tool has the key '" + key + "'.", "key");
                return t;
            }
        }

        internal ToolBase Find(string key)
        {
            foreach (ToolBase t in items)
                if (string.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase)) return t;
            return null;
        }

        public void AddRange(ToolBase[] tools)
        {
            UltraToolbarsManager m = Manager();
            foreach (ToolBase t in tools) { if (m != null) t.Manager = m; items.Add(t); }
            Changed();
        }

        private UltraToolbarsManager Manager()
        {
            UltraToolbarsManager m = owner as UltraToolbarsManager;
            if (m != null) return m;
            ToolBase t = owner as ToolBase;
            if (t != null) return t.Manager;
            IToolContainer c = owner as IToolContainer;
            return c != null ? c.Manager : null;
        }

        private void Changed()
        {
            UltraToolbarsManager m = Manager();
            if (m != null) m.StructureChanged();
        }

        public IEnumerator<ToolBase> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
    }

    internal interface IToolContainer
    {
        UltraToolbarsManager Manager { get; }
    }

    public class RibbonGroup : IToolContainer
    {
        private readonly ToolsCollection tools;

        public RibbonGroup(string key, string caption)
        {
            Key = key;
            Caption = caption;
            tools = new ToolsCollection(this);
        }

        public string Key { get; set; }
        public string Caption { get; set; }
        public ToolsCollection Tools { get { return tools; } }
        internal RibbonTab Tab { get; set; }
        UltraToolbarsManager IToolContainer.Manager { get { return Tab != null ? ((IToolContainer)Tab).Manager : null; } }
    }

    public class RibbonGroupCollection : IEnumerable<RibbonGroup>, IEnumerable
    {
        private readonly List<RibbonGroup> items = new List<RibbonGroup>();
        private readonly RibbonTab tab;

        internal RibbonGroupCollection(RibbonTab tab) { this.tab = tab; }

        public int Count { get { return items.Count; } }
        public RibbonGroup this[int index] { get { return items[index]; } }

        public RibbonGroup this[string key]
        {
            get
            {
                RibbonGroup g = items.Find(x => string.Equals(x.Key, key, StringComparison.OrdinalIgnoreCase));
                if (g == null) throw new ArgumentException("No group has the key '" + key + "'.", "key");
                return g;
            }
        }

        public void AddRange(RibbonGroup[] groups)
        {
            foreach (RibbonGroup g in groups) { g.Tab = tab; items.Add(g); }
            tab.Changed();
        }

        public IEnumerator<RibbonGroup> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
    }

    public class RibbonTab : IToolContainer
    {
        private readonly RibbonGroupCollection groups;

        public RibbonTab(string key, string caption)
        {
            Key = key;
            Caption = caption;
            groups = new RibbonGroupCollection(this);
        }

        public string Key { get; set; }
        public string Caption { get; set; }
        public RibbonGroupCollection Groups { get { return groups; } }
        internal Ribbon Ribbon { get; set; }

        internal void Changed()
        {
            if (Ribbon != null && Ribbon.Manager != null) Ribbon.Manager.StructureChanged();
        }

        UltraToolbarsManager IToolContainer.Manager { get { return Ribbon != null ? Ribbon.Manager : null; } }
    }

    public class RibbonTabCollection : IEnumerable<RibbonTab>, IEnumerable
    {
        private readonly List<RibbonTab> items = new List<RibbonTab>();
        private readonly Ribbon ribbon;

        internal RibbonTabCollection(Ribbon ribbon) { this.ribbon = ribbon; }

        public int Count { get { return items.Count; } }
        public RibbonTab this[int index] { get { return items[index]; } }

        public RibbonTab this[string key]
        {
            get
            {
                RibbonTab t = items.Find(x => string.Equals(x.Key, key, StringComparison.OrdinalIgnoreCase));
                if (t == null) throw new ArgumentException("No ribbon tab has the key '" + key + "'.", "key");
                return t;
            }
        }

        public void AddRange(RibbonTab[] tabs)
        {
            foreach (RibbonTab t in tabs) { t.Ribbon = ribbon; items.Add(t); }
            if (ribbon.Manager != null) ribbon.Manager.StructureChanged();
        }

        public IEnumerator<RibbonTab> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
    }

    /// <summary>A plain list of tools (quick-access and application-menu areas).</summary>
    public class ToolArea : IToolContainer
    {
        private readonly ToolsCollection tools;
        private readonly UltraToolbarsManager manager;

        internal ToolArea(UltraToolbarsManager manager)
        {
            this.manager = manager;
            tools = new ToolsCollection(this);
        }

        public ToolsCollection NonInheritedTools { get { return tools; } }
        internal ToolsCollection Tools { get { return tools; } }
        UltraToolbarsManager IToolContainer.Manager { get { return manager; } }
    }

    public class ApplicationMenu
    {
        internal ApplicationMenu(UltraToolbarsManager manager)
        {
            ToolAreaLeft = new ToolArea(manager);
        }

        public ToolArea ToolAreaLeft { get; private set; }
    }

    /// <summary>The ribbon: tabs of groups of tools.</summary>
    public class Ribbon
    {
        private readonly RibbonTabCollection tabs;
        private RibbonTab selected;
        private bool visible, minimized;

        internal Ribbon(UltraToolbarsManager manager)
        {
            Manager = manager;
            tabs = new RibbonTabCollection(this);
            ApplicationMenu = new ApplicationMenu(manager);
        }

        internal UltraToolbarsManager Manager { get; private set; }

        public RibbonTabCollection Tabs { get { return tabs; } }
        public RibbonTabCollection NonInheritedRibbonTabs { get { return tabs; } }
        public ApplicationMenu ApplicationMenu { get; private set; }

        public bool Visible
        {
            get { return visible; }
            set { visible = value; Manager.StructureChanged(); }
        }

        /// <summary>Only the tab captions show; choosing a tab opens it again.</summary>
        public bool IsMinimized
        {
            get { return minimized; }
            set { minimized = value; Manager.RibbonStateChanged(); }
        }

        public RibbonTab SelectedTab
        {
            get { return selected ?? (tabs.Count > 0 ? tabs[0] : null); }
            set { selected = value; Manager.RibbonStateChanged(); }
        }

        internal void SetSelected(RibbonTab tab) { selected = tab; }
        internal void SetMinimized(bool value) { minimized = value; }
    }

    public class UltraToolbar : IToolContainer
    {
        private readonly ToolsCollection tools;

        public UltraToolbar(string key)
        {
            Key = key;
            Text = key;
            tools = new ToolsCollection(this);
        }

        public string Key { get; set; }
        public string Text { get; set; }
        public int DockedColumn { get; set; }
        public int DockedRow { get; set; }
        public ToolsCollection NonInheritedTools { get { return tools; } }
        internal ToolsCollection Tools { get { return tools; } }
        internal UltraToolbarsManager Manager { get; set; }
        UltraToolbarsManager IToolContainer.Manager { get { return Manager; } }

    }

    public class UltraToolbarsCollection : IEnumerable<UltraToolbar>, IEnumerable
    {
        private readonly List<UltraToolbar> items = new List<UltraToolbar>();
        private readonly UltraToolbarsManager manager;

        internal UltraToolbarsCollection(UltraToolbarsManager manager) { this.manager = manager; }

        public int Count { get { return items.Count; } }
        public UltraToolbar this[int index] { get { return items[index]; } }

        public void AddRange(UltraToolbar[] toolbars)
        {
            foreach (UltraToolbar t in toolbars) { t.Manager = manager; items.Add(t); }
            manager.StructureChanged();
        }

        public IEnumerator<UltraToolbar> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
    }

    public class ToolClickEventArgs : EventArgs
    {
        public ToolClickEventArgs(ToolBase tool) { Tool = tool; }
        public ToolBase Tool { get; private set; }
    }

    public delegate void ToolClickEventHandler(object sender, ToolClickEventArgs e);
}
