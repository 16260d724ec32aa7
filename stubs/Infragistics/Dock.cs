// Stand-in for Infragistics.Win.UltraWinDock (Infragistics WinForms dock manager): the docking
// areas and windows the designer lays out are panels; a pane's control fills its window under a
// caption with the pane's text.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinDock
{
    /// <summary>
    /// Only Floating and DockedBottom exist in this stub, while the Infragistics enum also has the
    /// left, right and top docked locations.
    /// </summary>
    public enum DockedLocation { Floating, DockedBottom }

    public class DockablePaneBase
    {
        public string Text { get; set; }
        public string Key { get; set; }
        public Size Size { get; set; }
    }

    public class DockableControlPane : DockablePaneBase
    {
        public DockableControlPane() { }
        /// <summary>
        /// The ids and indexes are ignored in this stub, while in Infragistics they identify the
        /// pane and its place in the dock layout.
        /// </summary>
        public DockableControlPane(Guid id, Guid parentId, int index, Guid floatingParentId, int floatingIndex) { }
        public Control Control { get; set; }
        public Rectangle OriginalControlBounds { get; set; }
    }

    public class DockablePanesCollection : IEnumerable<DockablePaneBase>
    {
        internal readonly List<DockablePaneBase> List = new List<DockablePaneBase>();
        public void AddRange(DockablePaneBase[] panes) { List.AddRange(panes); }
        public int Count { get { return List.Count; } }
        public DockablePaneBase this[int i] { get { return List[i]; } }
        public IEnumerator<DockablePaneBase> GetEnumerator() { return List.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return List.GetEnumerator(); }
    }

    public class DockAreaPane : DockablePaneBase
    {
        public DockAreaPane() { }
        public DockAreaPane(DockedLocation location, Guid id) { DockedLocation = location; }
        public DockedLocation DockedLocation { get; set; }
        public DockablePanesCollection Panes { get; } = new DockablePanesCollection();
    }

    public class DockAreasCollection : IEnumerable<DockAreaPane>
    {
        internal readonly List<DockAreaPane> List = new List<DockAreaPane>();
        public void AddRange(DockAreaPane[] areas) { List.AddRange(areas); }
        public int Count { get { return List.Count; } }
        public DockAreaPane this[int i] { get { return List[i]; } }
        public IEnumerator<DockAreaPane> GetEnumerator() { return List.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return List.GetEnumerator(); }
    }

    public class UltraDockManager : Component, ISupportInitialize
    {
        public UltraDockManager() { }
        public UltraDockManager(IContainer container) { container?.Add(this); }
        public DockAreasCollection DockAreas { get; } = new DockAreasCollection();
        public ContainerControl HostControl { get; set; }
        /// <summary>
        /// ShowCloseButton is only stored here, and no close button is drawn on any caption, while
        /// Infragistics shows one on its panes when it is true.
        /// </summary>
        public bool ShowCloseButton { get; set; } = true;
        // The manager's docking areas show its panes: hiding the manager hides them.
        public bool Visible
        {
            get { return visible; }
            set
            {
                visible = value;
                if (HostControl != null)
                    foreach (var a in HostControl.Controls.OfType<WindowDockingArea>().Where(a => a.Owner == this)) a.Visible = value;
            }
        }
        bool visible = true;
        internal DockableControlPane PaneOf(Control c)
        {
            return DockAreas.SelectMany(a => a.Panes).OfType<DockableControlPane>().FirstOrDefault(p => p.Control == c);
        }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class DockAreaControlBase : Panel
    {
        public UltraDockManager Owner
        {
            get { return owner; }
            set { owner = value; if (value != null && this is WindowDockingArea) Visible = value.Visible; }
        }
        UltraDockManager owner;
    }

    public class UnpinnedTabArea : DockAreaControlBase { }
    public class AutoHideControl : DockAreaControlBase { }
    public class WindowDockingArea : DockAreaControlBase { }

    // Holds one pane's control, filling the window under a caption.
    public class DockableWindow : DockAreaControlBase
    {
        readonly Label caption = new Label { Dock = DockStyle.Top, Height = 18, BackColor = SystemColors.ActiveCaption, ForeColor = SystemColors.ActiveCaptionText, TextAlign = ContentAlignment.MiddleLeft };
        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control == caption) return;
            e.Control.Dock = DockStyle.Fill;
            if (!Controls.Contains(caption)) Controls.Add(caption);
            caption.SendToBack();
        }
        protected override void OnParentChanged(EventArgs e) { base.OnParentChanged(e); if (Parent is WindowDockingArea) Dock = DockStyle.Fill; }
        protected override void OnLayout(LayoutEventArgs e)
        {
            var pane = Owner == null ? null : Controls.Cast<Control>().Where(c => c != caption).Select(c => Owner.PaneOf(c)).FirstOrDefault(p => p != null);
            if (pane != null) caption.Text = pane.Text;
            base.OnLayout(e);
        }
    }
}
