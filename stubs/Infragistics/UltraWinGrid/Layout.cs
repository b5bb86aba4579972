// Stand-in for the Infragistics Windows Forms controls: the grid's layout (DisplayLayout), its override
// settings and boxes. They are settings bags; UltraGrid applies to its DataGridView what has a counterpart.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using Infragistics.Win.UltraWinScrollBar;

namespace Infragistics.Win.UltraWinGrid
{
    /// <summary>Row, cell and header behaviour for the whole grid, or for one band.</summary>
    public class UltraGridOverride : SettingsBag
    {
        public AllowAddNew AllowAddNew { get { return Get<AllowAddNew>(); } set { Set(value); } }
        public DefaultableBoolean AllowDelete { get { return Get<DefaultableBoolean>(); } set { Set(value); } }
        public DefaultableBoolean AllowUpdate { get { return Get<DefaultableBoolean>(); } set { Set(value); } }
        public DefaultableBoolean AllowGroupBy { get { return Get<DefaultableBoolean>(); } set { Set(value); } }
        public DefaultableBoolean AllowRowFiltering { get { return Get<DefaultableBoolean>(); } set { Set(value); } }
        public AllowRowSummaries AllowRowSummaries { get { return Get<AllowRowSummaries>(); } set { Set(value); } }
        public AllowColMoving AllowColMoving { get { return Get<AllowColMoving>(); } set { Set(value); } }
        public AllowColSizing AllowColSizing { get { return Get<AllowColSizing>(); } set { Set(value); } }
        public AllowColSwapping AllowColSwapping { get { return Get<AllowColSwapping>(); } set { Set(value); } }
        public UIElementBorderStyle BorderStyleCell { get { return Get<UIElementBorderStyle>(); } set { Set(value); } }
        public UIElementBorderStyle BorderStyleHeader { get { return Get<UIElementBorderStyle>(); } set { Set(value); } }
        public UIElementBorderStyle BorderStyleRow { get { return Get<UIElementBorderStyle>(); } set { Set(value); } }
        public UIElementButtonStyle ButtonStyle { get { return Get<UIElementButtonStyle>(); } set { Set(value); } }
        public CellClickAction CellClickAction { get { return Get<CellClickAction>(); } set { Set(value); } }
        public int CellPadding { get { return Get(-1); } set { Set(value); } }
        public ColumnAutoSizeMode ColumnAutoSizeMode { get { return Get<ColumnAutoSizeMode>(); } set { Set(value); } }
        public FilterOperatorDefaultValue FilterOperatorDefaultValue { get { return Get<FilterOperatorDefaultValue>(); } set { Set(value); } }
        public FilterUIType FilterUIType { get { return Get<FilterUIType>(); } set { Set(value); } }
        public HeaderClickAction HeaderClickAction { get { return Get<HeaderClickAction>(); } set { Set(value); } }
        public HeaderStyle HeaderStyle { get { return Get<HeaderStyle>(); } set { Set(value); } }
        public RowFilterAction RowFilterAction { get { return Get<RowFilterAction>(); } set { Set(value); } }
        public RowFilterMode RowFilterMode { get { return Get<RowFilterMode>(); } set { Set(value); } }
        public RowSelectorHeaderStyle RowSelectorHeaderStyle { get { return Get<RowSelectorHeaderStyle>(); } set { Set(value); } }
        public int RowSelectorWidth { get { return Get(0); } set { Set(value); } }
        public DefaultableBoolean RowSelectors { get { return Get<DefaultableBoolean>(); } set { Set(value); } }
        public RowSizing RowSizing { get { return Get<RowSizing>(); } set { Set(value); } }
        public RowSizingArea RowSizingArea { get { return Get<RowSizingArea>(); } set { Set(value); } }
        public int RowSpacingBefore { get { return Get(-1); } set { Set(value); } }
        public SelectType SelectTypeCell { get { return Get<SelectType>(); } set { Set(value); } }
        public SelectType SelectTypeCol { get { return Get<SelectType>(); } set { Set(value); } }
        public SelectType SelectTypeGroupByRow { get { return Get<SelectType>(); } set { Set(value); } }
        public SelectType SelectTypeRow { get { return Get<SelectType>(); } set { Set(value); } }
        public SummaryDisplayAreas SummaryDisplayArea { get { return Get<SummaryDisplayAreas>(); } set { Set(value); } }

        public Appearance ActiveCellAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance ActiveRowAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance CardAreaAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance CellAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance CellButtonAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance FilterCellAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance FilterClearButtonAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance FilterRowPromptAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance GroupByRowAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance HeaderAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance RowAlternateAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance RowAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance RowSelectorAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance SelectedCellAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance SelectedRowAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance TemplateAddRowAppearance { get { return GetAppearance(); } set { Set(value); } }
    }

    /// <summary>The box above the grid offering to add rows (not drawn by the stand-in).</summary>
    public class AddNewBox : SettingsBag
    {
        public Appearance Appearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance ButtonAppearance { get { return GetAppearance(); } set { Set(value); } }
        public UIElementBorderStyle BorderStyle { get { return Get<UIElementBorderStyle>(); } set { Set(value); } }
        public Color ButtonConnectorColor { get { return Get<Color>(); } set { Set(value); } }
        public UIElementBorderStyle ButtonConnectorStyle { get { return Get<UIElementBorderStyle>(); } set { Set(value); } }
        public UIElementButtonStyle ButtonStyle { get { return Get<UIElementButtonStyle>(); } set { Set(value); } }
        public bool Hidden { get { return Get(true); } set { Set(value); } }
        public string Prompt { get { return Get(""); } set { Set(value); } }
    }

