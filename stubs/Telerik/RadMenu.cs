// Stand-in for Telerik UI for WinForms' RadMenu and RadMenuItem (Telerik is not served here): a
// WinForms MenuStrip whose items are RadMenuItems, each shown by a ToolStripMenuItem of its own.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class RadMenu : MenuStrip, ISupportInitialize
    {
        public RadMenu()
        {
            RootElement = new RootRadElement(this);
            Items = new RadItemCollection(() => Items.FillHost(base.Items));
        }

        public RootRadElement RootElement { get; private set; }

        /// <summary>The menu's items; the strip shows the ones that are menu items.</summary>
        public new RadItemCollection Items { get; private set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }

    /// <summary>A menu item: clicking it raises Click, and its Items open below it.</summary>
    public class RadMenuItem : RadItem
    {
        private readonly ToolStripMenuItem host = new ToolStripMenuItem();

        public RadMenuItem()
        {
            Items = new RadItemCollection(() => Items.FillHost(host.DropDownItems));
            host.Click += (sender, e) => OnClick(e);
        }

        public RadItemCollection Items { get; private set; }

        public bool HasChildren
        {
            get { return Items.Count > 0; }
        }

        internal override ToolStripItem HostItem
        {
            get { return host; }
        }
    }
}
