// Stand-in for the Infragistics Windows Forms controls: text and number editors, each a TextBox that holds its
// Value (the text, or the number it reads as), raises ValueChanged and the edit-mode events, and takes its
// Appearance.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinEditors
{
    public enum NumericType { Integer, Double, Decimal }

    /// <summary>What the Infragistics editors share: Value, ValueChanged, edit-mode events, Appearance.</summary>
    public abstract class TextEditorBase : TextBox, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly AppearanceSlot appearance;
        private readonly AppearanceSlot nullTextAppearance;
        private bool inEdit;
        private string nullText;

        protected TextEditorBase()
        {
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
            nullTextAppearance = new AppearanceSlot(a => Invalidate());
        }

        public event EventHandler ValueChanged;
        public event CancelEventHandler BeforeEnterEditMode;
        public event EventHandler AfterExitEditMode;

        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public Appearance NullTextAppearance { get { return nullTextAppearance.Value; } set { nullTextAppearance.Value = value; } }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }
        public bool ShowOverflowIndicator { get; set; }
        public ScrollBars Scrollbars { get { return ScrollBars; } set { ScrollBars = value; } }
        public UltraWinMaskedEdit.MaskMode MaskClipMode { get; set; }
        public UltraWinMaskedEdit.MaskMode MaskDisplayMode { get; set; }
        public string MaskInput { get; set; }
        public string FormatString { get; set; }
        public IFormatProvider FormatProvider { get; set; }

        /// <summary>Shown in grey while the editor is empty and not focused.</summary>
        public string NullText
        {
            get { return nullText ?? ""; }
            set { nullText = value; Invalidate(); }
        }

        /// <summary>The editor's value; Nothing/DBNull clear it.</summary>
        public abstract object Value { get; set; }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (ValueChanged != null) ValueChanged(this, EventArgs.Empty);
        }

        protected override void OnEnter(EventArgs e)
        {
            CancelEventArgs c = new CancelEventArgs();
            if (BeforeEnterEditMode != null) BeforeEnterEditMode(this, c);
            if (!c.Cancel) inEdit = true;
            base.OnEnter(e);
            Invalidate();
        }

        protected override void OnLeave(EventArgs e)
        {
            if (inEdit)
            {
                inEdit = false;
                OnExitEditMode();
                if (AfterExitEditMode != null) AfterExitEditMode(this, EventArgs.Empty);
            }
            base.OnLeave(e);
            Invalidate();
        }

        /// <summary>Called on leaving the editor, to tidy what was typed.</summary>
        protected virtual void OnExitEditMode() { }

        protected override void WndProc(ref Message m)
        {
            base.WndProc(ref m);
            // WM_PAINT: the null text over an empty, unfocused editor.
            if (m.Msg == 0x000F && Text.Length == 0 && !Focused && !string.IsNullOrEmpty(nullText))
            {
                using (Graphics g = CreateGraphics())
                {
                    Color c = nullTextAppearance.HasValue && nullTextAppearance.Value.HasForeColor ? nullTextAppearance.Value.ForeColor : SystemColors.GrayText;
                    TextRenderer.DrawText(g, nullText, Font, ClientRectangle, c, TextFormatFlags.Left | TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis);
                }
            }
        }
    }

    /// <summary>A text box: Value is its text, Nothing while it is empty.</summary>
    public class UltraTextEditor : TextEditorBase
    {
        public override object Value
        {
            get { return Text == "" ? null : Text; }
            set { Text = value == null || value is DBNull ? "" : Convert.ToString(value); }
        }
    }

    /// <summary>A number box: Value is the number typed (0 when empty, or Nothing with Nullable).</summary>
    public class UltraNumericEditor : TextEditorBase
    {
        private NumericType numericType = NumericType.Integer;

        public UltraNumericEditor()
        {
            TextAlign = HorizontalAlignment.Right;
        }

        public NumericType NumericType { get { return numericType; } set { numericType = value; } }
        public object MinValue { get; set; }
        public object MaxValue { get; set; }
        public bool Nullable { get; set; }

        private CultureInfo Culture { get { return FormatProvider as CultureInfo ?? CultureInfo.CurrentCulture; } }

        public override object Value
        {
            get
            {
                string t = Text.Trim();
                if (t == "") return Nullable ? null : Typed(0m);
                decimal d;
                if (!decimal.TryParse(t, NumberStyles.Any, Culture, out d)) return Nullable ? null : Typed(0m);
                return Typed(d);
            }
            set
            {
                if (value == null || value is DBNull || (value is string && ((string)value).Trim() == "")) { Text = ""; return; }
                decimal d = Convert.ToDecimal(value, Culture);
                Text = Show(d);
            }
        }

        private object Typed(decimal d)
        {
            switch (numericType)
            {
                case NumericType.Double: return (double)d;
                case NumericType.Decimal: return d;
                default: return (int)Math.Max(int.MinValue, Math.Min(int.MaxValue, Math.Round(d)));
            }
        }

        private string Show(decimal d)
        {
            if (numericType == NumericType.Integer) return Math.Round(d).ToString(Culture);
            return d.ToString(Culture);
        }

        /// <summary>Allows only digits, one decimal separator (not for integers) and a leading minus.</summary>
        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            string sep = Culture.NumberFormat.NumberDecimalSeparator;
            char c = e.KeyChar;
            if (!char.IsControl(c) && !char.IsDigit(c))
            {
                bool ok = (c.ToString() == sep && numericType != NumericType.Integer && !Text.Contains(sep))
                       || (c == '-' && SelectionStart == 0 && !Text.Contains("-") && !(MinValue != null && Convert.ToDecimal(MinValue) >= 0));
                if (!ok) e.Handled = true;
            }
            else if (char.IsDigit(c) && SelectionLength == 0)
            {
                // As many digits before and after the separator as MaskInput has ("nnn.nn", "{double:5.2}").
                int at = Text.IndexOf(sep);
                bool fraction = at >= 0 && SelectionStart > at;
                string part = at < 0 ? Text : fraction ? Text.Substring(at + sep.Length) : Text.Substring(0, at);
                int max = MaskDigits(fraction);
                if (max >= 0 && part.Count(char.IsDigit) >= max) e.Handled = true;
            }
            base.OnKeyPress(e);
        }

        /// <summary>The digits the mask takes before (or after) its decimal point; -1 without a digit mask.</summary>
        private int MaskDigits(bool fraction)
        {
            string m = (MaskInput ?? "").Replace("{LOC}", "");
            if (m.StartsWith("{double:")) { string[] p = m.Substring(8).TrimEnd('}').Split('.'); m = new string('n', int.Parse(p[0])) + (p.Length > 1 ? "." + new string('n', int.Parse(p[1])) : ""); }
            if (m.IndexOf('n') < 0) return -1;
            int dot = m.IndexOf('.');
            string part = dot < 0 ? (fraction ? "" : m) : fraction ? m.Substring(dot + 1) : m.Substring(0, dot);
            return part.Count(ch => ch == 'n');
        }

        /// <summary>On leaving, a number outside MinValue..MaxValue (an Integer's range when not given) is brought within it.</summary>
        protected override void OnExitEditMode()
        {
            decimal d;
            if (!decimal.TryParse(Text.Trim(), NumberStyles.Any, Culture, out d)) return;
            object min = MinValue ?? (numericType == NumericType.Integer ? (object)int.MinValue : null);
            object max = MaxValue ?? (numericType == NumericType.Integer ? (object)int.MaxValue : null);
            if (min != null && d < Convert.ToDecimal(min)) Value = min;
            else if (max != null && d > Convert.ToDecimal(max)) Value = max;
        }
    }

    /// <summary>A money box: Value is the amount (a Decimal).</summary>
    public class UltraCurrencyEditor : UltraNumericEditor
    {
        public UltraCurrencyEditor() { NumericType = NumericType.Decimal; }
    }
}
