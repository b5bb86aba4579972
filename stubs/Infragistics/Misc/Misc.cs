// Stand-in for the Infragistics Windows Forms controls: Infragistics.Win.Misc (button, label, group box),
// each derived from its Windows Forms counterpart and taking its Appearance.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win.Misc
{
    public enum GroupBoxBorderStyle { Default, None, ApplicationModal, ButtonSpec, Custom, Etched, Formatted, HeaderLine, IdeMenuBar, MaxSurround, Office2003, Office2003Ribbon, Office2007RibbonGroup, RaisedInner, Rectangular1, Rectangular3D, RectangularSolid, Rounded, Rounded3B, Rounded4, RoundedSharp, RoundedSolid, Style3D, Tab, VistaInline }

    public enum GroupBoxCaptionAlignment { Default, Near, Center }

    public enum GroupBoxHeaderPosition { Default, TopOnBorder, BottomOnBorder }

    public enum GroupBoxViewStyle { Default, Standard, XP, XPThemed, Office2003, VisualStudio2005, Office2007 }

    /// <summary>A push button (Button) taking colours, font and images from its Appearance.</summary>
    public class UltraButton : Button, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly AppearanceSlot appearance;
        private readonly AppearanceSlot hotTrack;
        private UIElementButtonStyle buttonStyle;
        private bool hot;

        public UltraButton()
        {
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
            hotTrack = new AppearanceSlot(a => { if (hot) a.ApplyTo(this); });
        }

        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public Appearance HotTrackAppearance { get { return hotTrack.Value; } set { hotTrack.Value = value; } }
        public DefaultableBoolean UseOsThemes { get; set; }

        public UIElementButtonStyle ButtonStyle
        {
            get { return buttonStyle; }
            set
            {
                buttonStyle = value;
                switch (value)
                {
                    case UIElementButtonStyle.Flat:
                    case UIElementButtonStyle.FlatBorderless:
                    case UIElementButtonStyle.Borderless:
                    case UIElementButtonStyle.ButtonFlat:
                    case UIElementButtonStyle.PopupSoftBorderless:
                        FlatStyle = FlatStyle.Flat;
                        FlatAppearance.BorderSize = value == UIElementButtonStyle.Flat || value == UIElementButtonStyle.ButtonFlat ? 1 : 0;
                        break;
                    case UIElementButtonStyle.Popup:
                        FlatStyle = FlatStyle.Popup;
                        break;
                    default:
                        FlatStyle = FlatStyle.Standard;
                        break;
                }
            }
        }

        protected override void OnMouseEnter(EventArgs e)
        {
            hot = true;
            hotTrack.Reapply();
            base.OnMouseEnter(e);
        }

        protected override void OnMouseLeave(EventArgs e)
        {
            if (hot && hotTrack.HasValue)
            {
                hot = false;
                BackColor = Color.Empty;
                ForeColor = Color.Empty;
                appearance.Reapply();
            }
            hot = false;
            base.OnMouseLeave(e);
        }
    }

    /// <summary>A label (Label) taking its Appearance; a DrawFilter may paint it instead.</summary>
    public class UltraLabel : Label, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly AppearanceSlot appearance;
        private readonly AppearanceSlot hotTrack;
        private UIElementBorderStyle outer, inner;
        private IUIElementDrawFilter drawFilter;
        private bool wrapText = true;
        private bool hot;

        public UltraLabel()
        {
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
            hotTrack = new AppearanceSlot(a => { if (hot) a.ApplyTo(this); });
        }

        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public Appearance HotTrackAppearance { get { return hotTrack.Value; } set { hotTrack.Value = value; } }
        public DefaultableBoolean UseOsThemes { get; set; }
        public DefaultableBoolean UseFlatMode { get; set; }
        public UIElementBorderStyle BorderStyleInner { get { return inner; } set { inner = value; ShowBorder(); } }
        public UIElementBorderStyle BorderStyleOuter { get { return outer; } set { outer = value; ShowBorder(); } }

        /// <summary>False keeps the text on one line, cut with an ellipsis.</summary>
        public bool WrapText
        {
            get { return wrapText; }
            set { wrapText = value; AutoEllipsis = !value; }
        }

        public IUIElementDrawFilter DrawFilter
        {
            get { return drawFilter; }
            set { drawFilter = value; Invalidate(); }
        }

        private void ShowBorder()
        {
            UIElementBorderStyle s = outer != UIElementBorderStyle.Default ? outer : inner;
            switch (s)
            {
                case UIElementBorderStyle.None:
                case UIElementBorderStyle.Default:
                    BorderStyle = BorderStyle.None; break;
                case UIElementBorderStyle.Inset:
                case UIElementBorderStyle.InsetSoft:
                case UIElementBorderStyle.Raised:
                case UIElementBorderStyle.RaisedSoft:
                case UIElementBorderStyle.Etched:
                    BorderStyle = BorderStyle.Fixed3D; break;
                default:
                    BorderStyle = BorderStyle.FixedSingle; break;
            }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            if (drawFilter != null && drawFilter.DrawElement(this, e)) return;
            base.OnPaint(e);
        }

        protected override void OnMouseEnter(EventArgs e)
        {
            hot = true;
            hotTrack.Reapply();
            base.OnMouseEnter(e);
        }

        protected override void OnMouseLeave(EventArgs e)
        {
            if (hot && hotTrack.HasValue)
            {
                hot = false;
                BackColor = Color.Empty;
                ForeColor = Color.Empty;
                appearance.Reapply();
            }
            hot = false;
            base.OnMouseLeave(e);
        }
    }

    /// <summary>A group box (GroupBox) taking its Appearance.</summary>
    public class UltraGroupBox : GroupBox, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly AppearanceSlot appearance;
        private readonly AppearanceSlot headerAppearance;

        public UltraGroupBox()
        {
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
            headerAppearance = new AppearanceSlot(a => { if (a.HasForeColor) ForeColor = a.ForeColor; });
        }

        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public Appearance HeaderAppearance { get { return headerAppearance.Value; } set { headerAppearance.Value = value; } }
        public GroupBoxBorderStyle BorderStyle { get; set; }
        public GroupBoxCaptionAlignment CaptionAlignment { get; set; }
        public UIElementBorderStyle HeaderBorderStyle { get; set; }
        public GroupBoxHeaderPosition HeaderPosition { get; set; }
        public GroupBoxViewStyle ViewStyle { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }
    }
}
