/*
 * Paints a drop-down list area. With a MENU theme handle it layers the drop-down item part and
 * then the chevron part, both in state 0. Otherwise it fills the area with the window colour and
 * outlines it.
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
	public class ComboBoxDropDownListGlyph : Glyph
	{
		#region Methods

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
			IntPtr menuThemeHandle = UxThemeHandleCache.GetThemeHandle(control, "MENU");
			if (menuThemeHandle != IntPtr.Zero) {
				UxThemeUtilities.DrawThemeBackground(menuThemeHandle, g, Convert.ToInt32(UxThemePart.MP_DROPDOWNITEM), 0, Control.RectangleToWindowfulParent(control, bounds));
				// The chevron is drawn second so that it sits above the item background.
				UxThemeUtilities.DrawThemeBackground(menuThemeHandle, g, Convert.ToInt32(UxThemePart.MP_CHEVRON), 0, Control.RectangleToWindowfulParent(control, bounds));
			} else {
				RenderNonThemed(control, g, bounds);
			}
		}

		protected virtual void RenderNonThemed(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds) {
			g.FillRectangle(SystemBrushes.Window, bounds);
			Rectangle rect = bounds;
			// DrawRectangle's outline reaches one pixel past the width and height. Shrinking by
			// one keeps it inside: for a 100x20 bounds the border covers pixels 0..99 and 0..19.
			rect.Width -= 1;
			rect.Height -= 1;
			g.DrawRectangle(SystemPens.ControlDark, rect);
		}

		#endregion Methods
	}
}
