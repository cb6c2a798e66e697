/*
 * Paints a popup menu's image column from the MENU theme's gutter part with state 0; with no
 * theme, nothing is drawn unless a subclass overrides RenderNonThemed.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class PopupMenuImageBoxGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "MENU");

            if (themeHandle != IntPtr.Zero)
            {
                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.MenuPopupGutter),
                    0,
                    Control.RectangleToWindowfulParent(control, bounds));
            }
            else
            {
                this.RenderNonThemed(g, bounds);
            }
        }

        /// <summary>
        /// Empty, so the unthemed case paints nothing; it is virtual, so a subclass can supply its
        /// own fallback.
        /// </summary>
        protected virtual void RenderNonThemed(Graphics g, Rectangle bounds)
        {
        }
    }
}
