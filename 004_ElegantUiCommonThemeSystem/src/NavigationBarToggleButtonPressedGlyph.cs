/*
 * Paints the pressed navigation-bar toggle button as a highlighted menu item: the MENU theme's
 * PopupItem part in its MBItemHot state, or a flat MenuHighlight fill without a theme.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class NavigationBarToggleButtonPressedGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "MENU");
            if (theme != IntPtr.Zero)
            {
                UxThemeUtilities.DrawThemeBackground(theme, g, Convert.ToInt32(UxThemePart.PopupItem), Convert.ToInt32(UxThemeState.MBItemHot), Control.RectangleToWindowfulParent(control, bounds));
            }
            else
            {
                RenderNonThemed(g, bounds);
            }
        }

        /// <summary>
        /// Virtual, so subclasses can replace the fallback; the themed branch does not go through
        /// it.
        /// </summary>
        protected virtual void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            g.FillRectangle(SystemBrushes.MenuHighlight, bounds);
        }
    }
}
