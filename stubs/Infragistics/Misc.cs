// Stand-in for Infragistics.Win.Misc (Infragistics WinForms buttons, labels, panels): each control
// works through the WinForms control it derives from.
using System.Windows.Forms;

namespace Infragistics.Win.Misc
{
    public class UltraButton : Button
    {
    }
}
