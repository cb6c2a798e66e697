/*
 * Draws the lower (previous) part of a horizontal scroll bar track while it is pressed. With a
 * SCROLLBAR theme handle it draws SBP_LOWERTRACKHORZ in SCRBS_PRESSED at bounds mapped to the
 * windowed parent. Without one, it fills bounds with a dark blend from black to ControlDarkDark.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class HorizontalScrollBarPreviousPressedTrackGlyph : Glyph {

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {

            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            if (themeHandle != IntPtr.Zero) {

                // This matches the normal track glyph except for the SCRBS_PRESSED state passed
                // here.
                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.SBP_LOWERTRACKHORZ),
                    Convert.ToInt32(UxThemeState.SCRBS_PRESSED),
                    Control.RectangleToWindowfulParent(
                        control,
                        bounds
                    )
                );

            } else {
                RenderNonThemed(g, bounds);
            }
        }

        protected void RenderNonThemed(Graphics g, Rectangle bounds) {
            Color fromColor = Color.Black;
            Color toColor = SystemColors.ControlDarkDark;
            // The brush is disposed when the using block ends, right after the fill.
            using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor)) {
                g.FillRectangle(
                    brush,
                    bounds
                );
            }
        }
    }
}
