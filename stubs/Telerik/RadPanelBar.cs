// Stand-in for Telerik UI for WinForms' RadPanelBar and RadPanelBarGroupElement (Telerik is not
// served here): a WinForms Panel that draws a header for each group, stacked from the top, with
// each group's content area below its header. Clicking a header collapses or expands the group:
// the controls that lie in its content area are hidden or shown again.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class RadPanelBar : Panel, ISupportInitialize
    {
        private readonly Dictionary<RadPanelBarGroupElement, List<Control>> hidden =
            new Dictionary<RadPanelBarGroupElement, List<Control>>();

        public RadPanelBar()
        {
            RootElement = new RootRadElement(this);
            Items = new RadItemCollection(OnItemsChanged);
            SetStyle(ControlStyles.ResizeRedraw | ControlStyles.OptimizedDoubleBuffer, true);
        }

        public RootRadElement RootElement { get; private set; }

        public RadItemCollection Items { get; private set; }

        /// <summary>The bar's own caption; the headers drawn are the groups' captions.</summary>
        public string Caption { get; set; }

        public Font CaptionTextFont { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
            Invalidate();
        }

        private void OnItemsChanged()
        {
            foreach (RadItem item in Items)
            {
                RadPanelBarGroupElement group = item as RadPanelBarGroupElement;
                if (group != null)
                    group.Owner = this;
            }
            Invalidate();
        }

        private IEnumerable<RadPanelBarGroupElement> Groups()
        {
            foreach (RadItem item in Items)
            {
                RadPanelBarGroupElement group = item as RadPanelBarGroupElement;
                if (group != null && group.Visibility == ElementVisibility.Visible)
                    yield return group;
            }
        }

        private int HeaderHeight(RadPanelBarGroupElement group)
        {
            return (group.Font ?? Font).Height + 10;
        }

        /// <summary>
        /// The header and content area of each group: headers stack from the top, and the
        /// expanded groups share the height that the headers leave.
        /// </summary>
        private List<KeyValuePair<Rectangle, Rectangle>> GroupRects(List<RadPanelBarGroupElement> groups)
        {
            int headers = 0;
            int expanded = 0;
            foreach (RadPanelBarGroupElement group in groups)
            {
                headers += HeaderHeight(group);
                if (group.Expanded)
                    expanded++;
            }
            int share = expanded == 0 ? 0 : Math.Max(0, ClientSize.Height - headers) / expanded;
            List<KeyValuePair<Rectangle, Rectangle>> rects = new List<KeyValuePair<Rectangle, Rectangle>>();
            int y = 0;
            foreach (RadPanelBarGroupElement group in groups)
            {
                Rectangle header = new Rectangle(0, y, ClientSize.Width, HeaderHeight(group));
                y = header.Bottom;
                Rectangle content = new Rectangle(0, y, ClientSize.Width, group.Expanded ? share : 0);
                y = content.Bottom;
                rects.Add(new KeyValuePair<Rectangle, Rectangle>(header, content));
            }
            return rects;
        }

        /// <summary>Hides the controls in a group's content area as it collapses, and shows them again as it expands.</summary>
        internal void GroupToggled(RadPanelBarGroupElement group)
        {
            if (group.Expanded)
            {
                List<Control> controls;
                if (hidden.TryGetValue(group, out controls))
                {
                    foreach (Control control in controls)
                        control.Visible = true;
                    hidden.Remove(group);
                }
            }
            else
            {
                // The content area is the one the group has while it is still expanded.
                group.SetExpanded(true);
                List<RadPanelBarGroupElement> groups = new List<RadPanelBarGroupElement>(Groups());
                int index = groups.IndexOf(group);
                Rectangle content = index < 0 ? Rectangle.Empty : GroupRects(groups)[index].Value;
                group.SetExpanded(false);
                List<Control> controls = new List<Control>();
                foreach (Control control in Controls)
                {
                    if (control.Visible && control.Top >= content.Top && control.Top < content.Bottom)
                    {
                        control.Visible = false;
                        controls.Add(control);
                    }
                }
                hidden[group] = controls;
            }
            Invalidate();
        }

        protected override void OnPaintBackground(PaintEventArgs e)
        {
            base.OnPaintBackground(e);
            List<RadPanelBarGroupElement> groups = new List<RadPanelBarGroupElement>(Groups());
            List<KeyValuePair<Rectangle, Rectangle>> rects = GroupRects(groups);
            for (int i = 0; i < groups.Count; i++)
            {
                RadPanelBarGroupElement group = groups[i];
                Rectangle header = rects[i].Key;
                Rectangle content = rects[i].Value;
                Color back = group.BackColor.IsEmpty ? BackColor : group.BackColor;
                using (Brush brush = new SolidBrush(back))
                    e.Graphics.FillRectangle(brush, header);
                int glyphWidth = header.Height;
                ControlPaint.DrawScrollButton(e.Graphics, header.Right - glyphWidth + 2, header.Top + 2, glyphWidth - 4,
                    header.Height - 4, group.Expanded ? ScrollButton.Up : ScrollButton.Down, ButtonState.Flat);
                string caption = string.IsNullOrEmpty(group.Caption) ? group.Text : group.Caption;
                Rectangle textArea = new Rectangle(header.Left + 6, header.Top, Math.Max(0, header.Width - 6 - glyphWidth), header.Height);
                Color fore = group.ForeColor.IsEmpty ? ForeColor : group.ForeColor;
                TextRenderer.DrawText(e.Graphics, caption, group.Font ?? Font, textArea, fore,
                    TextFormatFlags.Left | TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis);
                if (content.Height > 0)
                {
                    using (Brush brush = new SolidBrush(group.ContentPanel.BackColor))
                        e.Graphics.FillRectangle(brush, content);
                }
            }
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            List<RadPanelBarGroupElement> groups = new List<RadPanelBarGroupElement>(Groups());
            List<KeyValuePair<Rectangle, Rectangle>> rects = GroupRects(groups);
            for (int i = 0; i < groups.Count; i++)
            {
                if (rects[i].Key.Contains(e.Location))
                {
                    groups[i].Expanded = !groups[i].Expanded;
                    return;
                }
            }
        }
    }

    /// <summary>A group of a RadPanelBar: a header with its caption, and a content area below it.</summary>
    public class RadPanelBarGroupElement : RadItem
    {
        private bool expanded = true;
        private string caption;
        private readonly Panel contentPanel = new Panel();

        internal RadPanelBar Owner { get; set; }

        /// <summary>Its BackColor fills the group's content area.</summary>
        public Panel ContentPanel
        {
            get { return contentPanel; }
        }

        public string Caption
        {
            get { return caption; }
            set { caption = value; OnChanged(); }
        }

        public bool Expanded
        {
            get { return expanded; }
            set
            {
                if (expanded == value)
                    return;
                expanded = value;
                if (Owner != null)
                    Owner.GroupToggled(this);
            }
        }

        public bool Selected { get; set; }

        /// <summary>The header images are kept only: the header draws its own expand and collapse arrow.</summary>
        public Image GroupCollapseExplorerBarImage { get; set; }

        public Image GroupCollapseVSImage { get; set; }

        public Image GroupExpandExplorerBarImage { get; set; }

        public Image GroupExpandVSImage { get; set; }

        internal void SetExpanded(bool value)
        {
            expanded = value;
        }

        internal override void OnChanged()
        {
            if (Owner != null)
                Owner.Invalidate();
        }
    }
}
