/*
 * Draws a left-placed tab by rendering it as a right-placed tab into an offscreen bitmap with
 * width and height swapped, then rotating and flipping the bitmap into the bounds. Subclasses
 * supply the theme state and may add overflow margins.
 */
#region Using Directives

using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public abstract class TabGlyphLeftBase : TabGlyphBase
	{
		#region Methods

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
			// The bitmap is bounds.Height plus the left and right overflows wide, and bounds.Width
			// plus the bottom overflow tall. The tab is drawn at x = LeftOverflow so the margins
			// surround it.
			using (Bitmap bitmap = new Bitmap(bounds.Height + this.LeftOverflow + this.RightOverflow, bounds.Width + this.BottomOverflow)) {
				using (Graphics tmpGraphics = Graphics.FromImage(bitmap)) {
					base.Render(control, tmpGraphics, new Rectangle(this.LeftOverflow, 0, bounds.Height, bounds.Width), rtlCorrection);
				}
				// After the rotation, bounds grows and moves up to match the bitmap. For example,
				// 30x80 at Y 10 with overflows 2, 2 and 3 becomes 33x84 at Y 8.
				bitmap.RotateFlip(RotateFlipType.Rotate90FlipX);
				bounds.Width += this.BottomOverflow;
				bounds.Y -= this.LeftOverflow;
				bounds.Height += this.LeftOverflow + this.RightOverflow;
				if (control.RightToLeft == RightToLeft.Yes) {
					g.TranslateTransform(Control.RtlCorrectionOffset, 0);
				}
				g.DrawImageUnscaledAndClipped(bitmap, bounds);
				if (control.RightToLeft == RightToLeft.Yes) {
					g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
				}
			}
		}

		protected override void RenderThemed(global::System.Windows.Forms.Control control, IntPtr themeHandle, Graphics g, Rectangle bounds, bool rtlCorrection) {
			UxThemeUtilities.DrawThemeBackground(themeHandle, g, Convert.ToInt32(UxThemePart.TABP_TABITEM), Convert.ToInt32(this.ThemeState), bounds);
		}

		#endregion Methods

		#region Properties

		protected virtual int BottomOverflow {
			get {
				return 0;
			}
		}

		protected virtual int LeftOverflow {
			get {
				return 0;
			}
		}

		protected virtual int RightOverflow {
			get {
				return 0;
			}
		}

		protected override TabsPlacement Placement {
			get {
				return TabsPlacement.Right;
			}
		}

		#endregion Properties
	}
}
