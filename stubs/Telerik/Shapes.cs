// Stand-in for Telerik UI for WinForms (not served here): the shapes a ShapedForm takes.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace Telerik.WinControls
{
    /// <summary>An outline that a ShapedForm draws its border along.</summary>
    public abstract class ElementShape
    {
        internal abstract GraphicsPath CreatePath(Rectangle bounds);
    }

    /// <summary>A rectangle with rounded corners of the given radius.</summary>
    public class RoundRectShape : ElementShape
    {
        private readonly int radius;

        public RoundRectShape(int radius)
        {
            this.radius = radius;
        }

        internal override GraphicsPath CreatePath(Rectangle bounds)
        {
            GraphicsPath path = new GraphicsPath();
            int d = Math.Min(2 * radius, Math.Min(bounds.Width, bounds.Height));
            if (d <= 0)
            {
                path.AddRectangle(bounds);
                return path;
            }
            path.AddArc(bounds.Left, bounds.Top, d, d, 180, 90);
            path.AddArc(bounds.Right - d, bounds.Top, d, d, 270, 90);
            path.AddArc(bounds.Right - d, bounds.Bottom - d, d, d, 0, 90);
            path.AddArc(bounds.Left, bounds.Bottom - d, d, d, 90, 90);
            path.CloseFigure();
            return path;
        }
    }
}
