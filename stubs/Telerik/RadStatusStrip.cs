// Stand-in for Telerik UI for WinForms' RadStatusStrip and RadLabelElement (Telerik is not served
// here): a WinForms StatusStrip whose label elements are shown by ToolStripStatusLabels.
using System.ComponentModel;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class RadStatusStrip : StatusStrip, ISupportInitialize
    {
        public RadStatusStrip()
        {
            RootElement = new RootRadElement(this);
            Items = new RadItemCollection(() => Items.FillHost(base.Items));
        }

        public RootRadElement RootElement { get; private set; }

        /// <summary>The strip's items; it shows the label elements among them.</summary>
        public new RadItemCollection Items { get; private set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }

    public class RadLabelElement : RadItem
    {
        private readonly ToolStripStatusLabel host = new ToolStripStatusLabel();

        internal override ToolStripItem HostItem
        {
            get { return host; }
        }
    }
}
