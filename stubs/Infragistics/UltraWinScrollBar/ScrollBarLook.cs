// Stand-in for the Infragistics Windows Forms controls: the look of scroll bars (kept; the stand-in's scroll
// bars are the Windows Forms ones).
namespace Infragistics.Win.UltraWinScrollBar
{
    public class ScrollBarLook : SettingsBag
    {
        public Appearance Appearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance AppearanceHorizontal { get { return GetAppearance(); } set { Set(value); } }
        public Appearance AppearanceVertical { get { return GetAppearance(); } set { Set(value); } }
        public Appearance TrackAppearanceHorizontal { get { return GetAppearance(); } set { Set(value); } }
        public Appearance TrackAppearanceVertical { get { return GetAppearance(); } set { Set(value); } }
    }
}
