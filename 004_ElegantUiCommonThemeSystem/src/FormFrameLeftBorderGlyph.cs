/*
 * Paints the left edge of a form frame straight onto a device context, and draws only when the
 * control is a FormFrameLeftBorder. With a WINDOW theme handle it draws the WP_FRAMELEFT part in
 * the active or inactive state, trimmed to the side strip. Without a theme it fills the area with
 * the system border color and draws a classic two-pixel edge with GDI pens. On either path it then
 * adds a sunken edge when FormFrameTitleBarGlyph.Border3DFrame reports a 3D frame.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class FormFrameLeftBorderGlyph : Glyph {

        #region Active

        /// <summary>
        /// Chooses between the active and inactive frame state or border color. It defaults to
        /// true, so a new glyph draws as active.
        /// </summary>
        private bool _Active = true;
        public bool Active {
            get {
                return _Active;
            }
            set {
                _Active = value;
            }
        }
        #endregion Active

        public override void Render(global::System.Windows.Forms.Control control, IntPtr hdc, Rectangle bounds) {

            FormFrameLeftBorder formFrameLeftBorder = control as FormFrameLeftBorder;
            // The bottom border and caption sizes are read through the FormFrameLeftBorder, so any
            // other control draws nothing.
            if (formFrameLeftBorder == null) {
                return;
            }

            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "WINDOW");
            if (themeHandle != IntPtr.Zero) {

                WinApi.RECT frameBounds = new WinApi.RECT(bounds);
                // Stops the part where the bottom border begins. For example, bounds 300 pixels
                // tall with a 4-pixel bottom border give a bottom of 296.
                frameBounds.bottom -= formFrameLeftBorder.FormFrame.BottomBorder.Height;
                // When the caption is not in the non-client area, the strip also starts below it.
                // For example, a top of 0 becomes 30 for a 30-pixel caption.
                if (!formFrameLeftBorder.FormFrame.Caption.IncludeInNonClientArea) {
                    frameBounds.top += formFrameLeftBorder.FormFrame.Caption.Height;
                }

                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    hdc,
                    Convert.ToInt32(UxThemePart.WP_FRAMELEFT),
                    Convert.ToInt32(Active ? UxThemeState.FS_ACTIVE : UxThemeState.FS_INACTIVE),
                    ref frameBounds,
                    ref frameBounds
                );

            } else {

                WinApi.RECT rectangle = new WinApi.RECT(bounds);

                // The brush is deleted right after the fill, so no GDI brush outlives the call.
                IntPtr hbrush = WinApi.CreateSolidBrush(GdiUtilities.ColorToRgb(Active ? SystemColors.ActiveBorder : SystemColors.InactiveBorder));
                WinApi.FillRect(hdc, ref rectangle, hbrush);
                WinApi.DeleteObject(hbrush);

                WinApi.POINT previousPosition = new WinApi.POINT();

                // The first pen is selected, and the pen it replaces is kept in hOldPen so it can
                // be put back at the end.
                IntPtr hOldPen = WinApi.SelectObject(hdc, WinApi.CreatePen(WinApi.PS_SOLID, 0, GdiUtilities.ColorToRgb(SystemColors.Control)));

                // Draws the outer column in the Control color, from two pixels above the bottom up
                // to the top row. LineTo leaves out its end point, so ending at Top - 1 still
                // covers Top.
                WinApi.MoveToEx(hdc, bounds.Left, bounds.Bottom - 2, ref previousPosition);
                WinApi.LineTo(hdc, bounds.Left, bounds.Top - 1);
                // Each pen switch selects a new pen and deletes the one SelectObject hands back,
                // which is the pen used for the line just drawn.
                WinApi.DeleteObject(WinApi.SelectObject(hdc, WinApi.CreatePen(WinApi.PS_SOLID, 0, GdiUtilities.ColorToRgb(SystemColors.ControlLightLight))));

                // Draws the inner column one pixel to the right in ControlLightLight, stopping one
                // pixel higher than the outer column.
                WinApi.MoveToEx(hdc, bounds.Left + 1, bounds.Bottom - 3, ref previousPosition);
                WinApi.LineTo(hdc, bounds.Left + 1, bounds.Top - 1);
                WinApi.DeleteObject(WinApi.SelectObject(hdc, WinApi.CreatePen(WinApi.PS_SOLID, 0, GdiUtilities.ColorToRgb(SystemColors.ControlDarkDark))));

                // Draws the bottom row across the full width in ControlDarkDark, then the row
                // above it in ControlDark.
                WinApi.MoveToEx(hdc, bounds.Left, bounds.Bottom - 1, ref previousPosition);
                WinApi.LineTo(hdc, bounds.Right, bounds.Bottom - 1);
                WinApi.DeleteObject(WinApi.SelectObject(hdc, WinApi.CreatePen(WinApi.PS_SOLID, 0, GdiUtilities.ColorToRgb(SystemColors.ControlDark))));

                WinApi.MoveToEx(hdc, bounds.Left + 1, bounds.Bottom - 2, ref previousPosition);
                WinApi.LineTo(hdc, bounds.Right, bounds.Bottom - 2);

                // Restores the original pen and deletes the last pen that was created.
                WinApi.DeleteObject(WinApi.SelectObject(hdc, hOldPen));

            }

            if (FormFrameTitleBarGlyph.Border3DFrame(formFrameLeftBorder.FormFrame)) {
                WinApi.RECT rectangle = new WinApi.RECT(bounds);
                // The edge covers only the rightmost Border3DSize.Width columns and stops
                // FixedFrameBorderSize.Height above the bottom.
                rectangle.left = rectangle.right - SystemInformation.Border3DSize.Width;
                rectangle.bottom -= SystemInformation.FixedFrameBorderSize.Height;
                WinApi.DrawEdge(hdc, ref rectangle, WinApi.EDGE_SUNKEN, 9 /*BF_LEFT | BF_BOTTOM*/);
            }
        }
    }
}
