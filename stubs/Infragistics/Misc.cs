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
        public bool WrapText { get; set; } = true;
    }

    // Created by the designer; the forms show nothing through it.
    public class UltraPopupControlContainer : Component
    {
        public UltraPopupControlContainer(IContainer container) { container?.Add(this); }
    }
}
