/*
 * Paints the pressed right-hand track of a horizontal scroll bar from the SCROLLBAR theme, or,
 * without a theme handle, with a dark fill from RenderNonThemed.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class HorizontalScrollBarNextPressedTrackGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            if (theme != IntPtr.Zero)
            {
                UxThemeUtilities.DrawThemeBackground(theme, g, Convert.ToInt32(UxThemePart.ScrollRightHorizontalTrack), Convert.ToInt32(UxThemeState.Pressed), Control.RectangleToWindowfulParent(control, bounds));
            }
            else
            {
                // Right-to-left controls get the fallback shifted by RtlCorrectionOffset; the
                // matching negative translation restores the transform, so both steps must stay
                // paired.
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
            // Black and ControlDarkDark give the pressed track a darker fill than the normal
            // track's ControlLight pair.
            Color fromColor = Color.Black;
            Color toColor = SystemColors.ControlDarkDark;
            using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor))
            {
                g.FillRectangle(brush, bounds);
            }
        }
    }
}
