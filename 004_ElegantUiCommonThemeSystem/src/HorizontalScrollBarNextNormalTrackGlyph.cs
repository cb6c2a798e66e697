/*
 * Paints the normal right-hand track of a horizontal scroll bar: the SCROLLBAR theme when a handle
 * is available, otherwise a gradient-style fill from RenderNonThemed.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class HorizontalScrollBarNextNormalTrackGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            if (theme != IntPtr.Zero)
            {
                UxThemeUtilities.DrawThemeBackground(theme, g, Convert.ToInt32(UxThemePart.ScrollRightHorizontalTrack), Convert.ToInt32(UxThemeState.Normal), Control.RectangleToWindowfulParent(control, bounds));
            }
            else
            {
                // For right-to-left controls the fallback is shifted by RtlCorrectionOffset, and
                // the shift is undone afterwards so the caller's Graphics transform is left as it
                // was.
                if (control.RightToLeft == RightToLeft.Yes)
                {
                    g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                }
                RenderNonThemed(g, bounds);
                if (control.RightToLeft == RightToLeft.Yes)
                {
                    g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                }
            }
        }

        protected void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            Color fromColor = SystemColors.ControlLight;
            Color toColor = SystemColors.ControlLightLight;
            // The brush from GraphicsUtilities.GetBlendedBrush is disposed when the fill ends, so
            // each call builds a new one.
            using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor))
            {
                g.FillRectangle(brush, bounds);
            }
        }
    }
}
