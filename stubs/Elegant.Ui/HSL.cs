// Stand-in for the Elegant.Ui library (not in the repository): colours as hue, saturation and lightness.
using System;
using System.Drawing;

namespace Elegant.Ui
{
	/// <summary>A colour as hue (0..360), saturation and lightness (0..1).</summary>
	public struct HSL
	{
		public HSL(double hue, double saturation, double lightness)
			: this()
		{
			Hue = hue;
			Saturation = saturation;
			Lightness = lightness;
		}

		public double Hue { get; set; }
		public double Saturation { get; set; }
		public double Lightness { get; set; }

		public Color ToRgb()
		{
			return Color.FromArgb(Channel(0), Channel(8), Channel(4));
		}

		/// <summary>One RGB channel: n is 0 for red, 8 for green, 4 for blue.</summary>
		private int Channel(int n)
		{
			double k = (n + Hue / 30) % 12;
			double a = Saturation * Math.Min(Lightness, 1 - Lightness);
			return ToByte(Lightness - a * Math.Max(-1, Math.Min(Math.Min(k - 3, 9 - k), 1)));
		}

		private static int ToByte(double value)
		{
			return (int)Math.Round(Math.Max(0, Math.Min(1, value)) * 255);
		}
	}
}
