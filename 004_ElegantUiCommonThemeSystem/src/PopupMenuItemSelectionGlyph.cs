/*
 * Paints the highlight behind a selected popup menu item: the MENU theme's checked selection glyph
 * when the theme opens, otherwise a fill in the system menu highlight color.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class PopupMenuItemSelectionGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "MENU");

            if (themeHandle != IntPtr.Zero)
            {
                // Bounds are mapped into a windowed parent's coordinates before the theme draws
                // the checked selection state.
                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.MenuItemSelectionGlyph),
                    Convert.ToInt32(UxThemeState.MenuItemSelectionGlyphChecked),
                    Control.RectangleToWindowfulParent(control, bounds));
            }
            else
            {
                // For right-to-left controls the fallback is drawn with the Graphics shifted by
                // RtlCorrectionOffset, and the shift is reversed after drawing.
                if (control.RightToLeft == RightToLeft.Yes)
                {
                    g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                }

                this.RenderNonThemed(g, bounds);
                
                if (control.RightToLeft == RightToLeft.Yes)
                {
                    g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                }
            }
        }

        /// <summary>
        /// Virtual so a subclass can change the unthemed highlight; by default bounds are filled
        /// with the menu highlight color.
        /// </summary>
        protected virtual void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            g.FillRectangle(SystemBrushes.MenuHighlight, bounds);
        }
    }
}
