// Stand-in for Infragistics.Win.UltraWinExplorerBar (Infragistics WinForms explorer/list bar): the
// visible groups are header buttons, the selected group's visible items are check buttons below;
// clicking an item checks it and raises ItemClick.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinExplorerBar
{
    /// <summary>
    /// Shows the bar as ordinary WinForms buttons and check buttons, torn down and rebuilt after
    /// each change, with only the selected group's visible items listed whatever the Style is,
    /// unlike Infragistics, whose bar draws its groups itself and in ExplorerBar style can show
    /// several expanded groups at once.
    /// </summary>
    public enum UltraExplorerBarStyle { ExplorerBar, Listbar }

    public class AppearancesHolder
    {
        public Appearance Appearance { get; set; } = new Appearance();
    }

    /// <summary>
    /// These values are stored but never read when the buttons are built, so the indent, the image
    /// space, the ShowToolTips flag and both appearances have no effect in this stub.
    /// </summary>
    public class ItemSettings
    {
        public DefaultableBoolean ReserveImageSpace { get; set; }
        public DefaultableBoolean UseDefaultImage { get; set; }
        public DefaultableBoolean ShowToolTips { get; set; }
        public int Indent { get; set; }
        public AppearancesHolder AppearancesSmall { get; } = new AppearancesHolder();
        public AppearancesHolder AppearancesLarge { get; } = new AppearancesHolder();
    }

    public class UltraExplorerBarItem
    {
        internal UltraExplorerBarGroup Group;
        void Changed() { Group?.Bar?.Rebuild(); }
        public string Key { get; set; }
        public object Tag { get; set; }
        string text;
        public string Text { get { return text; } set { text = value; Changed(); } }
        public string ToolTipText { get; set; }
        public ItemSettings Settings { get; } = new ItemSettings();
        bool visible = true;
        public bool Visible { get { return visible; } set { visible = value; Changed(); } }
        bool isChecked;
        public bool Checked
        {
            get { return isChecked; }
            set
            {
                isChecked = value;
                if (value && Group?.Bar != null)
                    foreach (var other in Group.Bar.AllItems().Where(i => i != this)) other.isChecked = false;
                Changed();
            }
        }
        public int Index { get { return Group == null ? -1 : Group.Items.IndexOf(this); } }
    }

    public class UltraExplorerBarItemsCollection : IEnumerable<UltraExplorerBarItem>
    {
        readonly UltraExplorerBarGroup group;
        readonly List<UltraExplorerBarItem> list = new List<UltraExplorerBarItem>();
        internal UltraExplorerBarItemsCollection(UltraExplorerBarGroup g) { group = g; }
        public int Count { get { return list.Count; } }
        public UltraExplorerBarItem this[int i] { get { return list[i]; } }
        public UltraExplorerBarItem this[string key] { get { return list.FirstOrDefault(i => string.Equals(i.Key, key, StringComparison.OrdinalIgnoreCase)); } }
        public int IndexOf(UltraExplorerBarItem i) { return list.IndexOf(i); }
        public void AddRange(UltraExplorerBarItem[] items) { foreach (var i in items) { i.Group = group; list.Add(i); } group.Bar?.Rebuild(); }
        public UltraExplorerBarItem Add(string key, string text) { var i = new UltraExplorerBarItem { Key = key, Text = text, Group = group }; list.Add(i); group.Bar?.Rebuild(); return i; }
        public IEnumerator<UltraExplorerBarItem> GetEnumerator() { return list.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }

    public class UltraExplorerBarGroup
    {
        internal UltraExplorerBar Bar;
        public UltraExplorerBarGroup() { Items = new UltraExplorerBarItemsCollection(this); }
        public UltraExplorerBarItemsCollection Items { get; }
        public string Key { get; set; }
        public object Tag { get; set; }
        string text;
        public string Text { get { return text; } set { text = value; Bar?.Rebuild(); } }
        public ItemSettings ItemSettings { get; } = new ItemSettings();
        bool visible = true, enabled = true;
        public bool Visible { get { return visible; } set { visible = value; Bar?.Rebuild(); } }
        public bool Enabled { get { return enabled; } set { enabled = value; Bar?.Rebuild(); } }
        public bool Selected
        {
            get { return Bar != null && Bar.SelectedGroup == this; }
            set { if (value && Bar != null) Bar.SelectedGroup = this; }
        }
        public int Index { get { return Bar == null ? -1 : Bar.Groups.IndexOf(this); } }
    }

    public class UltraExplorerBarGroupsCollection : IEnumerable<UltraExplorerBarGroup>
    {
        readonly UltraExplorerBar bar;
        readonly List<UltraExplorerBarGroup> list = new List<UltraExplorerBarGroup>();
        internal UltraExplorerBarGroupsCollection(UltraExplorerBar b) { bar = b; }
        public int Count { get { return list.Count; } }
        public UltraExplorerBarGroup this[int i] { get { return list[i]; } }
        public UltraExplorerBarGroup this[string key] { get { return list.FirstOrDefault(g => string.Equals(g.Key, key, StringComparison.OrdinalIgnoreCase)); } }
        public int IndexOf(UltraExplorerBarGroup g) { return list.IndexOf(g); }
        public void AddRange(UltraExplorerBarGroup[] groups) { foreach (var g in groups) { g.Bar = bar; list.Add(g); } bar.Rebuild(); }
        public IEnumerator<UltraExplorerBarGroup> GetEnumerator() { return list.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }

    public class ItemEventArgs : EventArgs
    {
        public ItemEventArgs(UltraExplorerBarItem item) { Item = item; }
        public UltraExplorerBarItem Item { get; }
    }
    public delegate void ItemClickEventHandler(object sender, ItemEventArgs e);

    public class UltraExplorerBar : Panel, ISupportInitialize
    {
        UltraExplorerBarGroup selected;
        int initLevel;
        readonly ToolTip tips = new ToolTip();
        public UltraExplorerBar() { Groups = new UltraExplorerBarGroupsCollection(this); AutoScroll = true; }
        public UltraExplorerBarGroupsCollection Groups { get; }
        public ItemSettings ItemSettings { get; } = new ItemSettings();
        /// <summary>
        /// Stored only: both styles give the same layout of group buttons in this stub.
        /// </summary>
        public UltraExplorerBarStyle Style { get; set; }
        /// <summary>
        /// GroupSpacing and AcceptsFocus are stored but never read in this stub, unlike
        /// Infragistics, where they set the gap between groups and whether the bar takes focus.
        /// </summary>
        public int GroupSpacing { get; set; }
        public DefaultableBoolean AcceptsFocus { get; set; }
        Appearance appearance = new Appearance();
        public Appearance Appearance { get { return appearance; } set { appearance = value ?? new Appearance(); appearance.ApplyTo(this); } }
        public event ItemClickEventHandler ItemClick;

        internal IEnumerable<UltraExplorerBarItem> AllItems() { return Groups.SelectMany(g => g.Items); }
        public UltraExplorerBarItem CheckedItem { get { return AllItems().FirstOrDefault(i => i.Checked); } }
        public UltraExplorerBarGroup SelectedGroup
        {
            get { return selected != null && selected.Visible ? selected : Groups.FirstOrDefault(g => g.Visible); }
            set { if (value == selected) return; selected = value; Rebuild(); }
        }

        bool pending;
        // Rebuilt after the current event, so a clicked button is not disposed inside its own Click.
        internal void Rebuild()
        {
            if (initLevel > 0 || pending) return;
            if (IsHandleCreated) { pending = true; BeginInvoke((Action)(() => { pending = false; RebuildNow(); })); }
            else RebuildNow();
        }

        void RebuildNow()
        {
            SuspendLayout();
            foreach (Control c in Controls.Cast<Control>().ToList()) { Controls.Remove(c); c.Dispose(); }
            var sel = SelectedGroup;
            var made = new List<Control>();
            foreach (var g in Groups.Where(g => g.Visible))
            {
                var grp = g;
                var head = new Button { Text = g.Text, Dock = DockStyle.Top, Height = 24, Enabled = g.Enabled, FlatStyle = FlatStyle.Flat, Font = new Font(Font, FontStyle.Bold) };
                head.Click += (s, e) => { SelectedGroup = grp; OnClick(e); };
                made.Add(head);
                if (g != sel) continue;
                foreach (var it in g.Items.Where(i => i.Visible))
                {
                    var item = it;
                    var b = new CheckBox { Appearance = System.Windows.Forms.Appearance.Button, Text = it.Text, Checked = it.Checked, Dock = DockStyle.Top, Height = 24, Enabled = g.Enabled, TextAlign = ContentAlignment.MiddleCenter, FlatStyle = FlatStyle.Flat };
                    if (it.Checked) { b.BackColor = SystemColors.Highlight; b.ForeColor = SystemColors.HighlightText; }
                    if (!string.IsNullOrEmpty(it.ToolTipText)) tips.SetToolTip(b, it.ToolTipText);
                    b.Click += (s, e) => { item.Checked = true; ItemClick?.Invoke(this, new ItemEventArgs(item)); };
                    made.Add(b);
                }
            }
            // Docked Top controls stack in reverse order of addition.
            for (int i = made.Count - 1; i >= 0; i--) Controls.Add(made[i]);
            ResumeLayout();
        }

        public void BeginInit() { initLevel++; }
        public void EndInit() { initLevel--; Rebuild(); }
    }
}
