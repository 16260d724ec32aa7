// Stand-in for Infragistics.Win.UltraWinTabControl (Infragistics WinForms tab
// control): a TabControl whose tabs (UltraTab) each show an UltraTabPageControl.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinTabControl
{
    /// <summary>
    /// Keeps a WinForms TabControl's pages in step with a list of UltraTab objects. Each visible
    /// tab gets a TabPage host that carries the tab in its Tag, SyncTabs puts the hosts in the
    /// list's order, and SelectedTabChanged is raised only when the selected tab really changes.
    /// </summary>
    public enum UltraTabControlStyle { Default, VisualStudio2005 }

    // The panel a tab shows. The tab row takes room from it that the designer gave the page: it
    // scrolls to what lies below.
    public class UltraTabPageControl : Panel
    {
        public UltraTabPageControl() { AutoScroll = true; }
        public UltraTab Tab { get; internal set; }
    }

    // Controls shown on every tab.
    public class UltraTabSharedControlsPage : Panel
    {
    }

    public class UltraTab
    {
        public UltraTab() { }
        public UltraTab(string key) { Key = key; }
        internal UltraTabControl Owner;
        internal TabPage Host;
        public string Key { get; set; }
        public object Tag { get; set; }
        public string ToolTipText { get { return Host?.ToolTipText; } set { EnsureHost().ToolTipText = value; } }
        string text;
        public string Text { get { return text; } set { text = value; if (Host != null) Host.Text = value; } }
        UltraTabPageControl page;
        public UltraTabPageControl TabPage
        {
            get { return page; }
            set { page = value; if (value != null) { value.Tab = this; value.Dock = DockStyle.Fill; EnsureHost().Controls.Add(value); } }
        }
        internal TabPage EnsureHost()
        {
            if (Host == null) Host = new TabPage(text ?? "") { UseVisualStyleBackColor = true, Tag = this };
            return Host;
        }
        bool visible = true;
        public bool Visible { get { return visible; } set { visible = value; Owner?.SyncTabs(); } }
        public bool Enabled { get { return Host == null || Host.Enabled; } set { EnsureHost().Enabled = value; } }
        public int Index { get { return Owner == null ? -1 : Owner.Tabs.IndexOf(this); } }
        public bool Active { get { return Owner?.SelectedTab == this; } }
        public bool Selected { get { return Active; } set { if (value && Owner != null) Owner.SelectedTab = this; } }
        public Appearance Appearance { get; set; } = new Appearance();
        public UltraTabControl TabControl { get { return Owner; } }
    }

    public class UltraTabsCollection : IEnumerable<UltraTab>
    {
        readonly UltraTabControl owner;
        internal readonly List<UltraTab> List = new List<UltraTab>();
        internal UltraTabsCollection(UltraTabControl o) { owner = o; }
        public int Count { get { return List.Count; } }
        public UltraTab this[int i] { get { return List[i]; } }
        public UltraTab this[string key] { get { return List.FirstOrDefault(t => string.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase)); } }
        public bool Exists(string key) { return this[key] != null; }
        public int IndexOf(UltraTab t) { return List.IndexOf(t); }
        public UltraTab Add(string key, string text) { var t = new UltraTab(key) { Text = text }; Add(t); return t; }
        public UltraTab Add(string key) { return Add(key, key); }
        public void Add(UltraTab t)
        {
            t.Owner = owner;
            if (t.TabPage == null) t.TabPage = new UltraTabPageControl();
            List.Add(t); owner.SyncTabs();
        }
        public void AddRange(UltraTab[] tabs) { foreach (var t in tabs) { t.Owner = owner; if (t.TabPage == null) t.TabPage = new UltraTabPageControl(); List.Add(t); } owner.SyncTabs(); }
        public void Remove(UltraTab t) { List.Remove(t); owner.SyncTabs(); }
        public void Clear() { List.Clear(); owner.SyncTabs(); }
        public IEnumerator<UltraTab> GetEnumerator() { return List.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return List.GetEnumerator(); }
    }

    public class SelectedTabChangedEventArgs : EventArgs
    {
        public SelectedTabChangedEventArgs(UltraTab tab) { Tab = tab; }
        public UltraTab Tab { get; }
    }
    public delegate void SelectedTabChangedEventHandler(object sender, SelectedTabChangedEventArgs e);

    public class UltraTabControl : TabControl, ISupportInitialize
    {
        UltraTab previous;
        bool syncing;
        public UltraTabControl() { Tabs = new UltraTabsCollection(this); TabPageMargins = new Margins(ApplyMargins); }
        public UltraTabsCollection Tabs { get; }
        /// <summary>
        /// The shared page is only held here, and PageCollection keeps it out of Controls, so its
        /// controls show on no tab, unlike Infragistics, which shows them on every tab.
        /// </summary>
        public UltraTabSharedControlsPage SharedControlsPage { get; set; }
        public Margins TabPageMargins { get; }
        // The margins are the padding of each tab page.
        internal void ApplyMargins() { foreach (var t in Tabs.List) if (t.Host != null) t.Host.Padding = new Padding(TabPageMargins.Left, TabPageMargins.Top, TabPageMargins.Right, TabPageMargins.Bottom); }
        /// <summary>
        /// Style and both appearances are only stored and change nothing that is drawn, unlike
        /// Infragistics, which draws the tabs by them.
        /// </summary>
        public UltraTabControlStyle Style { get; set; }
        public Appearance Appearance { get; set; } = new Appearance();
        public Appearance ActiveTabAppearance { get; set; } = new Appearance();
        // The user's click on a tab's header, or the code's choice of a tab.
        public event SelectedTabChangedEventHandler SelectedTabChanged;

        // Tab pages arrive through the tabs; the designer's Controls.Add of pages is absorbed here.
        protected override Control.ControlCollection CreateControlsInstance() { return new PageCollection(this); }
        class PageCollection : TabControl.ControlCollection
        {
            public PageCollection(UltraTabControl owner) : base(owner) { }
            public override void Add(Control value)
            {
                if (value is UltraTabPageControl || value is UltraTabSharedControlsPage) return;
                base.Add(value);
            }
        }

        internal void SyncTabs()
        {
            syncing = true;
            try
            {
                var want = Tabs.List.Where(t => t.Visible).Select(t => t.EnsureHost()).ToList();
                foreach (var p in TabPages.Cast<TabPage>().Where(p => !want.Contains(p)).ToList()) TabPages.Remove(p);
                for (int i = 0; i < want.Count; i++)
                    if (i >= TabPages.Count || TabPages[i] != want[i])
                    {
                        if (TabPages.Contains(want[i])) TabPages.Remove(want[i]);
                        TabPages.Insert(i, want[i]);
                    }
            }
            finally { syncing = false; }
            if (SelectedTabOf() != previous) OnSelectedIndexChanged(EventArgs.Empty);
        }

        UltraTab SelectedTabOf() { return base.SelectedTab?.Tag as UltraTab; }

        public new UltraTab SelectedTab
        {
            get { return SelectedTabOf(); }
            set { if (value != null && value.Visible) base.SelectedTab = value.EnsureHost(); }
        }


        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            var now = SelectedTabOf();
            if (now == previous) return;
            previous = now;
            SelectedTabChanged?.Invoke(this, new SelectedTabChangedEventArgs(now));
        }

        public void BeginInit() { }
        public void EndInit() { SyncTabs(); ApplyMargins(); }
    }
}
