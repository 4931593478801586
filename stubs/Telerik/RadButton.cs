// Stand-in for Telerik UI for WinForms' RadButton (Telerik is not served here): a WinForms Button,
// so it can be a form's AcceptButton or CancelButton and PerformClick raises Click.
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Telerik.WinControls.UI
{
    public class RadButton : Button, ISupportInitialize
    {
        private DisplayStyle displayStyle = DisplayStyle.ImageAndText;

        public RadButton()
        {
            RootElement = new RootRadElement(this);
            // The forms right-align the caption of buttons with an image: the image goes left.
            ImageAlign = ContentAlignment.MiddleLeft;
        }

        public RootRadElement RootElement { get; private set; }

        /// <summary>Raises Click even while the button is hidden: the forms click hidden buttons.</summary>
        public new void PerformClick()
        {
            OnClick(System.EventArgs.Empty);
        }

        public ContentAlignment TextAlignment
        {
            get { return TextAlign; }
            set { TextAlign = value; }
        }

        public ContentAlignment ImageAlignment
        {
            get { return ImageAlign; }
            set { ImageAlign = value; }
        }

        /// <summary>Image draws the image alone, Text the caption alone, ImageAndText both.</summary>
        public DisplayStyle DisplayStyle
        {
            get { return displayStyle; }
            set { displayStyle = value; Invalidate(); }
        }

        public string ThemeName { get; set; }

        public bool AllowShowFocusCues { get; set; }

        public Size ImageScalingSize { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            if (displayStyle == DisplayStyle.ImageAndText)
            {
                base.OnPaint(e);
                return;
            }
            Rectangle bounds = ClientRectangle;
            ControlPaint.DrawBorder3D(e.Graphics, bounds, Border3DStyle.Raised);
            bounds.Inflate(-3, -3);
            if (displayStyle == DisplayStyle.Image && Image != null)
            {
                Point at = Place(bounds, Image.Size, ImageAlign);
                if (Enabled)
                    e.Graphics.DrawImage(Image, new Rectangle(at, Image.Size));
                else
                    ControlPaint.DrawImageDisabled(e.Graphics, Image, at.X, at.Y, BackColor);
            }
            else if (displayStyle == DisplayStyle.Text)
            {
                Size size = TextRenderer.MeasureText(Text, Font);
                Color color = Enabled ? ForeColor : SystemColors.GrayText;
                TextRenderer.DrawText(e.Graphics, Text, Font, new Rectangle(Place(bounds, size, TextAlign), size), color);
            }
        }

        private static Point Place(Rectangle bounds, Size size, ContentAlignment align)
        {
            int x = bounds.Left + (bounds.Width - size.Width) / 2;
            int y = bounds.Top + (bounds.Height - size.Height) / 2;
            if ((align & (ContentAlignment.TopLeft | ContentAlignment.MiddleLeft | ContentAlignment.BottomLeft)) != 0)
                x = bounds.Left;
            else if ((align & (ContentAlignment.TopRight | ContentAlignment.MiddleRight | ContentAlignment.BottomRight)) != 0)
                x = bounds.Right - size.Width;
            if ((align & (ContentAlignment.TopLeft | ContentAlignment.TopCenter | ContentAlignment.TopRight)) != 0)
                y = bounds.Top;
            else if ((align & (ContentAlignment.BottomLeft | ContentAlignment.BottomCenter | ContentAlignment.BottomRight)) != 0)
                y = bounds.Bottom - size.Height;
            return new Point(x, y);
        }
    }
}
