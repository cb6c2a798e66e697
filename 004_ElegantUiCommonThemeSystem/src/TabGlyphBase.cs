/*
 * Base for tab glyphs. Render draws the TAB style's tab item part in the subclass's ThemeState
 * when a theme exists, or falls back to a classic hand-drawn tab. The bottom and right bases
 * override Render to draw into a bitmap and rotate it, so both drawing methods are virtual hooks.
 * PaintNonThemedTab is public and static, so callers can draw a classic tab without an instance.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public abstract class TabGlyphBase : Glyph {
        protected abstract UxThemeState ThemeState {
            get;
        }

        /// <summary>
        /// Placement is passed on to PaintNonThemedTab by the non-themed path.
        /// </summary>
        protected abstract TabsPlacement Placement {
            get;
        }

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "TAB");
            if (themeHandle != IntPtr.Zero) {
                RenderThemed(control, themeHandle, g, bounds, rtlCorrection);
            }
            else {
                RenderNonThemed(control, g, bounds, rtlCorrection);
            }
        }

        /// <summary>
        /// Here the bounds are converted with Control.RectangleToWindowfulParent. The rotated
        /// subclasses override this because they draw into their own bitmap.
        /// </summary>
        protected virtual void RenderThemed(global::System.Windows.Forms.Control control, IntPtr themeHandle, Graphics g, Rectangle bounds, bool rtlCorrection) {
            UxThemeUtilities.DrawThemeBackground(themeHandle, g, Convert.ToInt32(UxThemePart.TABP_TABITEM), Convert.ToInt32(ThemeState), Control.RectangleToWindowfulParent(control, bounds));
        }

        protected virtual void RenderNonThemed(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            // This path always passes selected as false.
            PaintNonThemedTab(control, false, g, bounds, rtlCorrection, Placement);
        }

        /// <summary>
        /// Draws an upward-facing classic tab pixel by pixel, with the same lines for every
        /// argument value. From the top it draws a light left edge with a Control-colored inner
        /// column starting two pixels down, and a light corner pixel at (Left+1, Top+1). A light
        /// top line runs from Left+2 to Right-3, with a dark corner pixel at (Right-2, Top+1). Two
        /// darkening columns form the right edge, and a Control-colored bottom line ends at
        /// Right-3.
        /// </summary>
        public static void PaintNonThemedTab(global::System.Windows.Forms.Control control, bool selected, Graphics g, Rectangle bounds, bool rtlCorrection, TabsPlacement placement) {
            g.DrawLine(SystemPens.ControlLightLight, bounds.Left, bounds.Bottom - 1, bounds.Left, bounds.Top + 2);
            g.DrawLine(SystemPens.Control, bounds.Left + 1, bounds.Bottom - 1, bounds.Left + 1, bounds.Top + 2);
            g.FillRectangle(SystemBrushes.ControlLightLight, new Rectangle(bounds.Left + 1, bounds.Top + 1, 1, 1));
            g.DrawLine(SystemPens.ControlLightLight, bounds.Left + 2, bounds.Top, bounds.Right - 3, bounds.Top);
            g.FillRectangle(SystemBrushes.ControlDarkDark, new Rectangle(bounds.Right - 2, bounds.Top + 1, 1, 1));
            g.DrawLine(SystemPens.ControlDark, bounds.Right - 2, bounds.Top + 2, bounds.Right - 2, bounds.Bottom - 1);
            g.DrawLine(SystemPens.ControlDarkDark, bounds.Right - 1, bounds.Top + 2, bounds.Right - 1, bounds.Bottom - 1);
            g.DrawLine(SystemPens.Control, bounds.Left + 1, bounds.Bottom - 1, bounds.Right - 3, bounds.Bottom - 1);
        }
    }
}
