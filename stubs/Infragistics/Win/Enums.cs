// Stand-in for the Infragistics Windows Forms controls: the shared enumerations of Infragistics.Win.
// Only the values the project's files name; most are looks that the stand-in draws the Windows Forms way.
namespace Infragistics.Win
{
    public enum DefaultableBoolean { Default, True, False }

    public enum Alpha { Default, Opaque, Transparent, UseAlphaLevel }

    public enum DropDownStyle { Default, DropDown, DropDownList }

    public enum EmbeddableElementDisplayStyle { Default, Standard, Office2003, VisualStudio2005, Office2007, WindowsVista, Office2007Custom, System }

    public enum GradientAlignment { Default, Element }

    public enum GradientStyle { Default, None, Vertical, Horizontal, ForwardDiagonal, Elliptical, GlassTop50 }

    public enum HAlign { Default, Left, Center, Right }

    public enum VAlign { Default, Top, Middle, Bottom }

    public enum HeaderStyle { Default, Standard, XPThemed, WindowsXPCommand, WindowsXPExplorerBar, WindowsVista }

    public enum ImageBackgroundStyle { Default, Centered, Stretched, Tiled, OnBorders, Disabled }

    public enum TextTrimming { Default, Word, EllipsisCharacter, EllipsisWord }

    public enum ToolTipImage { Default, None }

    public enum ToolTipTextStyle { Default, Formatted }

    public enum ToolTipDisplayStyle { Default, WindowsVista }

    public enum UIElementBorderStyle { Default, None, Dotted, Dashed, Solid, Inset, Raised, InsetSoft, RaisedSoft, Etched }

    public enum UIElementButtonStyle { Default, AppStyling, Borderless, Borland, Button, Button3D, Button3DOld, ButtonFlat, ButtonSoft, ComboBox, Flat, FlatBorder3D, FlatBorderless, Office2003, Office2003Button, Office2003ToolbarButton, Office2007Button, Office2007RibbonButton, OfficeXPToolbarButton, Popup, PopupSoftBorderless, ScaleBackground, SplitButtonList, SystemPaint, ToolbarButtonFlat3D, VistaButton, VistaSecondaryWindowsButton, WindowsNav, WindowsVista, WindowsVistaButton, WindowsVistaToolbarButton, WindowsXP, WindowsXPButton, WindowsXPCommandButton, WindowsXPToolbarButton }
}
