/*
 * Draws a disabled left-arrow button for a horizontal scroll bar. It uses the SCROLLBAR visual
 * style when a theme handle exists and the classic ControlPaint scroll button otherwise.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    using ButtonState = global::System.Windows.Forms.ButtonState;
    [Serializable]
    public class HorizontalScrollBarDisabledPreviousButtonGlyph : Glyph {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            if (themeHandle != IntPtr.Zero) {
                // The bounds are passed through Control.RectangleToWindowfulParent before theme
                // drawing.
                UxThemeUtilities.DrawThemeBackground(themeHandle, g, Convert.ToInt32(UxThemePart.SBP_ARROWBTN), Convert.ToInt32(UxThemeState.ABS_LEFTDISABLED), Control.RectangleToWindowfulParent(control, bounds));
            }
            else {
                RenderNonThemed(g, bounds);
            }
        }

        protected void RenderNonThemed(Graphics g, Rectangle bounds) {
            // In the non-themed path, ButtonState.Inactive gives the greyed classic look. No
            // right-to-left shift is applied here.
            ControlPaint.DrawScrollButton(g, bounds, ScrollButton.Left, ButtonState.Inactive);
        }
    }
}
