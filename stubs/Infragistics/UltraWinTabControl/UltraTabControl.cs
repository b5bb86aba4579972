// Stand-in for the Infragistics Windows Forms controls: UltraTabControl, a TabControl whose tabs (UltraTab) show
// their UltraTabPageControl; hiding a tab takes it out of the strip, its page kept hidden among the form's controls.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinTabs
{
    public enum TabOrientation { Default, TopLeft, LeftTop }
    public enum TextOrientation { Default, Horizontal }
}

namespace Infragistics.Win.UltraWinTabControl
{
    using Infragistics.Win.UltraWinTabs;

    public enum ViewStyle { Default, Standard, Office2003, VisualStudio2005, Office2007, Office2010, VisualStudio2008, Windows7 }

    /// <summary>The page (a panel) a tab shows.</summary>
    public class UltraTabPageControl : Panel
    {
        public UltraTab Tab { get; internal set; }

        /// <summary>A hidden tab's page, kept on another tab, stays hidden.</summary>
        protected override void SetVisibleCore(bool value)
        {
            base.SetVisibleCore(value && (Tab == null || Tab.Host == null || Parent == null || Parent == Tab.Host));
        }
    }

    /// <summary>Controls shown on every page (kept apart; the forms leave it empty).</summary>
    public class UltraTabSharedControlsPage : Panel
    {
    }

    public class UltraTab
    {
        private string text = "";
        private bool visible = true;
        private bool enabled = true;
        private UltraTabPageControl page;
        private readonly AppearanceSlot appearance;
        private readonly AppearanceSlot hotTrack;

        public UltraTab()
        {
            appearance = new AppearanceSlot(a => { });
            hotTrack = new AppearanceSlot(a => { });
            Key = "";
        }

        public UltraTab(string key, string text) : this()
        {
            Key = key;
            this.text = text ?? "";
        }

        public string Key { get; set; }
        public object Tag { get; set; }
        public bool AllowMoving { get; set; }
        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public Appearance HotTrackAppearance { get { return hotTrack.Value; } set { hotTrack.Value = value; } }
        public UltraTabControl TabControl { get; internal set; }
        internal TabPage Host { get; set; }

        public int Index { get { return TabControl == null ? -1 : TabControl.Tabs.IndexOf(this); } }

        public string Text
        {
            get { return text; }
            set { text = value ?? ""; if (Host != null) Host.Text = text; }
        }

        public UltraTabPageControl TabPage
        {
            get { return page; }
            set
            {
                page = value;
                if (value != null) value.Tab = this;
                if (TabControl != null) TabControl.Place(this);
            }
        }

        public bool Visible
        {
            get { return visible; }
            set
            {
                if (visible == value) return;
                visible = value;
                if (TabControl != null) TabControl.ShowTab(this);
            }
        }

        /// <summary>A disabled tab's page does not take input.</summary>
        public bool Enabled
        {
            get { return enabled; }
            set { enabled = value; if (Host != null) Host.Enabled = value; }
        }

        public bool Selected
        {
            get { return TabControl != null && TabControl.SelectedTab == this; }
            set { if (value && TabControl != null) TabControl.SelectedTab = this; }
        }

        /// <summary>The active tab is the selected one here; making a tab active selects it.</summary>
        public bool Active { get { return Selected; } set { Selected = value; } }

        public override string ToString() { return text; }
    }

    public class UltraTabsCollection : IEnumerable<UltraTab>, IEnumerable
    {
        private readonly List<UltraTab> items = new List<UltraTab>();
        private readonly UltraTabControl owner;

        internal UltraTabsCollection(UltraTabControl owner) { this.owner = owner; }

        public int Count { get { return items.Count; } }
        public UltraTab this[int index] { get { return items[index]; } }

        public UltraTab this[string key]
        {
            get
            {
                UltraTab t = items.Find(x => string.Equals(x.Key, key, StringComparison.OrdinalIgnoreCase));
                if (t == null) throw new ArgumentException("No tab has the key '" + key + "'.", "key");
                return t;
            }
        }

        public bool Exists(string key) { return items.Exists(x => string.Equals(x.Key, key, StringComparison.OrdinalIgnoreCase)); }

        public int IndexOf(UltraTab tab) { return items.IndexOf(tab); }

        public void AddRange(UltraTab[] tabs)
        {
            foreach (UltraTab t in tabs) Add(t);
        }

        public UltraTab Add(UltraTab tab)
        {
            items.Add(tab);
            tab.TabControl = owner;
            owner.Place(tab);
            return tab;
        }

        public UltraTab Add(string key, string text) { return Add(new UltraTab(key, text)); }

        public IEnumerator<UltraTab> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
    }

    public class SelectedTabChangedEventArgs : EventArgs
    {
        public SelectedTabChangedEventArgs(UltraTab previousSelectedTab, UltraTab tab)
        {
            PreviousSelectedTab = previousSelectedTab;
            Tab = tab;
        }

        public UltraTab PreviousSelectedTab { get; private set; }
        public UltraTab Tab { get; private set; }
    }

    public delegate void SelectedTabChangedEventHandler(object sender, SelectedTabChangedEventArgs e);

    public class UltraTabControl : TabControl, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly UltraTabsCollection tabs;
        private readonly List<Control> pending = new List<Control>();
        private readonly AppearanceSlot appearance;
        private UltraTab lastSelected;
        private TabOrientation orientation;

