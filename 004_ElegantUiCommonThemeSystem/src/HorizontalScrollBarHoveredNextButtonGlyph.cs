/*
 * Draws the hovered next button of a horizontal scroll bar. With a SCROLLBAR theme handle it draws
 * the theme's hot right arrow; otherwise it draws a classic right scroll button in the normal
 * state.
 */
#region Using Directives

using System;
using System.Drawing;
using System.Windows.Forms;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class HorizontalScrollBarHoveredNextButtonGlyph : Glyph
	{
		#region Methods

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
			IntPtr scrollBarThemeHandle = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
			if (scrollBarThemeHandle != IntPtr.Zero) {
				UxThemeUtilities.DrawThemeBackground(scrollBarThemeHandle, g, Convert.ToInt32(UxThemePart.SBP_ARROWBTN), Convert.ToInt32(UxThemeState.ABHOT_RIGHTHOT), Control.RectangleToWindowfulParent(control, bounds));
			} else {
				// Only the non-themed path is shifted for right-to-left. The shift is reversed
				// after drawing so the Graphics transform is left as it was.
				if (control.RightToLeft == RightToLeft.Yes) {
					g.TranslateTransform(Control.RtlCorrectionOffset, 0);
				}
				RenderNonThemed(g, bounds);
				if (control.RightToLeft == RightToLeft.Yes) {
					g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
				}
			}
		}

		protected void RenderNonThemed(Graphics g, Rectangle bounds) {
			ControlPaint.DrawScrollButton(g, bounds, ScrollButton.Right, global::System.Windows.Forms.ButtonState.Normal);
		}

		#endregion Methods
	}
}
