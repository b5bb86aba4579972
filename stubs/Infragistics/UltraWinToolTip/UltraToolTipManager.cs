// Stand-in for the Infragistics Windows Forms controls: UltraToolTipManager shows each control's UltraToolTipInfo
// text (its formatted text as plain text) through a Windows Forms ToolTip.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Net;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinToolTip
{
    public class UltraToolTipInfo
    {
        public UltraToolTipInfo(string toolTipText, ToolTipImage toolTipImage, string toolTipTitle, DefaultableBoolean enabled)
        {
            ToolTipText = toolTipText;
            ToolTipImage = toolTipImage;
            ToolTipTitle = toolTipTitle;
            Enabled = enabled;
        }

        public string ToolTipText { get; set; }
        public string ToolTipTextFormatted { get; set; }
        public ToolTipTextStyle ToolTipTextStyle { get; set; }
        public string ToolTipTitle { get; set; }
        public ToolTipImage ToolTipImage { get; set; }
        public DefaultableBoolean Enabled { get; set; }
        public Appearance Appearance { get; set; }

        /// <summary>The text to show: the formatted text without its markup when that style is chosen.</summary>
        internal string PlainText
        {
            get
            {
                if (ToolTipTextStyle == ToolTipTextStyle.Formatted && !string.IsNullOrEmpty(ToolTipTextFormatted))
                {
                    string s = Regex.Replace(ToolTipTextFormatted, @"<br\s*/?>", "\n", RegexOptions.IgnoreCase);
                    s = Regex.Replace(s, "<[^>]*>", "");
                    return WebUtility.HtmlDecode(s);
                }
                return ToolTipText ?? "";
            }
        }
    }

    public class UltraToolTipManager : Component, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly ToolTip tip = new ToolTip();
        private readonly Dictionary<Control, UltraToolTipInfo> infos = new Dictionary<Control, UltraToolTipInfo>();

        public UltraToolTipManager() { tip.ShowAlways = true; }

        public UltraToolTipManager(IContainer container) : this() { if (container != null) container.Add(this); }

        public Control ContainingControl { get; set; }
        public ToolTipDisplayStyle DisplayStyle { get; set; }
        public Appearance Appearance { get; set; }

        public void SetUltraToolTip(Control control, UltraToolTipInfo info)
        {
            if (info == null) { infos.Remove(control); tip.SetToolTip(control, null); return; }
            infos[control] = info;
            tip.SetToolTip(control, info.Enabled == DefaultableBoolean.False ? null : info.PlainText);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) tip.Dispose();
            base.Dispose(disposing);
        }
    }
}
