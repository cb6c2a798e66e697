/*
 * Paints the background behind a checked image in a popup menu: a MENU theme check-background
 * state when the theme opens, otherwise a light box with a dark outline.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class PopupMenuToggleButtonPressedImageDecorationNormalGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "MENU");

            if (themeHandle != IntPtr.Zero)
            {
                // Draws the popup check background state of the Menu part, with bounds converted
                // to a windowed parent's coordinates.
                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.Menu),
                    Convert.ToInt32(UxThemeState.MenuPopupCheckBackgroundBitmap),
                    Control.RectangleToWindowfulParent(control, bounds));
            }
            else
            {
                this.RenderNonThemed(g, bounds);
            }
        }

        protected virtual void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            g.FillRectangle(SystemBrushes.ControlLightLight, bounds);

            // The outline rectangle is shrunk by one each way because a one-pixel DrawRectangle
            // spans Width + 1 by Height + 1 pixels; a 16x16 box gets a 15x15 outline.
            Rectangle borderS = bounds;
            borderS.Width -= 1;
            borderS.Height -= 1;

            g.DrawRectangle(SystemPens.ControlDark, borderS);
        }
    }
}
