// Stand-in for Telerik UI for WinForms' RadGroupBox (Telerik is not served here): a WinForms GroupBox
// whose header text is its Text.
using System.ComponentModel;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class RadGroupBox : GroupBox, ISupportInitialize
    {
        public RadGroupBox()
        {
            RootElement = new RootRadElement(this);
            HeaderImageIndex = -1;
            FooterImageIndex = -1;
        }

        public RootRadElement RootElement { get; private set; }

        public RadGroupBoxStyle GroupBoxStyle { get; set; }

        public string HeaderText
        {
            get { return Text; }
            set { Text = value; }
        }

        public Padding HeaderMargin { get; set; }

        /// <summary>The header and footer images are kept only: the group box has no image list.</summary>
        public int HeaderImageIndex { get; set; }

        public string HeaderImageKey { get; set; }

        public int FooterImageIndex { get; set; }

        public string FooterImageKey { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }
}
