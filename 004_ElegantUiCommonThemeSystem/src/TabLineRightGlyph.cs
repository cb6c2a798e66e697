/*
 * Paints a one-pixel vertical tab line: the bounds are filled with Control, then a 1-pixel-wide
 * column is rendered by TabPageGlyphBase.DrawTabPage into a bitmap and copied to the bounds' left
 * edge.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class TabLineRightGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            g.FillRectangle(SystemBrushes.Control, bounds);

            Rectangle bufferBounds = new Rectangle(0, 0, 1, bounds.Height);
            using (Bitmap bufferBmp = new Bitmap(bufferBounds.Width, bufferBounds.Height))
            {
                using (Graphics bufferGraphics = Graphics.FromImage(bufferBmp))
                {
                    // With width 1 DrawTabPage fills the column with a single colour, ControlDark
                    // when themed and ControlLightLight otherwise.
                    TabPageGlyphBase.DrawTabPage(control, bufferGraphics, bufferBounds);
                }

                Rectangle drawBounds = new Rectangle(bounds.Left, bounds.Top, 1, bounds.Height);
                // The right-to-left shift is undone after drawing to keep the transform unchanged.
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
