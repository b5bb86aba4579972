// Stand-in for the Infragistics Windows Forms controls: formatted-text label and editor. Their Value is text with
// simple markup; the stand-in shows the text without the markup.
using System;
using System.Net;
using System.Text.RegularExpressions;
using System.ComponentModel;
using System.Windows.Forms;

namespace Infragistics.Win.FormattedLinkLabel
{
    internal static class Markup
    {
        internal static string Plain(object value)
        {
            string s = value == null || value is DBNull ? "" : Convert.ToString(value);
            s = Regex.Replace(s, @"<br\s*/?>", Environment.NewLine, RegexOptions.IgnoreCase);
            s = Regex.Replace(s, "<[^>]*>", "");
            return WebUtility.HtmlDecode(s);
        }
    }

    /// <summary>A label showing its formatted Value.</summary>
    public class UltraFormattedLinkLabel : Label, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private object value;
        private readonly AppearanceSlot appearance;

        public UltraFormattedLinkLabel()
        {
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
        }

        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public new UIElementBorderStyle BorderStyle { get; set; }

        public object Value
        {
            get { return value; }
            set { this.value = value; Text = Markup.Plain(value); }
        }
    }

    /// <summary>A read-only multi-line box showing its formatted Value (or the Text given).</summary>
    public class UltraFormattedTextEditor : RichTextBox, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private object value;
        private readonly AppearanceSlot appearance;

        public UltraFormattedTextEditor()
        {
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
            ReadOnly = true;
            base.BorderStyle = System.Windows.Forms.BorderStyle.None;
        }

        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public new UIElementBorderStyle BorderStyle { get; set; }

        public object Value
        {
            get { return value ?? Text; }
            set { this.value = value; Text = Markup.Plain(value); }
        }
    }
}
