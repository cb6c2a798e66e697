/*
 * Paints a status-bar button group as a flat rectangle in the system control colour with a solid
 * control-dark border drawn by BorderPainter. No theme handle is checked.
 */
#region Using Directives

using System;
using System.Drawing;
using System.Windows.Forms;
using System.Xml.Serialization;

using Elegant.Ui.Commnon.Theme.System;

#endregion Using Directives

namespace Elegant.Ui.RibbonTheme.System
{
	[Serializable]
	public class StatusBarButtonGroupGlyph : Glyph
	{
		#region Methods

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
			// The brush is created on each call and disposed right after the fill.
			using (Brush controlBrush = new SolidBrush(SystemColors.Control)) {
				g.FillRectangle(controlBrush, bounds);
			}
			BorderPainter.Draw(control, g, bounds, SystemColors.ControlDark, ButtonBorderStyle.Solid);
		}

		#endregion Methods
	}
}
