// Stand-in for Telerik UI for WinForms' ShapedForm (Telerik is not served here): a WinForms Form
// that keeps the window's own frame and draws a border of BorderColor and BorderWidth along its
// Shape inside the client area.
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class ShapedForm : Form
    {
        private bool allowResize = true;
        private ElementShape shape;
        private Color borderColor = Color.Gray;
        private int borderWidth = 1;
        private PenAlignment borderAlignment = PenAlignment.Inset;

        public ShapedForm()
        {
            SetStyle(ControlStyles.ResizeRedraw, true);
        }

        /// <summary>False fixes the window's size: a sizable frame becomes a fixed one.</summary>
        public bool AllowResize
        {
            get { return allowResize; }
            set
            {
                allowResize = value;
                if (!value && FormBorderStyle == FormBorderStyle.Sizable)
                    FormBorderStyle = FormBorderStyle.FixedSingle;
            }
        }

        public ElementShape Shape
        {
            get { return shape; }
            set { shape = value; Invalidate(); }
        }

        public Color BorderColor
        {
            get { return borderColor; }
            set { borderColor = value; Invalidate(); }
        }

        public int BorderWidth
        {
            get { return borderWidth; }
            set { borderWidth = value; Invalidate(); }
        }

        public PenAlignment BorderAlignment
        {
            get { return borderAlignment; }
            set { borderAlignment = value; Invalidate(); }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (borderWidth <= 0 || ClientSize.Width <= borderWidth || ClientSize.Height <= borderWidth)
                return;
            Rectangle bounds = new Rectangle(0, 0, ClientSize.Width - 1, ClientSize.Height - 1);
            using (Pen pen = new Pen(borderColor, borderWidth))
            {
                pen.Alignment = borderAlignment;
                if (shape == null)
                {
                    e.Graphics.DrawRectangle(pen, bounds);
                }
                else
                {
                    using (GraphicsPath path = shape.CreatePath(bounds))
                    {
                        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias;
                        e.Graphics.DrawPath(pen, path);
                    }
                }
            }
        }
    }
}
