/*
 * Draws the horizontal scroll bar thumb in its normal state. Render asks UxThemeHandleCache for a
 * SCROLLBAR theme handle. If it gets one, it draws the SBP_THUMBBTNHORZ part in SCRBS_NORMAL;
 * otherwise RenderNonThemed draws a classic raised button over bounds.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class HorizontalScrollBarNormalThumbGlyph : Glyph {

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {

            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            if (themeHandle != IntPtr.Zero) {

                // Only the themed path maps bounds through Control.RectangleToWindowfulParent; the
                // classic path draws at bounds as given. rtlCorrection is not read on either path.
                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.SBP_THUMBBTNHORZ),
                    Convert.ToInt32(UxThemeState.SCRBS_NORMAL),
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
            ControlPaint.DrawButton(
                g,
                bounds,
                global::System.Windows.Forms.ButtonState.Normal
            );
        }
    }
}
