// Stand-in for Infragistics.Win.Misc (Infragistics WinForms buttons, labels, popup container): each
// control works through the WinForms control it derives from.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Infragistics.Win.Misc
{
    public class UltraButton : Button
    {
        Appearance appearance = new Appearance();
        public Appearance Appearance { get { return appearance; } set { appearance = value ?? new Appearance(); appearance.ApplyTo(this); } }
        public UIElementButtonStyle ButtonStyle { get; set; }
        public Color BackColorInternal { get { return BackColor; } set { BackColor = value; } }
        public bool ShowFocusRect { get; set; } = true;
        public bool ShowOutline { get; set; } = true;
        public bool UseAppStyling { get; set; }
    }

    public class UltraLabel : Label
    {
        Appearance appearance = new Appearance();
        public Appearance Appearance { get { return appearance; } set { appearance = value ?? new Appearance(); appearance.ApplyTo(this); } }
        public Color BackColorInternal { get { return BackColor; } set { BackColor = value; } }
        // Space between the border and the text, horizontally and vertically.
        public new Size Padding
        {
            get { return new Size(base.Padding.Left, base.Padding.Top); }
            set { base.Padding = new System.Windows.Forms.Padding(value.Width, value.Height, value.Width, value.Height); }
        }
        public UIElementBorderStyle BorderStyleInner { get; set; }
        public UIElementBorderStyle BorderStyleOuter { get; set; }
        public bool UseAppStyling { get; set; }
        public bool WrapText { get; set; } = true;
    }

    // Shows its PopupControl in a drop-down next to a control.
    public class UltraPopupControlContainer : Component
    {
        ToolStripDropDown dropDown;
        public UltraPopupControlContainer() { }
        public UltraPopupControlContainer(IContainer container) { container?.Add(this); }
        public Control PopupControl { get; set; }
        public bool IsDisplayed { get { return dropDown != null && dropDown.Visible; } }
        public void Show(Control owner) { Show(owner, new Point(0, owner.Height)); }
        public void Show(Control owner, Point location)
        {
            if (PopupControl == null) return;
            Close();
            dropDown = new ToolStripDropDown { Padding = Padding.Empty };
            dropDown.Items.Add(new ToolStripControlHost(PopupControl) { Margin = Padding.Empty, Padding = Padding.Empty, AutoSize = false, Size = PopupControl.Size });
            dropDown.Closed += (s, e) => Closed?.Invoke(this, EventArgs.Empty);
            Opening?.Invoke(this, new CancelEventArgs());
            dropDown.Show(owner, location);
        }
        public void Show() { if (PopupControl != null) Show(PopupControl.Parent ?? PopupControl, Point.Empty); }
        public void Close() { dropDown?.Close(); }
        public event CancelEventHandler Opening;
        public event EventHandler Closed;
    }
}
