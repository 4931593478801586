// Stand-in for Telerik UI for WinForms (not served here): the root element every control exposes.
using System.Drawing;
using System.Windows.Forms;

namespace Telerik.WinControls
{
    /// <summary>
    /// The element at the root of a control. Its colour and size limits are the control's own;
    /// the stretch and auto-size hints are kept, as WinForms lays the control out itself.
    /// </summary>
    public class RootRadElement
    {
        private readonly Control owner;

        internal RootRadElement(Control owner)
        {
            this.owner = owner;
        }

        public Color ForeColor
        {
            get { return owner.ForeColor; }
            set { owner.ForeColor = value; }
        }

        public Size MaxSize
        {
            get { return owner.MaximumSize; }
            set { owner.MaximumSize = value; }
        }

        public Size MinSize
        {
            get { return owner.MinimumSize; }
            set { owner.MinimumSize = value; }
        }

        public bool StretchHorizontally { get; set; }

        public bool StretchVertically { get; set; }

        public RadAutoSizeMode AutoSizeMode { get; set; }
    }
}
