// Stand-in for the Infragistics Windows Forms controls: UltraCalendarCombo, a date picker (as the date editor)
// with its date buttons.
using System.Collections;
using System.Collections.Generic;
using Infragistics.Win.UltraWinEditors;

namespace Infragistics.Win.UltraWinSchedule.CalendarCombo
{
    public enum DateButtonType { Today, None, Custom }

    /// <summary>A button below the calendar (Today by default).</summary>
    public class DateButton
    {
        public DateButton() { Type = DateButtonType.Today; }
        public DateButtonType Type { get; set; }
        public string Caption { get; set; }
    }

    public class DateButtonsCollection : IEnumerable<DateButton>, IEnumerable
    {
        private readonly List<DateButton> items = new List<DateButton>();
        public int Count { get { return items.Count; } }
        public DateButton this[int index] { get { return items[index]; } }
        public DateButton Add(DateButton button) { items.Add(button); return button; }
        public IEnumerator<DateButton> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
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
