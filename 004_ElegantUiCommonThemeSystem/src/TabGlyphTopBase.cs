/*
 * Draws a top-placed tab by passing the base renderer a rectangle at the origin with the bounds'
 * size, so bounds.Location is not applied here. The call is wrapped in a right-to-left shift.
 */
#region Using Directives

using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public abstract class TabGlyphTopBase : TabGlyphBase
	{
		#region Methods

		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection) {
			if (control.RightToLeft == RightToLeft.Yes) {
				g.TranslateTransform(Control.RtlCorrectionOffset, 0);
			}
			base.Render(control, g, new Rectangle(Point.Empty, bounds.Size), rtlCorrection);
			// The shift is undone afterwards so the Graphics transform is unchanged.
			if (control.RightToLeft == RightToLeft.Yes) {
				g.TranslateTransform(-Control.RtlCorrectionOffset, 0);
			}
		}

		#endregion Methods

		#region Properties

		protected override TabsPlacement Placement {
			get {
				return TabsPlacement.Top;
			}
		}

		#endregion Properties
	}
}
