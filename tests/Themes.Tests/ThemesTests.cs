/*
 * Runs the Commands sample and switches its theme through the application menu. It then checks
 * what SkinManager hands out for each theme (glyphs, skins and paint managers) and the pixels they
 * paint. Pixel checks render a glyph alone into one bitmap and the live control into another, then
 * compare the two at a single point. The second test also checks that switching to another theme
 * drops what the previous theme registered.
 */
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Elegant.Ui.Common.Theme.Office2013OrangeDarkGrey;
using Elegant.Ui.Common.Theme.System;
using Elegant.Ui.Samples.CommandsSample;
using Elegant.Ui.Tests;
using Xunit;

namespace Elegant.Ui.Themes.Tests
{
	public class ThemesTests
	{
		/// <summary>Asserts that the control shows at the point what the theme's glyph paints in the bounds.</summary>
		private static void AssertPaintedWith(System.Windows.Forms.Control control, string glyphName, Rectangle bounds, Point point)
		{
			// Both bitmaps are the control's size, so the point means the same place in each; only
			// that one pixel is compared, and the rest of the control may differ.
			using (Bitmap expected = new Bitmap(control.Width, control.Height))
			using (Bitmap actual = new Bitmap(control.Width, control.Height))
			{
				using (Graphics g = Graphics.FromImage(expected))
					SkinManager.GetGlyph(glyphName).Render(control, g, bounds);
				control.DrawToBitmap(actual, control.ClientRectangle);
				Assert.Equal(expected.GetPixel(point.X, point.Y), actual.GetPixel(point.X, point.Y));
			}
		}

		/// <summary>Picks a theme in the sample's menu; one picked before (static commands keep it) is released first.</summary>
		private static void Pick(MainForm form, string toggleButton)
		{
			ToggleButton button = ProgramRunner.Field<ToggleButton>(form, toggleButton);
			// Clicking a pressed toggle first releases it, so the final click presses it and the
			// theme change runs even if an earlier test left it pressed.
			if (button.Pressed)
				ProgramRunner.Click(button);
			ProgramRunner.Click(button);
		}

		[Fact]
		public void PickingTheSystemThemeInCommandsSampleRepaintsButtonsCheckBoxesAndScrollBarsWithItsGlyphs()
		{
			ProgramRunner.Run<MainForm>(typeof(MainForm).Assembly, form =>
			{
				Button addCheckBox = ProgramRunner.Field<Button>(form, "AddCheckBoxButton");
				// The check box read below is the last one in AddedControlsGroup after this click.
				addCheckBox.PerformClick();
				Pick(form, "SystemOfAppMenuToggleButton");
				Assert.IsType<ButtonGlyphNormal>(SkinManager.GetGlyph("ButtonGlyphNormal"));

				// The button's bottom-right pixel must match the system button glyph.
				AssertPaintedWith(addCheckBox, "ButtonGlyphNormal", addCheckBox.ClientRectangle, new Point(addCheckBox.Width - 1, addCheckBox.Height - 1));
				CheckBox checkBox = ProgramRunner.Field<RibbonGroup>(form, "AddedControlsGroup").Controls.OfType<CheckBox>().Last();
				Size checkSize = ((CheckBoxSkin)SkinManager.GetSkin("CheckBox")).CheckSize;
				// The box sits 2 pixels from the left and is centred vertically; for a
				// 22-pixel-high control and a 13-pixel box, y = (22 - 13) / 2 = 4 by integer
				// division.
				Point box = new Point(2, (checkBox.Height - checkSize.Height) / 2);
				AssertPaintedWith(checkBox, "CheckBoxGlyphUncheckedNormal", new Rectangle(box, checkSize), box);
				ProgramRunner.Click(checkBox);
				// After the click, the pixel compared lies 6 pixels right and 6 down from the
				// box's corner.
				AssertPaintedWith(checkBox, "CheckBoxGlyphCheckedNormal", new Rectangle(box, checkSize), box + new Size(6, 6));
				VerticalScrollBar scrollBar = ProgramRunner.Field<Control>(form, "AllCommandsGridControl").Controls.OfType<VerticalScrollBar>().Single();
				// The previous-button glyph fills a square at the top of the bar as wide as the
				// bar, and its bottom-right corner is compared.
				AssertPaintedWith(scrollBar, "VerticalScrollBarNormalPreviousButtonGlyph", new Rectangle(0, 0, scrollBar.Width, scrollBar.Width), new Point(scrollBar.Width - 1, scrollBar.Width - 1));
			});
		}

		[Fact]
		public void PickingOffice2013OrangeDarkGreyRegistersItsPaintManagersAndTheNextThemeDropsThem()
		{
			ProgramRunner.Run<MainForm>(typeof(MainForm).Assembly, form =>
			{
				Pick(form, "Office2013OrangeDarkGreyToggleButton");
				var paintManager = SkinManager.GetPaintManager<ICheckedListBoxPaintManager>();
				Assert.IsType<CheckedListBoxPaintManager>(paintManager);
				Assert.Equal(2, paintManager.DistanceBetweenCheckBoxAndText);
				Size checkSize = paintManager.GetItemCheckBoxSize(new CheckedListBox());
				using (Bitmap bitmap = new Bitmap(checkSize.Width, checkSize.Height))
				{
					using (Graphics g = Graphics.FromImage(bitmap))
						paintManager.PaintItemCheckBox(new CheckedListBox(), new CheckedListBoxItemControl(), "Item", 0, false, false, CheckState.Checked, g, new Rectangle(Point.Empty, checkSize));
					// ToArgb compares colour values only, since Color equality also tells named
					// and unnamed colours apart; pixel 5,9 must take the palette's foreground.
					Assert.Equal(SkinManager.Palette.Foreground.ToArgb(), bitmap.GetPixel(5, 9).ToArgb());
				}
				// This theme has no ButtonGlyphNormal glyph registered.
				Assert.Null(SkinManager.GetGlyph("ButtonGlyphNormal"));

				Pick(form, "SystemOfAppMenuToggleButton");
				// Switching to System must drop the paint manager and bring back the system glyph
				// and separator skin.
				Assert.Null(SkinManager.GetPaintManager<ICheckedListBoxPaintManager>());
				Assert.IsType<ButtonGlyphNormal>(SkinManager.GetGlyph("ButtonGlyphNormal"));
				Assert.IsType<SystemPopupMenuSeparatorSkin>(SkinManager.GetSkin("PopupMenuSeparator"));

				Pick(form, "Office2007BlueOfAppMenuToggleButton");
				// Under Office2007Blue neither the system button glyph nor a CheckBox skin is
				// registered.
				Assert.Null(SkinManager.GetGlyph("ButtonGlyphNormal"));
				Assert.Null(SkinManager.GetSkin("CheckBox"));
			});
		}
	}
}
