/*
 * Draws the bitmap for the popup menu's bottom scroll arrow centred in the bounds, clamping its
 * size to the bounds first.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Properties;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class PopupMenuBottomScrollArrowGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            Bitmap bmp = Resources.PopupMenuBottomScrollArrow;

            Size size = bmp.Size;
            if (bounds.Width < size.Width)
            {
                size.Width = bounds.Width;
            }
            if (bounds.Height < size.Height)
            {
                size.Height = bounds.Height;
            }
            // Centres by halving the spare space; a 9x5 image in 30x12 bounds gets offset (10,3),
            // odd remainders dropped.
            Size offset = new Size((bounds.Width - size.Width) / 2, (bounds.Height - size.Height) / 2);
            bounds.Offset(offset.Width, offset.Height);
            bounds.Height = size.Height < bounds.Height ? size.Height : bounds.Height;
            bounds.Width = size.Width < bounds.Width ? size.Width : bounds.Width;

            // All of the bitmap is scaled into the clamped rectangle, so undersized bounds shrink
            // the arrow.
            g.DrawImage(bmp, bounds, 0, 0, bmp.Width, bmp.Height, GraphicsUnit.Pixel);
        }
    }
}
