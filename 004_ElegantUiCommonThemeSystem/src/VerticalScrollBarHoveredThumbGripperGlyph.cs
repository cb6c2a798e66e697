/*
 * Draws the gripper of a vertical scroll bar thumb in the hover state, as the SBP_GRIPPERVERT part
 * of the SCROLLBAR theme at bounds mapped to the windowed parent.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class VerticalScrollBarHoveredThumbGripperGlyph : Glyph {

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {

            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
            // With no SCROLLBAR theme handle nothing is drawn; there is no classic fallback for
            // the gripper.
            if (themeHandle != IntPtr.Zero) {

                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.SBP_GRIPPERVERT),
                    Convert.ToInt32(UxThemeState.SCRBS_HOVER),
                    Control.RectangleToWindowfulParent(
                        control,
                        bounds
                    )
                );
            }
        }
    }
}
