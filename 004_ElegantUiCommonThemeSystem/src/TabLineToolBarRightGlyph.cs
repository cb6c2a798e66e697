/*
 * Fills the given bounds with the system control colour and draws nothing else, whatever control
 * or rtlCorrection value is passed.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class TabLineToolBarRightGlyph : Glyph
	{
		#region IGlyph Members

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
		{
			g.FillRectangle(SystemBrushes.Control, bounds);
		}

		#endregion
	}
}
