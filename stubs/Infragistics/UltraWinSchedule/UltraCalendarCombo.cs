// Stand-in for the Infragistics Windows Forms controls: UltraCalendarCombo, a date picker (as the date editor)
// with its date buttons.
using System.Collections.Generic;
using Infragistics.Win.UltraWinEditors;

namespace Infragistics.Win.UltraWinSchedule.CalendarCombo
{
    /// <summary>A button below the calendar (the picker's own calendar has its Today button).</summary>
    public class DateButton
    {
    }

    public class DateButtonsCollection
    {
        private readonly List<DateButton> items = new List<DateButton>();
        public DateButton Add(DateButton button) { items.Add(button); return button; }
    }
}

namespace Infragistics.Win.UltraWinSchedule
{
    using Infragistics.Win.UltraWinSchedule.CalendarCombo;

    public class UltraCalendarCombo : UltraDateTimeEditor
    {
        private readonly DateButtonsCollection dateButtons = new DateButtonsCollection();

        public DateButtonsCollection DateButtons { get { return dateButtons; } }

        /// <summary>The height when not sized to its contents.</summary>
        public int NonAutoSizeHeight { get; set; }
    }
}
