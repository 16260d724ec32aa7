// Stand-in for Infragistics.Win.UltraWinToolbars (Infragistics WinForms toolbars manager): menu bars
// and toolbars are shown as a MenuStrip/ToolStrip in the top dock area, popup menus as context
// menus (ShowPopup); a click on a tool raises ToolClick with the tool.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinToolbars
{
    public enum DockedPosition { Top, Bottom, Left, Right, Floating }

    public class SharedProps
    {
        internal event EventHandler Changed;
        void Raise() { Changed?.Invoke(this, EventArgs.Empty); }
        string caption; bool enabled = true, visible = true;
        public string Caption { get { return caption; } set { caption = value; Raise(); } }
        public bool Enabled { get { return enabled; } set { enabled = value; Raise(); } }
        public bool Visible { get { return visible; } set { visible = value; Raise(); } }
        public string Category { get; set; }
        /// <summary>
        /// Setting ToolTipText raises no Changed event, unlike Caption, Enabled and Visible. In
        /// this stub a new tooltip reaches existing items only when one of those three changes,
        /// while Infragistics shows it at once.
        /// </summary>
        public string ToolTipText { get; set; }
        public object Tag { get; set; }
    }

    public class InstanceProps
    {
        public string Caption { get; set; }
        public bool Visible { get; set; } = true;
    }

    public class ToolBase
    {
        public ToolBase() { }
        public ToolBase(string key) { Key = key; }
        public string Key { get; set; }
        public SharedProps SharedProps { get; internal set; } = new SharedProps();
        public InstanceProps InstanceProps { get; } = new InstanceProps();
        public object Tag { get; set; }
        internal UltraToolbarsManager Manager;
        internal string CaptionText
        {
            get
            {
                var root = Manager?.Root(Key);
                return InstanceProps.Caption ?? root?.SharedProps.Caption ?? SharedProps.Caption ?? Key;
            }
        }
    }

    public class ButtonTool : ToolBase
    {
        public ButtonTool(string key) : base(key) { }
    }

    public class PopupMenuTool : ToolBase
    {
        public PopupMenuTool(string key) : base(key) { Tools = new ToolsCollection(); }
        public ToolsCollection Tools { get; }
    }

    public class ToolsCollection : IEnumerable<ToolBase>
    {
        internal readonly List<ToolBase> List = new List<ToolBase>();
        public int Count { get { return List.Count; } }
        public ToolBase this[int i] { get { return List[i]; } }
        public ToolBase this[string key]
        {
            get
            {
                var t = List.FirstOrDefault(x => string.Equals(x.Key, key, StringComparison.OrdinalIgnoreCase));
                if (t == null) throw new ArgumentException("Key not found: " + key);
                return t;
            }
        }
        public bool Exists(string key) { return List.Any(x => string.Equals(x.Key, key, StringComparison.OrdinalIgnoreCase)); }
        public void Add(ToolBase t) { List.Add(t); }
        public void AddRange(ToolBase[] tools) { List.AddRange(tools); }
        public void Remove(ToolBase t) { List.Remove(t); }
        public void Clear() { List.Clear(); }
        public IEnumerator<ToolBase> GetEnumerator() { return List.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return List.GetEnumerator(); }
    }

    public class UltraToolbar
    {
        public UltraToolbar() { }
        public UltraToolbar(string key) { Key = key; }
        public string Key { get; set; }
        public string Text { get; set; }
        public DockedPosition DockedPosition { get; set; }
        public int DockedColumn { get; set; }
        public int DockedRow { get; set; }
        public Point FloatingLocation { get; set; }
        public Size FloatingSize { get; set; }
        public bool IsMainMenuBar { get; set; }
        public bool ShowInToolbarList { get; set; } = true;
        public bool Visible { get; set; } = true;
        public ToolsCollection NonInheritedTools { get; } = new ToolsCollection();
        public ToolsCollection Tools { get { return NonInheritedTools; } }
    }

    public class UltraToolbarsCollection : IEnumerable<UltraToolbar>
    {
        internal readonly List<UltraToolbar> List = new List<UltraToolbar>();
        public int Count { get { return List.Count; } }
        public UltraToolbar this[int i] { get { return List[i]; } }
        public UltraToolbar this[string key] { get { return List.FirstOrDefault(t => string.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase)); } }
        public void AddRange(UltraToolbar[] bars) { List.AddRange(bars); }
        public void Add(UltraToolbar bar) { List.Add(bar); }
        public IEnumerator<UltraToolbar> GetEnumerator() { return List.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return List.GetEnumerator(); }
    }

    public class ToolEventArgs : EventArgs
    {
        public ToolEventArgs(ToolBase tool) { Tool = tool; }
        public ToolBase Tool { get; }
    }
    public class ToolClickEventArgs : ToolEventArgs
    {
        public ToolClickEventArgs(ToolBase tool) : base(tool) { }
    }
    public delegate void ToolClickEventHandler(object sender, ToolClickEventArgs e);

    // One of the four areas the toolbars dock into; the top one holds the strips.
    public class UltraToolbarsDockArea : Control
    {
        DockedPosition pos;
        UltraToolbarsManager manager;
        public DockedPosition DockedPosition
        {
            get { return pos; }
            set
            {
                pos = value;
                Dock = value == DockedPosition.Top ? DockStyle.Top : value == DockedPosition.Bottom ? DockStyle.Bottom
                    : value == DockedPosition.Left ? DockStyle.Left : value == DockedPosition.Right ? DockStyle.Right : DockStyle.None;
            }
        }
        public UltraToolbarsManager ToolbarsManager
        {
            get { return manager; }
            set { manager = value; value?.AddDockArea(this); }
        }
    }

    public class UltraToolbarsManager : Component, ISupportInitialize
    {
        readonly List<UltraToolbarsDockArea> areas = new List<UltraToolbarsDockArea>();
        readonly Dictionary<string, List<ToolStripItem>> items = new Dictionary<string, List<ToolStripItem>>(StringComparer.OrdinalIgnoreCase);
        public UltraToolbarsManager() { }
        public UltraToolbarsManager(IContainer container) { container?.Add(this); }
        public ContainerControl DockWithinContainer { get; set; }
        public Type DockWithinContainerBaseType { get; set; }
        public int ShowFullMenusDelay { get; set; }
        public int DesignerFlags { get; set; }
        public bool Visible { get; set; } = true;
        public UltraToolbarsCollection Toolbars { get; } = new UltraToolbarsCollection();
        public ToolsCollection Tools { get; } = new ToolsCollection();
        public event ToolClickEventHandler ToolClick;

        internal void AddDockArea(UltraToolbarsDockArea a) { if (!areas.Contains(a)) areas.Add(a); }
        internal ToolBase Root(string key) { return Tools.List.FirstOrDefault(t => string.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase)); }

        public void BeginInit() { }
        /// <summary>
        /// In this stub the strips are built once, here, so a toolbar added to Toolbars after
        /// EndInit gets no strip. Infragistics shows toolbars added at run time. BeginInit does
        /// nothing.
        /// </summary>
        public void EndInit()
        {
            foreach (var t in Tools) { t.Manager = this; var key = t.Key; t.SharedProps.Changed += (s, e) => Refresh(key); }
            var top = areas.FirstOrDefault(a => a.DockedPosition == DockedPosition.Top);
            if (top == null) return;
            // Every visible toolbar that is not floating is stacked as a strip in the top dock
            // area, in Toolbars order, in this stub. Infragistics docks each toolbar at its own
            // DockedPosition, row and column and shows floating toolbars in their own windows, but
            // here Bottom, Left and Right are not honoured and floating toolbars are not shown.
            foreach (var bar in Toolbars.Where(b => b.Visible && b.DockedPosition != DockedPosition.Floating))
            {
                ToolStrip strip = bar.IsMainMenuBar ? new MenuStrip() : new ToolStrip();
                strip.Dock = DockStyle.Top;
                foreach (var t in bar.NonInheritedTools) strip.Items.Add(MakeItem(t, !bar.IsMainMenuBar));
                top.Controls.Add(strip);
                top.Height += strip.PreferredSize.Height;
            }
        }

        ToolStripItem MakeItem(ToolBase tool, bool onToolbar)
        {
            tool.Manager = this;
            ToolStripItem item;
            if (tool is PopupMenuTool p)
            {
                var source = (Root(tool.Key) as PopupMenuTool) ?? p;
                ToolStripDropDownItem dd = onToolbar ? (ToolStripDropDownItem)new ToolStripDropDownButton() : new ToolStripMenuItem();
                foreach (var child in source.Tools) dd.DropDownItems.Add(MakeItem(child, false));
                item = dd;
            }
            else
            {
                item = onToolbar ? (ToolStripItem)new ToolStripButton() : new ToolStripMenuItem();
                item.Click += (s, e) => ToolClick?.Invoke(this, new ToolClickEventArgs(tool));
            }
            item.Text = tool.CaptionText;
            item.Tag = tool;
            if (!items.TryGetValue(tool.Key, out var list)) items[tool.Key] = list = new List<ToolStripItem>();
            list.Add(item);
            Apply(tool.Key, item);
            return item;
        }

        void Apply(string key, ToolStripItem item)
        {
            var root = Root(key);
            if (root == null) return;
            item.Enabled = root.SharedProps.Enabled;
            item.Visible = root.SharedProps.Visible && ((ToolBase)item.Tag).InstanceProps.Visible;
            item.Text = ((ToolBase)item.Tag).CaptionText;
            item.ToolTipText = root.SharedProps.ToolTipText;
        }

        void Refresh(string key)
        {
            if (items.TryGetValue(key, out var list)) foreach (var i in list) Apply(key, i);
        }

        // Shows a popup menu tool as a context menu at the mouse.
        public void ShowPopup(string key) { ShowPopup(key, null); }
        public void ShowPopup(string key, Control owner)
        {
            if (!(Root(key) is PopupMenuTool p)) return;
            var menu = new ContextMenuStrip();
            foreach (var t in p.Tools) menu.Items.Add(MakeItem(t, false));
            menu.Closed += (s, e) => BeginDispose(menu);
            menu.Show(Cursor.Position);
        }

        void BeginDispose(ContextMenuStrip menu)
        {
            foreach (ToolStripItem i in menu.Items)
                if (i.Tag is ToolBase t && items.TryGetValue(t.Key, out var l)) l.Remove(i);
        }
    }
}
