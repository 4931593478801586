// Stand-in for Telerik UI for WinForms' RadTitleBar (Telerik is not served here): a WinForms Label
// showing its Text. The stand-in ShapedForm keeps the window's own title bar.
using System.ComponentModel;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class RadTitleBar : Label, ISupportInitialize
    {
        public RadTitleBar()
        {
            RootElement = new RootRadElement(this);
        }

        public RootRadElement RootElement { get; private set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }
}
