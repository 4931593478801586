// Stand-in for Telerik UI for WinForms' RadCheckBox (Telerik is not served here): a WinForms CheckBox.
using System.ComponentModel;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class RadCheckBox : CheckBox, ISupportInitialize
    {
        public RadCheckBox()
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
