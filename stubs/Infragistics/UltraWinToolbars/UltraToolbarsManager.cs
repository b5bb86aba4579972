// Stand-in for the Infragistics Windows Forms controls: UltraToolbarsManager builds real Windows Forms strips of
// its tools on its form: the ribbon as a tab control whose pages hold a ToolStrip of each tab's groups, and each
// toolbar as a ToolStrip; popup tools are drop-down menus. Enabled, Visible, Caption, ToolTipText and images
// follow the tools' SharedProps; a click raises ToolClick with the tool.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinToolbars
{
    /// <summary>A panel docked on an edge of the form, holding the manager's strips for that edge.</summary>
    public class UltraToolbarsDockArea : Panel
    {
        private UltraToolbarsManager manager;
        private DockedPosition position = DockedPosition.Top;

        public UltraToolbarsDockArea()
        {
            Dock = DockStyle.Top;
        }

        public UltraToolbarsManager ToolbarsManager
        {
            get { return manager; }
            set
            {
                manager = value;
                if (value != null) value.Register(this);
            }
        }

        public DockedPosition DockedPosition
        {
            get { return position; }
            set
            {
                position = value;
                switch (value)
                {
                    case DockedPosition.Left: Dock = DockStyle.Left; break;
                    case DockedPosition.Right: Dock = DockStyle.Right; break;
                    case DockedPosition.Bottom: Dock = DockStyle.Bottom; break;
                    default: Dock = DockStyle.Top; break;
                }
            }
        }

        public int InitialResizeAreaExtent { get; set; }
    }

    public class UltraToolbarsManager : Component, ISupportInitialize
    {
        private readonly ToolsCollection tools;
        private readonly UltraToolbarsCollection toolbars;
        private readonly Ribbon ribbon;
        private readonly ToolArea miniToolbar;
        private readonly AppearanceSlot appearance;
        private readonly List<UltraToolbarsDockArea> areas = new List<UltraToolbarsDockArea>();
        private readonly Dictionary<string, List<ToolStripItem>> itemsByKey = new Dictionary<string, List<ToolStripItem>>(StringComparer.OrdinalIgnoreCase);
        private Control container;
        private bool initializing;
        private bool built;
        private Panel host;
        private TabControl ribbonTabs;
        private bool syncingTabs;

        public UltraToolbarsManager()
        {
            tools = new ToolsCollection(this);
            toolbars = new UltraToolbarsCollection(this);
            ribbon = new Ribbon(this);
            miniToolbar = new ToolArea(this);
            appearance = new AppearanceSlot(a => StructureChanged());
        }

        public UltraToolbarsManager(IContainer container) : this()
        {
            if (container != null) container.Add(this);
        }

        public event ToolClickEventHandler ToolClick;

        public ToolsCollection Tools { get { return tools; } }
        public UltraToolbarsCollection Toolbars { get { return toolbars; } }
        public Ribbon Ribbon { get { return ribbon; } }
        public ToolArea MiniToolbar { get { return miniToolbar; } }
        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public int DesignerFlags { get; set; }
        public Type DockWithinContainerBaseType { get; set; }
        public int ShowFullMenusDelay { get; set; }
        public ToolbarStyle Style { get; set; }

        private bool hideToolbars;
        public bool HideToolbars
        {
            get { return hideToolbars; }
            set { hideToolbars = value; StructureChanged(); }
        }

        /// <summary>The form (or control) the strips are docked on.</summary>
        public Control DockWithinContainer
        {
            get { return container; }
            set { container = value; StructureChanged(); }
        }

        void ISupportInitialize.BeginInit() { initializing = true; }

        void ISupportInitialize.EndInit()
        {
            initializing = false;
            Build();
        }

        internal void Register(UltraToolbarsDockArea area)
        {
            if (!areas.Contains(area)) areas.Add(area);
            StructureChanged();
        }

        internal void StructureChanged()
        {
            if (!initializing && (built || container != null)) Build();
        }

        /// <summary>The settings of a tool changed: its strip items follow.</summary>
        internal void ToolChanged(string key)
        {
            List<ToolStripItem> list;
            if (!itemsByKey.TryGetValue(key, out list)) return;
            foreach (ToolStripItem item in list) Show(item, (ToolBase)item.Tag);
        }

        internal void RibbonStateChanged()
        {
            if (ribbonTabs == null) return;
            RibbonTab sel = ribbon.SelectedTab;
            syncingTabs = true;
            try
            {
                foreach (TabPage p in ribbonTabs.TabPages)
                    if (p.Tag == sel) { ribbonTabs.SelectedTab = p; break; }
            }
            finally { syncingTabs = false; }
            SizeHost();
        }

        private UltraToolbarsDockArea TopArea()
        {
            foreach (UltraToolbarsDockArea a in areas)
                if (a.DockedPosition == DockedPosition.Top && !a.IsDisposed) return a;
            return null;
        }

        // ---- building ----

        private void Build()
        {
            Control parent = (Control)TopArea() ?? container;
            if (parent == null) return;
            built = true;
            SetManager();
            itemsByKey.Clear();
            if (host != null) { host.Parent = null; host.Dispose(); }
            ribbonTabs = null;

            host = new Panel();
            host.Dock = DockStyle.Top;
            host.BackColor = parent is UltraToolbarsDockArea ? parent.BackColor : SystemColors.Control;

            List<Control> strips = new List<Control>();
            if (ribbon.Visible && ribbon.Tabs.Count > 0) strips.Add(BuildRibbon());
            if (!hideToolbars)
            {
                List<UltraToolbar> ordered = new List<UltraToolbar>(toolbars);
                ordered.Sort((a, b) => a.DockedRow != b.DockedRow ? a.DockedRow.CompareTo(b.DockedRow) : a.DockedColumn.CompareTo(b.DockedColumn));
                foreach (UltraToolbar tb in ordered)
                    strips.Add(BuildToolbar(tb));
            }
            // Docked controls stack in reverse order of adding.
            for (int i = strips.Count - 1; i >= 0; i--)
            {
                strips[i].Dock = DockStyle.Top;
                host.Controls.Add(strips[i]);
            }
            parent.Controls.Add(host);
            if (parent == container) host.BringToFront(); else host.SendToBack();
            SizeHost();
        }

        private void SetManager()
        {
            foreach (ToolBase t in tools) Own(t);
            foreach (UltraToolbar tb in toolbars) { tb.Manager = this; foreach (ToolBase t in tb.Tools) Own(t); }
            foreach (RibbonTab tab in ribbon.Tabs)
                foreach (RibbonGroup g in tab.Groups) { g.Tab = tab; foreach (ToolBase t in g.Tools) Own(t); }
            foreach (ToolBase t in miniToolbar.Tools) Own(t);
            foreach (ToolBase t in ribbon.ApplicationMenu.ToolAreaLeft.Tools) Own(t);
        }

        private void Own(ToolBase t)
        {
            t.Manager = this;
            ToolsCollection sub = SubTools(t);
            if (sub != null) foreach (ToolBase s in sub) if (s.Manager != this) Own(s);
        }

        private static ToolsCollection SubTools(ToolBase t)
        {
            PopupMenuTool p = t as PopupMenuTool;
            if (p != null) return p.Tools;
            PopupGalleryTool g = t as PopupGalleryTool;
            return g != null ? g.Tools : null;
        }

        /// <summary>A popup's menu tools: its own, else those of the manager's tool of its key.</summary>
        private static ToolsCollection MenuTools(ToolBase t)
        {
            ToolsCollection own = SubTools(t);
            if (own != null && own.Count > 0) return own;
            return SubTools(t.Root);
        }

        private void SizeHost()
        {
            if (host == null) return;
            int h = 0;
            foreach (Control c in host.Controls)
            {
                if (c == ribbonTabs && ribbon.IsMinimized) c.Height = TabHeaderHeight();
                else if (c == ribbonTabs) c.Height = TabHeaderHeight() + RibbonPageHeight();
                h += c.Height;
            }
            host.Height = h;
            UltraToolbarsDockArea top = TopArea();
            if (top != null && host.Parent == top) top.Height = h;
        }

        private int TabHeaderHeight() { return ribbonTabs != null && ribbonTabs.TabCount > 0 ? ribbonTabs.GetTabRect(0).Height + 4 : 24; }

        private int RibbonPageHeight()
        {
            int h = 0;
            if (ribbonTabs != null)
                foreach (TabPage p in ribbonTabs.TabPages)
                    foreach (Control c in p.Controls) h = Math.Max(h, StripHeight(c as ToolStrip));
            return h + 8;
        }

        /// <summary>The height a strip needs for its tallest item.</summary>
        private static int StripHeight(ToolStrip strip)
        {
            if (strip == null) return 0;
            int text = strip.Font.Height;
            int h = Math.Max(text, 16) + 10;
            foreach (ToolStripItem i in strip.Items)
                if (i.TextImageRelation == TextImageRelation.ImageAboveText)
                    h = Math.Max(h, strip.ImageScalingSize.Height + text + 14);
            return h + strip.Padding.Vertical;
        }

        private Control BuildRibbon()
        {
            ribbonTabs = new TabControl();
            ribbonTabs.HandleCreated += (s, e) => SizeHost();
            ribbonTabs.Font = new Font(SystemFonts.MessageBoxFont ?? Control.DefaultFont, FontStyle.Regular);
            foreach (RibbonTab tab in ribbon.Tabs)
            {
                TabPage page = new TabPage(string.IsNullOrEmpty(tab.Caption) ? tab.Key : tab.Caption);
                page.Tag = tab;
                page.BackColor = host.BackColor;
                ToolStrip strip = NewStrip();
                strip.ImageScalingSize = new Size(32, 32);
                bool firstGroup = true;
                if (tab == ribbon.Tabs[0]) AddApplicationMenu(strip);
                foreach (RibbonGroup g in tab.Groups)
                {
                    if (!firstGroup || strip.Items.Count > 0) strip.Items.Add(new ToolStripSeparator());
                    firstGroup = false;
                    ToolStripLabel caption = new ToolStripLabel(g.Caption);
                    caption.ForeColor = SystemColors.GrayText;
                    caption.Font = new Font(strip.Font.FontFamily, strip.Font.SizeInPoints * 0.9f, FontStyle.Italic);
                    caption.TextAlign = ContentAlignment.BottomCenter;
                    strip.Items.Add(caption);
                    foreach (ToolBase t in g.Tools)
                    {
                        RibbonToolSize size = t.InstanceProps.PreferredSizeOnRibbon != RibbonToolSize.Default ? t.InstanceProps.PreferredSizeOnRibbon : t.InstanceProps.MinimumSizeOnRibbon;
                        strip.Items.Add(StripItem(t, size == RibbonToolSize.Large));
                    }
                }
                strip.Dock = DockStyle.Fill;
                page.Controls.Add(strip);
                ribbonTabs.TabPages.Add(page);
            }
            ribbonTabs.SelectedIndexChanged += (s, e) =>
            {
                if (syncingTabs) return;
                TabPage p = ribbonTabs.SelectedTab;
                ribbon.SetSelected(p == null ? null : (RibbonTab)p.Tag);
                if (ribbon.IsMinimized) { ribbon.SetMinimized(false); SizeHost(); }
            };
            ribbonTabs.MouseClick += (s, e) =>
            {
                if (ribbon.IsMinimized) { ribbon.SetMinimized(false); SizeHost(); }
            };
            ribbonTabs.MouseDoubleClick += (s, e) =>
            {
                ribbon.SetMinimized(!ribbon.IsMinimized);
                SizeHost();
            };
            RibbonTab sel = ribbon.SelectedTab;
            foreach (TabPage p in ribbonTabs.TabPages)
                if (p.Tag == sel) ribbonTabs.SelectedTab = p;
            return ribbonTabs;
        }

        /// <summary>The application menu and the quick-access tools, at the start of the first tab.</summary>
        private void AddApplicationMenu(ToolStrip strip)
        {
            ToolsCollection left = ribbon.ApplicationMenu.ToolAreaLeft.Tools;
            if (left.Count > 0)
            {
                ToolStripDropDownButton menu = new ToolStripDropDownButton();
                Image img = appearance.HasValue ? appearance.Value.ImageObject : null;
                if (img != null) { menu.Image = img; menu.DisplayStyle = ToolStripItemDisplayStyle.Image; }
                else menu.Text = "Menu";
                foreach (ToolBase t in left) menu.DropDownItems.Add(MenuItem(t));
                strip.Items.Add(menu);
            }
            foreach (ToolBase t in miniToolbar.Tools) strip.Items.Add(StripItem(t, false));
        }

        private Control BuildToolbar(UltraToolbar tb)
        {
            ToolStrip strip = NewStrip();
            foreach (ToolBase t in tb.Tools) strip.Items.Add(StripItem(t, false));
            strip.Height = Math.Max(StripHeight(strip), 25);
            strip.Text = tb.Text;
            return strip;
        }

        private ToolStrip NewStrip()
        {
            ToolStrip s = new ToolStrip();
            s.GripStyle = ToolStripGripStyle.Hidden;
            s.RenderMode = ToolStripRenderMode.System;
            s.BackColor = host.BackColor;
            return s;
        }

        /// <summary>A tool on a strip: a button, or a drop-down for a popup tool.</summary>
        private ToolStripItem StripItem(ToolBase t, bool large)
        {
            ToolStripItem item;
            ToolsCollection menuTools = MenuTools(t);
            if (menuTools != null)
            {
                ToolStripDropDownButton dd = new ToolStripDropDownButton();
                foreach (ToolBase s in menuTools) dd.DropDownItems.Add(MenuItem(s));
                item = dd;
            }
            else
            {
                ToolStripButton b = new ToolStripButton();
                b.Click += ItemClick;
                item = b;
            }
            if (large)
            {
                item.TextImageRelation = TextImageRelation.ImageAboveText;
                item.ImageScaling = ToolStripItemImageScaling.SizeToFit;
            }
            else
            {
                item.ImageScaling = ToolStripItemImageScaling.None;
            }
            return Track(item, t);
        }

        private ToolStripItem MenuItem(ToolBase t)
        {
            ToolStripMenuItem mi = new ToolStripMenuItem();
            ToolsCollection menuTools = MenuTools(t);
            if (menuTools != null)
                foreach (ToolBase s in menuTools) mi.DropDownItems.Add(MenuItem(s));
            else
                mi.Click += ItemClick;
            return Track(mi, t);
        }

        private ToolStripItem Track(ToolStripItem item, ToolBase t)
        {
            item.Tag = t;
            List<ToolStripItem> list;
            if (!itemsByKey.TryGetValue(t.Key, out list)) itemsByKey[t.Key] = list = new List<ToolStripItem>();
            list.Add(item);
            Show(item, t);
            return item;
        }

        /// <summary>Caption, enabled, visible, tooltip and image from the tool's SharedProps.</summary>
        private static void Show(ToolStripItem item, ToolBase t)
        {
            SharedProps sp = t.SharedProps;
            string caption = sp.Caption;
            item.Text = string.IsNullOrEmpty(caption) ? t.Key : caption;
            item.Enabled = sp.Enabled;
            item.Visible = sp.Visible;
            item.ToolTipText = string.IsNullOrEmpty(sp.ToolTipText) ? item.Text : sp.ToolTipText;
            Image img = sp.Image;
            if (img != null) item.Image = img;
            if (!(item is ToolStripMenuItem))
            {
                bool textOnly = sp.DisplayStyle == ToolDisplayStyle.TextOnlyAlways || img == null;
                item.DisplayStyle = textOnly ? ToolStripItemDisplayStyle.Text : ToolStripItemDisplayStyle.ImageAndText;
            }
        }

        private void ItemClick(object sender, EventArgs e)
        {
            ToolBase t = (ToolBase)((ToolStripItem)sender).Tag;
            if (ToolClick != null) ToolClick(this, new ToolClickEventArgs(t));
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && host != null) host.Dispose();
            base.Dispose(disposing);
        }
    }
}
