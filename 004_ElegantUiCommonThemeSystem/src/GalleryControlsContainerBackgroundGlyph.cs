/*
 * Paints a container background as a fill in the system control colour, framed by a solid
 * ControlDark border.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class GalleryControlsContainerBackgroundGlyph : Glyph
	{
		#region IGlyph Members

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
		{
			g.FillRectangle(SystemBrushes.Control, bounds);

			// RTL correction
			if (control.RightToLeft == RightToLeft.Yes)
			{
				// Only the border is shifted for right-to-left controls, and the opposite
				// translation afterwards keeps later drawing on g unshifted.
				g.TranslateTransform(Control.RtlCorrectionOffset, 0F);
			}

			ControlPaint.DrawBorder(g, bounds, SystemColors.ControlDark, ButtonBorderStyle.Solid);

			// RTL correction
			if (control.RightToLeft == RightToLeft.Yes)
			{
				g.TranslateTransform(-Control.RtlCorrectionOffset, 0F);
			}
		}

		#endregion
	}
}
