/*
 * Draws a push-button background. When a BUTTON theme handle is available it draws the themed
 * push-button part; otherwise it calls a subclass's RenderNonThemed. Subclasses supply only the
 * theme state and the non-themed drawing.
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
	public abstract class ButtonGlyphBase : Glyph
	{
		#region Methods

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
			// Inside a SplitButton with an active theme, nothing is drawn.
			if ((control.Parent is SplitButton) && UxThemeUtilities.IsThemed()) {
				return;
			}
			IntPtr buttonThemeHandle = UxThemeHandleCache.GetThemeHandle(control, "BUTTON");
			if (buttonThemeHandle != IntPtr.Zero) {
				UxThemeUtilities.DrawThemeBackground(buttonThemeHandle, g, Convert.ToInt32(UxThemePart.BP_PUSHBUTTON), Convert.ToInt32(ThemeState), Control.RectangleToWindowfulParent(control, bounds));
			} else {
				if (control.RightToLeft == RightToLeft.Yes) {
					// The shift applies only to the non-themed path and is undone after drawing,
					// so later painting on the same Graphics is not moved.
					g.TranslateTransform(Control.RtlCorrectionOffset, 0);
				}
				RenderNonThemed(g, bounds);
				if (control.RightToLeft == RightToLeft.Yes) {
					g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
				}
			}
		}

		/// <summary>
		/// The default draws nothing, so a subclass that does not override it leaves the area blank
		/// when no theme is available.
		/// </summary>
		protected virtual void RenderNonThemed(Graphics g, Rectangle bounds) {
		}

		#endregion Methods

		#region Properties

		protected abstract Elegant.Ui.UxThemeState ThemeState { get; }

		#endregion Properties
	}
}
