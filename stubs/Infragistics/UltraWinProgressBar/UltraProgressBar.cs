// Stand-in for the Infragistics Windows Forms controls: UltraProgressBar, a ProgressBar.
using System.ComponentModel;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinProgressBar
{
    public enum ProgressBarStyle { Default, Continuous }

    public class UltraProgressBar : ProgressBar, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private ProgressBarStyle style;

        public new ProgressBarStyle Style
        {
            get { return style; }
            set
            {
                style = value;
                base.Style = value == ProgressBarStyle.Continuous ? System.Windows.Forms.ProgressBarStyle.Continuous : System.Windows.Forms.ProgressBarStyle.Blocks;
            }
        }

        public DefaultableBoolean UseOsThemes { get; set; }

        public new void PerformStep()
        {
            if (Value + Step > Maximum) Value = Maximum;
            else if (Value + Step < Minimum) Value = Minimum;
            else base.PerformStep();
            Refresh();
        }
    }
}
