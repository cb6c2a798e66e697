/*
 * Base for down-arrow buttons of a vertical scroll bar. A subclass supplies a visual style state
 * for the themed arrow part and a classic ButtonState for the fallback, so one class covers each
 * button state.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    using ButtonState = global::System.Windows.Forms.ButtonState;
    [Serializable]
    public abstract class VerticalScrollBarNextButtonBaseGlyph : Glyph {
        protected abstract UxThemeState ThemeState {
            get;
        }

        /// <summary>
        /// This state is read only when no theme is available.
        /// </summary>
        protected abstract ButtonState ButtonState {
            get;
        }

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            if (themeHandle != IntPtr.Zero) {
                // The bounds are converted with Control.RectangleToWindowfulParent before drawing.
                UxThemeUtilities.DrawThemeBackground(themeHandle, g, Convert.ToInt32(UxThemePart.SBP_ARROWBTN), Convert.ToInt32(ThemeState), Control.RectangleToWindowfulParent(control, bounds));
            }
            else {
                // The shift for right-to-left layouts is reversed after drawing so the Graphics
                // transform is restored.
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                }
                ControlPaint.DrawScrollButton(g, bounds, ScrollButton.Down, ButtonState);
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                }
            }
        }
    }
}
