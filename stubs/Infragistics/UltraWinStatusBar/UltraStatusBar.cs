// Stand-in for the Infragistics Windows Forms controls: UltraStatusBar, a StatusStrip that shows its Text.
using System.ComponentModel;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinStatusBar
{
    public enum ViewStyle { Default, Standard, Office2003, Office2007, OutlookGroupBar, VisualStudio2005 }

    public class UltraStatusBar : StatusStrip, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly ToolStripStatusLabel label = new ToolStripStatusLabel();

        public UltraStatusBar()
        {
            label.Spring = true;
            label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            Items.Add(label);
            SizingGrip = false;
        }

        public ViewStyle ViewStyle { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }

        public override string Text
        {
            get { return label.Text; }
            set
            {
                label.Text = value;
                base.Text = value;
                Refresh();
            }
        }
    }
}
