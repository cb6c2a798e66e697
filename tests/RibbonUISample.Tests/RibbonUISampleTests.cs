/*
 * Drives the RibbonUISample main window through ProgramRunner, which gives each check a MainForm.
 * The checks reach private fields by name and send clicks and mouse calls the way a user would.
 * Settings.Default is shared by all tests, so tests that change WindowState or
 * ApplicationButtonAnimationEnabled set them back at the end. Timer-driven behaviour is checked
 * with WaitFor, which pumps messages until a condition holds.
 */
using System;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using Elegant.Ui.Samples.RibbonUISample.InformativenessIndicator;
using Elegant.Ui.Samples.RibbonUISample.Properties;
using Elegant.Ui.Tests;
using Xunit;

namespace Elegant.Ui.Samples.RibbonUISample.Tests
{
	public class RibbonUISampleTests
	{
		private static void Run(Action<MainForm> test)
		{
			ProgramRunner.Run(typeof(MainForm).Assembly, test);
		}

		private static T Field<T>(MainForm form, string name)
		{
			return ProgramRunner.Field<T>(form, name);
		}

		/// <summary>Lets timers tick and messages run until the condition holds or a second has passed.</summary>
		private static bool WaitFor(Func<bool> condition)
		{
			DateTime deadline = DateTime.Now.AddSeconds(1);
			while (!condition() && DateTime.Now < deadline)
				Application.DoEvents();
			// The condition is read once more, so a change on the last pass counts. On timeout it
			// returns false instead of throwing, which lets a caller use it as a one-second pause.
			return condition();
		}

		[Fact]
		public void StartShowsTheWordLikeRibbonAndRestoresTheWindowState()
		{
			Run(form =>
			{
				// By the time the check runs, the splash form must be closed or hidden.
				Assert.DoesNotContain(Application.OpenForms.Cast<Form>(), f => f is SplashForm && f.Visible);
				Ribbon ribbon = Field<Ribbon>(form, "SampleRibbon");
				Assert.Equal(new[] { "Home", "Insert", "Page Layout", "References", "Review", "View" }, ribbon.TabPages.Select(p => p.Text));
				Assert.Equal(new[] { "Picture Tools", "Equation Tools" }, ribbon.ContextualTabGroups.Where(g => g.Visible).Select(g => g.Caption));
				Assert.Same(Field<ApplicationMenu>(form, "applicationMenu1"), ribbon.ApplicationButtonPopup);
				Assert.True(Field<StatusBar>(form, "StatusBar").Visible);
			});
			// Without a window manager the X server keeps every window normal, so the state the
			// window asks for is seen before it is shown.
			Settings.Default.WindowState = FormWindowState.Maximized;
			// A second form is built directly to read the restored state, and it is disposed at
			// once.
			using (MainForm form = new MainForm())
				Assert.Equal(FormWindowState.Maximized, form.WindowState);
			// Resets the shared setting so later tests start with a normal window.
			Settings.Default.WindowState = FormWindowState.Normal;
		}

		[Fact]
		public void VisualThemeLoadsTheThemeAndRecoloursTheFormAndTheIndicator()
		{
			Run(form =>
			{
				ComboBox themes = Field<ComboBox>(form, "VisualThemeComboBox");
				ComboBox buttonStyles = Field<ComboBox>(form, "ApplicationButtonStyleComboBox");
				Assert.True(buttonStyles.Visible);
				// The System theme hides the button style picker and recolours both the form and
				// the informativeness indicator.
				themes.SelectedIndex = themes.Items.IndexOf(MainForm.SystemTheme);
				Assert.Equal(EmbeddedTheme.System, SkinManager.CurrentTheme);
				Assert.Equal(SystemColors.Control, form.BackColor);
				Assert.Equal(EmbeddedTheme.System, RibbonInformativenessIndicator.CurrentTheme);
				Assert.False(buttonStyles.Visible);
				themes.SelectedIndex = themes.Items.IndexOf(MainForm.Office2007BlackTheme);
				Assert.Equal(EmbeddedTheme.Office2007Black, SkinManager.CurrentTheme);
				// The black theme gives the form a fixed dark back colour.
				Assert.Equal(Color.FromArgb(82, 81, 82), form.BackColor);
				themes.SelectedIndex = themes.Items.IndexOf(MainForm.Office2010TPTheme);
				// The Office2010TP theme shows the picker again.
				Assert.True(buttonStyles.Visible);
			});
		}

