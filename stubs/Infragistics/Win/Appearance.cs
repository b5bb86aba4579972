// Stand-in for the Infragistics Windows Forms controls: Appearance, a property bag of colours, font and images.
// A control that takes an Appearance copies what has a Windows Forms property (colours, font, images, alignment).
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win
{
    /// <summary>Margins of a stretched background image (kept; the stand-in stretches the whole image).</summary>
    [Serializable]
    public struct ImageBackgroundStretchMargins
    {
        public ImageBackgroundStretchMargins(int left, int top, int right, int bottom)
            : this()
        {
            Left = left; Top = top; Right = right; Bottom = bottom;
        }

        public int Left { get; set; }
        public int Top { get; set; }
        public int Right { get; set; }
        public int Bottom { get; set; }
    }

    /// <summary>Font settings of an appearance: only what is set overrides the control's font.</summary>
    public class FontData
    {
        private string name;
        private float sizeInPoints;
        private DefaultableBoolean bold, italic;

        internal event EventHandler Changed;

        public string Name { get { return name; } set { name = value; OnChanged(); } }
        public float SizeInPoints { get { return sizeInPoints; } set { sizeInPoints = value; OnChanged(); } }
        public DefaultableBoolean Bold { get { return bold; } set { bold = value; OnChanged(); } }
        public DefaultableBoolean Italic { get { return italic; } set { italic = value; OnChanged(); } }
        public string BoldAsString { get { return bold.ToString(); } set { Bold = Parse(value); } }
        public string ItalicAsString { get { return italic.ToString(); } set { Italic = Parse(value); } }

        internal bool IsSet
        {
            get
            {
                return !string.IsNullOrEmpty(name) || sizeInPoints > 0 || bold != DefaultableBoolean.Default
                    || italic != DefaultableBoolean.Default;
            }
        }

        private static DefaultableBoolean Parse(string s)
        {
            if (string.IsNullOrEmpty(s)) return DefaultableBoolean.Default;
            return (DefaultableBoolean)Enum.Parse(typeof(DefaultableBoolean), s, true);
        }

        private void OnChanged()
        {
            if (Changed != null) Changed(this, EventArgs.Empty);
        }

        /// <summary>The given font with the settings made here.</summary>
        internal Font Apply(Font baseFont)
        {
            if (!IsSet) return baseFont;
            if (baseFont == null) baseFont = Control.DefaultFont;
            FontStyle style = baseFont.Style;
            style = Flag(style, FontStyle.Bold, bold);
            style = Flag(style, FontStyle.Italic, italic);
            string family = string.IsNullOrEmpty(name) ? baseFont.FontFamily.Name : name;
            float size = sizeInPoints > 0 ? sizeInPoints : baseFont.SizeInPoints;
            if (family == baseFont.FontFamily.Name && size == baseFont.SizeInPoints && style == baseFont.Style)
                return baseFont;
            try { return new Font(family, size, style, GraphicsUnit.Point); }
            catch (ArgumentException) { return new Font(baseFont.FontFamily, size, style, GraphicsUnit.Point); }
        }

        private static FontStyle Flag(FontStyle style, FontStyle flag, DefaultableBoolean b)
        {
            if (b == DefaultableBoolean.True) return style | flag;
            if (b == DefaultableBoolean.False) return style & ~flag;
            return style;
        }
    }

    /// <summary>Colours, font, images and alignment of an element.</summary>
    public class Appearance
    {
        private Color backColor = Color.Empty, backColor2 = Color.Empty, foreColor = Color.Empty;
        private Alpha backColorAlpha;
        private object image;
        private Image imageBackground;
        private ImageBackgroundStyle imageBackgroundStyle;
        private HAlign textHAlign, imageHAlign;
        private VAlign textVAlign, imageVAlign;
        private readonly FontData fontData = new FontData();

        public Appearance()
        {
            fontData.Changed += (s, e) => OnChanged();
        }

        /// <summary>Raised whenever a setting changes, so the controls using it apply it again.</summary>
        public event EventHandler Changed;

        public Color BackColor { get { return backColor; } set { backColor = value; OnChanged(); } }
        public Color BackColor2 { get { return backColor2; } set { backColor2 = value; OnChanged(); } }
        public Alpha BackColorAlpha { get { return backColorAlpha; } set { backColorAlpha = value; OnChanged(); } }
        public Color ForeColor { get { return foreColor; } set { foreColor = value; OnChanged(); } }
        public Color BackColorDisabled { get; set; }
        public Color BackColorDisabled2 { get; set; }
        public Color ForeColorDisabled { get; set; }
        public GradientStyle BackGradientStyle { get; set; }
        public GradientAlignment BackGradientAlignment { get; set; }
        public Color BorderColor { get; set; }
        public Color BorderColor2 { get; set; }
        public Color BorderColor3DBase { get; set; }
        public Alpha ThemedElementAlpha { get; set; }
        public Alpha ImageBackgroundAlpha { get; set; }
        public short AlphaLevel { get; set; }
        public TextTrimming TextTrimming { get; set; }
        public ImageBackgroundStretchMargins ImageBackgroundStretchMargins { get; set; }
        public Image ImageBackgroundDisabled { get; set; }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public FontData FontData { get { return fontData; } }

        /// <summary>An Image, or an index into the control's image list (not kept here).</summary>
        public object Image { get { return image; } set { image = value; OnChanged(); } }
        public Image ImageBackground { get { return imageBackground; } set { imageBackground = value; OnChanged(); } }
        public ImageBackgroundStyle ImageBackgroundStyle { get { return imageBackgroundStyle; } set { imageBackgroundStyle = value; OnChanged(); } }
        public HAlign ImageHAlign { get { return imageHAlign; } set { imageHAlign = value; OnChanged(); } }
        public VAlign ImageVAlign { get { return imageVAlign; } set { imageVAlign = value; OnChanged(); } }
        public HAlign TextHAlign { get { return textHAlign; } set { textHAlign = value; OnChanged(); } }
        public VAlign TextVAlign { get { return textVAlign; } set { textVAlign = value; OnChanged(); } }
        public string TextHAlignAsString
        {
            get { return textHAlign.ToString(); }
            set { TextHAlign = string.IsNullOrEmpty(value) ? HAlign.Default : (HAlign)Enum.Parse(typeof(HAlign), value, true); }
        }
        public string TextVAlignAsString
        {
            get { return textVAlign.ToString(); }
            set { TextVAlign = string.IsNullOrEmpty(value) ? VAlign.Default : (VAlign)Enum.Parse(typeof(VAlign), value, true); }
        }

        protected void OnChanged()
        {
            if (Changed != null) Changed(this, EventArgs.Empty);
        }

        // ---- applying to Windows Forms ----

        internal bool HasBackColor { get { return !backColor.IsEmpty; } }
        internal bool HasForeColor { get { return !foreColor.IsEmpty; } }

        internal Image ImageObject { get { return image as Image; } }

        internal ContentAlignment TextAlign(ContentAlignment current)
        {
            return Align(current, textHAlign, textVAlign);
        }

        internal ContentAlignment ImageAlign(ContentAlignment current)
        {
            return Align(current, imageHAlign, imageVAlign);
        }

        private static ContentAlignment Align(ContentAlignment current, HAlign h, VAlign v)
        {
            if (h == HAlign.Default && v == VAlign.Default) return current;
            int col = ((int)current & 0x111) != 0 ? 0 : ((int)current & 0x222) != 0 ? 1 : 2;
            int row = (int)current < 0x10 ? 0 : (int)current < 0x100 ? 1 : 2;
            if (h != HAlign.Default) col = (int)h - 1;
            if (v != VAlign.Default) row = (int)v - 1;
            return (ContentAlignment)((1 << col) << (4 * row));
        }

        internal HorizontalAlignment TextBoxAlign(HorizontalAlignment current)
        {
            switch (textHAlign)
            {
                case HAlign.Left: return System.Windows.Forms.HorizontalAlignment.Left;
                case HAlign.Center: return System.Windows.Forms.HorizontalAlignment.Center;
                case HAlign.Right: return System.Windows.Forms.HorizontalAlignment.Right;
                default: return current;
            }
        }

        internal ImageLayout BackgroundLayout
        {
            get
            {
                switch (imageBackgroundStyle)
                {
                    case ImageBackgroundStyle.Tiled: return System.Windows.Forms.ImageLayout.Tile;
                    case ImageBackgroundStyle.Centered: return System.Windows.Forms.ImageLayout.Center;
                    default: return System.Windows.Forms.ImageLayout.Stretch;
                }
            }
        }

        /// <summary>Copies the settings that a Windows Forms control has a property for.</summary>
        internal void ApplyTo(Control c)
        {
            if (backColorAlpha == Alpha.Transparent) TrySetBackColor(c, Color.Transparent);
            else if (HasBackColor) TrySetBackColor(c, backColor);
            if (HasForeColor) c.ForeColor = foreColor;
            if (fontData.IsSet) c.Font = fontData.Apply(c.Font);
            if (imageBackground != null && imageBackgroundStyle != ImageBackgroundStyle.Disabled)
            {
                c.BackgroundImage = imageBackground;
                c.BackgroundImageLayout = BackgroundLayout;
            }
            ButtonBase b = c as ButtonBase;
            Label l = c as Label;
            TextBoxBase t = c as TextBoxBase;
            if (b != null)
            {
                b.TextAlign = TextAlign(b.TextAlign);
                if (ImageObject != null) { b.Image = ImageObject; b.ImageAlign = ImageAlign(b.ImageAlign); }
            }
            else if (l != null)
            {
                l.TextAlign = TextAlign(l.TextAlign);
                if (ImageObject != null) { l.Image = ImageObject; l.ImageAlign = ImageAlign(l.ImageAlign); }
            }
            else if (t is TextBox)
            {
                ((TextBox)t).TextAlign = TextBoxAlign(((TextBox)t).TextAlign);
            }
        }

        private static void TrySetBackColor(Control c, Color color)
        {
            try { c.BackColor = color; }
            catch (ArgumentException)
            {
                // This control cannot be transparent: it keeps its colour.
            }
        }

        /// <summary>Copies colours, font and alignment into a grid cell style.</summary>
        internal void ApplyTo(DataGridViewCellStyle s, Font baseFont, bool selection)
        {
            if (selection)
            {
                if (HasBackColor) s.SelectionBackColor = backColor;
                if (HasForeColor) s.SelectionForeColor = foreColor;
            }
            else
            {
                if (HasBackColor && backColorAlpha != Alpha.Transparent) s.BackColor = backColor;
                if (HasForeColor) s.ForeColor = foreColor;
            }
            if (fontData.IsSet) s.Font = fontData.Apply(s.Font ?? baseFont);
            if (textHAlign != HAlign.Default) s.Alignment = DataGridViewAlignment(textHAlign, textVAlign);
        }

        private static DataGridViewContentAlignment DataGridViewAlignment(HAlign h, VAlign v)
        {
            int col = h == HAlign.Center ? 1 : h == HAlign.Right ? 2 : 0;
            int row = v == VAlign.Top ? 0 : v == VAlign.Bottom ? 2 : 1;
            return (DataGridViewContentAlignment)((1 << col) << (4 * row));
        }
    }

    /// <summary>
    /// Holds one Appearance for a control and applies it whenever it, or one of its settings, changes.
    /// The getter never gives Nothing, as callers set properties on it directly.
    /// </summary>
    internal sealed class AppearanceSlot
    {
        private Appearance value;
        private readonly Action<Appearance> apply;

        internal AppearanceSlot(Action<Appearance> apply)
        {
            this.apply = apply;
        }

        internal bool HasValue { get { return value != null; } }

        internal Appearance Value
        {
            get
            {
                if (value == null) Set(new Appearance());
                return value;
            }
            set { Set(value); }
        }

        internal void Reapply()
        {
            if (value != null && apply != null) apply(value);
        }

        private void Set(Appearance a)
        {
            if (value != null) value.Changed -= OnChanged;
            value = a;
            if (a != null)
            {
                a.Changed += OnChanged;
                Reapply();
            }
        }

        private void OnChanged(object sender, EventArgs e)
        {
            Reapply();
        }
    }
}
