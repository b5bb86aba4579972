// Stand-in for the Infragistics Windows Forms controls: the look of scroll bars (kept; the stand-in's scroll
// bars are the Windows Forms ones).
namespace Infragistics.Win.UltraWinScrollBar
{
    public enum ScrollBarViewStyle { Default, Standard, Office2007, Office2010 }

    public class ScrollBarLook : SettingsBag
    {
        public Appearance Appearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance AppearanceHorizontal { get { return GetAppearance(); } set { Set(value); } }
        public Appearance AppearanceVertical { get { return GetAppearance(); } set { Set(value); } }
        public Appearance TrackAppearanceHorizontal { get { return GetAppearance(); } set { Set(value); } }
        public Appearance TrackAppearanceVertical { get { return GetAppearance(); } set { Set(value); } }
        public ScrollBarViewStyle ViewStyle { get { return Get<ScrollBarViewStyle>(); } set { Set(value); } }
    }
}
