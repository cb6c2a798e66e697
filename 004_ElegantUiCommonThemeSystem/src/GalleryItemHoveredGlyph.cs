/*
 * Paints a hovered gallery item as a hot toolbar button when a TOOLBAR theme opens, and as a
 * raised WinForms button otherwise.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class GalleryItemHoveredGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "TOOLBAR");

            if (themeHandle != IntPtr.Zero)
            {
                // Themed drawing gets bounds converted into the coordinates of a windowed parent;
                // the fallback uses bounds as given.
                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.ToolbarButton),
                    Convert.ToInt32(UxThemeState.ToolbarButtonHot),
                    Control.RectangleToWindowfulParent(control, bounds));
            }
            else
            {
                // For right-to-left controls the Graphics is shifted by RtlCorrectionOffset before
                // the fallback draws and shifted back by the same amount afterwards, so the
                // caller's transform is left unchanged.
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
        /// Draws a ControlPaint button in the Normal state filling bounds.
        /// </summary>
        protected void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            ControlPaint.DrawButton(
                g,
                bounds,
                global::System.Windows.Forms.ButtonState.Normal);
        }
    }
}
