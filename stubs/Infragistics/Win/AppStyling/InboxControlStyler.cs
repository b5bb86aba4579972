// Stand-in for the Infragistics Windows Forms controls: the style settings the designer gives plain
// Windows Forms controls. There are no application styles here, so the styler only remembers them.
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;

namespace Infragistics.Win.AppStyling.Runtime
{
    public class InboxControlStyleSettings
    {
        public InboxControlStyleSettings(string styleSetName, DefaultableBoolean useAppStyling)
        {
            StyleSetName = styleSetName;
            UseAppStyling = useAppStyling;
        }

        public string StyleSetName { get; set; }
        public DefaultableBoolean UseAppStyling { get; set; }
    }

    public class InboxControlStyler : Component, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly Dictionary<Control, InboxControlStyleSettings> settings = new Dictionary<Control, InboxControlStyleSettings>();

        public InboxControlStyler() { }

        public InboxControlStyler(IContainer container) { if (container != null) container.Add(this); }

        public void SetStyleSettings(Control control, InboxControlStyleSettings value) { settings[control] = value; }
    }
}
