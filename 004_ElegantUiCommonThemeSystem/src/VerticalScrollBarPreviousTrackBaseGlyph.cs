/*
 * Base for the other track area of a vertical scroll bar. Render draws the SBP_LOWERTRACKVERT
 * theme part in the subclass's state, or calls the subclass's RenderNonThemed inside a
 * right-to-left shift.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public abstract class VerticalScrollBarPreviousTrackBaseGlyph : Glyph {
        /// <summary>
        /// Subclasses must draw the classic track into the bounds.
        /// </summary>
        protected abstract void RenderNonThemed(Graphics g, Rectangle bounds);

        protected abstract UxThemeState ThemeState {
            get;
        }

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            if (themeHandle != IntPtr.Zero) {
                // The bounds are converted with Control.RectangleToWindowfulParent before drawing.
                UxThemeUtilities.DrawThemeBackground(themeHandle, g, Convert.ToInt32(UxThemePart.SBP_LOWERTRACKVERT), Convert.ToInt32(ThemeState), Control.RectangleToWindowfulParent(control, bounds));
            }
            else {
                // The offset is added before drawing and subtracted afterwards, so the transform
                // is unchanged when the method returns.
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                }
                RenderNonThemed(g, bounds);
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                }
            }
        }
    }
}
