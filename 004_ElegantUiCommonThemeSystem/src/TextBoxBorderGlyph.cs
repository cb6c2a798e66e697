/*
 * Draws a text box border with the COMBOBOX style's border part, choosing the state from the
 * control. When no theme exists, it draws a sunken 3D border.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class TextBoxBorderGlyph : Glyph {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "COMBOBOX");
            if (themeHandle != IntPtr.Zero) {
                UxThemeState state = UxThemeState.CBXS_NORMAL;
                // Here Control is this library's control type, not the Windows Forms one. The cast
                // throws InvalidCastException for any other control.
                Control _control = (Control)control;
                // The checks are ordered, so disabled wins over focused and focused wins over
                // hovered. A focused control shows the pressed state, and a control with none of
                // these shows normal.
                if (!_control.Enabled) {
                    state = UxThemeState.CBXS_DISABLED;
                }
                else if (_control.Focused) {
                    state = UxThemeState.CBXS_PRESSED;
                }
                else if (_control.Hovered) {
                    state = UxThemeState.CBXS_HOT;
                }
                UxThemeUtilities.DrawThemeBackground(themeHandle, g, Convert.ToInt32(UxThemePart.CP_BORDER), Convert.ToInt32(state), Control.RectangleToWindowfulParent(control, bounds));
            }
            else {
                // This path shifts by the negative offset first and adds it back afterwards, the
                // reverse of the other glyphs. Changing either sign would move the border.
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                }
                Border3DPainter.Draw(control, g, bounds, Border3DStyle.Sunken);
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                }
            }
        }
    }
}
