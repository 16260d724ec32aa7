// Stand-in for Infragistics.Win.UltraWinSchedule (Infragistics WinForms calendar combo): a date
// picker whose Value is a date or Nothing; the date buttons ("Today") are accepted.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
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
        public CalendarCombo.DateButtonsCollection DateButtons { get; } = new CalendarCombo.DateButtonsCollection();
        public event CancelEventHandler BeforeDropDown;
        protected override void OnDropDown(EventArgs e) { BeforeDropDown?.Invoke(this, new CancelEventArgs()); base.OnDropDown(e); }
    }
}
