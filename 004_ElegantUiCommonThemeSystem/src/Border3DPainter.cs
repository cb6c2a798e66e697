/*
 * Draws a 3D border through ControlPaint. For a right-to-left control it first paints the border
 * into a small bitmap and then lets a TextureGlyph, padded by the system 3D border size, render
 * that bitmap into the target bounds.
 */
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
	public class Border3DPainter
	{
		public static void Draw(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, Border3DStyle style)
		{
			Draw(control, g, bounds, style, 0);
		}

		public static void Draw(global::System.Windows.Forms.Control control, Graphics g, Rectangle bounds, Border3DStyle style, int additionalGlyphWidth)
		{
			if (control.RightToLeft == RightToLeft.Yes)
			{
				Size borderSize = SystemInformation.Border3DSize;
				// The bitmap holds two borders, one middle pixel and any extra glyph width; with a
				// 2x2 border size and no extra width it is 5x5.
				Size size = new Size(2 * borderSize.Width + 1 + additionalGlyphWidth, 2 * borderSize.Height + 1);
				using (Bitmap bmp = new Bitmap(size.Width, size.Height))
				{
					using (Graphics gr = Graphics.FromImage(bmp))
					{
						ControlPaint.DrawBorder3D(gr, new Rectangle(Point.Empty, size), style);
					}
					using (TextureGlyph tg = new TextureGlyph("", new Padding(borderSize.Width, borderSize.Height, borderSize.Width, borderSize.Height), bmp))
					{
						tg.Render(control, g, bounds);
					}
				}
			}
			else
			{
				ControlPaint.DrawBorder3D(g, bounds, style);
			}
		}
	}
}
