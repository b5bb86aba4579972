// Stand-in for the Infragistics Windows Forms controls: the grid's enumerations (only the values the files name,
// with Default first).
namespace Infragistics.Win.UltraWinGrid
{
    public enum Activation { AllowEdit, ActivateOnly, NoEdit, Disabled }
    public enum AllowAddNew { Default, No, Yes, TemplateOnBottom, TemplateOnTop, TemplateOnTopWithTabRepeat, FixedAddRowOnTop }
    public enum AllowColMoving { Default, NotAllowed, WithinBand, WithinGroup }
    public enum AllowColSizing { Default, None, Free, Synchronized }
    public enum AllowColSwapping { Default, NotAllowed, WithinBand }
    public enum AllowRowSummaries { Default, False, True, BasedOnDataType, SingleSummary, SingleSummaryBasedOnDataType }
    public enum AutoFitStyle { None, ResizeAllColumns, ExtendLastColumn }
    public enum CellClickAction { Default, Edit, RowSelect, CellSelect, EditAndSelectText }
    public enum CellDisplayStyle { Default, FullEditing, PlainText }
    public enum ColumnAutoSizeMode { Default, VisibleRows, AllRowsInBand }
    public enum ColumnStyle { Default, EditButton, CheckBox, Button }
    public enum FilterOperatorDefaultValue { Equals, Contains }
    public enum FilterComparisionOperator { Equals, NotEquals, LessThan, LessThanOrEqualTo, GreaterThan, GreaterThanOrEqualTo, Like, Match, NotLike, DoesNotMatch, StartsWith, DoesNotStartWith, EndsWith, DoesNotEndWith, Contains, DoesNotContain }
    public enum FilterUIType { Default, FilterRow }
    public enum FixedHeaderIndicator { Default, None }
    public enum HeaderClickAction { Default, SortSingle, SortMulti }
    public enum RowConnectorStyle { Default, Solid }
    public enum RowFilterAction { Default, AppearancesOnly }
    public enum RowFilterMode { Default, AllRowsInBand }
    public enum RowSelectorHeaderStyle { Default, SeparateElement }
    public enum RowSizing { Default, AutoFixed, AutoFree }
    public enum RowSizingArea { Default, EntireRow }
    public enum ScrollBounds { ScrollToLastItem, ScrollToFill }
    public enum ScrollStyle { Deferred, Immediate }
    public enum Scrollbars { Default, None, Horizontal, Vertical, Both }
    public enum SelectType { Default, None, Single, Extended, ExtendedAutoDrag }
    public enum SortIndicator { None, Ascending, Descending, Disabled }
    public enum SummaryDisplayAreas { Default, None }
    public enum TabNavigation { NextCell, NextControl, NextControlOnLastCell }
    public enum UltraComboStyle { DropDown, DropDownList }
    public enum ViewStyle { MultiBand, SingleBand }
    public enum ViewStyleBand { Vertical, OutlookGroupBy }
}
