/*
 * Draws the lower (previous) part of a horizontal scroll bar track in its normal state. With a
 * SCROLLBAR theme handle it draws SBP_LOWERTRACKHORZ in SCRBS_NORMAL at bounds mapped to the
 * windowed parent. Without one, it fills bounds with a blended brush running from ControlLight to
 * ControlLightLight.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class HorizontalScrollBarPreviousNormalTrackGlyph : Glyph {

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {

            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            if (themeHandle != IntPtr.Zero) {

                // The rectangle is mapped with RectangleToWindowfulParent before the theme call,
                // while the fallback below fills the unmapped bounds.
                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.SBP_LOWERTRACKHORZ),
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
            Color fromColor = SystemColors.ControlLight;
            Color toColor = SystemColors.ControlLightLight;
            // The using block disposes the brush after its single fill, so each call gets and
            // releases its own brush.
            using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor)) {
                g.FillRectangle(
                    brush,
                    bounds
                );
            }
        }
    }
}