		[Fact]
		public void FrameModeCreatesAndDisposesTheFrameSkinner()
		{
			Run(form =>
			{
				ComboBox frames = Field<ComboBox>(form, "FrameOptionsComboBox");
				frames.SelectedIndex = frames.FindStringExact("Simple Frame");
				// Simple Frame disposes the skinner and clears its field; Ribbon Frame makes a new
				// one bound to this form.
				Assert.Null(Field<FormFrameSkinner>(form, "formFrameSkinner1"));
				frames.SelectedIndex = frames.FindStringExact("Ribbon Frame");
				Assert.Same(form, Field<FormFrameSkinner>(form, "formFrameSkinner1").Form);
			});
		}

		[Fact]
		public void ApplicationButtonTakesThePickedStylesColour()
		{
			Run(form =>
			{
				ComboBox buttonStyles = Field<ComboBox>(form, "ApplicationButtonStyleComboBox");
				buttonStyles.SelectedIndex = buttonStyles.FindStringExact("Green");
				Ribbon ribbon = Field<Ribbon>(form, "SampleRibbon");
				using (Bitmap shot = new Bitmap(ribbon.Width, ribbon.Height))
				{
					ribbon.DrawToBitmap(shot, new Rectangle(Point.Empty, shot.Size));
					// Point (5, 30) lies on the application button; the same point is clicked in
					// the menu test.
					Assert.Equal(Color.Green.ToArgb(), shot.GetPixel(5, 30).ToArgb());
				}
			});
		}

		[Fact]
		public void ApplicationButtonClosesItsOpenMenu()
		{
			Run(form =>
			{
				Ribbon ribbon = Field<Ribbon>(form, "SampleRibbon");
				ApplicationMenu menu = Field<ApplicationMenu>(form, "applicationMenu1");
				ProgramRunner.Mouse(ribbon, "OnMouseClick", 5, 30);
				Assert.True(menu.IsShown);
				// A second click on the button closes the menu it opened.
				ProgramRunner.Mouse(ribbon, "OnMouseClick", 5, 30);
				Assert.False(menu.IsShown);
			});
		}

		[Fact]
		public void CheckBoxTickShowsInTheBlackTheme()
		{
			Run(form =>
			{
				ComboBox themes = Field<ComboBox>(form, "VisualThemeComboBox");
				themes.SelectedIndex = themes.Items.IndexOf(MainForm.Office2007BlackTheme);
				CheckBox show = Field<CheckBox>(form, "ShowContextualTabsCheckBox");
				Assert.True(show.Checked);
				using (Bitmap shot = new Bitmap(show.Width, show.Height))
				{
					show.DrawToBitmap(shot, new Rectangle(Point.Empty, shot.Size));
					// The tick lies inside the box at the left; the box is white.
					Assert.Contains(Enumerable.Range(0, 64), i => shot.GetPixel(4 + i % 8, show.Height / 2 - 4 + i / 8).GetBrightness() < 0.3f);
				}
			});
		}

		[Fact]
		public void ShowContextualTabsHidesAndShowsTheContextualGroups()
		{
			Run(form =>
			{
				Ribbon ribbon = Field<Ribbon>(form, "SampleRibbon");
				CheckBox show = Field<CheckBox>(form, "ShowContextualTabsCheckBox");
				RibbonContextualTabGroup pictureTools = Field<RibbonContextualTabGroup>(form, "PictureToolsContextualTabGroup");
				// A contextual tab is selected first, so hiding its group must move the selection
				// to the first tab.
				ribbon.CurrentTabPage = pictureTools.TabPages[0];
				// The box starts checked, so this click unchecks it.
				ProgramRunner.Click(show);
				Assert.False(pictureTools.Visible);
				Assert.False(Field<RibbonContextualTabGroup>(form, "EquationToolsContextualTabGroup").Visible);
				Assert.Same(ribbon.TabPages[0], ribbon.CurrentTabPage);
				ProgramRunner.Click(show);
				Assert.True(pictureTools.Visible);
			});
		}

