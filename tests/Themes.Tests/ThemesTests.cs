using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Commnon.Theme.System;
using Elegant.Ui.Common.Theme.Office2013OrangeDarkGrey;
using Elegant.Ui.Common.Theme.System;
using Xunit;

namespace Elegant.Ui.Themes.Tests
{
	public class ThemesTests
	{
		/// <summary>Paints onto a transparent bitmap and tells how many pixels were painted.</summary>
		private static int PaintedPixels(Action<Graphics> paint, int width = 40, int height = 20)
		{
			using (Bitmap bitmap = new Bitmap(width, height))
			{
				using (Graphics g = Graphics.FromImage(bitmap))
					paint(g);
				int painted = 0;
				for (int x = 0; x < width; x++)
					for (int y = 0; y < height; y++)
						if (bitmap.GetPixel(x, y).A != 0)
							painted++;
				return painted;
			}
		}

		[Fact]
		public void HelpersAndGlyphsPaintOntoABitmap()
		{
			using (var control = new System.Windows.Forms.Control())
			using (var rightToLeft = new System.Windows.Forms.Control { RightToLeft = RightToLeft.Yes })
			{
				Rectangle bounds = new Rectangle(0, 0, 40, 20);
				Assert.True(PaintedPixels(g => Border3DPainter.Draw(control, g, bounds, Border3DStyle.Sunken)) > 0);
				Assert.True(PaintedPixels(g => Border3DPainter.Draw(rightToLeft, g, bounds, Border3DStyle.Raised, 2)) > 0);
				Assert.True(PaintedPixels(g => BorderPainter.Draw(control, g, bounds, Color.Red, ButtonBorderStyle.Solid)) > 0);
				Assert.True(PaintedPixels(g => new ButtonGlyphPressed().Render(control, g, bounds)) > 0);
				Assert.True(PaintedPixels(g => new CheckBoxGlyphCheckedNormal().Render(control, g, new Rectangle(0, 0, 13, 13))) > 0);
				Assert.True(PaintedPixels(g => new VerticalScrollBarNextNormalTrackGlyph().Render(control, g, bounds)) > 0);
			}
		}

		[Fact]
		public void PickingOffice2013OrangeDarkGreyRegistersItsPaintManagersAndTheNextThemeDropsThem()
		{
			SkinManager.LoadEmbeddedTheme(EmbeddedTheme.Office2013OrangeDarkGrey, Product.AllComponents);
			var paintManager = SkinManager.GetPaintManager<ICheckedListBoxPaintManager>();
			Assert.IsType<CheckedListBoxPaintManager>(paintManager);
			Assert.Equal(2, paintManager.DistanceBetweenCheckBoxAndText);
			Assert.Null(SkinManager.GetGlyph("ButtonGlyphNormal"));

			SkinManager.LoadEmbeddedTheme(EmbeddedTheme.System, Product.Ribbon);
			Assert.Null(SkinManager.GetPaintManager<ICheckedListBoxPaintManager>());
			Assert.IsType<ButtonGlyphNormal>(SkinManager.GetGlyph("ButtonGlyphNormal"));
			Assert.IsType<SystemCheckBoxSkin>(SkinManager.GetSkin("CheckBox"));
			Assert.IsType<SystemPopupMenuSeparatorSkin>(SkinManager.GetSkin("PopupMenuSeparator"));

			SkinManager.LoadEmbeddedTheme(EmbeddedTheme.Office2007Blue, Product.Ribbon);
			Assert.Null(SkinManager.GetGlyph("ButtonGlyphNormal"));
			Assert.Null(SkinManager.GetSkin("CheckBox"));
		}
	}
}
