/*
 * Supplies the pressed theme state for a vertical scroll bar's previous track. Without a theme the
 * track is filled with a GraphicsUtilities blended brush running from black to the darkest control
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
	public class VerticalScrollBarPreviousPressedTrackGlyph : VerticalScrollBarPreviousTrackBaseGlyph
	{
		#region Methods

		protected override void RenderNonThemed(Graphics g, Rectangle bounds) {
			Color fromColor = Color.Black;
			Color toColor = SystemColors.ControlDarkDark;
			// The brush is created on each call and disposed once the rectangle is filled.
			using (Brush brush = GraphicsUtilities.GetBlendedBrush(fromColor, toColor)) {
				g.FillRectangle(brush, bounds);
			}
		}

		#endregion Methods

		#region Properties

		protected override UxThemeState ThemeState {
			get {
				return UxThemeState.SCRT_PRESSED;
			}
		}

		#endregion Properties
	}
}
