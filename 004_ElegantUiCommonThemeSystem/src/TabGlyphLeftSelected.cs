/*
 * Paints a selected tab placed on the left, enlarging the tab's bounds before handing off to the
 * shared tab drawing in both the themed and unthemed paths. When the control intersects its
 * parent's display rectangle, the tab is widened by 2 on each side. The overflow properties report
 * how far the drawing may reach past the given bounds.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class TabGlyphLeftSelected : TabGlyphLeftBase
    {
        protected override UxThemeState ThemeState
        {
            get
            {
                return UxThemeState.TabGlyphLeftSelectedSelected;
            }
        }

        protected override void RenderThemed(
            global::System.Windows.Forms.Control control, IntPtr themeHandle,
            Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            // forceSides is set only when the control has a parent and its bounds overlap that
            // parent's display rectangle.
            bool forceSides = false;

            if (control.Parent != null)
            {
                Rectangle parentDisplayRectangle = control.Parent.DisplayRectangle;
                forceSides = control.Bounds.IntersectsWith(parentDisplayRectangle);
            }

            // Example: bounds 10,0,60x20 become 10,0,60x22, and with forceSides 8,0,64x22.
            bounds.Height += 2;

            if (forceSides)
            {
                bounds.X -= 2;
                bounds.Width += 4;
            }

            base.RenderThemed(control, themeHandle, g, bounds, rtlCorrection);
        }

        /// <summary>
        /// Each overflow is 2, matching the 2 pixels the themed bounds may grow below and on each
        /// side.
        /// </summary>
        protected override int BottomOverflow
        {
            get
            {
                return 2;
            }
        }

        protected override int LeftOverflow
        {
            get
            {
                return 2;
            }
        }

        protected override int RightOverflow
        {
            get
            {
                return 2;
            }
        }

        protected override void RenderNonThemed(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
        {
            // The unthemed tab grows by only 1 in height but still by 2 on each side when the
            // control meets its parent's display rectangle.
            bounds.Height += 1;

            if (TabGlyphTopSelected.IntersectsWithParentDisplayRectangle(control))
            {
                bounds.X -= 2;
                bounds.Width += 4;
            }

            TabGlyphBase.PaintNonThemedTab(control, true, g, bounds, rtlCorrection, this.Placement);
        }
    }
}
