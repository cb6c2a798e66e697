/*
 * Paints the pressed thumb of a horizontal scroll bar from the SCROLLBAR theme's Thumb part,
 * falling back to a ControlPaint button face when no theme handle is returned.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class HorizontalScrollBarPressedThumbGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            if (theme != IntPtr.Zero)
            {
                UxThemeUtilities.DrawThemeBackground(theme, g, Convert.ToInt32(UxThemePart.Thumb), Convert.ToInt32(UxThemeState.Pressed), Control.RectangleToWindowfulParent(control, bounds));
            }
            else
            {
                // This branch applies no right-to-left shift, unlike the track glyphs.
                RenderNonThemed(g, bounds);
            }
        }

        protected void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            // ButtonState.Normal gives the raised classic button look.
            ControlPaint.DrawButton(g, bounds, global::System.Windows.Forms.ButtonState.Normal);
        }
    }
}
