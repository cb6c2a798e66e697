/*
 * Draws a hovered right-arrow button for a horizontal scroll bar. It draws the themed arrow part
 * in a hover state chosen by OS version, or a normal classic scroll button shifted for
 * right-to-left layouts.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class HorizontalScrollBarScrollBarHoveredNextButtonGlyph : Glyph {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            if (themeHandle != IntPtr.Zero) {
                UxThemeState xs;
                // Major version 5 or lower, such as Windows XP, uses the ABS_RIGHTHOT state. Later
                // versions use ABS_RIGHTHOVER.
                if( Environment.OSVersion.Version.Major <= 5 ) {
                    xs = UxThemeState.ABS_RIGHTHOT;
                } else {
                    xs = UxThemeState.ABS_RIGHTHOVER;
                }                
                UxThemeUtilities.DrawThemeBackground(themeHandle, g, Convert.ToInt32(UxThemePart.SBP_ARROWBTN), Convert.ToInt32(xs), Control.RectangleToWindowfulParent(control, bounds));
            }
            else {
                // The graphics is shifted by RtlCorrectionOffset before drawing and shifted back
                // afterwards. This restores the transform for any later drawing on the same
                // Graphics.
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                }
                RenderNonThemed(g, bounds);
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                }
            }
        }

        protected void RenderNonThemed(Graphics g, Rectangle bounds) {
            // The classic path has no hover look, so it uses ButtonState.Normal.
            ControlPaint.DrawScrollButton(g, bounds, ScrollButton.Right, global::System.Windows.Forms.ButtonState.Normal);
        }
    }
}
