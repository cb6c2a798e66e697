/*
 * Draws a check-box glyph through the check-box part of the BUTTON theme when a theme handle
 * exists, and otherwise through a subclass's RenderNonThemed. Subclasses provide only the theme
 * state and the fallback drawing.
 */
#region Using Directives

using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public abstract class CheckBoxGlyphBase : Glyph
	{
		#region Methods

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
			IntPtr buttonThemeHandle = UxThemeHandleCache.GetThemeHandle(control, "BUTTON");
			if (buttonThemeHandle != IntPtr.Zero) {
				// The correction follows the control's own RightToLeft, not the rtlCorrection argument.
				UxThemeUtilities.DrawThemeBackground(control, buttonThemeHandle, g, Convert.ToInt32(UxThemePart.BP_CHECKBOX), Convert.ToInt32(ThemeState), bounds, control.RightToLeft == RightToLeft.Yes);
			} else {
				RenderNonThemed(g, bounds);
			}
		}

		/// <summary>
		/// The default draws nothing, so a subclass that does not override it leaves the area empty
		/// without a theme.
		/// </summary>
		protected virtual void RenderNonThemed(Graphics g, Rectangle bounds) {
		}

		#endregion Methods

		#region Properties

		protected abstract Elegant.Ui.UxThemeState ThemeState { get; }

		#endregion Properties
	}
}
