/*
 * Checks the Style Composer sample through its own startup. It covers the style and font-size
 * lists, how a preset style drives the sample label and the ribbon toggles, the font controls, and
 * the colour drop-downs. Controls are reached by designer field or by name anywhere in the form.
 * Clicks go through ProgramRunner, so the sample's own handlers run. Program.CurrentStyle holds
 * the edited settings, and the tests check that edits reach it without changing the entries in
 * Program.Styles.
 */
using System.Drawing;
using System.Linq;
using Elegant.Ui.Tests;
using Xunit;

namespace Elegant.Ui.Samples.StyleComposerSample.Tests
{
	public class StyleComposerSampleTests
	{
		private static void RunComposer(System.Action<MainForm> test)
		{
			ProgramRunner.Run(typeof(MainForm).Assembly, test);
		}

		private static System.Windows.Forms.Label Sample(MainForm form)
		{
			// Controls.Find searches nested containers, so the label is found wherever the layout
			// places it.
			return ProgramRunner.Find<System.Windows.Forms.Label>(form, "SampleTextLabel");
		}

		private static ComboBox Combo(MainForm form, string name)
		{
			return ProgramRunner.Field<ComboBox>(form, name);
		}

		private static void Toggle(MainForm form, string name)
		{
			// Callers pass only the first part of the name, so "Bold" becomes BoldToggleButton.
			ProgramRunner.Click(ProgramRunner.Find<ToggleButton>(form, name + "ToggleButton"));
		}

		/// <summary>Opens the colour drop-down as a user does and clicks the colour in its menu.</summary>
		private static ToggleButton PickColor(MainForm form, string commandPrefix, Color color)
		{
			DropDown dropDown = ProgramRunner.Find<DropDown>(form, commandPrefix + "DropDown");
			ProgramRunner.Click(dropDown);
			// The popup must be open before its items are read; the cast throws if the popup is
			// not a PopupMenu.
			Assert.True(dropDown.Popup.IsShown);
			// Items are matched on Color.Name, so Color.Red matches a button whose text is "Red".
			ToggleButton button = ((PopupMenu)dropDown.Popup).Items.OfType<ToggleButton>().Single(b => b.Text == color.Name);
			ProgramRunner.Click(button);
			return button;
		}

		[Fact]
		public void StartShowsStylesSizesAndNormalText()
		{
			RunComposer(form =>
			{
				// The combo items must equal Program.Styles in the same order.
				Assert.Equal(Program.Styles, Combo(form, "StyleComboBox").Items.Cast<Style>());
				Assert.Equal("Normal", Combo(form, "StyleComboBox").SelectedItem.ToString());
				Assert.Equal(Program.FontSizes, Combo(form, "FontSizeComboBox").Items.Cast<float>());
				Assert.Equal(12f, Combo(form, "FontSizeComboBox").SelectedItem);
				System.Windows.Forms.Label sample = Sample(form);
				Assert.True(sample.Visible);
				Assert.Equal(new object[] { 12f, FontStyle.Regular, Color.Black, Color.White }, new object[] { sample.Font.Size, sample.Font.Style, sample.ForeColor, sample.BackColor });
			});
		}

		[Fact]
		public void PickingAPresetShowsItsSettings()
		{
			RunComposer(form =>
			{
				ComboBox styles = Combo(form, "StyleComboBox");
				styles.SelectedIndex = styles.FindStringExact("Heading 3");
				System.Windows.Forms.Label sample = Sample(form);
				Assert.Equal(new object[] { 14f, FontStyle.Bold, Color.DarkBlue, Color.White }, new object[] { sample.Font.Size, sample.Font.Style, sample.ForeColor, sample.BackColor });
				Assert.True(ProgramRunner.Find<ToggleButton>(form, "BoldToggleButton").Pressed);
				Assert.Equal(14f, Combo(form, "FontSizeComboBox").SelectedItem);
				// The current style is an unnamed copy of the picked preset, so its name is empty.
				Assert.Equal("", Program.CurrentStyle.Name);
				// A change made after a preset goes when the next preset is picked.
				Toggle(form, "Italic");
				styles.SelectedIndex = styles.FindStringExact("Hyperlink");
				Assert.Equal(FontStyle.Underline, sample.Font.Style);
				Assert.False(ProgramRunner.Find<ToggleButton>(form, "ItalicToggleButton").Pressed);
				// The Italic change went to the copy only, and the stored Heading 3 preset stays
				// non-italic.
				Assert.False(Program.Styles.First(s => s.Name == "Heading 3").Italic);
			});
		}

		[Fact]
		public void FontControlsChangeTheSampleText()
		{
			RunComposer(form =>
			{
				ComboBox families = Combo(form, "FontFamilyComboBox"), sizes = Combo(form, "FontSizeComboBox");
				// Any family other than the current one is chosen, so that the assertion proves
				// the change took effect.
				string family = families.Items.Cast<string>().First(name => name != Sample(form).Font.FontFamily.Name);
				families.SelectedIndex = families.Items.IndexOf(family);
				sizes.SelectedIndex = sizes.Items.IndexOf(20f);
				Toggle(form, "Bold");
				Toggle(form, "Italic");
				Toggle(form, "Underline");
				Font font = Sample(form).Font;
				Assert.Equal(new object[] { family, 20f, FontStyle.Bold | FontStyle.Italic | FontStyle.Underline }, new object[] { font.FontFamily.Name, font.Size, font.Style });
				Toggle(form, "Bold");
				// Toggling Bold a second time clears only that flag from the combined style.
				Assert.Equal(FontStyle.Italic | FontStyle.Underline, Sample(form).Font.Style);
			});
		}

		[Fact]
		public void ColorMenusChangeTheSampleText()
		{
			RunComposer(form =>
			{
				ToggleButton red = PickColor(form, "TextColor", Color.Red);
				PickColor(form, "BackgroundColor", Color.Yellow);
				Assert.Equal(new[] { Color.Red, Color.Yellow }, new[] { Sample(form).ForeColor, Sample(form).BackColor });
				// Picking a colour must close that colour's popup.
				Assert.False(ProgramRunner.Find<DropDown>(form, "BackgroundColorDropDown").Popup.IsShown);
				PickColor(form, "TextColor", Color.Blue);
				// Colour buttons in one menu act as a single choice, so picking blue releases red.
				Assert.False(red.Pressed);
				Assert.Equal(Color.Blue, Sample(form).ForeColor);
			});
		}
	}
}
