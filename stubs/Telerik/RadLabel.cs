// Stand-in for Telerik UI for WinForms' RadLabel (Telerik is not served here): a WinForms Label.
using System.ComponentModel;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class RadLabel : Label, ISupportInitialize
    {
        public RadLabel()
        {
            RootElement = new RootRadElement(this);
            // The forms turn AutoSize off where a label keeps its own size: it is on otherwise.
            AutoSize = true;
        }

        public RootRadElement RootElement { get; private set; }

        /// <summary>Kept only: a label's text is not scrolled.</summary>
        public bool AutoScroll { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }
}
