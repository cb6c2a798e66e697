/*
 * Draws a vertical scroll bar's previous (up-arrow) button. With a SCROLLBAR theme handle it draws
 * the theme's arrow-button part in the subclass's theme state; otherwise it draws a classic up
 * scroll button in the subclass's button state.
 */
#region Using Directives

using System;
using System.Drawing;
using System.Windows.Forms;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	using ButtonState = global::System.Windows.Forms.ButtonState;
	[Serializable]
	public abstract class VerticalScrollBarPreviousButtonBaseGlyph : Glyph
	{
		#region Methods

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
			IntPtr scrollBarThemeHandle = UxThemeHandleCache.GetThemeHandle(control, "SCROLLBAR");
			if (scrollBarThemeHandle != IntPtr.Zero) {
				UxThemeUtilities.DrawThemeBackground(scrollBarThemeHandle, g, Convert.ToInt32(UxThemePart.SBP_ARROWBTN), Convert.ToInt32(ThemeState), Control.RectangleToWindowfulParent(control, bounds));
			} else {
				// Only the classic path is shifted for right-to-left, and the shift is reversed
				// afterwards so the caller's transform is kept.
				if (control.RightToLeft == RightToLeft.Yes) {
					g.TranslateTransform(Control.RtlCorrectionOffset, 0);
				}
				ControlPaint.DrawScrollButton(g, bounds, ScrollButton.Up, ButtonState);
				if (control.RightToLeft == RightToLeft.Yes) {
					g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
				}
			}
		}

		#endregion Methods

		#region Properties

		protected abstract Elegant.Ui.UxThemeState ThemeState { get; }

		/// <summary>
		/// Read only by the non-themed branch.
		/// </summary>
		protected abstract ButtonState ButtonState { get; }

		#endregion Properties
	}
}
