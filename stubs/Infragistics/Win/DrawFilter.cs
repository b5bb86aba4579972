// Stand-in for the Infragistics Windows Forms controls: a draw filter lets the program paint a control itself.
using System.Windows.Forms;

namespace Infragistics.Win
{
    /// <summary>
    /// Set as a control's DrawFilter: the control calls DrawElement when it paints; when it returns True the
    /// filter has painted the control and the control's own painting is skipped.
    /// </summary>
    public interface IUIElementDrawFilter
    {
        bool DrawElement(Control control, PaintEventArgs e);
    }
}
