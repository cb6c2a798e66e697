/*
 * Draws bottom-placed tabs by rendering an upward tab into a temporary bitmap, flipping it
 * vertically, and copying it to the target. Subclasses can widen the drawn area through the
 * overflow properties.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public abstract class TabGlyphBottomBase : TabGlyphBase {
        public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
            // The bitmap is enlarged by the side and bottom overflows, and the tab is drawn offset
            // by LeftOverflow.
            using (Bitmap bitmap = new Bitmap(bounds.Width + LeftOverflow + RightOverflow, bounds.Height + BottomOverflow)) {
                using (Graphics bitmapGraphics = Graphics.FromImage(bitmap)) {
                    base.Render(control, bitmapGraphics, new Rectangle(new Point(LeftOverflow, 0), bounds.Size), rtlCorrection);
                }
                // Rotate180FlipX amounts to a vertical flip. The tab top ends up at the bottom,
                // and the bottom overflow rows end up at the top.
                bitmap.RotateFlip(RotateFlipType.Rotate180FlipX);
                // For example, bounds (10, 30, 60, 20) with overflows L=2, R=2, B=3 use a 64x23
                // bitmap drawn at (8, 27, 64, 23).
                bounds.X -= LeftOverflow;
                bounds.Width += LeftOverflow + RightOverflow;
                bounds.Y -= BottomOverflow;
                bounds.Height += BottomOverflow;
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
        /// The bounds here are in the temporary bitmap's own coordinates, so no parent conversion
        /// is applied.
        /// </summary>
        protected override void RenderThemed(global::System.Windows.Forms.Control control, IntPtr themeHandle, Graphics g, Rectangle bounds, bool rtlCorrection) {
            UxThemeUtilities.DrawThemeBackground(themeHandle, g, Convert.ToInt32(UxThemePart.TABP_TABITEM), Convert.ToInt32(ThemeState), bounds);
        }

        protected override TabsPlacement Placement {
            get { return TabsPlacement.Bottom; }
        }
    }
}
