/*
 * Draws a pressed left-arrow button for a horizontal scroll bar. It uses the SCROLLBAR style's
 * arrow part in the left-pressed state, or a pushed classic scroll button when no theme is
 * available.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class HorizontalScrollBarPressedPreviousButtonGlyph : Glyph {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            if (themeHandle != IntPtr.Zero) {
                // The bounds are converted with Control.RectangleToWindowfulParent before the
                // themed part is drawn.
                UxThemeUtilities.DrawThemeBackground(themeHandle, g, Convert.ToInt32(UxThemePart.SBP_ARROWBTN), Convert.ToInt32(UxThemeState.ABS_LEFTPRESSED), Control.RectangleToWindowfulParent(control, bounds));
            }
            else {
                RenderNonThemed(g, bounds);
            }
        }

        protected void RenderNonThemed(Graphics g, Rectangle bounds) {
            // ButtonState.Pushed draws the classic sunken look of a pressed button.
            ControlPaint.DrawScrollButton(g, bounds, ScrollButton.Left, global::System.Windows.Forms.ButtonState.Pushed);
        }
    }
}
