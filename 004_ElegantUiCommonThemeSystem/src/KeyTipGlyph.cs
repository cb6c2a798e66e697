/*
 * Paints a key tip background: the standard tooltip visual style when a TOOLTIP theme opens,
 * otherwise an info-colored box with a dark outline.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class KeyTipGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "TOOLTIP");

            if (themeHandle != IntPtr.Zero)
            {
                // Bounds go to the theme call as given, without a windowed-parent conversion.
                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.StandardTooltip),
                    Convert.ToInt32(UxThemeState.StandardTooltipNormal),
                    bounds);
            }
            else
            {
                this.RenderNonThemed(g, bounds);
            }
        }

        protected void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            g.FillRectangle(SystemBrushes.Info, bounds);

            // The outline is one pixel smaller each way because DrawRectangle with a one-pixel pen
            // covers Width + 1 by Height + 1 pixels; a 40x20 box gets a 39x19 outline ending on
            // its last row and column.
            Rectangle borderS = bounds;
            borderS.Width -= 1;
            borderS.Height -= 1;

            g.DrawRectangle(SystemPens.ControlDark, borderS);
        }
    }
}
