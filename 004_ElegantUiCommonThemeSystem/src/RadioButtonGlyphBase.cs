/*
 * Base for radio button glyphs. Render draws the BUTTON style's radio part in the state that a
 * subclass supplies through ThemeState. Without a theme it calls RenderNonThemed, which subclasses
 * override.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public abstract class RadioButtonGlyphBase : Glyph {
        /// <summary>
        /// The visual style state of the radio part, such as unchecked-normal. It is only read on
        /// the themed path.
        /// </summary>
        protected abstract UxThemeState ThemeState {
            get;
        }

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "BUTTON");
            if (themeHandle != IntPtr.Zero) {
                // This overload also receives the control and rtlCorrection, unlike the scroll bar
                // glyphs, which convert the bounds to parent coordinates.
                UxThemeUtilities.DrawThemeBackground(control, themeHandle, g, Convert.ToInt32(UxThemePart.BP_RADIOBUTTON), Convert.ToInt32(ThemeState), bounds, rtlCorrection);
            }
            else {
                RenderNonThemed(g, bounds);
            }
        }

        /// <summary>
        /// The default draws nothing, so a subclass that does not override this shows no glyph
        /// without a theme.
        /// </summary>
        protected virtual void RenderNonThemed(Graphics g, Rectangle bounds) {
        }
    }
}
