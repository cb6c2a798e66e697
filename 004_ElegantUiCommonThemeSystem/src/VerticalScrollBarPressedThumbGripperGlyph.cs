using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    /// <summary>
    /// System theme vertical scroll bar pressed thumb gripper glyph.  
    /// </summary>
    [Serializable]
    public class VerticalScrollBarPressedThumbGripperGlyph : Glyph
    {
        /// <summary>
        /// Renders glyph to graphics.
        /// </summary>
        /// <param name="control">Parent control.</param>
        /// <param name="g">Target graphics.</param>
        /// <param name="bounds">Target graphics bounds.</param>
        /// <param name="rtlCorrection">Indicates helper method to be used (indicates if Control.Right values will be
        /// true for Right-To-Left (RTL)).</param>
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            // Themed only: with no SCROLLBAR theme data, nothing is drawn for the gripper.
            IntPtr theme = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            if (theme != IntPtr.Zero)
                UxThemeUtilities.DrawThemeBackground(theme, g,
                  Convert.ToInt32(UxThemePart.SBP_GRIPPERVERT),
                  Convert.ToInt32(UxThemeState.SCRBS_PRESSED),
                  Control.RectangleToWindowfulParent(control, bounds));
        }
    }
}
