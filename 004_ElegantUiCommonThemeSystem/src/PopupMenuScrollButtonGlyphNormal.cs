/*
 * Paints a popup menu scroll button in its normal state on a light background: the BUTTON theme's
 * normal push button when the theme opens, otherwise a WinForms push button.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class PopupMenuScrollButtonGlyphNormal : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            // The fill comes before both paths, so any transparent parts of the themed button art
            // show this lightest control color.
            g.FillRectangle(SystemBrushes.ControlLightLight, bounds);

            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "BUTTON");

            if (themeHandle != IntPtr.Zero)
            {
                // Bounds are converted to a windowed parent's coordinates for the theme call only.
                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.Button),
                    Convert.ToInt32(UxThemeState.ButtonNormal),
                    Control.RectangleToWindowfulParent(control, bounds));
            }
            else
            {
                this.RenderNonThemed(control, g, bounds);
            }
        }

        /// <summary>
        /// Takes the control as well as bounds so an override can use it; the default draws a
        /// Normal push button filling bounds.
        /// </summary>
        protected virtual void RenderNonThemed(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds)
        {
            ButtonRenderer.DrawButton(g, bounds, PushButtonState.Normal);
        }
    }
}
