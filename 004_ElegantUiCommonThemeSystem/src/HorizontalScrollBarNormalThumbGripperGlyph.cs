/*
 * Draws the normal-state horizontal scroll-bar gripper with the SCROLLBAR theme's
 * GripperHorizontal part.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class HorizontalScrollBarNormalThumbGripperGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            // When the theme handle is zero nothing is painted, so classic-style scroll bars show
            // no gripper from this glyph.
            if (theme != IntPtr.Zero)
            {
                UxThemeUtilities.DrawThemeBackground(theme, g, Convert.ToInt32(UxThemePart.GripperHorizontal), Convert.ToInt32(UxThemeState.Normal), Control.RectangleToWindowfulParent(control, bounds));
            }
        }
    }
}
