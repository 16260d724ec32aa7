// Stand-in for the sections of a DataDynamics ActiveReports report (DataDynamics.ActiveReports.Section,
// ReportHeader/Footer, PageHeader/Footer, GroupHeader/Footer, Detail). A section holds controls and
// raises Format, BeforePrint and AfterPrint when the report prints it.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;

namespace DataDynamics.ActiveReports
{
    public enum NewPage { None, Before, After, BeforeAfter }
    public enum GroupKeepTogether { None, FirstDetail, All }
    public enum RepeatStyle { None, OnPage, OnColumn, OnPageIncludeNoDetail }

    public abstract class Section : Component, ISupportInitialize
    {
        private bool _visible = true;
        private readonly ControlCollection _controls;
        protected Section() { _controls = new ControlCollection(this); }

        public string Name { get; set; }
        public float Height { get; set; }
        public bool Visible { get { return _visible; } set { _visible = value; } }
        public bool CanGrow { get; set; }
        public bool CanShrink { get; set; }
        public bool KeepTogether { get; set; }
        public float ColumnSpacing { get; set; }
        public NewPage NewPage { get; set; }
        public Color BackColor { get; set; }
        public ControlCollection Controls { get { return _controls; } }

        public event EventHandler Format;
        public event EventHandler BeforePrint;
        public event EventHandler AfterPrint;

        public void BeginInit() { }
        public void EndInit() { }

        internal void OnFormat() { Format?.Invoke(this, EventArgs.Empty); }
        internal void OnBeforePrint() { BeforePrint?.Invoke(this, EventArgs.Empty); }
        internal void OnAfterPrint() { AfterPrint?.Invoke(this, EventArgs.Empty); }
    }

    public class ReportHeader : Section { }
    public class ReportFooter : Section { }
    public class PageHeader : Section { }
    public class PageFooter : Section { }
    public class Detail : Section
    {
        public int ColumnCount { get; set; }
    }
    // The group breaks when the value of DataField changes from one record to the next.
    public class GroupHeader : Section
    {
        public string DataField { get; set; }
        public GroupKeepTogether GroupKeepTogether { get; set; }
        public RepeatStyle RepeatStyle { get; set; }
    }
    public class GroupFooter : Section { }

    public class SectionCollection : Collection<Section>
    {
        public Section this[string name]
        {
            get { foreach (var s in this) if (string.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase)) return s; return null; }
        }
    }
}
