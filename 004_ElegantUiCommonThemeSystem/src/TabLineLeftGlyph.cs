/*
 * Fills the bounds with the control color and then copies a one-pixel-wide slice of the tab page
 * drawing into the rightmost column.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class TabLineLeftGlyph : Glyph {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            g.FillRectangle(SystemBrushes.Control, bounds);
            // The tab page is drawn into a bitmap one pixel wide and as tall as the bounds, so
            // only its left column is kept.
            Rectangle bufferBounds = new Rectangle(0, 0, 1, bounds.Height);
            using (Bitmap bufferBmp = new Bitmap(bufferBounds.Width, bufferBounds.Height)) {
                using (Graphics bufferGraphics = Graphics.FromImage(bufferBmp)) {
                    TabPageGlyphBase.DrawTabPage(control, bufferGraphics, bufferBounds);
                }
                // The slice goes into the last column of the bounds, at Right - 1.
                Rectangle drawBounds = new Rectangle(bounds.Right - 1, bounds.Top, 1, bounds.Height);
                // The shift for right-to-left layouts is undone after the copy so the Graphics
                // transform is restored.
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                }
                g.DrawImageUnscaledAndClipped(bufferBmp, drawBounds);
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                }
            }
        }
    }
}
