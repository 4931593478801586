// Stand-in for Telerik UI for WinForms (not served here): items, the parts that controls such as
// RadPanelBar, RadComboBox, RadMenu and RadStatusStrip hold in their Items.
using System;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Windows.Forms;

namespace Telerik.WinControls
{
    /// <summary>
    /// An item of a control. Items that show in a tool strip (menu items, status labels) keep a
    /// WinForms item of their own in step with these properties.
    /// </summary>
    public class RadItem
    {
        private string name = string.Empty;
        private string text = string.Empty;
        private Font font;
        private Color foreColor = Color.Empty;
        private Color backColor = Color.Empty;
        private ElementVisibility visibility = ElementVisibility.Visible;

        public event EventHandler Click;

        public string Name
        {
            get { return name; }
            set { name = value ?? string.Empty; OnChanged(); }
        }

        public string Text
        {
            get { return text; }
            set { text = value ?? string.Empty; OnChanged(); }
        }

        public Font Font
        {
            get { return font; }
            set { font = value; OnChanged(); }
        }

        public Color ForeColor
        {
            get { return foreColor; }
            set { foreColor = value; OnChanged(); }
        }

        public Color BackColor
        {
            get { return backColor; }
            set { backColor = value; OnChanged(); }
        }

        public object Tag { get; set; }

        public ElementVisibility Visibility
        {
            get { return visibility; }
            set { visibility = value; OnChanged(); }
        }

        public bool StretchHorizontally { get; set; }

        public bool StretchVertically { get; set; }

        /// <summary>The WinForms item that shows this item in a tool strip, if it has one.</summary>
        internal virtual ToolStripItem HostItem
        {
            get { return null; }
        }

        /// <summary>Called after a shown property changes.</summary>
        internal virtual void OnChanged()
        {
            ToolStripItem host = HostItem;
            if (host == null)
                return;
            host.Name = name;
            host.Text = text;
            if (font != null)
                host.Font = font;
            if (!foreColor.IsEmpty)
                host.ForeColor = foreColor;
            if (!backColor.IsEmpty)
                host.BackColor = backColor;
            host.Available = visibility == ElementVisibility.Visible;
        }

        protected virtual void OnClick(EventArgs e)
        {
            EventHandler handler = Click;
            if (handler != null)
                handler(this, e);
        }

        /// <summary>List controls (RadComboBox) show an item by its text.</summary>
        public override string ToString()
        {
            return text;
        }
    }

    /// <summary>The items of a control or of another item; tells its owner of every change.</summary>
    public class RadItemCollection : Collection<RadItem>
    {
        private readonly Action changed;

        internal RadItemCollection(Action changed)
        {
            this.changed = changed;
        }

        public void AddRange(params RadItem[] items)
        {
            foreach (RadItem item in items)
                Add(item);
        }

        protected override void InsertItem(int index, RadItem item)
        {
            base.InsertItem(index, item);
            changed();
        }

        protected override void SetItem(int index, RadItem item)
        {
            base.SetItem(index, item);
            changed();
        }

        protected override void RemoveItem(int index)
        {
            base.RemoveItem(index);
            changed();
        }

        protected override void ClearItems()
        {
            base.ClearItems();
            changed();
        }

        /// <summary>Puts the WinForms items of these items into a tool strip's collection, in order.</summary>
        internal void FillHost(ToolStripItemCollection target)
        {
            target.Clear();
            foreach (RadItem item in this)
            {
                if (item.HostItem != null)
                    target.Add(item.HostItem);
            }
        }
    }
}
