/*
 * Selected top tab glyph. ThemeState reports TIS_SELECTED, and both render paths enlarge bounds
 * before drawing. The height grows by 2 when themed and by 1 when not. When the control overlaps
 * its parent's DisplayRectangle, the tab also widens by 2 pixels on each side.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {

    [Serializable]
    public class TabGlyphTopSelected : TabGlyphTopBase {

        protected override UxThemeState ThemeState {
            get {
                return UxThemeState.TIS_SELECTED;
            }
        }

        /// <summary>
        /// Returns false for a control without a parent. Otherwise it compares the control's Bounds
        /// with the parent's DisplayRectangle, both in the parent's client coordinates.
        /// </summary>
        internal static bool IntersectsWithParentDisplayRectangle(global::System.Windows.Forms.Control control) {
            if (control.Parent != null) {
                Rectangle displayRectangle = control.Parent.DisplayRectangle;
                return control.Bounds.IntersectsWith(displayRectangle);
            } else {
                return false;
            }
        }

        #region Spaces

        #region RenderThemed

        protected override void RenderThemed(global::System.Windows.Forms.Control control, IntPtr themeHandle, Graphics g, Rectangle bounds, bool rtlCorrection) {

            // Example: bounds (10, 0, 60, 20) become (8, 0, 64, 22) when the control overlaps its
            // parent's display area, and (10, 0, 60, 22) when it does not.
            bounds.Height += 2;

            if (IntersectsWithParentDisplayRectangle(control)) {
                bounds.X -= 2;
                bounds.Width += 4;
            }

            base.RenderThemed(control, themeHandle, g, bounds, rtlCorrection);
        }
        #endregion RenderThemed

        #region RenderNonThemed

        protected override void RenderNonThemed(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {

            // The classic path adds one pixel of height rather than two; the widening rule is the
            // same as on the themed path.
            bounds.Height += 1;

            if (IntersectsWithParentDisplayRectangle(control)) {
                bounds.X -= 2;
                bounds.Width += 4;
            }

            // Passes the adjusted bounds and this glyph's Placement to the shared non-themed tab
            // painter.
            TabGlyphBase.PaintNonThemedTab(control, true, g, bounds, rtlCorrection, Placement);
        }
        #endregion RenderNonThemed

        #endregion Spaces

    }
}
