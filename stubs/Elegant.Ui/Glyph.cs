// Stand-in for the Elegant.Ui library (not in the repository): glyphs, the pictures that skins
// paint controls with.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Elegant.Ui
{
	/// <summary>Something that paints itself into a rectangle of a control.</summary>
	[Serializable]
	public partial class Glyph : IDisposable
	{
		/// <summary>A glyph that paints nothing.</summary>
		public static readonly Glyph Empty = new Glyph();

		private readonly Color _color = Color.Empty;

		public Glyph()
		{
		}

		/// <summary>A glyph that fills its bounds with one colour.</summary>
		public Glyph(Color color, string name)
		{
			_color = color;
			Name = name;
		}

		public string Name { get; set; }

		/// <summary>The size the glyph is drawn best at; empty when it has none.</summary>
		public virtual Size DesiredSize
		{
			get { return Size.Empty; }
		}

		public void Render(System.Windows.Forms.Control control, Graphics g, Rectangle bounds)
		{
			Render(control, g, bounds, false);
		}

		public virtual void Render(System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
		{
			if (_color.A == 0)
				return;
			using (Brush brush = new SolidBrush(_color))
				g.FillRectangle(brush, bounds);
		}

		/// <summary>Paints onto a device context; here through a Graphics made from it.</summary>
		public virtual void Render(System.Windows.Forms.Control control, IntPtr hdc, Rectangle bounds)
		{
			using (Graphics g = Graphics.FromHdc(hdc))
				Render(control, g, bounds, false);
		}

		public virtual void Dispose()
		{
		}
	}

	/// <summary>
	/// A glyph that draws a bitmap 9-sliced: the corners given by <see cref="Padding"/> keep their
	/// size, the edges and the middle stretch. With GlyphAlignment DockStyle.Fill the bitmap is
	/// stretched whole over the bounds.
	/// </summary>
	[Serializable]
	public partial class TextureGlyph : Glyph
	{
		public TextureGlyph()
		{
			InterpolationMode = InterpolationMode.NearestNeighbor;
		}

		public TextureGlyph(Image texture)
			: this(texture, Padding.Empty)
		{
		}

		public TextureGlyph(Image texture, Padding padding)
			: this()
		{
			Texture = texture;
			Padding = padding;
		}

		public TextureGlyph(Image texture, Padding padding, DockStyle dock)
			: this(texture, padding)
		{
			GlyphAlignment = dock;
		}

		public TextureGlyph(string name, Image texture, Padding padding)
			: this(texture, padding)
		{
			Name = name;
		}

		public TextureGlyph(string name, Padding padding, Image texture)
			: this(name, texture, padding)
		{
		}

		public Image Texture { get; set; }
		public Padding Padding { get; set; }
		public DockStyle GlyphAlignment { get; set; }
		public InterpolationMode InterpolationMode { get; set; }

		public override Size DesiredSize
		{
			get { return Texture == null ? Size.Empty : Texture.Size; }
		}

		public override void Render(System.Windows.Forms.Control control, Graphics g, Rectangle bounds, bool rtlCorrection)
		{
			if (Texture == null || bounds.Width <= 0 || bounds.Height <= 0)
				return;
			InterpolationMode oldMode = g.InterpolationMode;
			g.InterpolationMode = InterpolationMode;
			try
			{
				if (GlyphAlignment == DockStyle.Fill)
				{
					g.DrawImage(Texture, bounds);
					return;
				}
				Padding p = Padding;
				int w = Texture.Width, h = Texture.Height;
				int[] sx = { 0, p.Left, w - p.Right, w };
				int[] sy = { 0, p.Top, h - p.Bottom, h };
				int[] dx = { bounds.Left, bounds.Left + p.Left, bounds.Right - p.Right, bounds.Right };
				int[] dy = { bounds.Top, bounds.Top + p.Top, bounds.Bottom - p.Bottom, bounds.Bottom };
				using (System.Drawing.Imaging.ImageAttributes attributes = new System.Drawing.Imaging.ImageAttributes())
				{
					attributes.SetWrapMode(WrapMode.TileFlipXY);
					for (int row = 0; row < 3; row++)
					{
						for (int column = 0; column < 3; column++)
						{
							Rectangle source = Rectangle.FromLTRB(sx[column], sy[row], sx[column + 1], sy[row + 1]);
							Rectangle target = Rectangle.FromLTRB(dx[column], dy[row], dx[column + 1], dy[row + 1]);
							if (source.Width > 0 && source.Height > 0 && target.Width > 0 && target.Height > 0)
								g.DrawImage(Texture, target, source.X, source.Y, source.Width, source.Height, GraphicsUnit.Pixel, attributes);
						}
					}
				}
			}
			finally
			{
				g.InterpolationMode = oldMode;
			}
		}
	}
}
