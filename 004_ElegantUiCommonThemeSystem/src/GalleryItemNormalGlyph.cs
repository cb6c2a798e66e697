using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the Elegant theme glyph for the Gallery item background in normal state.
	/// </summary>
	[Serializable]
	public class GalleryItemNormalGlyph : Glyph
	{
		#region Public methods

		/// <summary>
		/// Renders the specified glyph.
		/// </summary>
		/// <param name="control">The control to render the glyph.</param>
		/// <param name="g">The graphics of the control.</param>
		/// <param name="bounds">The rect within to render the glyph.</param>
		/// <param name="rtlCorrection">Indicates whether to do right to left correction.</param>
		public override void Render(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
		{
			// Apply RTL correction
			if( control.RightToLeft == RightToLeft.Yes )
			{
				// Shifted only when RightToLeft is Yes; the two checks have to stay matched so the
				// transform gets undone.
				g.TranslateTransform( Control.RtlCorrectionOffset, 0 );
			}
			
			// Paints with the window colour whether the theme is on or off.
			g.FillRectangle( SystemBrushes.Window, bounds );
			
			// Revert RTL correction
			if( control.RightToLeft == RightToLeft.Yes )
			{
				g.TranslateTransform( -Control.RtlCorrectionOffset, 0 );
			}
		}

		#endregion
	}
}