		[Fact]
		public void RightToLeftMirrorsTheFormAndThePopups()
		{
			Run(form =>
			{
				CheckBox rtl = Field<CheckBox>(form, "RTLCheckBox");
				ProgramRunner.Click(rtl);
				Assert.Equal(RightToLeft.Yes, form.RightToLeft);
				Assert.True(form.RightToLeftLayout);
				DropDown paste = Field<DropDown>(form, "PasteDropDown");
				ProgramRunner.Click(paste);
				Assert.True(paste.Popup.IsShown);
				Assert.Equal(RightToLeft.Yes, paste.Popup.RightToLeft);
				// The popup is hidden before right-to-left is switched back.
				paste.Popup.Hide();
				ProgramRunner.Click(rtl);
				Assert.Equal(RightToLeft.No, form.RightToLeft);
				// The popup default follows the form back to left-to-right.
				Assert.Equal(RightToLeft.No, Popup.DefaultRightToLeft);
			});
		}

		[Fact]
		public void ProgressPaneIsOnScreenAndItsToggleRunsTheBarAndWrapsAtItsMaximum()
		{
			Run(form =>
			{
				ProgressBar bar = Field<ProgressBar>(form, "TestProgressBar");
				ToggleButton play = Field<ToggleButton>(form, "PlayTestProgressBarToggleButton");
				// The toggle's panel must end inside its container's width.
				Assert.True(play.Parent.Right <= play.Parent.Parent.Width);
				// Starting at the maximum makes the first step wrap to the minimum, then the bar
				// grows again.
				bar.Value = bar.Maximum;
				ProgramRunner.Click(play);
				Assert.True(WaitFor(() => bar.Value == bar.Minimum));
				Assert.True(WaitFor(() => bar.Value > bar.Minimum));
				ProgramRunner.Click(play);
				int stopped = bar.Value;
				// Used as a one-second pause; its result is ignored because the value must not
				// move once stopped.
				WaitFor(() => bar.Value != stopped);
				Assert.Equal(stopped, bar.Value);
			});
		}

		[Fact]
		public void ApplicationMenuOpensOptionsAndItsExitAndCloseButtonsCloseTheWindow()
		{
			Run(form =>
			{
				ApplicationMenu menu = Field<ApplicationMenu>(form, "applicationMenu1");
				// The assert after the Options click expects the dialog to have opened and closed
				// within that click. This timer does the work while it is open: it waits for a
				// visible OptionsForm, stops itself, checks the pages and presses OK.
				Timer dialog = new Timer { Interval = 50 };
				bool checkedPages = false;
				dialog.Tick += (sender, e) =>
				{
					OptionsForm options = Application.OpenForms.OfType<OptionsForm>().FirstOrDefault(f => f.Visible);
					if (options == null)
						return;
					dialog.Stop();
					Control display = ProgramRunner.Find<Control>(options, "DisplayPagePanel");
					ProgramRunner.Click(ProgramRunner.Find<ToggleButton>(options, "DisplayPageToggleButton"));
					// The Display page must be visible and frontmost (child index 0), and the
					// Popular toggle released.
					checkedPages = display.Visible && options.Controls.GetChildIndex(display) == 0 && !ProgramRunner.Find<ToggleButton>(options, "PopularPageToggleButton").Pressed;
					ProgramRunner.Find<Button>(options, "OkButton").PerformClick();
				};
				dialog.Start();
				Field<Ribbon>(form, "SampleRibbon").ShowApplicationMenu();
				ProgramRunner.Find<Button>(menu, "OptionsButton").PerformClick();
				dialog.Dispose();
				Assert.True(checkedPages);
				Assert.Empty(Application.OpenForms.OfType<OptionsForm>());
				ProgramRunner.Find<Button>(menu, "ExitButton").PerformClick();
				// Either a disposed or a hidden window counts as closed.
				Assert.True(form.IsDisposed || !form.Visible);
			});
			// The first run closed its window, so the Close button needs a fresh one.
			Run(form =>
			{
				Field<Button>(form, "CloseOfApplicationMenuButton").PerformClick();
				Assert.True(form.IsDisposed || !form.Visible);
			});
		}

