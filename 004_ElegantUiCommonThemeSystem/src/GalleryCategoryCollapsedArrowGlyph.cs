using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the Elegant theme glyph for the Gallery category collapsed arrow.
	/// </summary>
	[Serializable]
	public class GalleryCategoryCollapsedArrowGlyph : Glyph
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
			// Centred and clamped in the same way as the expanded arrow.
			Image image = global::Elegant.Ui.Properties.Resources.GalleryCategoryExpandButtonCollapsed;
			
			Size glyphSize = image.Size;

			if( bounds.Width < glyphSize.Width )
			{
				glyphSize.Width = bounds.Width;            
			}

			if( bounds.Height < glyphSize.Height )
			{
				glyphSize.Height = bounds.Height;
			}

			// Example: bounds 13x13 with an 8x8 image gives an offset of (2, 2).
			Size sizeDelta = new Size( ( bounds.Width - glyphSize.Width ) / 2, ( bounds.Height - glyphSize.Height ) / 2 );
			bounds.Offset( sizeDelta.Width, sizeDelta.Height );
			
			bounds.Height = glyphSize.Height < bounds.Height ? glyphSize.Height : bounds.Height;
			bounds.Width = glyphSize.Width < bounds.Width ? glyphSize.Width : bounds.Width;

			// An oversized image is scaled down into the clamped bounds rather than cropped.
			g.DrawImage( image, bounds, 0, 0, image.Width, image.Height, GraphicsUnit.Pixel );
		}

		#endregion
	}
}
