using System.Drawing;
using System.Drawing.Drawing2D;

namespace Elegant.Ui.Samples.ImageViewerSample
{
	internal static class ImageEffectUtility
	{
		/// <summary>Copies the pixels of <paramref name="source"/> over those of <paramref name="target"/>, stretched to its size.</summary>
		public static void CopyImage(Image source, Image target)
		{
			using (Graphics graphics = Graphics.FromImage(target))
			{
				graphics.CompositingMode = CompositingMode.SourceCopy;
				graphics.DrawImage(source, new Rectangle(0, 0, target.Width, target.Height));
			}
		}
	}
}
