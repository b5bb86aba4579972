// Stand-in for the Infragistics Windows Forms controls: UltraMaskedEdit, a TextBox that takes an input mask of
// number sections ("n") and literals ("\."): it lets through only digits and the literals, and on leaving
// brings each number section within its MaxValue.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Text;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinMaskedEdit
{
    public enum EditAsType { UseSpecifiedMask, PositiveInteger }
    public enum MaskMode { Raw, IncludeLiterals, IncludePromptChars, IncludeBoth }

    public abstract class SectionBase
    {
        internal abstract int Length { get; }
    }

    /// <summary>A run of digits.</summary>
    public class NumberSection : SectionBase
    {
        private readonly int digits;
        internal NumberSection(int digits) { this.digits = digits; MaxValue = (int)Math.Pow(10, digits) - 1; }
        internal override int Length { get { return digits; } }
        public int MinValue { get; set; }
        public int MaxValue { get; set; }
    }

    /// <summary>Fixed text between sections.</summary>
    public class LiteralSection : SectionBase
    {
        internal LiteralSection(string text) { Text = text; }
        public string Text { get; private set; }
        internal override int Length { get { return Text.Length; } }
    }

    public class SectionsCollection : IEnumerable<SectionBase>, IEnumerable
    {
        private readonly List<SectionBase> items;
        internal SectionsCollection(List<SectionBase> items) { this.items = items; }
        public int Count { get { return items.Count; } }
        public SectionBase this[int index] { get { return items[index]; } }
        public IEnumerator<SectionBase> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
    }

    public class UltraMaskedEdit : TextBox, ISupportInitialize
    {
        // The designer brackets its settings with BeginInit/EndInit; they apply as they are made.
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        private readonly List<SectionBase> sections = new List<SectionBase>();
        private string inputMask = "";
        private readonly AppearanceSlot appearance;

        public UltraMaskedEdit()
        {
            appearance = new AppearanceSlot(a => a.ApplyTo(this));
        }

        public Appearance Appearance { get { return appearance.Value; } set { appearance.Value = value; } }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public EditAsType EditAs { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }

        public string InputMask
        {
            get { return inputMask; }
            set
            {
                inputMask = value ?? "";
                sections.Clear();
                StringBuilder literal = new StringBuilder();
                int digits = 0;
                for (int i = 0; i < inputMask.Length; i++)
                {
                    char c = inputMask[i];
                    if (c == 'n' || c == '#' || c == '9')
                    {
                        if (literal.Length > 0) { sections.Add(new LiteralSection(literal.ToString())); literal.Clear(); }
                        digits++;
                        continue;
                    }
                    if (digits > 0) { sections.Add(new NumberSection(digits)); digits = 0; }
                    if (c == '\\' && i + 1 < inputMask.Length) c = inputMask[++i];
                    literal.Append(c);
                }
                if (digits > 0) sections.Add(new NumberSection(digits));
                if (literal.Length > 0) sections.Add(new LiteralSection(literal.ToString()));
                int len = 0;
                foreach (SectionBase s in sections) len += s.Length;
                MaxLength = len > 0 ? len : 32767;
            }
        }

        public SectionsCollection Sections { get { return new SectionsCollection(sections); } }

        private bool IsLiteral(char c)
        {
            foreach (SectionBase s in sections)
            {
                LiteralSection l = s as LiteralSection;
                if (l != null && l.Text.IndexOf(c) >= 0) return true;
            }
            return false;
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            if (sections.Count > 0 && !char.IsControl(e.KeyChar) && !char.IsDigit(e.KeyChar) && !IsLiteral(e.KeyChar))
                e.Handled = true;
            base.OnKeyPress(e);
        }

        /// <summary>Each number section of the text is kept within its MinValue..MaxValue.</summary>
        protected override void OnLeave(EventArgs e)
        {
            List<NumberSection> numbers = new List<NumberSection>();
            StringBuilder seps = new StringBuilder();
            foreach (SectionBase s in sections)
            {
                if (s is NumberSection) numbers.Add((NumberSection)s);
                else seps.Append(((LiteralSection)s).Text);
            }
            if (numbers.Count > 0 && seps.Length > 0 && Text.Length > 0)
            {
                string[] parts = Text.Split(seps.ToString().ToCharArray());
                bool changed = false;
                for (int i = 0; i < parts.Length && i < numbers.Count; i++)
                {
                    int v;
                    if (!int.TryParse(parts[i].Trim(), out v)) continue;
                    int w = Math.Max(numbers[i].MinValue, Math.Min(numbers[i].MaxValue, v));
                    if (w != v) { parts[i] = w.ToString(); changed = true; }
                }
                if (changed) Text = string.Join(seps[0].ToString(), parts);
            }
            base.OnLeave(e);
        }
    }
}
