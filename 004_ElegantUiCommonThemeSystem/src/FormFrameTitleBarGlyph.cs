/*
 * Paints a custom form frame's caption area straight onto a device context, using the WINDOW
 * visual-style theme when it opens and otherwise plain GDI drawing in system colors. Render acts
 * only when the control is a FormFrameCaption, since it needs the owning form's maximized state
 * and the frame's border sizes. The Active flag picks active or inactive colors and theme states.
 * The static Border3DFrame check reads the form's window styles and adds sunken edges in both
 * paths, changing how far the unthemed gradient is inset.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class FormFrameTitleBarGlyph : Glyph
    {
        public override void Render(global::System.Windows.Forms.Control control, IntPtr hdc, Rectangle bounds)
        {
            FormFrameCaption titleBar = control as FormFrameCaption;

            // Any other control type is silently skipped, because everything below reads the
            // caption's form frame.
            if (titleBar == null)
            {
                return;
            }

            // Maximized forms get a different theme part, and in the fallback they lose the side
            // inset and the side border lines.
            bool isMaximized = titleBar.FormFrame.Form.WindowState
                               == FormWindowState.Maximized;

            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(
                control,
                "WINDOW");

            if (themeHandle != IntPtr.Zero)
            {
                WinApi.RECT rectS = new WinApi.RECT(bounds);
                // The themed rectangle starts one top-border height above bounds, so the caption
                // art also covers the frame's top border area.
                rectS.top = rectS.top - titleBar.FormFrame.TopBorder.Height;

                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    hdc,
                    Convert.ToInt32(
                        isMaximized 
                        ? UxThemePart.WindowCaptionMaximized 
                        : UxThemePart.WindowCaption),
                    Convert.ToInt32(
                        this.Active 
                        ? UxThemeState.WindowCaptionNormalActive
                        : UxThemeState.WindowCaptionNormalInactive),
                    ref rectS,
                    ref rectS);
            }
            else
            {
                WinApi.RECT rectS = new WinApi.RECT(bounds);
                
                // The whole bounds are first filled with the active or inactive border color; the
                // brush is deleted right after FillRect so no GDI object is left behind.
                IntPtr brush = WinApi.CreateSolidBrush(
                    GdiUtilities.ColorToRgb(
                        Active ? SystemColors.ActiveBorder : SystemColors.InactiveBorder));
                
                WinApi.FillRect(hdc, ref rectS, brush);
                WinApi.DeleteObject(brush);

                // Side border widths come from the frame borders' preferred widths and are zero
                // when maximized, so the gradient spans the full width.
                int leftBorderSize = isMaximized ? 0 : titleBar.FormFrame.LeftBorder.PreferredSize.Width;
                int rightBorderSize = isMaximized ? 0 : titleBar.FormFrame.RightBorder.PreferredSize.Width;

                Rectangle gradientBounds = bounds;
                // The gradient stops one row short of the bottom, leaving that row in the border
                // color filled above.
                gradientBounds.Height -= 1;
                
                // In 3D-frame mode the gradient is inset by the fixed frame border on each side
                // (unless maximized) and shortened by the 3D border height, leaving room for the
                // sunken edge drawn below. Example: bounds 0,0,200x24 with FixedFrameBorderSize
                // width 3 and Border3DSize height 2 gives a gradient at 3,0 of 194x21.
                if (Border3DFrame(titleBar.FormFrame))
                {
                    if (!isMaximized)
                    {
                        gradientBounds.X += SystemInformation.FixedFrameBorderSize.Width;
                        gradientBounds.Width -= 2 * SystemInformation.FixedFrameBorderSize.Width;
                    }

                    gradientBounds.Height -= SystemInformation.Border3DSize.Height;
                }
                else
                {
                    // Otherwise the frame's own border widths are used; with left 4 and right 4, a
                    // 200-wide bounds at X 0 yields a gradient at X 4, width 192.
                    gradientBounds.X += leftBorderSize;
                    gradientBounds.Width -= leftBorderSize + rightBorderSize;
                }

                // The two vertices are the gradient's top-left and bottom-right corners, carrying
                // the caption color and the gradient caption color; GRADIENT_RECT(0, 1) pairs them
                // and GRADIENT_FILL_RECT_H blends from left to right.
                WinApi.TRIVERTEX[] vertex = new WinApi.TRIVERTEX[]
                {
                    new WinApi.TRIVERTEX(
                        gradientBounds.X,
                        gradientBounds.Y,
                        Active ? SystemColors.ActiveCaption : SystemColors.InactiveCaption),
                    new WinApi.TRIVERTEX(
                        gradientBounds.Right,
                        gradientBounds.Bottom,
                        Active ? SystemColors.GradientActiveCaption : SystemColors.GradientInactiveCaption)
                };

                WinApi.GRADIENT_RECT[] gRect = new WinApi.GRADIENT_RECT[]
                {
                    new WinApi.GRADIENT_RECT(0, 1)
                };

                // Ordinary gradient.
                WinApi.GradientFill(hdc, vertex, vertex.Length, 
                    gRect, gRect.Length, WinApi.GRADIENT_FILL_RECT_H);

                // Two vertical lines per side, lighter on the left and darker on the right, each
                // run from bounds.Bottom up to bounds.Top; LineTo leaves out its end point, which
                // is why the target is Top - 1.
                if (!isMaximized)
                {
                    // Draw left border.
                    WinApi.POINT point = new WinApi.POINT();

                    // Selecting the first pen returns the pen the DC held before, kept in oldPen
                    // so it can be put back at the end.
                    IntPtr oldPen = WinApi.SelectObject(
                        hdc,
                        WinApi.CreatePen(
                            WinApi.PS_SOLID,
                            1,
                            GdiUtilities.ColorToRgb(SystemColors.Control)));
                    WinApi.MoveToEx(hdc, bounds.Left, bounds.Bottom, ref point);
                    WinApi.LineTo(hdc, bounds.Left, bounds.Top - 1);
                    // Each later SelectObject swaps in a new pen and returns the one just used,
                    // which DeleteObject frees at once.
                    WinApi.DeleteObject(WinApi.SelectObject(
                        hdc,
                        WinApi.CreatePen(
                            WinApi.PS_SOLID,
                            1,
                            GdiUtilities.ColorToRgb(SystemColors.ControlLightLight))));
                    WinApi.MoveToEx(hdc, bounds.Left + 1, bounds.Bottom, ref point);
                    WinApi.LineTo(hdc, bounds.Left + 1, bounds.Top - 1);

                    // Draw right border.
                    WinApi.DeleteObject(WinApi.SelectObject(
                        hdc,
                        WinApi.CreatePen(
                            WinApi.PS_SOLID,
                            1,
                            GdiUtilities.ColorToRgb(SystemColors.ControlDarkDark))));
                    WinApi.MoveToEx(hdc, bounds.Right - 1, bounds.Bottom, ref point);
                    WinApi.LineTo(hdc, bounds.Right - 1, bounds.Top - 1);
                    WinApi.DeleteObject(WinApi.SelectObject(
                        hdc,
                        WinApi.CreatePen(
                            WinApi.PS_SOLID,
                            1,
                            GdiUtilities.ColorToRgb(SystemColors.ControlDark))));
                    WinApi.MoveToEx(hdc, bounds.Right - 2, bounds.Bottom, ref point);
                    WinApi.LineTo(hdc, bounds.Right - 2, bounds.Top - 1);

                    // Putting oldPen back returns the last, ControlDark pen, which is deleted
                    // here.
                    WinApi.DeleteObject(WinApi.SelectObject(hdc, oldPen));
                }

                // Draw bottom line (sunked effect) in 3D border mode.
                if (Border3DFrame(titleBar.FormFrame))
                {
                    // The sunken strip covers the bottom Border3DSize height of bounds across the
                    // gradient's horizontal extent, the space the gradient was shortened by.
                    rectS.top = rectS.bottom - SystemInformation.Border3DSize.Height;
                    rectS.left = gradientBounds.Left;
                    rectS.right = gradientBounds.Right;

                    WinApi.DrawEdge(hdc, ref rectS, WinApi.EDGE_SUNKEN, WinApi.BF_TOPLEFT | WinApi.BF_BOTTOMRIGHT);
                }
            }

            // Draw fixed frame borders sunked effect in 3D border mode.
            if (Border3DFrame(titleBar.FormFrame))
            {
                // Runs after either path: a sunken edge along the bottom Border3DSize height of
                // bounds, inset by the fixed frame border width on each side.
                WinApi.RECT topRectS = new WinApi.RECT(bounds);
                topRectS.top = topRectS.bottom - SystemInformation.Border3DSize.Height;
                topRectS.left = topRectS.left + SystemInformation.FixedFrameBorderSize.Width;
                topRectS.right = topRectS.right - SystemInformation.FixedFrameBorderSize.Width;
                WinApi.DrawEdge(hdc, ref topRectS, WinApi.EDGE_SUNKEN, WinApi.BF_TOPLEFT | WinApi.BF_BOTTOMRIGHT);
            }
        }

        /// <summary>
        /// True only when the form has a handle, lacks WS_THICKFRAME in its style, and has both
        /// WS_EX_WINDOWEDGE and WS_EX_CLIENTEDGE set; a form without a handle counts as not
        /// 3D-framed. The styles are read afresh on every call, up to three times per unthemed
        /// render.
        /// </summary>
        internal static bool Border3DFrame(FormFrame formFrame)
        {
            if (formFrame.Form.IsHandleCreated
                && (WinApi.GetWindowLong(formFrame.Form.Handle, WinApi.GWL_STYLE) & WinApi.WS_THICKFRAME)
                   != WinApi.WS_THICKFRAME
                && ((WinApi.GetWindowLong(formFrame.Form.Handle, WinApi.GWL_EXSTYLE)
                    & (WinApi.WS_EX_WINDOWEDGE | WinApi.WS_EX_CLIENTEDGE))
                    == (WinApi.WS_EX_WINDOWEDGE | WinApi.WS_EX_CLIENTEDGE)))
            {
                return true;
            }
            else
            {
                return false;
            }
        }

        /// <summary>
        /// Chooses active or inactive colors and theme states; it starts true, so a new glyph draws
        /// as active.
        /// </summary>
        public bool Active
        {
            get
            {
                return _Active;
            }
            set
            {
                _Active = value;
            }
        }
        private bool _Active = true;
    }
}
