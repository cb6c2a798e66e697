/*
 * Paints the bottom edge of a form frame into a device context. When the WINDOW visual style is
 * available, it draws the frame-bottom part widened by the frame's left and right border widths.
 * Otherwise it fills the bounds with a border color, draws two dark lines along the bottom, and
 * adds a sunken strip for 3D frames. Active chooses between the active and inactive look in both
 * paths.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class FormFrameBottomBorderGlyph : Glyph {
        private bool _Active = true;

        public override void Render(global::System.Windows.Forms.Control control, IntPtr hdc, Rectangle bounds) {
            // Only a FormFrameBottomBorder is drawn, because the side border widths come from its
            // FormFrame. Any other control, or null, leaves the area untouched.
            FormFrameBottomBorder bottomBorder = control as FormFrameBottomBorder;
            if (bottomBorder == null) {
                return;
            }
            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "WINDOW");
            if (themeHandle != IntPtr.Zero) {
                WinApi.RECT rectangle = new WinApi.RECT(bounds);
                rectangle.left -= bottomBorder.FormFrame.LeftBorder.Width;
                rectangle.right += bottomBorder.FormFrame.RightBorder.Width;
                UxThemeUtilities.DrawThemeBackground(themeHandle, hdc, Convert.ToInt32(UxThemePart.WP_FRAMEBOTTOM), Convert.ToInt32(Active ? UxThemeState.FS_ACTIVE : UxThemeState.FS_INACTIVE), ref rectangle, ref rectangle);
            }
            else {
                WinApi.RECT rectangle = new WinApi.RECT(bounds);
                // The GDI brush is created on each call and deleted right after the fill.
                IntPtr hbrush = WinApi.CreateSolidBrush(GdiUtilities.ColorToRgb(Active ? SystemColors.ActiveBorder : SystemColors.InactiveBorder));
                WinApi.FillRect(hdc, ref rectangle, hbrush);
                WinApi.DeleteObject(hbrush);
                WinApi.POINT point = new WinApi.POINT();
                // The DC's original pen is kept in oldPen and selected back at the end. Each pen
                // created here is deleted once another pen replaces it, so the DC ends with its
                // original pen.
                IntPtr oldPen = WinApi.SelectObject(hdc, WinApi.CreatePen(WinApi.PS_SOLID, 0, GdiUtilities.ColorToRgb(SystemColors.ControlDarkDark)));
                // The bottom row is drawn in ControlDarkDark and the row above it in ControlDark.
                WinApi.MoveToEx(hdc, bounds.Left, bounds.Bottom - 1, ref point);
                WinApi.LineTo(hdc, bounds.Right, bounds.Bottom - 1);
                WinApi.DeleteObject(WinApi.SelectObject(hdc, WinApi.CreatePen(WinApi.PS_SOLID, 0, GdiUtilities.ColorToRgb(SystemColors.ControlDark))));
                WinApi.MoveToEx(hdc, bounds.Left, bounds.Bottom - 2, ref point);
                WinApi.LineTo(hdc, bounds.Right, bounds.Bottom - 2);
                WinApi.DeleteObject(WinApi.SelectObject(hdc, oldPen));
                if (FormFrameTitleBarGlyph.Border3DFrame(bottomBorder.FormFrame)) {
                    // For 3D frames, a one-border-high strip at the top is extended sideways by
                    // the border width and gets a sunken edge.
                    rectangle.bottom = rectangle.top + SystemInformation.Border3DSize.Height;
                    rectangle.left -= SystemInformation.Border3DSize.Width;
                    rectangle.right += SystemInformation.Border3DSize.Width;
                    WinApi.DrawEdge(hdc, ref rectangle, WinApi.EDGE_SUNKEN, 13);
                }
            }
        }

        public bool Active {
            get { return _Active; }
            set { _Active = value; }
        }
    }
}
