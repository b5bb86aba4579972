// Stand-in for the Infragistics Windows Forms controls: UltraTabbedMdiManager shows a tab for each MDI child of
// its MdiParent; choosing a tab brings that child forward, which fills the MDI area.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinTabbedMdi
{
    public class UltraTabbedMdiManager : Component, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private Form mdiParent;
        private TabControl strip;
        private bool syncing;

        public UltraTabbedMdiManager() { }

        public UltraTabbedMdiManager(IContainer container) : this() { if (container != null) container.Add(this); }

        public Form MdiParent
        {
            get { return mdiParent; }
            set
            {
                if (mdiParent != null) mdiParent.MdiChildActivate -= ChildActivate;
                mdiParent = value;
                if (value == null) return;
                value.MdiChildActivate += ChildActivate;
                if (strip == null)
                {
                    strip = new TabControl();
                    strip.Dock = DockStyle.Top;
                    strip.Height = 22;
                    strip.Visible = false;
                    strip.SelectedIndexChanged += TabChosen;
                }
                value.Controls.Add(strip);
            }
        }

        private void ChildActivate(object sender, EventArgs e)
        {
            syncing = true;
            try
            {
                strip.TabPages.Clear();
                foreach (Form child in mdiParent.MdiChildren)
                {
                    if (!child.Visible) continue;
                    TabPage p = new TabPage(child.Text);
                    p.Tag = child;
                    strip.TabPages.Add(p);
                    if (child == mdiParent.ActiveMdiChild) strip.SelectedTab = p;
                    child.FormClosed -= ChildClosed;
                    child.FormClosed += ChildClosed;
                    child.TextChanged -= ChildText;
                    child.TextChanged += ChildText;
                }
                Form active = mdiParent.ActiveMdiChild;
                if (active != null && active.WindowState != FormWindowState.Maximized) active.WindowState = FormWindowState.Maximized;
                strip.Height = strip.TabCount > 0 ? strip.GetTabRect(0).Height + 2 : 22;
                strip.Visible = strip.TabCount > 0;
            }
            finally { syncing = false; }
        }

        private void ChildClosed(object sender, FormClosedEventArgs e)
        {
            if (mdiParent != null && !mdiParent.IsDisposed) mdiParent.BeginInvoke((MethodInvoker)(() => ChildActivate(null, EventArgs.Empty)));
        }

        private void ChildText(object sender, EventArgs e)
        {
            foreach (TabPage p in strip.TabPages)
                if (p.Tag == sender) p.Text = ((Form)sender).Text;
        }

        private void TabChosen(object sender, EventArgs e)
        {
            if (syncing || strip.SelectedTab == null) return;
            Form child = (Form)strip.SelectedTab.Tag;
            if (!child.IsDisposed) child.Activate();
        }
    }
}
