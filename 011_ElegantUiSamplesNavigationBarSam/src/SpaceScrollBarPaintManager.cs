/*
 * Paints scroll bars with texture glyphs from the resources: the arrow buttons and the thumb share
 * one glyph that switches to a hovered version under the pointer, the track is a thin line, and
 * the scroll bar body is left unpainted.
 */
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Samples.NavigationBarSample.Properties;

namespace Elegant.Ui.Samples.NavigationBarSample
{
	internal class SpaceScrollBarPaintManager : IScrollBarPaintManager
	{
		#region Private Static Fields

		/// <summary>
		/// The glyphs are static, so every instance shares them, and Dispose releases nothing.
		/// </summary>
		private static readonly TextureGlyph ButtonGlyph = new TextureGlyph(Resources.SpaceScrollBarButton, new Padding(4, 1, 4, 1));
		private static readonly TextureGlyph ButtonHoveredGlyph = new TextureGlyph(Resources.SpaceScrollBarButtonHovered, new Padding(4, 1, 4, 1));
		private static readonly TextureGlyph ScrollBarGlyph = new TextureGlyph(Resources.SpaceScrollBar, new Padding(1));

		#endregion

		#region Public Instance Methods

		public void Dispose()
		{
		}

		public void PaintButton(ScrollBarButton control, Graphics g)
		{
			TextureGlyph glyph = ButtonGlyph;

			if (control.Hovered)
				glyph = ButtonHoveredGlyph;

			glyph.Render(control, g, control.ClientRectangle);
		}

		public void PaintThumb(ScrollBarThumb control, Graphics g)
		{
			TextureGlyph glyph = ButtonGlyph;

			if (control.Hovered)
				glyph = ButtonHoveredGlyph;

			glyph.Render(control, g, control.ClientRectangle);
		}

		public void PaintTrack(ScrollBarTrack control, Graphics g)
		{
			using (SolidBrush brush = new SolidBrush(Color.FromArgb(0, 19, 127)))
			{
				// Draws a 1-pixel-wide line down the middle; for a track 15 pixels wide, x = 15 /
				// 2 = 7 with integer division.
				g.FillRectangle(brush, control.Width / 2, 0, 1, control.Height);
			}
		}

		public void PaintScrollBar(ScrollBarBase control, Graphics g)
		{
		}

		#endregion
	}
}
