/*
 * Draws the disabled submenu arrow of a popup menu item. With a MENU theme handle it draws
 * MP_POPUPSUBMENU in MSM_DISABLED at bounds mapped to the windowed parent. Without one,
 * RenderNonThemed paints a bitmap resource at the top-left of bounds; that method is virtual, so
 * subclasses can replace it.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class PopupMenuDropDownArrowGlyphDisabled : Glyph {

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {

            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "MENU");
            if (themeHandle != IntPtr.Zero) {

                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.MP_POPUPSUBMENU),
                    Convert.ToInt32(UxThemeState.MSM_DISABLED),
                    Control.RectangleToWindowfulParent(
                        control,
                        bounds
                    )
                );

            } else {
                RenderNonThemed(g, bounds);
            }
        }

        protected virtual void RenderNonThemed(Graphics g, Rectangle bounds) {
            // DrawImage with a point draws the bitmap at its own size, so bounds sets only the
            // position. A larger or smaller bounds does not scale or clip the arrow.
            g.DrawImage(Properties.Resources.PopupMenuDropDownArrowDisabled, bounds.Location);
        }
    }
}
