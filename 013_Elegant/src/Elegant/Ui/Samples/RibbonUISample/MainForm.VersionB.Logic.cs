/*
 * Sets up and runs the main window of a ribbon sample. The constructor prepares timers, galleries,
 * the recent-documents pane, combo boxes and the zoom indicators, and OnClosed writes the window
 * state and the application button animation flag back to user settings. Picking a visual theme
 * goes from VisualThemeComboBox_SelectedIndexChanged to the EmbeddedTheme overload of
 * ChangeVisualTheme, then to the color overload, which loads the skin, recolors the form and
 * repaints it. The frame combo box creates or disposes formFrameSkinner1, so code that uses that
 * field checks it for null first. Every combo box gets its first selection before its handler is
 * attached, except the application button style box, whose handler is attached first so that its
 * initial selection reaches the ribbon.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Samples.RibbonUISample.Properties;
using IWshRuntimeLibrary;
using Drawing = Elegant.Ui.Drawing;
using TextBox = Elegant.Ui.TextBox;

namespace Elegant.Ui.Samples.RibbonUISample
{
    public partial class MainForm: Form
    {
        /// <summary>
        /// Readonly and set once here, so this width and height stay the same for the life of the
        /// form.
        /// </summary>
        private readonly Size _printPreviewOriginalSize = new Size(870, 1070);

        /// <summary>
        /// Order matters in this constructor. The saved WindowState and both timers are set up
        /// before InitializeComponent. The shadow reads formFrameSkinner1 only after
        /// InitializeComponent has run. Each combo box is filled before
        /// UpdateApplicationButtonStyleComboBox reads the theme selection.
        /// </summary>
        public MainForm()
        {
            // Both timers tick every 20 ms once started. Nothing here starts them, and a Windows
            // Forms Timer begins disabled, so they stay idle until other code enables them.
            _indicatorUpdateTimer = new Timer();
            _indicatorUpdateTimer.Interval = 20;
            _indicatorUpdateTimer.Tick += IndicatorUpdateTimer_Tick;

            _progressBarTimer = new Timer();
            _progressBarTimer.Interval = 20;
            _progressBarTimer.Tick += ProgressBarTimer_Tick;

            // Restores the window state saved by OnClosed. OnClosed writes Normal in place of
            // Minimized, so a value saved there never reopens the form minimized.
            this.WindowState = Properties.Settings.Default.WindowState;

            InitializeComponent();

            // Attach shadow to the form
            formShadow = new FormFrameShadow(formFrameSkinner1);
            // formShadow is kept in a field because the color overload of ChangeVisualTheme calls
            // ShowShadow again after every theme change.
            formShadow.ShowShadow();

            // Each Initialize method fills its box and picks a default. The theme box has to be
            // filled here, before UpdateApplicationButtonStyleComboBox runs further down and
            // compares its SelectedItem.
            InitializeVisualThemeComboBox();
            InitializeApplicationButtonStyleComboBox();
            InitializeFrameOptionsComboBox();

            // UserPaint makes the form paint itself instead of leaving that to the system.
            // ResizeRedraw repaints the whole client area on every resize, not just the newly
            // exposed strip.
            this.SetStyle(ControlStyles.UserPaint, true);
            this.SetStyle(ControlStyles.ResizeRedraw, true);

            // The right pane of the application menu gets four fixed sample names. They are plain
            // strings added to Items, not paths read from disk.
            RecentDocumentsControl recentDocumentsControl = new RecentDocumentsControl();
            recentDocumentsControl.Items.Add("Document1.docx");
            recentDocumentsControl.Items.Add("Some Document.docx");
            recentDocumentsControl.Items.Add("Report3.docx");
            recentDocumentsControl.Items.Add("Letter to Tom.docx");
            applicationMenu1.RightPaneControl = recentDocumentsControl;

            // Adds seven categories to ShapesGallery. Each one passes the same text for both
            // constructor arguments.
            ShapesGallery.ItemCategories.AddRange(new[]
                {
                                                         new GalleryItemCategory("Recently Used Shapes", "Recently Used Shapes"),
                                                         new GalleryItemCategory("Lines", "Lines"),
                                                         new GalleryItemCategory("Basic Shapes", "Basic Shapes"),
                                                         new GalleryItemCategory("Block Arrows", "Block Arrows"),
                                                         new GalleryItemCategory("Flowchart", "Flowchart"),
                                                         new GalleryItemCategory("Callouts", "Callouts"),
                                                         new GalleryItemCategory("Stars and Banners", "Stars and Banners"),
                                                     });

            // Selects the first filter in each gallery. Indexing 0 throws if a gallery's
            // ItemCategoryFilters is empty, so both galleries must come out of InitializeComponent
            // with at least one filter.
            MultilevelListGallery.SelectedItemCategoryFilter = MultilevelListGallery.ItemCategoryFilters[0];
            EquationSymbolsGallery.SelectedItemCategoryFilter = EquationSymbolsGallery.ItemCategoryFilters[0];

            // The panel of form controls uses the system menu font, so its text follows the user's
            // system font setting rather than the form's own font.
            FormControlsHorizontalLayoutPanel.Font = SystemFonts.MenuFont;

            // Runs once by hand because the theme handler was attached after the default selection
            // was made. For the default theme this leaves the style box visible.
            UpdateApplicationButtonStyleComboBox();

            // ReflectZoomSliderValueChanged returns an int that is formatted with a trailing
            // percent sign. A result of 100 is shown as "100%".
            this.ScaleIndicatorButton.Text = string.Format("{0}%", ReflectZoomSliderValueChanged(this.ZoomSlider));

            // The print page scale goes into a local because it is used twice: once for the button
            // text and once to size the print preview picture box.
            int printPageScale = this.ReflectZoomSliderValueChanged(this.PrintPageZoomSlider);
            this.PrintPageZoomButton.Text = string.Format("{0}%", printPageScale);

            this.ReflectPrintPreviewPictureBoxSize(printPageScale);

            this.AdvisePopupsVisibleChangedEvent();


            // The count is read from the control before its Maximum is set. If the designer value
            // were above RecentDocumentsMaxCount, NumericUpDown would lower Value to the new
            // Maximum, but this field would keep the earlier number.
            _bvQuickAccessItemCount = (int)this.RecentFilesNumericUpDown.Value;
            this.RecentFilesNumericUpDown.Maximum = RecentDocumentsMaxCount;


            this.SampleBackstageView.VisibleChanged += SampleBackstageView_VisibleChanged;
            
            // Example of customizing the default colors in the ColorPicker
            this.TextHighlightColorPicker.RecentColor = Color.Yellow;
            this.FontColorColorPicker.RecentColor = Color.Red;
        }

        /// <summary>
        /// Saves the window state and the ribbon's application button animation flag into
        /// Settings.Default, then lets base.OnClosed raise Closed. Maximized and Normal are stored
        /// as they are, and Minimized is stored as Normal, so the constructor never restores a
        /// minimized window.
        /// </summary>
        protected override void OnClosed(EventArgs e)
        {
            Settings.Default.WindowState = (this.WindowState == FormWindowState.Minimized) ? FormWindowState.Normal : this.WindowState;
            Settings.Default.ApplicationButtonAnimationEnabled = SampleRibbon.ApplicationButtonAnimationEnabled;
            base.OnClosed(e);
        }

        /// <summary>
        /// The style box is visible only for the five themes listed here. Because SelectedItem is
        /// typed object, == compares references, so it matches only the same theme instances that
        /// InitializeVisualThemeComboBox added. Any other theme, or no selection, hides the box.
        /// </summary>
        private void UpdateApplicationButtonStyleComboBox()
        {
            ApplicationButtonStyleComboBox.Visible = VisualThemeComboBox.SelectedItem == Office2010TpTheme ||
                                                     VisualThemeComboBox.SelectedItem == Windows7Theme ||
                                                     VisualThemeComboBox.SelectedItem == Office2010BlackTheme ||
                                                     VisualThemeComboBox.SelectedItem == Office2010BlueTheme ||
                                                     VisualThemeComboBox.SelectedItem == Office2010SilverTheme;
        }

        /// <summary>
        /// Adds twenty-one theme entries, and this order is the order shown in the drop-down. The
        /// default is selected before SelectedIndexChanged is attached, so filling the box neither
        /// loads a skin nor recolors the form.
        /// </summary>
        private void InitializeVisualThemeComboBox()
        {
            VisualThemeComboBox.Items.Add(Office2013AzureWhiteTheme);
            VisualThemeComboBox.Items.Add(Office2013AzureLightGreyTheme);
            VisualThemeComboBox.Items.Add(Office2013AzureDarkGreyTheme);
            VisualThemeComboBox.Items.Add(Office2013GreenWhiteTheme);
            VisualThemeComboBox.Items.Add(Office2013GreenLightGreyTheme);
            VisualThemeComboBox.Items.Add(Office2013GreenDarkGreyTheme);
            VisualThemeComboBox.Items.Add(Office2013OrangeWhiteTheme);
            VisualThemeComboBox.Items.Add(Office2013OrangeLightGreyTheme);
            VisualThemeComboBox.Items.Add(Office2013OrangeDarkGreyTheme);
            VisualThemeComboBox.Items.Add(Office2013RedWhiteTheme);
            VisualThemeComboBox.Items.Add(Office2013RedLightGreyTheme);
            VisualThemeComboBox.Items.Add(Office2013RedDarkGreyTheme);
            VisualThemeComboBox.Items.Add(Office2010BlueTheme);
            VisualThemeComboBox.Items.Add(Office2010SilverTheme);
            VisualThemeComboBox.Items.Add(Office2010BlackTheme);
            VisualThemeComboBox.Items.Add(Office2010TpTheme);
            VisualThemeComboBox.Items.Add(Windows7Theme);
            VisualThemeComboBox.Items.Add(Office2007BlueTheme);
            VisualThemeComboBox.Items.Add(Office2007SilverTheme);
            VisualThemeComboBox.Items.Add(Office2007BlackTheme);
            VisualThemeComboBox.Items.Add(SystemTheme);
            VisualThemeComboBox.SelectedItem = Office2010BlueTheme;
            VisualThemeComboBox.SelectedIndexChanged += VisualThemeComboBox_SelectedIndexChanged;
        }

        /// <summary>
        /// Binds twelve wrappers, each pairing a RibbonApplicationButtonStyle value with a preview
        /// image from the resources. The handler is attached before index 1 is set, so when that
        /// selection changes the index, the handler runs and applies Azure to the ribbon straight
        /// away.
        /// </summary>
        private void InitializeApplicationButtonStyleComboBox()
        {
            ApplicationButtonStyleComboBox.DataSource = new RibbonApplicationButtonStyleWrapper[]
                {
                    new RibbonApplicationButtonStyleWrapper(RibbonApplicationButtonStyle.Blue, Resources.ApplicationButtonStyleDarkBlue),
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

            ApplicationButtonStyleComboBox.SelectedIndexChanged += ApplicationButtonStyleComboBox_SelectedIndexChanged;
            ApplicationButtonStyleComboBox.SelectedIndex = 1; // Azure
        }

        /// <summary>
        /// Copies the chosen wrapper's style onto the ribbon. The cast holds because the DataSource
        /// contains only RibbonApplicationButtonStyleWrapper items.
        /// </summary>
        private void ApplicationButtonStyleComboBox_SelectedIndexChanged(object sender, EventArgs e)
        {
            SampleRibbon.ApplicationButtonStyle = ((RibbonApplicationButtonStyleWrapper)ApplicationButtonStyleComboBox.SelectedItem).ApplicationButtonStyleElement;
        }

        /// <summary>
        /// First updates the style box visibility, then maps the selected theme object to an
        /// EmbeddedTheme and loads it in full by passing surroundOnly as false. Windows7Theme loads
        /// EmbeddedTheme.Classic, and each LightGrey entry loads the matching Grey value. A
        /// selection that matches no branch loads nothing but still relays the frame out. Equals is
        /// called on SelectedItem, so the handler expects a non-null selection.
        /// </summary>
        private void VisualThemeComboBox_SelectedIndexChanged(object sender, EventArgs e)
        {
            UpdateApplicationButtonStyleComboBox();
            if (VisualThemeComboBox.SelectedItem.Equals(Office2007BlueTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2007Blue, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2007BlackTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2007Black, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2007SilverTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2007Silver, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2010TpTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2010Tp, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Windows7Theme))
                ChangeVisualTheme(EmbeddedTheme.Classic, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(SystemTheme))
                ChangeVisualTheme(EmbeddedTheme.System, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2010BlackTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2010Black, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2010BlueTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2010Blue, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2010SilverTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2010Silver, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2013AzureWhiteTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2013AzureWhite, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2013AzureLightGreyTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2013AzureGrey, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2013AzureDarkGreyTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2013AzureDarkGrey, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2013GreenWhiteTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2013GreenWhite, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2013GreenLightGreyTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2013GreenGrey, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2013GreenDarkGreyTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2013GreenDarkGrey, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2013OrangeWhiteTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2013OrangeWhite, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2013OrangeLightGreyTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2013OrangeGrey, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2013OrangeDarkGreyTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2013OrangeDarkGrey, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2013RedWhiteTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2013RedWhite, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2013RedLightGreyTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2013RedGrey, false);
            else if (VisualThemeComboBox.SelectedItem.Equals(Office2013RedDarkGreyTheme))
                ChangeVisualTheme(EmbeddedTheme.Office2013RedDarkGrey, false);

            // Re-layout the non-client area as the frame height may be different depending 
            // on the current visual theme
            if (formFrameSkinner1 != null && !formFrameSkinner1.IsDisposed)
            {
                // formFrameSkinner1 is null after the SimpleFrame option has disposed it, and the
                // check above skips the relayout in that case.
                formFrameSkinner1.RelayoutNonClientArea();
            }
        }

        /// <summary>
        /// Offers two frame choices. RibbonFrame is selected before the handler is attached, so
        /// startup neither creates nor disposes a skinner.
        /// </summary>
        private void InitializeFrameOptionsComboBox()
        {
            FrameOptionsComboBox.Items.Add(RibbonFrame);
            FrameOptionsComboBox.Items.Add(SimpleFrame);
            FrameOptionsComboBox.SelectedItem = RibbonFrame;
            FrameOptionsComboBox.SelectedIndexChanged += FrameOptionsComboBox_SelectedIndexChanged;
        }

        /// <summary>
        /// Choosing RibbonFrame creates a skinner only when none exists, so choosing it again does
        /// nothing. Choosing SimpleFrame disposes the current skinner and clears the field, which
        /// is why other code null-checks formFrameSkinner1 before use.
        /// </summary>
        private void FrameOptionsComboBox_SelectedIndexChanged(object sender, EventArgs e)
        {
            if (FrameOptionsComboBox.SelectedItem.Equals(RibbonFrame))
            {
                if (formFrameSkinner1 == null)
                {
                    // Builds a new skinner for this form, because an earlier switch to SimpleFrame
                    // disposed and dropped the previous one.
                    formFrameSkinner1 = new FormFrameSkinner(this);
                }
            }
            else if (FrameOptionsComboBox.SelectedItem.Equals(SimpleFrame) && formFrameSkinner1 != null)
            {
                // Disposed before the reference is cleared. Once the field is null, the theme
                // handler no longer calls RelayoutNonClientArea.
                formFrameSkinner1.Dispose();
                formFrameSkinner1 = null;
            }
        }

        /// <summary>
        /// Returns the theme combo box selection. The cast gives null when nothing is selected and
        /// throws InvalidCastException if the selected item is not a Theme.
        /// </summary>
        public Theme CurrentTheme
        {
            get { return (Theme) VisualThemeComboBox.SelectedItem; }
        }

        /// <summary>
        /// Holds the per-theme settings. Each case decides whether the form-controls panel takes
        /// its background from the skin or from an explicit BackColor, passes a fore color and a
        /// back color to the color overload, and picks a preview image for InfoPictureBox. It
        /// attaches SampleBackstageView to the ribbon only when EmableBackstageViewCheckBox is
        /// checked. An EmbeddedTheme with no case here changes nothing.
        /// </summary>
        private void ChangeVisualTheme(EmbeddedTheme theme, bool surroundOnly)
        {
            switch (theme)
            {
                // The cases from here through System leave the panel background to the visual
                // theme, so none of them sets the panel's BackColor.
                case EmbeddedTheme.Office2007Blue:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = true;
                    ChangeVisualTheme(Color.FromArgb(21, 74, 147), Color.FromArgb(191, 219, 255), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewBlue;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2007Black:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = true;
                    ChangeVisualTheme(Color.FromArgb(00, 00, 00), Color.FromArgb(82, 81, 82), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewBlack;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2007Silver:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = true;
                    ChangeVisualTheme(Color.FromArgb(76, 83, 92), Color.FromArgb(194, 197, 205), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2010Tp:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = true;
                    // Uses the same fore and back colors as the Office2010Silver case below, and
                    // the silver preview image.
                    ChangeVisualTheme(Color.FromArgb(59, 59, 59), Color.FromArgb(227, 230, 232), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Classic:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = true;
                    ChangeVisualTheme(Color.FromArgb(30, 57, 91), Color.FromArgb(223, 233, 246), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewBlue;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.System:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = true;
                    // SystemColors are read when this runs, so the form takes the current system
                    // palette instead of fixed values.
                    ChangeVisualTheme(SystemColors.ControlText, SystemColors.Control, theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewBlue;

                    // This is the only case that clears the backstage view whatever the check box
                    // says, so no backstage view is shown under this theme.
                    SampleRibbon.BackstageView = null;
                    break;
                // From here on every case turns UseVisualThemeForBackground off and gives the
                // panel a fixed BackColor. In the 2010 cases the panel color differs from the form
                // back color: for Office2010Blue the panel gets (183, 204, 228) and the form gets
                // (216, 229, 244).
                case EmbeddedTheme.Office2010Black:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(167, 167, 167);
                    ChangeVisualTheme(Color.FromArgb(0, 0, 0), Color.FromArgb(115, 115, 115), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewBlack;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2010Blue:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(183, 204, 228);
                    ChangeVisualTheme(Color.FromArgb(30, 57, 91), Color.FromArgb(216, 229, 244), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewBlue;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2010Silver:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(196, 200, 205);
                    ChangeVisualTheme(Color.FromArgb(59, 59, 59), Color.FromArgb(227, 230, 232), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                // In every 2013 case the panel BackColor equals the form back color, and the fore
                // color is 0x3b in each channel. The White, Grey and DarkGrey variants use FF, F6
                // and E5 in each channel, so the color word in the name changes only which skin is
                // loaded.
                case EmbeddedTheme.Office2013AzureWhite:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(0xFF, 0xFF, 0xFF);
                    ChangeVisualTheme(Color.FromArgb(0x3b, 0x3b, 0x3b), Color.FromArgb(0xFF, 0xFF, 0xFF), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2013AzureGrey:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(0xF6, 0xF6, 0xF6);
                    ChangeVisualTheme(Color.FromArgb(0x3b, 0x3b, 0x3b), Color.FromArgb(0xF6, 0xF6, 0xF6), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2013AzureDarkGrey:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(0xE5, 0xE5, 0xE5);
                    ChangeVisualTheme(Color.FromArgb(0x3b, 0x3b, 0x3b), Color.FromArgb(0xE5, 0xE5, 0xE5), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2013GreenWhite:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(0xFF, 0xFF, 0xFF);
                    ChangeVisualTheme(Color.FromArgb(0x3b, 0x3b, 0x3b), Color.FromArgb(0xFF, 0xFF, 0xFF), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2013GreenGrey:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(0xF6, 0xF6, 0xF6);
                    ChangeVisualTheme(Color.FromArgb(0x3b, 0x3b, 0x3b), Color.FromArgb(0xF6, 0xF6, 0xF6), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2013GreenDarkGrey:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(0xE5, 0xE5, 0xE5);
                    ChangeVisualTheme(Color.FromArgb(0x3b, 0x3b, 0x3b), Color.FromArgb(0xE5, 0xE5, 0xE5), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2013OrangeWhite:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(0xFF, 0xFF, 0xFF);
                    ChangeVisualTheme(Color.FromArgb(0x3b, 0x3b, 0x3b), Color.FromArgb(0xFF, 0xFF, 0xFF), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2013OrangeGrey:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(0xF6, 0xF6, 0xF6);
                    ChangeVisualTheme(Color.FromArgb(0x3b, 0x3b, 0x3b), Color.FromArgb(0xF6, 0xF6, 0xF6), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2013OrangeDarkGrey:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(0xE5, 0xE5, 0xE5);
                    ChangeVisualTheme(Color.FromArgb(0x3b, 0x3b, 0x3b), Color.FromArgb(0xE5, 0xE5, 0xE5), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2013RedWhite:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(0xFF, 0xFF, 0xFF);
                    ChangeVisualTheme(Color.FromArgb(0x3b, 0x3b, 0x3b), Color.FromArgb(0xFF, 0xFF, 0xFF), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2013RedGrey:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(0xF6, 0xF6, 0xF6);
                    ChangeVisualTheme(Color.FromArgb(0x3b, 0x3b, 0x3b), Color.FromArgb(0xF6, 0xF6, 0xF6), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
                case EmbeddedTheme.Office2013RedDarkGrey:
                    FormControlsHorizontalLayoutPanel.UseVisualThemeForBackground = false;
                    FormControlsHorizontalLayoutPanel.BackColor = Color.FromArgb(0xE5, 0xE5, 0xE5);
                    ChangeVisualTheme(Color.FromArgb(0x3b, 0x3b, 0x3b), Color.FromArgb(0xE5, 0xE5, 0xE5), theme, surroundOnly);
                    InfoPictureBox.Image = Resources.BackstageViewInfoPagePreviewSilver;

                    SampleRibbon.BackstageView = this.EmableBackstageViewCheckBox.Checked ? this.SampleBackstageView : null;
                    break;
            }
        }

        /// <summary>
        /// Loads the embedded skin unless surroundOnly is true; in that case only the form colors
        /// and the indicator theme change. The wait cursor shows during the work. The finally block
        /// repaints and restores the previous cursor even if loading throws. ShowShadow after the
        /// block runs only when nothing threw.
        /// </summary>
        private void ChangeVisualTheme(Color formForeColor, Color formBackColor, EmbeddedTheme theme, bool surroundOnly)
        {
            // Saves the current cursor so that finally can put it back instead of resetting it to
            // a default.
            Cursor c = this.Cursor;
            this.Cursor = Cursors.WaitCursor;
            try
            {
                if (!surroundOnly)
                {
                    SkinManager.LoadEmbeddedTheme(theme, Product.AllComponents);
                }

                this.ForeColor = formForeColor;
                // The back color goes into _formBackColor, not into the form's BackColor property,
                // which this method leaves as it is.
                this._formBackColor = formBackColor;

                // Keeps the informativeness indicator's theme in step with the form, including
                // when surroundOnly skips loading the skin.
                InformativenessIndicator.RibbonInformativenessIndicator.CurrentTheme = theme;
            }
            finally
            {
                // Passing true invalidates child controls as well, so they repaint with the new
                // ForeColor and skin.
                this.Invalidate(true);
                this.Cursor = c;
            }

            // Show the shadow again to ensure the entire shadow part is redrawn.
            formShadow.ShowShadow();
        }
    }
}