        public UltraTabControl()
        {
            tabs = new UltraTabsCollection(this);
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
        }

        public event SelectedTabChangedEventHandler SelectedTabChanged;

        public UltraTabsCollection Tabs { get { return tabs; } }
        public UltraTabSharedControlsPage SharedControlsPage { get; set; }
        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public Appearance ActiveTabAppearance { get; set; }
        public Appearance SelectedTabAppearance { get; set; }
        public ViewStyle ViewStyle { get; set; }
        public TextOrientation TextOrientation { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }

        public TabOrientation TabOrientation
        {
            get { return orientation; }
            set
            {
                orientation = value;
                string s = value.ToString();
                Alignment = s.StartsWith("Bottom") ? TabAlignment.Bottom : s.StartsWith("Left") ? TabAlignment.Left
                          : s.StartsWith("Right") ? TabAlignment.Right : TabAlignment.Top;
            }
        }

        public new UltraTab SelectedTab
        {
            get { return base.SelectedTab == null ? null : Find(base.SelectedTab); }
            set { if (value != null && value.Host != null && TabPages.Contains(value.Host)) base.SelectedTab = value.Host; }
        }

        public UltraTab ActiveTab { get { return SelectedTab; } set { SelectedTab = value; } }

        private UltraTab Find(TabPage host)
        {
            foreach (UltraTab t in tabs) if (t.Host == host) return t;
            return null;
        }

        /// <summary>Puts (or refreshes) the tab's page in the strip.</summary>
        internal void Place(UltraTab tab)
        {
            if (tab.TabControl != this || tabs.IndexOf(tab) < 0) return;
            if (tab.Host == null)
            {
                tab.Host = new TabPage(tab.Text);
                tab.Host.UseVisualStyleBackColor = true;
                tab.Host.Enabled = tab.Enabled;
            }
            UltraTabPageControl page = tab.TabPage;
            if (page != null && page.Parent != tab.Host)
            {
                pending.Remove(page);
                page.Dock = DockStyle.Fill;
                tab.Host.Controls.Add(page);
                page.Visible = true;
            }
            ShowTab(tab);
        }

        /// <summary>Shows a visible tab at its place among the visible tabs; hides one that is not.</summary>
        internal void ShowTab(UltraTab tab)
        {
            if (tab.Host == null) return;
            bool shown = TabPages.Contains(tab.Host);
            if (tab.Visible && !shown)
            {
                int at = 0;
                foreach (UltraTab t in tabs)
                {
                    if (t == tab) break;
                    if (t.Host != null && TabPages.Contains(t.Host)) at++;
                }
                TabPage selected = base.SelectedTab;
                TabPages.Insert(at, tab.Host);
                KeepSelected(selected);
            }
            else if (!tab.Visible && shown)
            {
                TabPage selected = base.SelectedTab;
                TabPages.Remove(tab.Host);
                KeepSelected(selected);
            }
            KeepHiddenPages();
        }

        /// <summary>
        /// Mono keeps the selected index, not the selected page, when pages come and go: the page selected stays
        /// so, and when it went, the page now at that index is shown and reported.
        /// </summary>
        private void KeepSelected(TabPage selected)
        {
            if (selected != null && TabPages.Contains(selected))
            {
                if (base.SelectedTab != selected) base.SelectedTab = selected;
                return;
            }
            int at = SelectedIndex;
            if (at < 0) return;
            reselecting = true;
            try { SelectedIndex = -1; SelectedIndex = at; }
            finally { reselecting = false; }
            OnSelectedIndexChanged(EventArgs.Empty);
        }

        private bool reselecting;

        /// <summary>
        /// A hidden tab's page stays among the form's controls, as in Infragistics (the screens walk Controls to
        /// clear, enable and check their fields): it is kept, hidden, on the first tab shown.
        /// </summary>
        private void KeepHiddenPages()
        {
            TabPage keep = TabPages.Count > 0 ? TabPages[0] : null;
            foreach (UltraTab t in tabs)
            {
                UltraTabPageControl page = t.TabPage;
                if (page == null || t.Host == null) continue;
                Control home = t.Visible || keep == null ? t.Host : keep;
                if (page.Parent == home) continue;
                home.Controls.Add(page);
                page.Visible = home == t.Host;
            }
        }

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            if (reselecting) return;
            base.OnSelectedIndexChanged(e);
            UltraTab now = SelectedTab;
            if (now == lastSelected) return;
            UltraTab before = lastSelected;
            lastSelected = now;
            if (SelectedTabChanged != null) SelectedTabChanged(this, new SelectedTabChangedEventArgs(before, now));
        }

        protected override Control.ControlCollection CreateControlsInstance()
        {
            return new PageControls(this);
        }

        /// <summary>Takes the designer's page controls aside until their tab places them.</summary>
        private class PageControls : TabControl.ControlCollection
        {
            private readonly UltraTabControl owner;

            public PageControls(UltraTabControl owner) : base(owner) { this.owner = owner; }

            public override void Add(Control value)
            {
                if (value is UltraTabPageControl || value is UltraTabSharedControlsPage)
                {
                    if (!owner.pending.Contains(value)) owner.pending.Add(value);
                    UltraTabPageControl p = value as UltraTabPageControl;
                    if (p != null && p.Tab != null && p.Tab.TabControl == owner) owner.Place(p.Tab);
                    return;
                }
                base.Add(value);
            }
        }
    }
}
