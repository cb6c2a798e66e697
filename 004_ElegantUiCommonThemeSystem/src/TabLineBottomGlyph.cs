/*
 * Paints a one-pixel tab page line along the top of bounds over a control-colored fill. The tab
 * page look is drawn into a bitmap as wide as bounds and one row high, then copied unscaled onto
 * the top row of bounds.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class TabLineBottomGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            g.FillRectangle(SystemBrushes.Control, bounds);

            Rectangle tabPageLineSource = new Rectangle(0, 0, bounds.Width, 1);
            // A zero bounds width makes the Bitmap constructor throw; both the bitmap and its
            // Graphics are disposed by the using blocks.
            using (Bitmap tabPageLine = new Bitmap(tabPageLineSource.Width, tabPageLineSource.Height))
            {
                using (Graphics lineGraphics = Graphics.FromImage(tabPageLine))
                {
                    // Since the bitmap is one row high, only the top row of the tab page drawing
                    // is kept.
                    TabPageGlyphBase.DrawTabPage(control, lineGraphics, tabPageLineSource);
                }

                {
                    Rectangle tabPageLineDestination = new Rectangle(
                        bounds.X,
                        bounds.Top,
                        bounds.Width,
                        1);

                    // Right-to-left controls get an RtlCorrectionOffset shift around the copy,
                    // undone right after it.
                    if (control.RightToLeft == RightToLeft.Yes)
                    {
                        g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                    }

                    // Copies the bitmap at its own size, clipped to the one-row destination.
                    g.DrawImageUnscaledAndClipped(tabPageLine, tabPageLineDestination);

                    if (control.RightToLeft == RightToLeft.Yes)
                    {
                        g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                    }
                }
            }
        }
    }
}
