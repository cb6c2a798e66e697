using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	/// <summary>
	/// A button that paints one bitmap per state (normal, hovered, pressed, disabled) over its
	/// whole area over the plain button. The bitmaps are made into glyphs by CreateGlyphs.
	/// </summary>
	internal abstract class RedrawnButtonBase : Button
	{
		private TextureGlyph _normalGlyph;
		private TextureGlyph _hoveredGlyph;
		private TextureGlyph _pressedGlyph;
		private TextureGlyph _disabledGlyph;

		protected RedrawnButtonBase()
		{
			UseVisualThemeForBackground = false;
			BackColor = Color.Transparent;
			CreateGlyphs();
		}

		protected abstract Bitmap NormalImage { get; }
		protected abstract Bitmap HoveredImage { get; }
		protected abstract Bitmap PressedImage { get; }
		protected abstract Bitmap DisabledImage { get; }

		/// <summary>Makes the glyphs from the state images anew; a missing image gives no glyph.</summary>
		protected void CreateGlyphs()
		{
			_normalGlyph = CreateGlyph(NormalImage);
			_hoveredGlyph = CreateGlyph(HoveredImage);
			_pressedGlyph = CreateGlyph(PressedImage);
			_disabledGlyph = CreateGlyph(DisabledImage);
			Invalidate();
		}

		private static TextureGlyph CreateGlyph(Bitmap image)
		{
			return image == null ? null : new TextureGlyph(image);
		}

		protected override void PaintBackground(PaintEventArgs e)
		{
			base.PaintBackground(e);
			TextureGlyph glyph = !Enabled ? _disabledGlyph : IsMouseDown ? _pressedGlyph : IsHovered ? _hoveredGlyph : _normalGlyph;
			if (glyph != null)
				glyph.Render(this, e.Graphics, ClientRectangle);
		}
	}
}