		[Fact]
		public void IndicatorListsTheCurrentPageFollowsTabsAndResizingAndScrolls()
		{
			Run(form =>
			{
				// A maximized window would ignore the new size.
				form.WindowState = FormWindowState.Normal;
				form.Size = new Size(1200, 700);
				Ribbon ribbon = Field<Ribbon>(form, "SampleRibbon");
				RibbonInformativenessIndicator indicator = form.Controls.OfType<RibbonInformativenessIndicator>().Single();
				Func<RibbonTabPageInformativenessIndicator> current = () => indicator.Controls.OfType<RibbonTabPageInformativenessIndicator>().Single();
				ControlInformativenessIndicator paste = current().Controls[0].Controls.OfType<ControlInformativenessIndicator>().First();
				Assert.Equal("Paste", paste.Control.Text);
				Assert.Equal("LargeImageWithText", paste.Control.Informativeness.Level);
				Assert.Equal(100, paste.Control.Informativeness.LevelWeight);
				ribbon.CurrentTabPage = ribbon.TabPages[1];
				Assert.Same(ribbon.TabPages[1], current().TabPage);
				RibbonGroup last = current().Controls.OfType<RibbonGroupInformativenessIndicator>().Last().Group;
				Assert.True(last.Expanded);
				// Narrowing to 500 pixels must collapse the last group of the Insert tab once
				// layout runs.
				form.Width = 500;
				Application.DoEvents();
				Assert.False(last.Expanded);
				// The screen tip text can be null until it is filled in, so null is read as empty.
				Assert.True(WaitFor(() => (((ControlInformativenessIndicator)current().Controls[0].Controls[0]).ScreenTip.Text ?? "").Contains("Informativeness Level: ")));
				int top = current().Top;
				Control bottomButton = indicator.Controls.OfType<RibbonInformativenessIndicatorScrollButton>().Single(b => !b.IsTop);
				// Hovering the bottom scroll button scrolls the list up, lowering the current
				// page's Top.
				ProgramRunner.Mouse(bottomButton, "OnMouseEnter", 0, 0);
				Assert.True(WaitFor(() => current().Top < top));
				ProgramRunner.Mouse(bottomButton, "OnMouseLeave", 0, 0);
			});
		}

		[Fact]
		public void MinimizingTheRibbonRepaintsAndClosingSavesTheSettings()
		{
			// Set before the run so the ribbon reads it at start.
			Settings.Default.ApplicationButtonAnimationEnabled = true;
			Run(form =>
			{
				Ribbon ribbon = Field<Ribbon>(form, "SampleRibbon");
				Assert.True(ribbon.ApplicationButtonAnimationEnabled);
				// Changed here so the later assert proves that closing writes the ribbon's value
				// back.
				Settings.Default.ApplicationButtonAnimationEnabled = false;
				int height = ribbon.Height;
				// A double click at (200, 36) on the tab strip minimizes the ribbon, and a second
				// one restores its height.
				ProgramRunner.Mouse(ribbon, "OnMouseDoubleClick", 200, 36);
				Assert.True(ribbon.Minimized);
				Assert.True(ribbon.Height < height);
				ProgramRunner.Mouse(ribbon, "OnMouseDoubleClick", 200, 36);
				Assert.Equal(height, ribbon.Height);
				ribbon.ApplicationButtonAnimationEnabled = true;
				Settings.Default.WindowState = FormWindowState.Maximized;
				form.Close();
			});
			// Closing stores the form's own normal state over the Maximized value set just before.
			Assert.Equal(FormWindowState.Normal, Settings.Default.WindowState);
			Assert.True(Settings.Default.ApplicationButtonAnimationEnabled);
			Settings.Default.WindowState = FormWindowState.Normal;
			Settings.Default.ApplicationButtonAnimationEnabled = false;
		}

