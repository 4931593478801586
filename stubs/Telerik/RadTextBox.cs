// Stand-in for Telerik UI for WinForms' RadTextBox (Telerik is not served here): a WinForms TextBox.
using System.ComponentModel;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class RadTextBox : TextBox, ISupportInitialize
    {
        public RadTextBox()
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
