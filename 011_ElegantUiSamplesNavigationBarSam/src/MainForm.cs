/*
 * The main window of a navigation bar sample. It adds one tab page for each of three demo pages
 * and builds each page's user control only when its tab is first selected. It fills a drop-down
 * popup menu with one toggle button per embedded theme, and loading a theme happens when a button
 * becomes pressed. A static constructor probes the installed font families once and keeps fonts
 * that other controls can pick up through the public static helpers. The constructor adds pages,
 * theme buttons and the first page's control under one layout suspension, and selection changes
 * notify outgoing and incoming CustomizationUserControl instances.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Samples.NavigationBarSample.Properties;

namespace Elegant.Ui.Samples.NavigationBarSample
{
    public class MainForm : Form
    {
        /// <summary>
        /// Pairs a menu caption and image with the embedded theme that pressing its button loads;
        /// all fields are fixed at construction.
        /// </summary>
        private class Theme
        {
            public readonly string Name;
            public readonly Image Image;
            public readonly EmbeddedTheme Value;

            public Theme(string name, Image image, EmbeddedTheme value)
            {
                Name = name;
                Image = image;
                Value = value;
            }
        }

        /// <summary>
        /// Describes one tab page; Control stays null until CreateControl runs, and
        /// InitializeSelectedTabPage uses that null as its "not built yet" test.
        /// </summary>
        public class PageInfo
        {
            public readonly string Title;
            public readonly Image Image;
            public readonly Type Type;
            private UserControl _control;

            public PageInfo(string title, Image image, Type type)
            {
                Title = title;
                Image = image;
                Type = type;
                _control = null;
            }

            public UserControl Control
            {
                get { return _control; }
            }

            public UserControl CreateControl()
            {
                // Instantiates Type through its parameterless constructor, caches the result in
                // _control and returns it; a second call would replace the cached control, so
                // callers check Control first.
                return _control = (UserControl) Activator.CreateInstance(Type);
            }
        }


        private static readonly Theme Office2007Blue = new Theme("Office 2007 Blue", Resources.office_2007_blue_32, EmbeddedTheme.Office2007Blue);
        private static readonly Theme Office2007Black = new Theme("Office 2007 Black", Resources.office_2007_black_32, EmbeddedTheme.Office2007Black);
        private static readonly Theme Office2007Silver = new Theme("Office 2007 Silver", Resources.office_2007_silver_32, EmbeddedTheme.Office2007Silver);
        private static readonly Theme Office2010Tp = new Theme("Office 2010 TP", Resources.office_2007_blue_32, EmbeddedTheme.Office2010Tp);
        private static readonly Theme Office2010Blue = new Theme("Office 2010 Blue", Resources.Blue32x32, EmbeddedTheme.Office2010Blue);
        private static readonly Theme Office2010Black = new Theme("Office 2010 Black", Resources.Black32x32, EmbeddedTheme.Office2010Black);
        private static readonly Theme Office2010Silver = new Theme("Office 2010 Silver", Resources.Silver32x32, EmbeddedTheme.Office2010Silver);
        private static readonly Theme Windows7 = new Theme("Windows7", Resources.system7_32, EmbeddedTheme.Windows7);
        private static readonly Theme SystemTheme = new Theme("System", Resources.system_32, EmbeddedTheme.SystemTheme);
        /// <summary>
        /// The three Office 2013 variants of each colour share one image, so only the Text of their
        /// buttons tells them apart in the menu.
        /// </summary>
        private static readonly Theme Office2013AzureWhite = new Theme("Office 2013 AzureWhite", Resources.Office2013Azure32x32, EmbeddedTheme.Office2013AzureWhite);
        private static readonly Theme Office2013AzureLightGrey = new Theme("Office 2013 AzureLightGrey", Resources.Office2013Azure32x32, EmbeddedTheme.Office2013AzureLightGrey);
        private static readonly Theme Office2013AzureDarkGrey = new Theme("Office 2013 AzureDarkGrey", Resources.Office2013Azure32x32, EmbeddedTheme.Office2013AzureDarkGrey);
        private static readonly Theme Office2013GreenWhite = new Theme("Office 2013 GreenWhite", Resources.Office2013Green32x32, EmbeddedTheme.Office2013GreenWhite);
        private static readonly Theme Office2013GreenLightGrey = new Theme("Office 2013 GreenLightGrey", Resources.Office2013Green32x32, EmbeddedTheme.Office2013GreenLightGrey);
        private static readonly Theme Office2013GreenDarkGrey = new Theme("Office 2013 GreenDarkGrey", Resources.Office2013Green32x32, EmbeddedTheme.Office2013GreenDarkGrey);
        private static readonly Theme Office2013OrangeWhite = new Theme("Office 2013 OrangeWhite", Resources.Office2013Orange32x32, EmbeddedTheme.Office2013OrangeWhite);
        private static readonly Theme Office2013OrangeLightGrey = new Theme("Office 2013 OrangeLightGrey", Resources.Office2013Orange32x32, EmbeddedTheme.Office2013OrangeLightGrey);
        private static readonly Theme Office2013OrangeDarkGrey = new Theme("Office 2013 OrangeDarkGrey", Resources.Office2013Orange32x32, EmbeddedTheme.Office2013OrangeDarkGrey);
        private static readonly Theme Office2013RedWhite = new Theme("Office 2013 RedWhite", Resources.Office2013Red32x32, EmbeddedTheme.Office2013RedWhite);
        private static readonly Theme Office2013RedLightGrey = new Theme("Office 2013 RedLightGrey", Resources.Office2013Red32x32, EmbeddedTheme.Office2013RedLightGrey);
        private static readonly Theme Office2013RedDarkGrey = new Theme("Office 2013 RedDarkGrey", Resources.Office2013Red32x32, EmbeddedTheme.Office2013RedDarkGrey);

        /// <summary>
        /// The order of this array is the order in which InitializeVisualThemes adds the buttons to
        /// the popup menu.
        /// </summary>
        private static readonly Theme[] Themes = { Office2007Blue, Office2007Black, Office2007Silver, Office2010Tp, Office2010Blue, Office2010Black, Office2010Silver, Windows7, SystemTheme,
            Office2013AzureWhite, Office2013AzureLightGrey, Office2013AzureDarkGrey, Office2013GreenWhite, Office2013GreenLightGrey, Office2013GreenDarkGrey, Office2013OrangeWhite,
            Office2013OrangeLightGrey, Office2013OrangeDarkGrey, Office2013RedWhite, Office2013RedLightGrey, Office2013RedDarkGrey };

        /// <summary>
        /// Built once in the constructor; its order is the order of the tabs, and each tab's Tag
        /// points back at its entry.
        /// </summary>
        private readonly PageInfo[] _pages;

        /// <summary>
        /// These fonts stay null when the font smoothing check fails or the family is not
        /// installed, so every use below null-checks them.
        /// </summary>
        private static Font _segoeUi;
        private static Font _consolas;
        private static Font _courierNew;

        private System.ComponentModel.IContainer components;
        private StatusBar StatusBar;
        private StatusBarNotificationsArea statusBarNotificationsArea1;
        private StatusBarControlsArea statusBarControlsArea1;
        private FormFrameSkinner formFrameSkinner;
        private StatusBarPane statusBarPane1;
        private Label StatusLabel;
        private TabControl MainTabControl;
        private Panel BackgroundPanel;
        private DropDown VisualThemeDropDown;
        private PopupMenu VisualThemePopupMenu;

        /// <summary>
        /// Runs once, before the first MainForm is created or a static helper is called, so the
        /// helpers always see the probe's result.
        /// </summary>
        static MainForm()
        {
            TryToLoadModernFonts();
        }

        public MainForm()
        {
            _pages = new[]
                         {
                             new PageInfo("Features Overview", Resources.Overview, typeof (OverviewUserControl)),
                             new PageInfo("Toolbox Demo", Resources.Toolbox, typeof (ToolboxUserControl)),
                             new PageInfo("Customization Demo", Resources.Customization, typeof (CustomizationUserControl)),
                         };
            // Called ahead of InitializeComponent, so the form already carries this font when the
            // designer code creates its children and applies the font-based autoscale settings.
            SetFonts();
            InitializeComponent();
            BackgroundPanel.SetStyle(ControlStyles.SupportsTransparentBackColor, false);

            // Tab pages, menu items and the first page's control are all added while layout is
            // suspended, and ResumeLayout(true) then lays them out once. The finally block resumes
            // layout even if a page control's constructor throws.
            SuspendLayout();
            try
            {
                InitializePages();
                InitializeVisualThemes();
                // Must follow InitializePages because it reads SelectedTabPage; it does nothing
                // when no tab is selected.
                InitializeSelectedTabPage();
            }
            finally
            {
                ResumeLayout(true);
            }
        }

        private void InitializeVisualThemes()
        {
            foreach (Theme theme in Themes)
            {
                ToggleButton visualThemeButton = new ToggleButton();
                // Pressed is set before the PressedChanged handler is attached, so marking the
                // default theme does not trigger a theme load during construction.
                visualThemeButton.Pressed = theme.Value == SkinManager.DefaultTheme;
                visualThemeButton.Tag = theme.Value;
                visualThemeButton.DefaultLargeImage = theme.Image;
                visualThemeButton.Text = theme.Name;
                // Every button gets the same group name, and the handler acts only on a button
                // becoming pressed, so a button released in favour of another is ignored.
                visualThemeButton.RadioGroupName = "VisualThemes";
                visualThemeButton.InformativenessFixedLevel = (PopupMenuButtonInformativenessLevel.Advanced).ToString();
                visualThemeButton.PressedChanged += VisualThemeToggleButton_PressedChanged;

                VisualThemePopupMenu.Items.Add(visualThemeButton);
            }
        }

        private void VisualThemeToggleButton_PressedChanged(object sender, EventArgs e)
        {
            ToggleButton visualThemeButton = (ToggleButton) sender;
            if (visualThemeButton.Pressed)
            {
                // Loads the theme for both the Bars and NavigationBar products, then
                // Invalidate(true) repaints the form together with all its child controls.
                SkinManager.LoadEmbeddedTheme((EmbeddedTheme) visualThemeButton.Tag, Product.Bars | Product.NavigationBar, true);
                Invalidate(true);
            }
        }

        private void InitializePages()
        {
            foreach (PageInfo page in _pages)
            {
                // Only the tab page is created here; the page's user control waits for its first
                // selection. The Tag holding the PageInfo is how both selection methods find the
                // page again.
                TabPage tabPage = new TabPage();
                MainTabControl.TabPages.Add(tabPage);
                tabPage.Text = page.Title;
                tabPage.Tag = page;
                tabPage.DefaultLargeImage = page.Image;
            }
        }

        /// <summary>
        /// Creates a new bold Font from Segoe UI on every call; when Segoe UI was not loaded, the
        /// bar's header font is left unchanged.
        /// </summary>
        public static void SetFontForNavBar(GroupedNavigationBar navBar)
        {
            if (_segoeUi != null)
            {
                navBar.GroupHeaderFont = new Font(_segoeUi, FontStyle.Bold);
            }
        }

        /// <summary>
        /// Prefers Consolas and falls back to Courier New; when neither was loaded, the control
        /// keeps its current font.
        /// </summary>
        public static void SetMonospaceFont(System.Windows.Forms.Control control)
        {
            if (_consolas != null || _courierNew != null)
            {
                control.Font = _consolas ?? _courierNew;
            }
        }

        private void SetFonts()
        {
            if (_segoeUi != null)
            {
                Font = _segoeUi;
            }
        }

        /// <summary>
        /// Scans the families only when SystemInformation.FontSmoothingType equals 2; otherwise all
        /// three fonts stay null. Each match creates a font at 9 points for Segoe UI or 8 points
        /// for the monospace fonts.
        /// </summary>
        private static void TryToLoadModernFonts()
        {
            FontFamily[] families = FontFamily.Families;
            if (SystemInformation.FontSmoothingType == 2)
            {
                foreach (FontFamily family in families)
                {
                    if (family.Name == "Segoe UI")
                    {
                        _segoeUi = new Font(new FontFamily("Segoe UI"), 9);
                    }
                    if (family.Name == "Consolas")
                    {
                        _consolas = new Font(new FontFamily("Consolas"), 8);
                    }
                    if (family.Name == "Courier New")
                    {
                        _courierNew = new Font(new FontFamily("Courier New"), 8);
                    }
                }
            }
        }

        private void MainTabControl_SelectedTabPageChanged(object sender, TabPageChangedEventArgs e)
        {
            if (e.OldValue != null)
            {
                // Tags of the pages added by InitializePages always hold a PageInfo; "as" gives
                // null when the old control is not a CustomizationUserControl or was never built.
                CustomizationUserControl oldControl = ((PageInfo) e.OldValue.Tag).Control as CustomizationUserControl;
                if (oldControl != null)
                {
                    oldControl.OnDeselected();
                }
            }
            // The newly selected page is built on first visit and then told it was selected, after
            // the old page has been told it was deselected.
            InitializeSelectedTabPage();
        }

        private void InitializeSelectedTabPage()
        {
            TabPage tabPage = MainTabControl.SelectedTabPage;
            if (tabPage != null)
            {
                PageInfo page = tabPage.Tag as PageInfo;
                if (page != null)
                {
                    if (page.Control == null)
                    {
                        // A wait cursor covers the page control's construction, and the finally
                        // block restores the default cursor even if the constructor throws, after
                        // which the exception propagates.
                        Cursor = Cursors.WaitCursor;
                        try
                        {
                            tabPage.Controls.Add(page.CreateControl());
                            // Docking is applied after the control is in the tab page, so it fills
                            // the page.
                            page.Control.Dock = DockStyle.Fill;
                        }
                        finally
                        {
                            Cursor = Cursors.Default;
                        }
                    }

                    CustomizationUserControl newControl = page.Control as CustomizationUserControl;
                    if (newControl != null)
                    {
                        // Runs on every selection, including the first one right after the control
                        // is built.
                        newControl.OnSelected();
                    }
                }
            }
        }

        /// <summary>
        /// Copies the current Bars paint manager's colours into the grid at call time; a later
        /// theme load does not update the grid through this method. The cast throws if the factory
        /// does not implement ICommonPaintManagerFactory.
        /// </summary>
        public static void ColorizePropertyGrid(PropertyGrid pg)
        {
            ICommonPaintManager cpm = ((ICommonPaintManagerFactory) SkinManager.GetPaintManagerFactory(Product.Bars)).CommonPaintManager;
            // Chained assignment gives all four background properties the same colour, and the
            // next statement does the same for the seven foreground and link colours.
            pg.BackColor = pg.CommandsBackColor = pg.LineColor = pg.HelpBackColor = cpm.BackgroundColor;
            pg.CategoryForeColor = pg.CommandsActiveLinkColor =
                pg.CommandsForeColor = pg.CommandsLinkColor = pg.ForeColor = pg.HelpForeColor = pg.ViewForeColor =
                cpm.ForegroundColor;
        }

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            // components is the container passed to VisualThemePopupMenu's constructor in
            // InitializeComponent.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            this.StatusBar = new StatusBar();
            statusBarNotificationsArea1 = new StatusBarNotificationsArea();
            statusBarPane1 = new StatusBarPane();
            StatusLabel = new Label();
            statusBarControlsArea1 = new StatusBarControlsArea();
            formFrameSkinner = new FormFrameSkinner();
            MainTabControl = new TabControl();
            BackgroundPanel = new Panel();
            VisualThemeDropDown = new DropDown();
            VisualThemePopupMenu = new PopupMenu(components);
            StatusBar.SuspendLayout();
            statusBarNotificationsArea1.SuspendLayout();
            statusBarPane1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(MainTabControl)).BeginInit();
            BackgroundPanel.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(VisualThemePopupMenu)).BeginInit();
            SuspendLayout();
            // 
            // StatusBar
            // 
            StatusBar.Controls.Add(statusBarNotificationsArea1);
            StatusBar.Controls.Add(statusBarControlsArea1);
            StatusBar.ControlsArea = statusBarControlsArea1;
            StatusBar.Dock = DockStyle.Bottom;
            StatusBar.Location = new Point(0, 747);
            StatusBar.Name = "StatusBar";
            StatusBar.NotificationsArea = statusBarNotificationsArea1;
            StatusBar.Size = new Size(984, 22);
            StatusBar.TabIndex = 0;
            StatusBar.Text = "statusBar1";
            // 
            // statusBarNotificationsArea1
            // 
            statusBarNotificationsArea1.Controls.Add(statusBarPane1);
            statusBarNotificationsArea1.Dock = DockStyle.Fill;
            statusBarNotificationsArea1.Location = new Point(0, 0);
            statusBarNotificationsArea1.MaximumSize = new Size(0, 22);
            statusBarNotificationsArea1.MinimumSize = new Size(0, 22);
            statusBarNotificationsArea1.Name = "statusBarNotificationsArea1";
            statusBarNotificationsArea1.Size = new Size(964, 22);
            statusBarNotificationsArea1.TabIndex = 1;
            // 
            // statusBarPane1
            // 
            statusBarPane1.Controls.Add(StatusLabel);
            statusBarPane1.Location = new Point(0, 0);
            statusBarPane1.MaximumSize = new Size(0, 22);
            statusBarPane1.MinimumSize = new Size(0, 22);
            statusBarPane1.Name = "statusBarPane1";
            statusBarPane1.Size = new Size(71, 22);
            statusBarPane1.TabIndex = 0;
            // 
            // StatusLabel
            // 
            StatusLabel.Location = new Point(5, 5);
            StatusLabel.Name = "StatusLabel";
            StatusLabel.Size = new Size(31, 13);
            StatusLabel.TabIndex = 0;
            StatusLabel.Text = "Ready";
            // 
            // statusBarControlsArea1
            // 
            statusBarControlsArea1.Dock = DockStyle.Right;
            statusBarControlsArea1.Location = new Point(964, 0);
            statusBarControlsArea1.MaximumSize = new Size(0, 22);
            statusBarControlsArea1.MinimumSize = new Size(0, 22);
            statusBarControlsArea1.Name = "statusBarControlsArea1";
            statusBarControlsArea1.Size = new Size(20, 22);
            statusBarControlsArea1.TabIndex = 0;
            // 
            // formFrameSkinner
            // 
            formFrameSkinner.Form = this;
            // 
            // MainTabControl
            // 
            MainTabControl.Dock = DockStyle.Fill;
            MainTabControl.Location = new Point(0, 0);
            MainTabControl.Name = "MainTabControl";
            MainTabControl.SelectedTabPage = null;
            MainTabControl.Size = new Size(984, 747);
            MainTabControl.TabImageDisplayMode = TabImageDisplayMode.IconAndTitle;
            MainTabControl.TabIndex = 2;
            MainTabControl.SelectedTabPageChanged += MainTabControl_SelectedTabPageChanged;
            // 
            // BackgroundPanel
            // 
            BackgroundPanel.Controls.Add(VisualThemeDropDown);
            BackgroundPanel.Controls.Add(MainTabControl);
            BackgroundPanel.Dock = DockStyle.Fill;
            BackgroundPanel.Location = new Point(0, 0);
            BackgroundPanel.Name = "BackgroundPanel";
            BackgroundPanel.Size = new Size(984, 747);
            BackgroundPanel.TabIndex = 5;
            BackgroundPanel.Text = "BackgroundPanel";
            // 
            // VisualThemeDropDown
            // 
            VisualThemeDropDown.Anchor = AnchorStyles.Top | AnchorStyles.Right;
            VisualThemeDropDown.FlatStyle = FlatStyle.Flat;
            VisualThemeDropDown.Id = "5e4c41a1-39fc-4bfa-8cbb-de7f98b1c324";
            VisualThemeDropDown.Location = new Point(861, 3);
            VisualThemeDropDown.Name = "VisualThemeDropDown";
            VisualThemeDropDown.Popup = VisualThemePopupMenu;
            VisualThemeDropDown.Size = new Size(88, 23);
            VisualThemeDropDown.TabIndex = 3;
            VisualThemeDropDown.Text = "Visual Theme";
            // 
            // VisualThemePopupMenu
            // 
            VisualThemePopupMenu.KeepPopupsWithOffsetPlacementWithinPlacementArea = false;
            VisualThemePopupMenu.PlacementMode = PopupPlacementMode.BottomRight;
            VisualThemePopupMenu.Size = new Size(100, 100);
            // 
            // MainForm
            // 
            AutoScaleDimensions = new SizeF(6F, 13F);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(984, 769);
            Controls.Add(BackgroundPanel);
            Controls.Add(StatusBar);
            Name = "MainForm";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "Elegant Navigation Bar Sample";
            StatusBar.ResumeLayout(false);
            StatusBar.PerformLayout();
            statusBarNotificationsArea1.ResumeLayout(false);
            statusBarNotificationsArea1.PerformLayout();
            statusBarPane1.ResumeLayout(false);
            statusBarPane1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(MainTabControl)).EndInit();
            BackgroundPanel.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(VisualThemePopupMenu)).EndInit();
            ResumeLayout(false);
            PerformLayout();

        }
        #endregion
    }
}