		[Fact]
		public void RibbonTextBoxesAndNumericUpDownsTakeTypedText()
		{
			Run(form =>
			{
				foreach (string name in new[] { "textBox1", "textBox2", "LeftNumericUpDown", "RightNumericUpDown", "BeforeNumericUpDown", "AfterNumericUpDown" })
				{
					Control box = Field<Control>(form, name);
					// Each box sits in a group whose parent is its tab page; that page is selected
					// so the box is laid out.
					Field<Ribbon>(form, "SampleRibbon").CurrentTabPage = (RibbonTabPage)box.Parent.Parent;
					System.Windows.Forms.Control editor = box.Controls[0];
					// The editor must be wide enough for five digits.
					Assert.True(editor.Width > TextRenderer.MeasureText("12345", editor.Font).Width, name);
					// What the user types, key by key, lands in the editor's text box.
					System.Windows.Forms.Control typed = editor.Controls.OfType<System.Windows.Forms.TextBox>().FirstOrDefault() ?? editor;
					typed.Text = "1";
					typed.Text = "12";
					// For NumericUpDown the typed text must reach Value; the others compare Text.
					Assert.Equal("12", box is NumericUpDown ? ((NumericUpDown)box).Value.ToString() : box.Text);
				}
			});
		}

		[Fact]
		public void HiddenButtonStylePickerLeavesNoGapInTheFormControlsRow()
		{
			Run(form =>
			{
				ComboBox themes = Field<ComboBox>(form, "VisualThemeComboBox");
				ComboBox buttonStyles = Field<ComboBox>(form, "ApplicationButtonStyleComboBox");
				CheckBox show = Field<CheckBox>(form, "ShowContextualTabsCheckBox");
				int left = show.Left;
				themes.SelectedIndex = themes.Items.IndexOf(MainForm.Office2007BlueTheme);
				Application.DoEvents();
				// Hiding the picker moves the checkbox left by the picker's width plus its
				// horizontal margin. For example, a width of 120 with margins of 3 and 3 gives a
				// shift of 126.
				Assert.Equal(left - buttonStyles.Margin.Horizontal - buttonStyles.Width, show.Left);
				themes.SelectedIndex = themes.Items.IndexOf(MainForm.Office2010TPTheme);
				Application.DoEvents();
				Assert.Equal(left, show.Left);
			});
		}

		[Fact]
		public void TopScrollButtonShowsOnlyWhileTheListIsScrolled()
		{
			Run(form =>
			{
				form.Size = new Size(1000, 500);
				RibbonInformativenessIndicator indicator = form.Controls.OfType<RibbonInformativenessIndicator>().Single();
				RibbonInformativenessIndicatorScrollButton top = indicator.Controls.OfType<RibbonInformativenessIndicatorScrollButton>().Single(b => b.IsTop);
				// At the start the list is not scrolled, so the top button has empty bounds.
				Assert.True(top.Bounds.IsEmpty);
				// Scrolling by -30 moves the list off its start and shows the top button;
				// scrolling by +30 returns it and hides the button.
				indicator.IncreaseScrollPosition(-30);
				Assert.False(top.Bounds.IsEmpty);
				indicator.IncreaseScrollPosition(30);
				Assert.True(top.Bounds.IsEmpty);
			});
		}

		[Fact]
		public void ClickOnTheCollapsedStylesGroupOpensItsControls()
		{
			Run(form =>
			{
				RibbonGroup styles = Field<RibbonGroup>(form, "StylesGroup");
				Gallery gallery = Field<Gallery>(form, "StyleGallery");
				// At the starting width the Styles group is collapsed, so clicking it opens a
				// popup holding its controls.
				Assert.False(styles.Expanded);
				ProgramRunner.Click(styles);
				Popup popup = Popup.GetParentPopup(gallery);
				Assert.True(popup.IsShown);
				gallery.ClickItem((GalleryItem)gallery.Items[2]);
				Assert.Same(gallery.Items[2], gallery.SelectedItem);
				popup.Hide();
				// Once the popup hides, the gallery is back in its group.
				Assert.Same(styles, gallery.Parent);
				// At 1600 pixels wide the group has room to expand.
				form.Width = 1600;
				Assert.True(styles.Expanded);
			});
		}
	}
}