    /// <summary>The group-by box above the grid (not drawn by the stand-in).</summary>
    public class GroupByBox : SettingsBag
    {
        public Appearance Appearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance BandLabelAppearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance PromptAppearance { get { return GetAppearance(); } set { Set(value); } }
        public UIElementBorderStyle BorderStyle { get { return Get<UIElementBorderStyle>(); } set { Set(value); } }
        public UIElementBorderStyle ButtonBorderStyle { get { return Get<UIElementBorderStyle>(); } set { Set(value); } }
        public bool Hidden { get { return Get(false); } set { Set(value); } }
        public string Prompt { get { return Get(""); } set { Set(value); } }
    }

    /// <summary>A column scrolling region (the grid scrolls as one region).</summary>
    public class ColScrollRegion
    {
        public ColScrollRegion(int extent) { Extent = extent; }
        internal int Extent { get; private set; }
    }

    public class ColScrollRegionsCollection
    {
        private readonly List<ColScrollRegion> items = new List<ColScrollRegion>();
        public ColScrollRegion Add(ColScrollRegion region) { items.Add(region); return region; }
    }

    /// <summary>What the designer serialises bands through: the bands in order, the first the root.</summary>
    public class BandsSerializer
    {
        private readonly UltraGridLayout layout;
        internal BandsSerializer(UltraGridLayout layout) { this.layout = layout; }
        /// <summary>
        /// The designer binds the grid before it gives its bands: the root band made meanwhile gives way to the
        /// designer's, and the grid binds again with its columns.
        /// </summary>
        public void Add(UltraGridBand band)
        {
            bool root = band.ParentIndex < 0 && layout.Bands.Count == 1 && layout.Bands[0].Implicit;
            if (root) layout.Bands.Clear();
            layout.Bands.Add(band);
            if (root && layout.Host != null) layout.Host.LayoutChanged("Bands");
        }
    }

    /// <summary>The grid's display layout: its bands and the settings for the whole grid.</summary>
    public class UltraGridLayout : SettingsBag
    {
        private readonly UltraGridOverride over = new UltraGridOverride();
        private readonly BandsCollection bands;
        private readonly AddNewBox addNewBox = new AddNewBox();
        private readonly GroupByBox groupByBox = new GroupByBox();
        private readonly ColScrollRegionsCollection colScrollRegions = new ColScrollRegionsCollection();

        internal UltraGridLayout(IGridHost host)
        {
            Host = host;
            bands = new BandsCollection(this);
            over.Changed += OnChanged;
        }

        internal IGridHost Host { get; private set; }

        public UltraGridOverride Override { get { return over; } }
        public BandsCollection Bands { get { return bands; } }

        [EditorBrowsable(EditorBrowsableState.Never)]
        public BandsSerializer BandsSerializer { get { return new BandsSerializer(this); } }

        public AddNewBox AddNewBox { get { return addNewBox; } }
        public GroupByBox GroupByBox { get { return groupByBox; } }
        public ColScrollRegionsCollection ColScrollRegions { get { return colScrollRegions; } }

        public Appearance Appearance { get { return GetAppearance(); } set { Set(value); } }
        public Appearance CaptionAppearance { get { return GetAppearance(); } set { Set(value); } }
        public AutoFitStyle AutoFitStyle { get { return Get<AutoFitStyle>(); } set { Set(value); } }
        public UIElementBorderStyle BorderStyle { get { return Get<UIElementBorderStyle>(); } set { Set(value); } }
        public UIElementBorderStyle BorderStyleCaption { get { return Get<UIElementBorderStyle>(); } set { Set(value); } }
        public DefaultableBoolean CaptionVisible { get { return Get<DefaultableBoolean>(); } set { Set(value); } }
        public Image FixedHeaderOffImage { get { return Get<Image>(); } set { Set(value); } }
        public Image FixedHeaderOnImage { get { return Get<Image>(); } set { Set(value); } }
        public Image FixedRowOffImage { get { return Get<Image>(); } set { Set(value); } }
        public Image FixedRowOnImage { get { return Get<Image>(); } set { Set(value); } }
        public int InterBandSpacing { get { return Get(0); } set { Set(value); } }
        public int MaxColScrollRegions { get { return Get(0); } set { Set(value); } }
        public int MaxRowScrollRegions { get { return Get(0); } set { Set(value); } }
        public Color RowConnectorColor { get { return Get<Color>(); } set { Set(value); } }
        public RowConnectorStyle RowConnectorStyle { get { return Get<RowConnectorStyle>(); } set { Set(value); } }
        public ScrollBarLook ScrollBarLook { get { return Get<ScrollBarLook>(); } set { Set(value); } }
        public ScrollBounds ScrollBounds { get { return Get<ScrollBounds>(); } set { Set(value); } }
        public ScrollStyle ScrollStyle { get { return Get<ScrollStyle>(); } set { Set(value); } }
        public Scrollbars Scrollbars { get { return Get<Scrollbars>(); } set { Set(value); } }
        public TabNavigation TabNavigation { get { return Get<TabNavigation>(); } set { Set(value); } }
        public bool UseFixedHeaders { get { return Get(false); } set { Set(value); } }
        public ViewStyle ViewStyle { get { return Get<ViewStyle>(); } set { Set(value); } }
        public ViewStyleBand ViewStyleBand { get { return Get<ViewStyleBand>(); } set { Set(value); } }

        protected override void OnChanged(string name)
        {
            base.OnChanged(name);
            if (Host != null) Host.LayoutChanged(name);
        }

    }

    /// <summary>What the layout tells its grid or combo.</summary>
    internal interface IGridHost
    {
        void LayoutChanged(string setting);
        void ColumnChanged(UltraGridColumn column, string setting);
        UltraGridLayout DisplayLayout { get; }
    }
}
