/*
 * Draws the hovered scroll button of a popup menu on top of a fill in the lightest control colour.
 * With a BUTTON theme handle it draws the theme's hot push button; otherwise it draws a
 * ButtonRenderer button in the pressed state.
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
	public class PopupMenuScrollButtonGlyphHovered : Glyph
	{
		#region Methods

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
			// The fill comes before both branches, so it shows through any transparent parts of
			// the button drawn on top.
			g.FillRectangle(SystemBrushes.ControlLightLight, bounds);
			IntPtr buttonThemeHandle = UxThemeHandleCache.GetThemeHandle(control, "BUTTON");
			if (buttonThemeHandle != IntPtr.Zero) {
				UxThemeUtilities.DrawThemeBackground(buttonThemeHandle, g, Convert.ToInt32(UxThemePart.BP_PUSHBUTTON), Convert.ToInt32(UxThemeState.PBS_HOT), Control.RectangleToWindowfulParent(control, bounds));
			} else {
				RenderNonThemed(control, g, bounds);
			}
		}

		protected virtual void RenderNonThemed(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds) {
			ButtonRenderer.DrawButton(g, bounds, PushButtonState.Pressed);
		}

		#endregion Methods
	}
}
