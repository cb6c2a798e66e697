/*
 * Paints a horizontal tab line: after a Control fill, a one-pixel-high strip from
 * TabPageGlyphBase.DrawTabPage is copied onto the last row of the bounds.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class TabLineTopGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            g.FillRectangle(SystemBrushes.Control, bounds);

            Rectangle bufferBounds = new Rectangle(0, 0, bounds.Width, 1);
            using (Bitmap bufferBmp = new Bitmap(bufferBounds.Width, bufferBounds.Height))
            {
                using (Graphics bufferGraphics = Graphics.FromImage(bufferBmp))
                {
                    // A height of 1 makes DrawTabPage fill the strip in one colour instead of
                    // drawing a page border.
                    TabPageGlyphBase.DrawTabPage(control, bufferGraphics, bufferBounds);
                }

                // Bounds.Bottom is exclusive, so Bottom - 1 is the lowest row; bounds at Y 10 with
                // height 5 put the line at y=14.
                Rectangle drawBounds = new Rectangle(bounds.X, bounds.Bottom - 1, bounds.Width, 1);

                if (control.RightToLeft == RightToLeft.Yes)
                {
                    g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                }

                g.DrawImageUnscaledAndClipped(bufferBmp, drawBounds);

                if (control.RightToLeft == RightToLeft.Yes)
                {
                    g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                }
            }
        }
    }
}
