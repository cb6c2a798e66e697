/*
 * Drives the ribbon sample's main window. The constructor builds two 20 ms WinForms timers, fills
 * the theme, application-button-style and frame combo boxes, and seeds the recent-documents pane
 * and galleries. Picking a theme maps the chosen Theme object to an EmbeddedTheme, then to a pair
 * of form colors, and loads the matching skin. OnLoad adds the informativeness indicator and
 * content panel. Resizes start a timer whose first tick refreshes the indicator's screen tips.
 * Window state and application-button animation are read from Settings when the form opens or is
 * shown, and written back in OnClosed.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Collections.Generic;
using Elegant.Ui.Samples.RibbonUISample.InformativenessIndicator;
using Elegant.Ui.Samples.RibbonUISample.Properties;

namespace Elegant.Ui.Samples.RibbonUISample
{
	public partial class MainForm : Form
	{
		/// <summary>
		/// These instances are the items of VisualThemeComboBox, and the handlers compare against
		/// them with Equals. CurrentTheme casts SelectedItem back to Theme.
		/// </summary>
		public static readonly Theme Office2007BlueTheme = new Theme("Office 2007 Blue", Resources.Office2007Blue);
		public static readonly Theme Office2007BlackTheme = new Theme("Office 2007 Black", Resources.Office2007Black);
		public static readonly Theme Office2007SilverTheme = new Theme("Office 2007 Silver", Resources.Office2007Silver);
		public static readonly Theme Office2010TPTheme = new Theme("Office 2010 TP", Resources.Office2010Blue);
		public static readonly Theme SystemTheme = new Theme("System", Resources.System);

		public MainForm()
		{
			// This timer is used one-shot: MainForm_SizeChanged starts it and
			// IndicatorUpdateTimer_Tick stops it on the first tick. Being a WinForms timer, it
			// ticks on the UI thread.
			_IndicatorUpdateTimer = new Timer();
			_IndicatorUpdateTimer.Interval = 20;
			_IndicatorUpdateTimer.Tick += IndicatorUpdateTimer_Tick;

			_ProgressBarTimer = new Timer();
			_ProgressBarTimer.Interval = 20;
			_ProgressBarTimer.Tick += ProgressBarTimer_Tick;

			// This is restored before the controls are built, and OnClosed saves it back.
			WindowState = Settings.Default.WindowState;

			InitializeComponent();
			// These must follow InitializeComponent, which creates the combo boxes they fill.
			InitializeVisualThemeComboBox();
			InitializeApplicationButtonStyleComboBox();
			InitializeFrameOptionsComboBox();

			SetStyle(ControlStyles.AllPaintingInWmPaint, true);
			SetStyle(ControlStyles.DoubleBuffer, true);
			SetStyle(ControlStyles.UserPaint, true);
			SetStyle(ControlStyles.ResizeRedraw, true);

			RecentDocumentsControl recentDocumentsControl = new RecentDocumentsControl();
			recentDocumentsControl.Items.Add("Document1.docx");
			recentDocumentsControl.Items.Add("Some Document.docx");
			recentDocumentsControl.Items.Add("Report3.docx");
			recentDocumentsControl.Items.Add("Letter to Tom.docx");
			applicationMenu1.RightPaneControl = recentDocumentsControl;

			ShapesGallery.ItemCategories.AddRange(new GalleryItemCategory[] {
				new GalleryItemCategory("Recently Used Shapes", "Recently Used Shapes"),
				new GalleryItemCategory("Lines", "Lines"),
				new GalleryItemCategory("Basic Shapes", "Basic Shapes"),
				new GalleryItemCategory("Block Arrows", "Block Arrows"),
				new GalleryItemCategory("Flowchart", "Flowchart"),
				new GalleryItemCategory("Callouts", "Callouts"),
				new GalleryItemCategory("Stars and Banners", "Stars and Banners"),
			});

			// Selects the first category filter, so each of these galleries needs at least one
			// filter or the index throws.
			MultilevelListGallery.SelectedItemCategoryFilter = MultilevelListGallery.ItemCategoryFilters[0];
			EquationSymbolsGallery.SelectedItemCategoryFilter = EquationSymbolsGallery.ItemCategoryFilters[0];

			FormControlsPanel.Font = SystemFonts.MenuFont;
			// This runs after the theme combo is filled, so the button-style combo starts visible,
			// matching the initial Office2010TPTheme selection.
			UpdateApplicationButtonStyleComboBox();
		}

		protected override void OnClosed(EventArgs e)
		{
			Settings.Default.WindowState = WindowState;
			Settings.Default.ApplicationButtonAnimationEnabled = SampleRibbon.ApplicationButtonAnimationEnabled;

			base.OnClosed (e);
		}

		private void UpdateApplicationButtonStyleComboBox()
		{
			// The style combo is shown only for the Office 2010 TP theme; any other theme hides
			// it.
			ApplicationButtonStyleComboBox.Visible = (VisualThemeComboBox.SelectedItem == Office2010TPTheme);
		}

		private void InitializeVisualThemeComboBox()
		{
			VisualThemeComboBox.Items.Add(Office2007BlueTheme);
			VisualThemeComboBox.Items.Add(Office2007BlackTheme);
			VisualThemeComboBox.Items.Add(Office2007SilverTheme);
			VisualThemeComboBox.Items.Add(Office2010TPTheme);
			VisualThemeComboBox.Items.Add(SystemTheme);

			// The selection is set before the handler is attached, so it does not load a skin.
			// OnLoad applies the initial colors instead.
			VisualThemeComboBox.SelectedItem = Office2010TPTheme;

			VisualThemeComboBox.SelectedIndexChanged += new EventHandler(
				VisualThemeComboBox_SelectedIndexChanged);
		}

		private void InitializeApplicationButtonStyleComboBox()
		{
			ApplicationButtonStyleComboBox.DataSource = new RibbonApplicationButtonStyleWrapper[]
			{
				new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.Default, Resources.ApplicationButtonStyleDarkBlue),
				new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.Azure, Resources.ApplicationButtonStyleAzure),
				new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.Brown, Resources.ApplicationButtonStyleBrown),
				new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.Cyan, Resources.ApplicationButtonStyleCyan),
				new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.DarkBlue, Resources.ApplicationButtonStyleDarkBlue),
				new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.Green, Resources.ApplicationButtonStyleGreen),
				new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.Olive, Resources.ApplicationButtonStyleOlive),
				new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.Orange, Resources.ApplicationButtonStyleOrange),
				new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.Purple, Resources.ApplicationButtonStylePurple),
				new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.Rose, Resources.ApplicationButtonStyleRose),
				new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.Rust, Resources.ApplicationButtonStyleRust),
				new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.Violet, Resources.ApplicationButtonStyleViolet),
			};
			ApplicationButtonStyleComboBox.SelectedItem = RibbonApplicationButtonStyle.Default;

			// The handler is attached after the data source and selection are set, so filling the
			// list does not change the ribbon style.
			ApplicationButtonStyleComboBox.SelectedIndexChanged += new EventHandler(
				ApplicationButtonStyleComboBox_SelectedIndexChanged);
		}

		private void ApplicationButtonStyleComboBox_SelectedIndexChanged(object sender, EventArgs e)
		{
			// Each list item wraps a ribbon style with its preview image, and the ribbon receives
			// only the wrapped style.
			SampleRibbon.ApplicationButtonStyle = ((RibbonApplicationButtonStyleWrapper)ApplicationButtonStyleComboBox.SelectedItem).ApplicationButtonStyleElement;
		}

		private void VisualThemeComboBox_SelectedIndexChanged(object sender, EventArgs e)
		{
			// Visibility is updated before the skin loads, so the style combo reflects the new
			// theme even if loading fails.
			UpdateApplicationButtonStyleComboBox();

			// A selection that matches none of the five themes changes nothing.
			if (VisualThemeComboBox.SelectedItem.Equals(Office2007BlueTheme))
			{
				ChangeVisualTheme(EmbeddedTheme.Office2007Blue, false);
			}
			else if (VisualThemeComboBox.SelectedItem.Equals(Office2007BlackTheme))
			{
				ChangeVisualTheme(EmbeddedTheme.Office2007Black, false);
			}
			else if (VisualThemeComboBox.SelectedItem.Equals(Office2007SilverTheme))
			{
				ChangeVisualTheme(EmbeddedTheme.Office2007Silver, false);
			}
			else if (VisualThemeComboBox.SelectedItem.Equals(Office2010TPTheme))
			{
				ChangeVisualTheme(EmbeddedTheme.Office2010TechnicalPreview, false);
			}
			else if (VisualThemeComboBox.SelectedItem.Equals(SystemTheme))
			{
				ChangeVisualTheme(EmbeddedTheme.Windows, false);
			}
		}

		private void InitializeFrameOptionsComboBox()
		{
			FrameOptionsComboBox.Items.Add(_RibbonFrame);
			FrameOptionsComboBox.Items.Add(_SimpleFrame);
			FrameOptionsComboBox.SelectedItem = _RibbonFrame;

			FrameOptionsComboBox.SelectedIndexChanged += new EventHandler(
				FrameOptionsComboBox_SelectedIndexChanged);
		}

		private void FrameOptionsComboBox_SelectedIndexChanged(object sender, EventArgs e)
		{
			// Choosing the ribbon frame creates a skinner only if none exists. Choosing the simple
			// frame disposes it and clears the field, so switching back creates a fresh one.
			// Selecting the same option again does nothing.
			if (FrameOptionsComboBox.SelectedItem.Equals(_RibbonFrame))
			{
				if (formFrameSkinner1 == null)
				{
					formFrameSkinner1 = new FormFrameSkinner(this);
				}
			}
			else if (FrameOptionsComboBox.SelectedItem.Equals(_SimpleFrame))
			{
				if (formFrameSkinner1 != null)
				{
					formFrameSkinner1.Dispose();
					formFrameSkinner1 = null;
				}
			}
		}

		public Theme CurrentTheme
		{
			get { return (Theme)VisualThemeComboBox.SelectedItem; }
		}

		private void ChangeVisualTheme(EmbeddedTheme theme, bool surroundOnly)
		{
			// Maps each embedded theme to a foreground and background color. For example,
			// Office2007Blue gives ForeColor (21,74,147) on BackColor (191,219,255). A value
			// outside these five cases changes nothing.
			switch (theme)
			{
				case EmbeddedTheme.Office2007Blue:
					ChangeVisualTheme(Color.FromArgb(21, 74, 147), Color.FromArgb(191, 219, 255), theme, surroundOnly);
					break;

				case EmbeddedTheme.Office2007Black:
					ChangeVisualTheme(SystemColors.HighlightText, Color.FromArgb(82, 81, 82), theme, surroundOnly);
					break;

				case EmbeddedTheme.Office2007Silver:
					ChangeVisualTheme(Color.FromArgb(76, 83, 92), Color.FromArgb(194, 197, 205), theme, surroundOnly);
					break;

				case EmbeddedTheme.Office2010TechnicalPreview:
					ChangeVisualTheme(Color.FromArgb(59, 59, 59), Color.FromArgb(227, 230, 232), theme, surroundOnly);
					break;

				case EmbeddedTheme.Windows:
					ChangeVisualTheme(SystemColors.ControlText, SystemColors.Control, theme, surroundOnly);
					break;
			}
		}

		private void ChangeVisualTheme(Color formForeColor, Color formBackColor, EmbeddedTheme theme,
			bool surroundOnly)
		{
			// The wait cursor covers the skin load. The finally block puts the old cursor back and
			// repaints all children even if loading throws.
			Cursor previousCursor = Cursor;
			Cursor = Cursors.WaitCursor;

			try
			{
				// With surroundOnly set, no skin is loaded; only the form colors and the
				// indicator's theme change.
				if (!surroundOnly)
				{
					SkinManager.LoadEmbeddedTheme(theme, Product.RibbonUI);
				}

				ForeColor = formForeColor;
				BackColor = formBackColor;
				RibbonInformativenessIndicator.CurrentTheme = theme;
			}
			finally
			{
				Invalidate(true);
				Cursor = previousCursor;
			}
		}

		protected override void OnLoad(EventArgs e)
		{
			// The indicator is created here rather than in the constructor and wraps SampleRibbon.
			// Until then the field is null, which the resize and timer handlers check for.
			_RibbonInformativenessIndicator = new RibbonInformativenessIndicator(SampleRibbon);
			_RibbonInformativenessIndicator.Font = SystemFonts.MenuFont;
			_RibbonInformativenessIndicator.Dock = DockStyle.Left;
			_RibbonInformativenessIndicator.Width = 350;

			// Matches the Office 2010 TP selection made in InitializeVisualThemeComboBox, but only
			// recolors the surroundings.
			ChangeVisualTheme(EmbeddedTheme.Office2010TechnicalPreview, true);

			Controls.Add(_RibbonInformativenessIndicator);
			// WinForms docks controls from the back of the z-order to the front. Bringing the
			// indicator forward makes it dock left within the space left by earlier-docked
			// controls. The content panel, brought forward last, then fills what remains.
			_RibbonInformativenessIndicator.BringToFront();

			_ContentPanel = new ContentPanel();
			_ContentPanel.Dock = DockStyle.Fill;
			Controls.Add(_ContentPanel);
			_ContentPanel.BringToFront();

			base.OnLoad (e);
		}

		private void MainForm_SizeChanged(object sender, EventArgs e)
		{
			// A resize can happen before OnLoad has created the indicator, so it is skipped until
			// then.
			if (_RibbonInformativenessIndicator != null)
			{
				_RibbonInformativenessIndicator.PerformLayout();
				_RibbonInformativenessIndicator.Invalidate(true);
			}
			if (_IndicatorUpdateTimer != null)
			{
				// The screen-tip refresh is left to the next tick after the resize rather than run
				// inline.
				_IndicatorUpdateTimer.Start();
			}
		}

		private void IndicatorUpdateTimer_Tick(object sender, EventArgs e)
		{
			// Stopping first makes each Start produce a single refresh.
			_IndicatorUpdateTimer.Stop();

			if (_RibbonInformativenessIndicator == null)
			{
				return;
			}
			_RibbonInformativenessIndicator.UpdateScreenTips();
		}

		protected override void OnClosing(System.ComponentModel.CancelEventArgs e)
		{
			// Saves persistent state before base.OnClosing raises the Closing event.
			PersistentStateManager.SaveToIsolatedStorageForDomain();
			base.OnClosing (e);
		}

		private void CloseOfApplicationMenuButton_Click(object sender, EventArgs e)
		{
			Close();
		}

		private void ProgressBarTimer_Tick(object sender, EventArgs e)
		{
			// Steps by one and wraps. With Minimum 0 and Maximum 100, a value of 100 gives 101,
			// which exceeds the maximum, so the bar resets to 0.
			int newValue = TestProgressBar.Value + 1;
			if (newValue > TestProgressBar.Maximum)
			{
				newValue = TestProgressBar.Minimum;
			}
			TestProgressBar.Value = newValue;
		}

		private void PlayTestProgressBarToggleButton_PressedChanged(object sender, EventArgs e)
		{
			// While the toggle is pressed, the timer advances the bar one step every 20 ms;
			// releasing it stops the bar where it is.
			_ProgressBarTimer.Enabled = PlayTestProgressBarToggleButton.Pressed;
		}

		private void ApplicationMenu_OptionsButtonClick(object sender, EventArgs e)
		{
			// The using block disposes the options dialog once the modal ShowDialog call returns.
			using(OptionsForm optionsForm = new OptionsForm())
			{
				optionsForm.Owner = this;
				optionsForm.ShowDialog(this);
			}
		}

		protected override void OnShown(EventArgs e)
		{
			// The animation setting is applied when the form is shown, and OnClosed writes the
			// ribbon's current value back.
			SampleRibbon.ApplicationButtonAnimationEnabled = Settings.Default.ApplicationButtonAnimationEnabled;
			
			base.OnShown (e);
			Activate();
		}

		private void ShowContextualTabsCheckBox_CheckedChanged(object sender, EventArgs e)
		{
			bool show = ShowContextualTabsCheckBox.Checked;
			// One checkbox controls both contextual tab groups together.
			PictureToolsContextualTabGroup.Visible = show;
			EquationToolsContextualTabGroup.Visible = show;
		}

		private void RTLCheckBox_CheckedChanged(object sender, EventArgs e)
		{
			if (RTLCheckBox.Checked)
			{
				// Besides mirroring the form, this sets the default for popups, so popups opened
				// afterwards use the same direction.
				RightToLeftLayout = true;
				RightToLeft = RightToLeft.Yes;
				Popup.DefaultRightToLeft = RightToLeft.Yes;
			}
			else
			{
				RightToLeftLayout = false;
				RightToLeft = RightToLeft.No;
				Popup.DefaultRightToLeft = RightToLeft.No;
			}
		}

		private void Ribbon_MinimizedChanged(object sender, EventArgs e)
		{
			// Repaints the form when the ribbon is minimized or restored.
			Invalidate();
		}
	}
}
