/*
 * Draws the normal drop-down arrow bitmap centred in the given bounds, shrinking it only when the
 * bounds are smaller than the image.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Properties;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class DropDownArrowGlyphNormal : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            Bitmap bmp = Resources.DropDownArrowNormal;

            Size size = bmp.Size;
            if (bounds.Width < size.Width)
            {
                size.Width = bounds.Width;
            }
            if (bounds.Height < size.Height)
            {
                size.Height = bounds.Height;
            }
            // Centres by halving the spare space on each axis: a 7x4 image in 20x10 bounds gets
            // offset (6,3).
            Size offset = new Size((bounds.Width - size.Width) / 2, (bounds.Height - size.Height) / 2);
            bounds.Offset(offset.Width, offset.Height);
            bounds.Height = size.Height < bounds.Height ? size.Height : bounds.Height;
            bounds.Width = size.Width < bounds.Width ? size.Width : bounds.Width;

            // The full bitmap is scaled into the clamped rectangle, so small bounds squeeze the
            // arrow instead of cropping it.
            g.DrawImage(bmp, bounds, 0, 0, bmp.Width, bmp.Height, GraphicsUnit.Pixel);
        }
    }
}
