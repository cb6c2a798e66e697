using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	internal static class ImageEffectUtility
	{
		/// <summary>
		/// Copies the pixels of <paramref name="source"/> over those of <paramref name="target"/>, stretched to its size.
		/// An indexed target takes no drawing; it is an image as loaded, which the first effect replaces with a 32-bpp
		/// copy (Program.ReplaceCurrentImages), so it still shows the pixels of the copy taken from it.
		/// </summary>
		public static void CopyImage(Image source, Image target)
		{
			if ((target.PixelFormat & PixelFormat.Indexed) != 0)
				return;
			using (Graphics graphics = Graphics.FromImage(target))
			{
				graphics.CompositingMode = CompositingMode.SourceCopy;
				graphics.DrawImage(source, new Rectangle(0, 0, target.Width, target.Height));
			}
		}
	}
}
