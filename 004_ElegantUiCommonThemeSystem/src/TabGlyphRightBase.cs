/*
 * Draws right-placed tabs by rendering an upright tab with swapped width and height into a bitmap,
 * rotating it 90 degrees clockwise, and copying it out. The overflow properties enlarge the drawn
 * area.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public abstract class TabGlyphRightBase : TabGlyphBase {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            // Before rotation, the bitmap is as wide as the target is high, plus the left and
            // right overflows, and as high as the target is wide, plus the bottom overflow.
            using (Bitmap bitmap = new Bitmap(bounds.Height + LeftOverflow + RightOverflow, bounds.Width + BottomOverflow)) {
                using (Graphics bitmapGraphics = Graphics.FromImage(bitmap)) {
                    base.Render(control, bitmapGraphics, new Rectangle(LeftOverflow, 0, bounds.Height, bounds.Width), rtlCorrection);
                }
                // A clockwise turn puts the tab top on the right, the left overflow at the top,
                // and the bottom overflow on the left.
                bitmap.RotateFlip(RotateFlipType.Rotate90FlipNone);
                // For example, bounds (100, 10, 20, 60) with L=1, R=1, B=2 use a 62x22 bitmap,
                // which becomes 22x62 and is drawn at (98, 9, 22, 62).
                bounds.X -= BottomOverflow;
                bounds.Width += BottomOverflow;
                bounds.Y -= LeftOverflow;
                bounds.Height += LeftOverflow + RightOverflow;
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(Control.RtlCorrectionOffset, 0);
                }
                g.DrawImageUnscaledAndClipped(bitmap, bounds);
                if (control.RightToLeft == RightToLeft.Yes) {
                    g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
                }
            }               
        }

        protected virtual int BottomOverflow { get { return 0; } }

        protected virtual int LeftOverflow { get { return 0; } }

        protected virtual int RightOverflow { get { return 0; } }

        /// <summary>
        /// The bounds are local to the temporary bitmap, so they are not converted to parent
        /// coordinates.
        /// </summary>
        protected override void RenderThemed(global::System.Windows.Forms.Control control, IntPtr themeHandle, Graphics g, Rectangle bounds, bool rtlCorrection) {
            UxThemeUtilities.DrawThemeBackground(themeHandle, g, Convert.ToInt32(UxThemePart.TABP_TABITEM), Convert.ToInt32(ThemeState), bounds);
        }

        protected override TabsPlacement Placement { get { return TabsPlacement.Right; } }
    }
}
