/*
 * Gives RedrawnButtonBase the four counterclockwise bitmaps flipped horizontally, so the clockwise
 * button needs no bitmaps of its own.
 */
using System.Drawing;

using Elegant.Ui.Samples.ImageViewerSample.Properties;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	/// <summary>
	/// The counterclockwise rotate button's bitmaps, mirrored left to right.
	/// </summary>
	class VistaRotateClockwiseButton : RedrawnButtonBase
	{
		/// <summary>
		/// Flips a new Bitmap copy so the resource bitmap itself is not flipped. Each property read
		/// makes a fresh copy, and CreateGlyphs reads each property once per call.
		/// </summary>
		private static Bitmap Mirror(Bitmap image)
		{
			Bitmap mirrored = new Bitmap(image);
			mirrored.RotateFlip(RotateFlipType.RotateNoneFlipX);
			return mirrored;
		}

		protected override Bitmap NormalImage
		{
			get { return Mirror(Resources.RotateImageCounterclockwiseBackgroundNormal); }
		}

		protected override Bitmap HoveredImage
		{
			get { return Mirror(Resources.RotateImageCounterclockwiseBackgroundHovered); }
		}

		protected override Bitmap PressedImage
		{
			get { return Mirror(Resources.RotateImageCounterclockwiseBackgroundPressed); }
		}

		protected override Bitmap DisabledImage
		{
			get { return Mirror(Resources.RotateImageCounterclockwiseBackgroundDisabled); }
		}
	}
}
