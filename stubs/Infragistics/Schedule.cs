// Stand-in for Infragistics.Win.UltraWinSchedule (Infragistics WinForms calendar combo): a date
// picker whose Value is a date or Nothing; the date buttons ("Today") are accepted.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Reflection;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinSchedule.CalendarCombo
{
    public enum DateButtonAction { SelectDay }

    public class DateButton
    {
        public string Caption { get; set; }
        public DateButtonAction Action { get; set; }
        public object Date { get; set; }
        public string Key { get; set; }
    }

    public class DateButtonsCollection : IEnumerable<DateButton>
    {
        readonly List<DateButton> list = new List<DateButton>();
        public void Add(DateButton b) { list.Add(b); }
        public int Count { get { return list.Count; } }
        public DateButton this[int i] { get { return list[i]; } }
        public IEnumerator<DateButton> GetEnumerator() { return list.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }
}

namespace Infragistics.Win.UltraWinSchedule
{
    public class UltraCalendarCombo : Infragistics.Win.UltraWinEditors.DateEditorBase
    {
        // A day clicked in the drop-down calendar is the box's value, also the day the picker holds
        // already: Mono's picker tells no change for that day, and an empty box stayed empty (its
        // format, changed without a change of date, is drawn once the box is painted anew).
        public UltraCalendarCombo()
        {
            var calendar = typeof(DateTimePicker).GetField("month_calendar", BindingFlags.NonPublic | BindingFlags.Instance)?.GetValue(this) as MonthCalendar;
            if (calendar != null) calendar.DateSelected += (s, e) => { if (Value == null) { Value = e.Start.Date; Invalidate(); } };
        }
        public CalendarCombo.DateButtonsCollection DateButtons { get; } = new CalendarCombo.DateButtonsCollection();
        public event CancelEventHandler BeforeDropDown;
        protected override void OnDropDown(EventArgs e) { BeforeDropDown?.Invoke(this, new CancelEventArgs()); base.OnDropDown(e); }
    }
}
