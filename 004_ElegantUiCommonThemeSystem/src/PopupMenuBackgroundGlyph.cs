/*
 * Paints a popup menu's background and border. With a MENU theme handle it draws
 * MP_POPUPBACKGROUND and then MP_POPUPBORDERS over the same mapped rectangle, both with state 0.
 * Without a handle, the virtual RenderNonThemed runs, and UxThemeUtilities.IsThemed chooses
 * between a window-colored fill with a one-pixel ControlDark outline and a Control-colored fill
 * with a raised 3D border from Border3DPainter.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class PopupMenuBackgroundGlyph : Glyph {

        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {

            IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(control, "MENU");
            if (themeHandle != IntPtr.Zero) {

                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.MP_POPUPBACKGROUND),
                    0,
                    Control.RectangleToWindowfulParent(
                        control,
                        bounds
                    )
                );

                // The borders are drawn second so they sit on top of the background part.
                UxThemeUtilities.DrawThemeBackground(
                    themeHandle,
                    g,
                    Convert.ToInt32(UxThemePart.MP_POPUPBORDERS),
                    0,
                    Control.RectangleToWindowfulParent(
                        control,
                        bounds
                    )
                );

            } else {

                RenderNonThemed(control, g, bounds);
            }
        }

        protected virtual void RenderNonThemed(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds) {

            // When Render calls this, no MENU handle was found. IsThemed then picks the flat
            // outlined look or the classic raised look.
            if (UxThemeUtilities.IsThemed()) {

                g.FillRectangle(
                    SystemBrushes.Window,
                    bounds
                );

                Rectangle rectangle = bounds;
                // DrawRectangle includes the right and bottom edges, so shrinking the rectangle by
                // one keeps the outline inside bounds. For example, a 100×50 area at the origin
                // gets its outline on columns 0 and 99 and rows 0 and 49.
                rectangle.Width -= 1;
                rectangle.Height -= 1;

                g.DrawRectangle(
                    SystemPens.ControlDark,
                    rectangle
                );

            } else {

                using (Brush brush = new SolidBrush(SystemColors.Control)) {
                    g.FillRectangle(
                        brush,
                        bounds
                    );
                }

                // The raised border is drawn after the fill so it is not painted over.
                Border3DPainter.Draw(
                    control,
                    g,
                    bounds,
                    Border3DStyle.Raised
                );
            }
        }
    }
}
