/*
 * Paints the filled value part of a status-bar progress bar. With a PROGRESS theme handle it draws
 * the theme's chunk part in state 0; otherwise it draws a solid fill in the system highlight
 * colour.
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
	public class StatusBarProgressBarValuePartGlyph : Glyph
	{
		#region Methods

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
			IntPtr progressThemeHandle = UxThemeHandleCache.GetThemeHandle(control, "PROGRESS");
			if (progressThemeHandle != IntPtr.Zero) {
				UxThemeUtilities.DrawThemeBackground(progressThemeHandle, g, Convert.ToInt32(UxThemePart.PP_CHUNK), 0, Control.RectangleToWindowfulParent(control, bounds));
			} else {
				RenderNonThemed(g, bounds);
			}
		}

		private void RenderNonThemed(Graphics g, Rectangle bounds) {
			// The fallback fills the whole rectangle in one colour, with no chunk gaps.
			g.FillRectangle(SystemBrushes.Highlight, bounds);
		}

		#endregion Methods
	}
}
