/*
 * Draws the hovered horizontal scroll-bar gripper through the SCROLLBAR visual-style theme, using
 * the GripperHorizontal part in the ThumbHot state.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class HorizontalScrollBarHoveredThumbGripperGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            // With no theme handle the method draws nothing; there is no classic-style fallback.
            if (theme != IntPtr.Zero)
            {
                UxThemeUtilities.DrawThemeBackground(theme, g, Convert.ToInt32(UxThemePart.GripperHorizontal), Convert.ToInt32(UxThemeState.ThumbHot), Control.RectangleToWindowfulParent(control, bounds));
            }
        }
    }
}
