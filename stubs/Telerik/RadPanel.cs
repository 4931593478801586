// Stand-in for Telerik UI for WinForms' RadPanel (Telerik is not served here): a WinForms Panel.
using System.ComponentModel;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class RadPanel : Panel, ISupportInitialize
    {
        public RadPanel()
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
