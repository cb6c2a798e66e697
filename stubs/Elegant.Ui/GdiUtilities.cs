// Stand-in for the Elegant.Ui library (not in the repository): the text drawing helpers. Text is
// drawn with Graphics here, not through GDI; a font handle is read back into a Font through GDI+
// (libgdiplus under Mono).
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Runtime.InteropServices;
using System.Text;
using System.Windows.Forms;

namespace Elegant.Ui.Interop
{
	[Flags]
	public enum DRAWTEXTFLAGS
	{
		DT_LEFT = 0x0,
		DT_CENTER = 0x1,
		DT_VCENTER = 0x4,
		DT_SINGLELINE = 0x20,
		DT_END_ELLIPSIS = 0x8000,
	}
}

namespace Elegant.Ui
{
	public static partial class GdiUtilities
	{
		private static readonly Dictionary<IntPtr, Font> _fonts = new Dictionary<IntPtr, Font>();

		[DllImport("gdiplus")]
		private static extern int GdipGetFamily(IntPtr font, out IntPtr family);

		[DllImport("gdiplus", CharSet = CharSet.Unicode)]
		private static extern int GdipGetFamilyName(IntPtr family, StringBuilder name, int language);

		[DllImport("gdiplus")]
		private static extern int GdipGetFontSize(IntPtr font, out float size);

		[DllImport("gdiplus")]
		private static extern int GdipGetFontStyle(IntPtr font, out int style);

		[DllImport("gdiplus")]
		private static extern int GdipGetFontUnit(IntPtr font, out int unit);

		/// <summary>
		/// The font of a font handle. Under Mono, Font.ToHfont gives the GDI+ font itself, whose
		/// family, size and style are read here; the font lives until the handle is deleted.
		/// </summary>
		internal static Font GetFont(IntPtr hfont)
		{
			Font font;
			if (_fonts.TryGetValue(hfont, out font))
				return font;
			IntPtr family;
			float size;
			int style, unit;
			StringBuilder name = new StringBuilder(32);
			if (GdipGetFamily(hfont, out family) != 0 || GdipGetFamilyName(family, name, 0) != 0 || GdipGetFontSize(hfont, out size) != 0 || GdipGetFontStyle(hfont, out style) != 0 || GdipGetFontUnit(hfont, out unit) != 0)
				throw new ArgumentException("Not a font handle.", "hfont");
			font = new Font(name.ToString(), size, (FontStyle)style, (GraphicsUnit)unit);
			_fonts[hfont] = font;
			return font;
		}

		/// <summary>Forgets the font of a deleted handle.</summary>
		internal static void DeleteFont(IntPtr hfont)
		{
			Font font;
			if (_fonts.TryGetValue(hfont, out font))
			{
				_fonts.Remove(hfont);
				font.Dispose();
			}
		}

		/// <summary>Draws text in the font of a font handle (from Font.ToHfont).</summary>
		public static void DrawText(Graphics g, Rectangle bounds, IntPtr hfont, Color color, TextFormatFlags flags, string text)
		{
			TextRenderer.DrawText(g, text ?? "", GetFont(hfont), bounds, color, flags);
		}

		public static void DrawText(Graphics g, Rectangle bounds, IntPtr hfont, Color color, Interop.DRAWTEXTFLAGS flags, string text)
		{
			DrawText(g, bounds, hfont, color, (TextFormatFlags)flags, text);
		}
	}
}
