// Stand-in for the Elegant.Ui library (not in the repository): the drawing and system helpers the
// theme glyphs call.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;

namespace Elegant.Ui
{
	public static partial class GdiUtilities
	{
		/// <summary>The colour as a GDI COLORREF (0x00BBGGRR).</summary>
		public static int ColorToRgb(Color color)
		{
			return color.R | color.G << 8 | color.B << 16;
		}
	}

	public static class GraphicsUtilities
	{
		/// <summary>A brush that mixes two colours pixel by pixel, as classic scroll-bar tracks are filled.</summary>
		public static Brush GetBlendedBrush(Color color1, Color color2)
		{
			return new HatchBrush(HatchStyle.Percent50, color1, color2);
		}
	}

	public static class SystemInfo
	{
		public static bool IsWindowsXPOrHigher
		{
			get { return Environment.OSVersion.Platform != PlatformID.Win32NT || Environment.OSVersion.Version >= new Version(5, 1); }
		}
	}

	/// <summary>Scales sizes given at 96 dpi to the screen.</summary>
	public static class ContentScale
	{
		public static int ScaleWidth(int width)
		{
			return (int)Math.Round(width * Control.ScaleFactor.Width);
		}

		public static int ScaleHeight(int height)
		{
			return (int)Math.Round(height * Control.ScaleFactor.Height);
		}
	}
}
