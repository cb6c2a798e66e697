/*
 * Main window of a ribbon-based scribble sample. The constructor shows a splash form and builds
 * the designer controls. It then fills the pen-style combo boxes and creates one toggle button per
 * background color and per pen color. Each color button has its own Command, and the DataChanged
 * handlers copy the pressed button's Tag color into DrawingPanel.BackColor or the static
 * Program.CurrentPenColor. Mouse moves over the panel update a status-bar label, the application
 * menu switches between two embedded themes, and closing the form saves persistent state before
 * the base closing logic runs.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using Elegant.Ui.Samples.ScribbleSample.Properties;

namespace Elegant.Ui.Samples.ScribbleSample
{
	public class MainForm : Form
	{
		#region Private fields

		/// <summary>
		/// Created and shown before InitializeComponent so it is visible while the controls are
		/// built. OnShown closes it and sets it to null, so a later OnShown does nothing.
		/// </summary>
		private SplashForm _splashForm;
		/// <summary>
		/// One background toggle button per entry, in this order; the index also fixes each
		/// button's key tip.
		/// </summary>
		readonly Color[] _backgroundColors = new[]
		{
			Color.White,
			Color.LightBlue,
			Color.LightGreen,
			Color.Black,
			Color.DarkOrange
		};
		/// <summary>
		/// Twelve pen colors. The entry equal to Program.CurrentPenColor starts pressed; if none is
		/// equal, no pen button starts pressed.
		/// </summary>
		readonly Color[] _penColors = new[]
		{
			Color.Red,
			Color.Blue,
			Color.Green,
			Color.Black,
			Color.DarkOrange,
			Color.Yellow,
			Color.DarkGreen,
			Color.White,
			Color.Violet,
			Color.Gray,
			Color.Pink,
			Color.Orange
		};
		/// <summary>
		/// Matches the designer's DrawingPanel.BackColor (White), so the initially pressed
		/// background button agrees with the panel.
		/// </summary>
		readonly Color _defaultBackgroundColor = Color.White;

		#endregion

		#region Private methods

		/// <summary>
		/// Wired in the constructor; e.X and e.Y are relative to the drawing panel.
		/// </summary>
		private void DrawingPanel_MouseMove(object sender, MouseEventArgs e)
		{
			UpdateMouseCursorPositionLabel(e.X, e.Y);
		}

		private void UpdateMouseCursorPositionLabel(int x, int y)
		{
			MouseCursorPositionLabel.Text = string.Format("X: {0}; Y: {1}", x, y);
			// The pane is AutoSize, so it lays out again to fit the new text width.
			MousePositionStatusBarPane.PerformLayout();
		}

		private void InitializeDashStyleComboBox()
		{
			// Lists every DashStyle value except Custom, then selects Dash.
			foreach (DashStyle dashStyle in Enum.GetValues(typeof(DashStyle)))
			{
				if (dashStyle != DashStyle.Custom)
				{
					PenDashStyleComboBox.Items.Add(dashStyle);
				}
			}

			PenDashStyleComboBox.SelectedItem = DashStyle.Dash;
		}

		private void InitializeEnumComboBoxes()
		{
			// Each selection is set after its items are filled, so the chosen value is already in
			// the list. Start and end caps share the LineCap list; the dash cap uses DashCap.
			LineJoinStyleComboBox.InitializeItems(typeof(LineJoin));
			LineJoinStyleComboBox.SelectedItem = LineJoin.Round;

			StartCapComboBox.InitializeItems(typeof(LineCap), LineCap.Custom);
			StartCapComboBox.SelectedItem = LineCap.Round;

			EndCapComboBox.InitializeItems(typeof(LineCap), LineCap.Custom);
			EndCapComboBox.SelectedItem = LineCap.Round;

			DashCapComboBox.InitializeItems(typeof(DashCap));
			DashCapComboBox.SelectedItem = DashCap.Flat;
		}

		/// <summary>
		/// Raises the <see cref="E:System.Windows.Forms.Form.Shown"/> event and closes the splash form.
		/// </summary>
		/// <param name="e">An <see cref="T:System.EventArgs"/> that contains the event data.</param>
		protected override void OnShown(EventArgs e)
		{
			// The base call raises Shown first; the splash form is closed afterwards.
			base.OnShown(e);

			if (_splashForm != null)
			{
				_splashForm.Close();
				_splashForm = null;
			}
		}

		private void InitializeBackgroundColorButtons()
		{
			for (int i = 0; i < _backgroundColors.Length; i++)
			{
				Color backgroundColor = _backgroundColors[i];
				var button = new ToggleButton();
				button.SmallImages.SetImage(ToggleButtonState.Normal, GenerateImageForColorButton(backgroundColor));
				button.Tag = backgroundColor;
				// All background buttons share this radio group name.
				button.RadioGroupName = "BackgroundColor";

				if (backgroundColor == _defaultBackgroundColor)
				{
					button.Pressed = true;
				}

				// Color.ToString() gives names such as "Color [White]", so the command is
				// "BackgroundColorColor [White]".
				var command = new Command("BackgroundColor" + backgroundColor);
				button.Command = command;
				command.DataChanged += new CommandDataEventHandler(BackgroundColorCommand_DataChanged);
				// The number of leading zeros is i / 9, truncated, and the digit is i % 9 + 1.
				// With five colors, i = 0..4 gives "B1".."B5"; i = 9 would give "B01".
				button.KeyTip = "B" + new string('0', (int)Math.Truncate(i / 9f)) + (i % 9 + 1);
				button.Id = "BackgroundColor" + backgroundColor;

				BackgroundColorButtonGroup.Controls.Add(button);
			}
		}

		private void BackgroundColorCommand_DataChanged(object sender, CommandDataEventArgs e)
		{
			// Acts only when the command's data becomes true, so clearing the previously pressed
			// button leaves the color unchanged. The invoker's Tag holds the Color set when the
			// button was built.
			if ((bool)e.Command.Data)
			{
				object backColor = e.Invoker.Tag;
				if (backColor != null)
				{
					DrawingPanel.BackColor = (Color)backColor;
				}
			}
		}

		private void InitializePenColorButtons()
		{
			for (int i = 0; i < _penColors.Length; i++)
			{
				Color penColor = _penColors[i];
				var button = new ToggleButton();
				button.SmallImages.SetImage(ToggleButtonState.Normal, GenerateImageForColorButton(penColor));
				button.Tag = penColor;
				button.Text = penColor.Name;

				// Caps these buttons at the Normal informativeness level, and SetLayoutGroupName
				// places them together in the group's "PenColor" layout group.
				button.InformativenessMaximumLevel = RibbonGroupButtonInformativenessLevel.Normal.ToString();
				PenColorGroup.SetLayoutGroupName(button, "PenColor");
				button.RadioGroupName = "PenColor";

				if (penColor == Program.CurrentPenColor)
				{
					button.Pressed = true;
				}

				var command = new Command("PenColor" + penColor);
				button.Command = command;
				command.DataChanged += new CommandDataEventHandler(PenColorCommand_DataChanged);
				// Same scheme without a prefix: i = 0..8 gives "1".."9", and i = 9, 10, 11 gives
				// "01", "02", "03".
				button.KeyTip = new string('0', (int)Math.Truncate(i / 9f)) + (i % 9 + 1);
				button.Id = "PenColor" + penColor;

				PenColorGroup.Controls.Add(button);
			}
		}

		/// <summary>
		/// Static because it writes only the static Program.CurrentPenColor and no form state.
		/// </summary>
		private static void PenColorCommand_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{
				object penColor = e.Invoker.Tag;
				if (penColor != null)
				{
					Program.CurrentPenColor = (Color)penColor;
				}
			}
		}

		/// <summary>
		/// Returns a new 16x16 bitmap: a solid fill of the color with a one-pixel gray outline. The
		/// outline rectangle is 15x15 because DrawRectangle covers width + 1 pixels, which keeps
		/// the right and bottom edges at pixel 15.
		/// </summary>
		private static Image GenerateImageForColorButton(Color color)
		{
			var imageSize = new Size(16, 16);
			var image = new Bitmap(imageSize.Width, imageSize.Height);
			using (Graphics imageGraphics = Graphics.FromImage(image))
			{
				using (Brush colorBrush = new SolidBrush(color))
				{
					imageGraphics.FillRectangle(colorBrush, new Rectangle(new Point(0, 0), imageSize));
				}

				using (var borderPen = new Pen(Color.Gray, 1))
				{
					imageGraphics.DrawRectangle(borderPen, new Rectangle(new Point(0, 0), Size.Subtract(imageSize, new Size(1, 1))));
				}
			}
			return image;
		}

		private void ChangeTheme(EmbeddedTheme theme)
		{
			// Shows a wait cursor while the theme loads. The finally block refreshes the form and
			// restores the old cursor even if loading throws.
			Cursor oldCursor = Cursor.Current;
			Cursor.Current = Cursors.WaitCursor;
			try
			{
				SkinManager.LoadEmbeddedTheme(theme, Product.Ribbon);
			}
			finally
			{
				Refresh();
				Cursor.Current = oldCursor;
			}
		}

		protected override void OnClosing(CancelEventArgs e)
		{
			// Runs before base.OnClosing raises the Closing event, so state is saved even if a
			// handler then cancels the close.
			PersistentStateManager.SaveToIsolatedStorageForDomain();
			base.OnClosing(e);
		}

		#endregion

		#region Event handlers

		private void HomeTabPage_Click(object sender, EventArgs e)
		{

		}

		private void Office2007BlueOfAppMenuToggleButton_Click(object sender, EventArgs e)
		{
			// Both theme toggles have RadioGroupName null, so each handler releases the other
			// toggle itself. The theme loads only if the clicked toggle ends up pressed;
			// un-pressing the current toggle leaves the theme unchanged.
			Office2007BlackOfAppMenuToggleButton.Pressed = false;
			if (Office2007BlueOfAppMenuToggleButton.Pressed)
			{
				ChangeTheme(EmbeddedTheme.LunaBlue);
			}
		}

		private void Office2007BlackOfAppMenuToggleButton_Click(object sender, EventArgs e)
		{
			Office2007BlueOfAppMenuToggleButton.Pressed = false;
			if (Office2007BlackOfAppMenuToggleButton.Pressed)
			{
				ChangeTheme(EmbeddedTheme.LunaGray);
			}
		}

		private void ApplicationMenu1ExitButtonClick(object sender, EventArgs e)
		{
			Close();
		}

		private void CloseOfAppMenuButton_Click(object sender, EventArgs e)
		{
			Close();
		}

		#endregion

		#region Constructors

		public MainForm()
		{
			_splashForm = new SplashForm();
			_splashForm.Show();
			// The control setup calls below depend on fields created here, so this call must come
			// before them.
			InitializeComponent();

			DrawingPanel.MouseMove += DrawingPanel_MouseMove;

			InitializeDashStyleComboBox();
			InitializeEnumComboBoxes();
			InitializeBackgroundColorButtons();
			InitializePenColorButtons();

			var recentDocumentsControl = new RecentDocumentsControl();
			recentDocumentsControl.Items.Add("Document1");
			recentDocumentsControl.Items.Add("Document2");
			recentDocumentsControl.Items.Add("Document3");
			recentDocumentsControl.Items.Add("Document4");

			applicationMenu1.RightPaneControl = recentDocumentsControl;

			// Marks Black as the current theme toggle at start-up without calling ChangeTheme.
			Office2007BlackOfAppMenuToggleButton.Pressed = true;

			// Shows "X: 0; Y: 0" until the mouse first moves over the panel.
			UpdateMouseCursorPositionLabel(0, 0);
		}

		#endregion

		#region Auto-generated form code

		private IContainer components;

		private Ribbon Ribbon;
		private RibbonTabPage HomeTabPage;
		private RibbonGroup PenStyleGroup;
		private FormFrameSkinner formFrameSkinner;
		private DrawingPanel DrawingPanel;
		private RibbonGroup PenColorGroup;
		private RibbonGroup DrawingGroup;
		private Button ClearDrawingButton;
		private ButtonGroup BackgroundColorButtonGroup;
		private Separator separator1;
		private Label BackgroundColorLabel;
		private NumericUpDown PenThicknessNumericUpDown;
		private DashStyleComboBox PenDashStyleComboBox;
		private EnumComboBox LineJoinStyleComboBox;
		private Separator separator3;
		private EnumComboBox StartCapComboBox;
		private EnumComboBox EndCapComboBox;
		private EnumComboBox DashCapComboBox;
		private ApplicationMenu applicationMenu1;
		private DropDown CurrentUIThemeOfAppMenuDropDown;
		private ApplicationMenuRightPanePopupMenu applicationMenuRightPanePopupMenu1;
		private ToggleButton Office2007BlueOfAppMenuToggleButton;
		private ToggleButton Office2007BlackOfAppMenuToggleButton;
		private Separator separator2;
		private Button Item1OfAppMenuButton;
		private Button Item2OfAppMenuButton;
		private Button Item3OfAppMenuButton;
		private Button Item4OfAppMenuButton;
		private Button Item5OfAppMenuButton;
		private Button Item6OfAppMenuButton;
		private Button Item7OfAppMenuButton;
		private Button Item8OfAppMenuButton;
		private Separator separator4;
		private Button CloseOfAppMenuButton;
		private StatusBar statusBar1;
		private StatusBarNotificationsArea statusBarNotificationsArea1;
		private StatusBarPane MousePositionStatusBarPane;
		private Label MouseCursorPositionLabel;
		private StatusBarControlsArea statusBarControlsArea1;

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			// Managed components are released only on explicit disposal, not during finalization.
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
			ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(MainForm));
			this.Ribbon = new Elegant.Ui.Ribbon();
			this.applicationMenu1 = new Elegant.Ui.ApplicationMenu();
			this.CurrentUIThemeOfAppMenuDropDown = new Elegant.Ui.DropDown();
			this.applicationMenuRightPanePopupMenu1 = new Elegant.Ui.ApplicationMenuRightPanePopupMenu();
			this.Office2007BlueOfAppMenuToggleButton = new Elegant.Ui.ToggleButton();
			this.Office2007BlackOfAppMenuToggleButton = new Elegant.Ui.ToggleButton();
			this.separator2 = new Elegant.Ui.Separator();
			this.Item1OfAppMenuButton = new Elegant.Ui.Button();
			this.Item2OfAppMenuButton = new Elegant.Ui.Button();
			this.Item3OfAppMenuButton = new Elegant.Ui.Button();
			this.Item4OfAppMenuButton = new Elegant.Ui.Button();
			this.Item5OfAppMenuButton = new Elegant.Ui.Button();
			this.Item6OfAppMenuButton = new Elegant.Ui.Button();
			this.Item7OfAppMenuButton = new Elegant.Ui.Button();
			this.Item8OfAppMenuButton = new Elegant.Ui.Button();
			this.separator4 = new Elegant.Ui.Separator();
			this.CloseOfAppMenuButton = new Elegant.Ui.Button();
			this.HomeTabPage = new Elegant.Ui.RibbonTabPage();
			this.PenStyleGroup = new Elegant.Ui.RibbonGroup();
			this.PenThicknessNumericUpDown = new Elegant.Ui.NumericUpDown();
			this.PenDashStyleComboBox = new Elegant.Ui.Samples.ScribbleSample.DashStyleComboBox();
			this.LineJoinStyleComboBox = new Elegant.Ui.Samples.ScribbleSample.EnumComboBox();
			this.separator3 = new Elegant.Ui.Separator();
			this.StartCapComboBox = new Elegant.Ui.Samples.ScribbleSample.EnumComboBox();
			this.EndCapComboBox = new Elegant.Ui.Samples.ScribbleSample.EnumComboBox();
			this.DashCapComboBox = new Elegant.Ui.Samples.ScribbleSample.EnumComboBox();
			this.PenColorGroup = new Elegant.Ui.RibbonGroup();
			this.DrawingGroup = new Elegant.Ui.RibbonGroup();
			this.ClearDrawingButton = new Elegant.Ui.Button();
			this.separator1 = new Elegant.Ui.Separator();
			this.BackgroundColorLabel = new Elegant.Ui.Label();
			this.BackgroundColorButtonGroup = new Elegant.Ui.ButtonGroup();
			this.formFrameSkinner = new Elegant.Ui.FormFrameSkinner();
			this.DrawingPanel = new Elegant.Ui.Samples.ScribbleSample.DrawingPanel();
			this.statusBar1 = new Elegant.Ui.StatusBar();
			this.statusBarNotificationsArea1 = new Elegant.Ui.StatusBarNotificationsArea();
			this.MousePositionStatusBarPane = new Elegant.Ui.StatusBarPane();
			this.MouseCursorPositionLabel = new Elegant.Ui.Label();
			this.statusBarControlsArea1 = new Elegant.Ui.StatusBarControlsArea();
			((System.ComponentModel.ISupportInitialize)(this.Ribbon)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.applicationMenu1)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.applicationMenuRightPanePopupMenu1)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.HomeTabPage)).BeginInit();
			this.HomeTabPage.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PenStyleGroup)).BeginInit();
			this.PenStyleGroup.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.PenThicknessNumericUpDown)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.PenColorGroup)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.DrawingGroup)).BeginInit();
			this.DrawingGroup.SuspendLayout();
			this.statusBar1.SuspendLayout();
			this.statusBarNotificationsArea1.SuspendLayout();
			this.MousePositionStatusBarPane.SuspendLayout();
			this.SuspendLayout();
			// 
			// Ribbon
			// 
			this.Ribbon.ApplicationButtonImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.E_ribbon_file_button_icon)});
			this.Ribbon.ApplicationButtonKeyTip = "F";
			this.Ribbon.ApplicationButtonPopup = this.applicationMenu1;
			this.Ribbon.CommandName = null;
			this.Ribbon.CurrentTabPage = this.HomeTabPage;
			this.Ribbon.Dock = System.Windows.Forms.DockStyle.Top;
			this.Ribbon.Id = "4baba44e-300b-491f-8529-92ee9a8ec68f";
			this.Ribbon.Location = new System.Drawing.Point(0, 0);
			this.Ribbon.Name = "Ribbon";
			this.Ribbon.QuickAccessToolbarControls.AddRange(new Elegant.Ui.IControl[] {
            this.ClearDrawingButton,
            this.PenDashStyleComboBox});
			this.Ribbon.Size = new System.Drawing.Size(696, 154);
			this.Ribbon.TabIndex = 0;
			this.Ribbon.TabPages.AddRange(new Elegant.Ui.RibbonTabPage[] {
            this.HomeTabPage});
			this.Ribbon.Text = "ribbon1";
			// 
			// applicationMenu1
			// 
			this.applicationMenu1.AutoCloseOnHide = false;
			this.applicationMenu1.ExitButtonCommandName = null;
			this.applicationMenu1.ExitButtonImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.ExitWord_Small)});
			this.applicationMenu1.Height = 100;
			this.applicationMenu1.HideByClickingOnParentControl = false;
			this.applicationMenu1.Items.AddRange(new System.Windows.Forms.Control[] {
            this.CurrentUIThemeOfAppMenuDropDown,
            this.separator2,
            this.Item1OfAppMenuButton,
            this.Item2OfAppMenuButton,
            this.Item3OfAppMenuButton,
            this.Item4OfAppMenuButton,
            this.Item5OfAppMenuButton,
            this.Item6OfAppMenuButton,
            this.Item7OfAppMenuButton,
            this.Item8OfAppMenuButton,
            this.separator4,
            this.CloseOfAppMenuButton});
			this.applicationMenu1.OptionsButtonCommandName = null;
			this.applicationMenu1.OptionsButtonImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.WordOptions_Small)});
			this.applicationMenu1.PlacementMode = Elegant.Ui.PopupPlacementMode.Bottom;
			this.applicationMenu1.PlacementOffset = new System.Drawing.Size(0, 0);
			this.applicationMenu1.Size = new System.Drawing.Size(100, 100);
			this.applicationMenu1.SizeToContentMode = Elegant.Ui.SizeToContentMode.WidthAndHeight;
			this.applicationMenu1.Visible = false;
			this.applicationMenu1.Width = 100;
			this.applicationMenu1.ExitButtonClick += new System.EventHandler(this.ApplicationMenu1ExitButtonClick);
			// 
			// CurrentUIThemeOfAppMenuDropDown
			// 
			this.CurrentUIThemeOfAppMenuDropDown.CommandName = null;
			this.CurrentUIThemeOfAppMenuDropDown.DescriptionText = null;
			this.CurrentUIThemeOfAppMenuDropDown.Id = "f3e9ef57-d126-46b1-bc6e-65329f60bb84";
			this.CurrentUIThemeOfAppMenuDropDown.InformativenessFixedLevel = "Elegant.Ui.ApplicationMenuButtonInformativenessLevel:Large";
			this.CurrentUIThemeOfAppMenuDropDown.KeyTip = "T";
			this.CurrentUIThemeOfAppMenuDropDown.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Themes_Large)});
			this.CurrentUIThemeOfAppMenuDropDown.Location = new System.Drawing.Point(0, 0);
			this.CurrentUIThemeOfAppMenuDropDown.Margin = new System.Windows.Forms.Padding(0);
			this.CurrentUIThemeOfAppMenuDropDown.Name = "CurrentUIThemeOfAppMenuDropDown";
			this.CurrentUIThemeOfAppMenuDropDown.Popup = this.applicationMenuRightPanePopupMenu1;
			this.CurrentUIThemeOfAppMenuDropDown.Size = new System.Drawing.Size(154, 34);
			this.CurrentUIThemeOfAppMenuDropDown.TabIndex = 3;
			this.CurrentUIThemeOfAppMenuDropDown.Text = "Current UI Theme";
			this.CurrentUIThemeOfAppMenuDropDown.TogglePopupByClickWhenOpen = false;
			// 
			// applicationMenuRightPanePopupMenu1
			// 
			this.applicationMenuRightPanePopupMenu1.AutoCloseOnHide = false;
			this.applicationMenuRightPanePopupMenu1.Height = 100;
			this.applicationMenuRightPanePopupMenu1.HideByClickingOnParentControl = false;
			this.applicationMenuRightPanePopupMenu1.Items.AddRange(new System.Windows.Forms.Control[] {
            this.Office2007BlueOfAppMenuToggleButton,
            this.Office2007BlackOfAppMenuToggleButton});
			this.applicationMenuRightPanePopupMenu1.PlacementMode = Elegant.Ui.PopupPlacementMode.Right;
			this.applicationMenuRightPanePopupMenu1.PlacementOffset = new System.Drawing.Size(0, 0);
			this.applicationMenuRightPanePopupMenu1.Size = new System.Drawing.Size(100, 100);
			this.applicationMenuRightPanePopupMenu1.SizeToContentMode = Elegant.Ui.SizeToContentMode.WidthAndHeight;
			this.applicationMenuRightPanePopupMenu1.Visible = false;
			this.applicationMenuRightPanePopupMenu1.Width = 100;
			// 
			// Office2007BlueOfAppMenuToggleButton
			// 
			this.Office2007BlueOfAppMenuToggleButton.CommandName = null;
			this.Office2007BlueOfAppMenuToggleButton.DescriptionText = null;
			this.Office2007BlueOfAppMenuToggleButton.Id = "36e43890-a0c8-4922-83a0-c29fbdd06130";
			this.Office2007BlueOfAppMenuToggleButton.InformativenessFixedLevel = "Elegant.Ui.ApplicationMenuButtonInformativenessLevel:Large";
			this.Office2007BlueOfAppMenuToggleButton.KeyTip = "B";
			this.Office2007BlueOfAppMenuToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Office2007BlueTheme)});
			this.Office2007BlueOfAppMenuToggleButton.Location = new System.Drawing.Point(2, 2);
			this.Office2007BlueOfAppMenuToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.Office2007BlueOfAppMenuToggleButton.Name = "Office2007BlueOfAppMenuToggleButton";
			this.Office2007BlueOfAppMenuToggleButton.RadioGroupName = null;
			this.Office2007BlueOfAppMenuToggleButton.Size = new System.Drawing.Size(-4, 38);
			this.Office2007BlueOfAppMenuToggleButton.TabIndex = 6;
			this.Office2007BlueOfAppMenuToggleButton.Text = "Office 2007 Blue";
			this.Office2007BlueOfAppMenuToggleButton.Click += new System.EventHandler(this.Office2007BlueOfAppMenuToggleButton_Click);
			// 
			// Office2007BlackOfAppMenuToggleButton
			// 
			this.Office2007BlackOfAppMenuToggleButton.CommandName = null;
			this.Office2007BlackOfAppMenuToggleButton.DescriptionText = null;
			this.Office2007BlackOfAppMenuToggleButton.Id = "7d69dab7-5d9a-413f-8d56-e9b19b2d737b";
			this.Office2007BlackOfAppMenuToggleButton.InformativenessFixedLevel = "Elegant.Ui.ApplicationMenuButtonInformativenessLevel:Large";
			this.Office2007BlackOfAppMenuToggleButton.KeyTip = "K";
			this.Office2007BlackOfAppMenuToggleButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Office2007GrayTheme)});
			this.Office2007BlackOfAppMenuToggleButton.Location = new System.Drawing.Point(2, 40);
			this.Office2007BlackOfAppMenuToggleButton.Margin = new System.Windows.Forms.Padding(0);
			this.Office2007BlackOfAppMenuToggleButton.Name = "Office2007BlackOfAppMenuToggleButton";
			this.Office2007BlackOfAppMenuToggleButton.RadioGroupName = null;
			this.Office2007BlackOfAppMenuToggleButton.Size = new System.Drawing.Size(-4, 38);
			this.Office2007BlackOfAppMenuToggleButton.TabIndex = 7;
			this.Office2007BlackOfAppMenuToggleButton.Text = "Office 2007 Black";
			this.Office2007BlackOfAppMenuToggleButton.Click += new System.EventHandler(this.Office2007BlackOfAppMenuToggleButton_Click);
			// 
			// separator2
			// 
			this.separator2.CommandName = null;
			this.separator2.Id = "ef70682c-01f2-4054-b874-a553a3cd75eb";
			this.separator2.Location = new System.Drawing.Point(0, 34);
			this.separator2.Margin = new System.Windows.Forms.Padding(0);
			this.separator2.Name = "separator2";
			this.separator2.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
			this.separator2.Size = new System.Drawing.Size(154, 5);
			this.separator2.TabIndex = 5;
			this.separator2.Text = "separator2";
			// 
			// Item1OfAppMenuButton
			// 
			this.Item1OfAppMenuButton.CommandName = null;
			this.Item1OfAppMenuButton.DescriptionText = null;
			this.Item1OfAppMenuButton.Id = "f8042c21-70b4-40f7-a800-529d6ade0587";
			this.Item1OfAppMenuButton.InformativenessFixedLevel = "Elegant.Ui.ApplicationMenuButtonInformativenessLevel:Large";
			this.Item1OfAppMenuButton.KeyTip = "1";
			this.Item1OfAppMenuButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.New_Large)});
			this.Item1OfAppMenuButton.Location = new System.Drawing.Point(0, 39);
			this.Item1OfAppMenuButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item1OfAppMenuButton.Name = "Item1OfAppMenuButton";
			this.Item1OfAppMenuButton.Size = new System.Drawing.Size(154, 38);
			this.Item1OfAppMenuButton.TabIndex = 6;
			this.Item1OfAppMenuButton.Text = "Item 1";
			// 
			// Item2OfAppMenuButton
			// 
			this.Item2OfAppMenuButton.CommandName = null;
			this.Item2OfAppMenuButton.DescriptionText = null;
			this.Item2OfAppMenuButton.Id = "dc06f87f-ab13-4bff-9dbe-867b54004c08";
			this.Item2OfAppMenuButton.InformativenessFixedLevel = "Elegant.Ui.ApplicationMenuButtonInformativenessLevel:Large";
			this.Item2OfAppMenuButton.KeyTip = "2";
			this.Item2OfAppMenuButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Open_Large)});
			this.Item2OfAppMenuButton.Location = new System.Drawing.Point(0, 77);
			this.Item2OfAppMenuButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item2OfAppMenuButton.Name = "Item2OfAppMenuButton";
			this.Item2OfAppMenuButton.Size = new System.Drawing.Size(154, 38);
			this.Item2OfAppMenuButton.TabIndex = 7;
			this.Item2OfAppMenuButton.Text = "Item 2";
			// 
			// Item3OfAppMenuButton
			// 
			this.Item3OfAppMenuButton.CommandName = null;
			this.Item3OfAppMenuButton.DescriptionText = null;
			this.Item3OfAppMenuButton.Id = "e1ce9ea1-31b6-4cb9-aa5a-214af3e2add2";
			this.Item3OfAppMenuButton.InformativenessFixedLevel = "Elegant.Ui.ApplicationMenuButtonInformativenessLevel:Large";
			this.Item3OfAppMenuButton.KeyTip = "3";
			this.Item3OfAppMenuButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Save_Large)});
			this.Item3OfAppMenuButton.Location = new System.Drawing.Point(0, 115);
			this.Item3OfAppMenuButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item3OfAppMenuButton.Name = "Item3OfAppMenuButton";
			this.Item3OfAppMenuButton.Size = new System.Drawing.Size(154, 38);
			this.Item3OfAppMenuButton.TabIndex = 8;
			this.Item3OfAppMenuButton.Text = "Item 3";
			// 
			// Item4OfAppMenuButton
			// 
			this.Item4OfAppMenuButton.CommandName = null;
			this.Item4OfAppMenuButton.DescriptionText = null;
			this.Item4OfAppMenuButton.Id = "47223f07-6088-4700-ae48-81907f25ad7e";
			this.Item4OfAppMenuButton.InformativenessFixedLevel = "Elegant.Ui.ApplicationMenuButtonInformativenessLevel:Large";
			this.Item4OfAppMenuButton.KeyTip = "4";
			this.Item4OfAppMenuButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.SaveAs_Large)});
			this.Item4OfAppMenuButton.Location = new System.Drawing.Point(0, 153);
			this.Item4OfAppMenuButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item4OfAppMenuButton.Name = "Item4OfAppMenuButton";
			this.Item4OfAppMenuButton.Size = new System.Drawing.Size(154, 38);
			this.Item4OfAppMenuButton.TabIndex = 9;
			this.Item4OfAppMenuButton.Text = "Item 4";
			// 
			// Item5OfAppMenuButton
			// 
			this.Item5OfAppMenuButton.CommandName = null;
			this.Item5OfAppMenuButton.DescriptionText = null;
			this.Item5OfAppMenuButton.Id = "4ea442e4-487d-4729-baa1-75a8a3fdae16";
			this.Item5OfAppMenuButton.InformativenessFixedLevel = "Elegant.Ui.ApplicationMenuButtonInformativenessLevel:Large";
			this.Item5OfAppMenuButton.KeyTip = "5";
			this.Item5OfAppMenuButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Print_Large)});
			this.Item5OfAppMenuButton.Location = new System.Drawing.Point(0, 191);
			this.Item5OfAppMenuButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item5OfAppMenuButton.Name = "Item5OfAppMenuButton";
			this.Item5OfAppMenuButton.Size = new System.Drawing.Size(154, 38);
			this.Item5OfAppMenuButton.TabIndex = 10;
			this.Item5OfAppMenuButton.Text = "Item 5";
			// 
			// Item6OfAppMenuButton
			// 
			this.Item6OfAppMenuButton.CommandName = null;
			this.Item6OfAppMenuButton.DescriptionText = null;
			this.Item6OfAppMenuButton.Id = "20d3ef14-5a85-4f7c-8382-2c50233cf5c9";
			this.Item6OfAppMenuButton.InformativenessFixedLevel = "Elegant.Ui.ApplicationMenuButtonInformativenessLevel:Large";
			this.Item6OfAppMenuButton.KeyTip = "6";
			this.Item6OfAppMenuButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Prepare_Large)});
			this.Item6OfAppMenuButton.Location = new System.Drawing.Point(0, 229);
			this.Item6OfAppMenuButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item6OfAppMenuButton.Name = "Item6OfAppMenuButton";
			this.Item6OfAppMenuButton.Size = new System.Drawing.Size(154, 38);
			this.Item6OfAppMenuButton.TabIndex = 11;
			this.Item6OfAppMenuButton.Text = "Item 6";
			// 
			// Item7OfAppMenuButton
			// 
			this.Item7OfAppMenuButton.CommandName = null;
			this.Item7OfAppMenuButton.DescriptionText = null;
			this.Item7OfAppMenuButton.Id = "a3682990-d215-4220-ba09-d4fb832e5cf9";
			this.Item7OfAppMenuButton.InformativenessFixedLevel = "Elegant.Ui.ApplicationMenuButtonInformativenessLevel:Large";
			this.Item7OfAppMenuButton.KeyTip = "7";
			this.Item7OfAppMenuButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Send_Large)});
			this.Item7OfAppMenuButton.Location = new System.Drawing.Point(0, 267);
			this.Item7OfAppMenuButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item7OfAppMenuButton.Name = "Item7OfAppMenuButton";
			this.Item7OfAppMenuButton.Size = new System.Drawing.Size(154, 38);
			this.Item7OfAppMenuButton.TabIndex = 12;
			this.Item7OfAppMenuButton.Text = "Item 7";
			// 
			// Item8OfAppMenuButton
			// 
			this.Item8OfAppMenuButton.CommandName = null;
			this.Item8OfAppMenuButton.DescriptionText = null;
			this.Item8OfAppMenuButton.Id = "1b2f112e-9ad6-49fc-aec7-b462c844454d";
			this.Item8OfAppMenuButton.InformativenessFixedLevel = "Elegant.Ui.ApplicationMenuButtonInformativenessLevel:Large";
			this.Item8OfAppMenuButton.KeyTip = "8";
			this.Item8OfAppMenuButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Publish_Large)});
			this.Item8OfAppMenuButton.Location = new System.Drawing.Point(0, 305);
			this.Item8OfAppMenuButton.Margin = new System.Windows.Forms.Padding(0);
			this.Item8OfAppMenuButton.Name = "Item8OfAppMenuButton";
			this.Item8OfAppMenuButton.Size = new System.Drawing.Size(154, 38);
			this.Item8OfAppMenuButton.TabIndex = 13;
			this.Item8OfAppMenuButton.Text = "Item 8";
			// 
			// separator4
			// 
			this.separator4.CommandName = null;
			this.separator4.Id = "087d8f5a-2268-45f6-bfb2-902a00c11d96";
			this.separator4.Location = new System.Drawing.Point(0, 343);
			this.separator4.Margin = new System.Windows.Forms.Padding(0);
			this.separator4.Name = "separator4";
			this.separator4.Orientation = Elegant.Ui.SeparatorOrientation.Horizontal;
			this.separator4.Size = new System.Drawing.Size(154, 5);
			this.separator4.TabIndex = 14;
			this.separator4.Text = "separator4";
			// 
			// CloseOfAppMenuButton
			// 
			this.CloseOfAppMenuButton.CommandName = null;
			this.CloseOfAppMenuButton.DescriptionText = null;
			this.CloseOfAppMenuButton.Id = "6be251e5-75ac-4407-a0d0-5eeb7d112690";
			this.CloseOfAppMenuButton.InformativenessFixedLevel = "Elegant.Ui.ApplicationMenuButtonInformativenessLevel:Large";
			this.CloseOfAppMenuButton.KeyTip = "C";
			this.CloseOfAppMenuButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Close_Large)});
			this.CloseOfAppMenuButton.Location = new System.Drawing.Point(0, 348);
			this.CloseOfAppMenuButton.Margin = new System.Windows.Forms.Padding(0);
			this.CloseOfAppMenuButton.Name = "CloseOfAppMenuButton";
			this.CloseOfAppMenuButton.Size = new System.Drawing.Size(154, 38);
			this.CloseOfAppMenuButton.TabIndex = 15;
			this.CloseOfAppMenuButton.Text = "Close";
			this.CloseOfAppMenuButton.Click += new System.EventHandler(this.CloseOfAppMenuButton_Click);
			// 
			// HomeTabPage
			// 
			this.HomeTabPage.CommandName = null;
			this.HomeTabPage.Controls.Add(this.PenStyleGroup);
			this.HomeTabPage.Controls.Add(this.PenColorGroup);
			this.HomeTabPage.Controls.Add(this.DrawingGroup);
			this.HomeTabPage.Dock = System.Windows.Forms.DockStyle.Fill;
			this.HomeTabPage.Id = "ad2d0c51-bc26-4d0d-9688-44ae55e3f142";
			this.HomeTabPage.KeyTip = "H";
			this.HomeTabPage.Location = new System.Drawing.Point(0, 0);
			this.HomeTabPage.Name = "HomeTabPage";
			this.HomeTabPage.Size = new System.Drawing.Size(696, 101);
			this.HomeTabPage.TabIndex = 0;
			this.HomeTabPage.Text = "Home";
			this.HomeTabPage.Click += new System.EventHandler(this.HomeTabPage_Click);
			// 
			// PenStyleGroup
			// 
			this.PenStyleGroup.CommandName = null;
			this.PenStyleGroup.Controls.Add(this.PenThicknessNumericUpDown);
			this.PenStyleGroup.Controls.Add(this.PenDashStyleComboBox);
			this.PenStyleGroup.Controls.Add(this.LineJoinStyleComboBox);
			this.PenStyleGroup.Controls.Add(this.separator3);
			this.PenStyleGroup.Controls.Add(this.StartCapComboBox);
			this.PenStyleGroup.Controls.Add(this.EndCapComboBox);
			this.PenStyleGroup.Controls.Add(this.DashCapComboBox);
			this.PenStyleGroup.DialogLauncherButtonCommandName = null;
			this.PenStyleGroup.DialogLauncherButtonVisible = false;
			this.PenStyleGroup.Id = "5dab23f5-3864-4d2a-9e18-b067d58ef3b3";
			this.PenStyleGroup.KeyTip = "ZS";
			this.PenStyleGroup.Location = new System.Drawing.Point(4, 3);
			this.PenStyleGroup.Name = "PenStyleGroup";
			this.PenStyleGroup.Size = new System.Drawing.Size(361, 94);
			this.PenStyleGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Pen)});
			this.PenStyleGroup.TabIndex = 0;
			this.PenStyleGroup.Text = "Pen Style";
			// 
			// PenThicknessNumericUpDown
			// 
			this.PenThicknessNumericUpDown.CommandName = "PenThickness";
			this.PenThicknessNumericUpDown.Id = "c228ea66-d70b-493b-b05f-6442bc68376f";
			this.PenThicknessNumericUpDown.InformativenessMinimumLevel = "Elegant.Ui.NumericUpDownInformativenessLevel:NumericUpDownWithImage";
			this.PenThicknessNumericUpDown.KeyTip = "PT";
			this.PenThicknessNumericUpDown.LabelAreaWidthTemplate = "Pen Dash Style";
			this.PenThicknessNumericUpDown.LabelText = "Pen Thickness";
			this.PenStyleGroup.SetLayoutGroupName(this.PenThicknessNumericUpDown, "PenStyle");
			this.PenThicknessNumericUpDown.Location = new System.Drawing.Point(4, 2);
			this.PenThicknessNumericUpDown.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.PenThicknessNumericUpDown.Maximum = new decimal(new int[] {
            20,
            0,
            0,
            0});
			this.PenThicknessNumericUpDown.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
			this.PenThicknessNumericUpDown.Name = "PenThicknessNumericUpDown";
			this.PenThicknessNumericUpDown.Size = new System.Drawing.Size(142, 24);
			this.PenThicknessNumericUpDown.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.PenThickness)});
			this.PenThicknessNumericUpDown.TabIndex = 0;
			this.PenThicknessNumericUpDown.TextEditorWidth = 20;
			this.PenThicknessNumericUpDown.Value = new decimal(new int[] {
            2,
            0,
            0,
            0});
			// 
			// PenDashStyleComboBox
			// 
			this.PenDashStyleComboBox.CommandName = "PenDashStyle";
			this.PenDashStyleComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed;
			this.PenDashStyleComboBox.DroppedDown = false;
			this.PenDashStyleComboBox.Editable = false;
			this.PenDashStyleComboBox.FormatInfo = null;
			this.PenDashStyleComboBox.FormatString = "";
			this.PenDashStyleComboBox.FormattingEnabled = false;
			this.PenDashStyleComboBox.Id = "5a1dd828-4ea0-48ac-9534-be4d778b97f8";
			this.PenDashStyleComboBox.InformativenessMinimumLevel = "Elegant.Ui.ComboBoxInformativenessLevel:ComboBoxWithImage";
			this.PenDashStyleComboBox.ItemHeight = 33;
			this.PenDashStyleComboBox.KeyTip = "PD";
			this.PenDashStyleComboBox.LabelText = "Pen Dash Style";
			this.PenStyleGroup.SetLayoutGroupName(this.PenDashStyleComboBox, "PenStyle");
			this.PenDashStyleComboBox.Location = new System.Drawing.Point(4, 26);
			this.PenDashStyleComboBox.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.PenDashStyleComboBox.Name = "PenDashStyleComboBox";
			this.PenDashStyleComboBox.SelectedItem = null;
			this.PenDashStyleComboBox.SelectedValue = null;
			this.PenDashStyleComboBox.Size = new System.Drawing.Size(193, 24);
			this.PenDashStyleComboBox.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.PenDashStyle)});
			this.PenDashStyleComboBox.Sorted = false;
			this.PenDashStyleComboBox.TabIndex = 1;
			this.PenDashStyleComboBox.TextEditorWidth = 75;
			// 
			// LineJoinStyleComboBox
			// 
			this.LineJoinStyleComboBox.CommandName = "LineJoinStyle";
			this.LineJoinStyleComboBox.DrawMode = System.Windows.Forms.DrawMode.Normal;
			this.LineJoinStyleComboBox.DroppedDown = false;
			this.LineJoinStyleComboBox.Editable = false;
			this.LineJoinStyleComboBox.FormatInfo = null;
			this.LineJoinStyleComboBox.FormatString = "";
			this.LineJoinStyleComboBox.FormattingEnabled = false;
			this.LineJoinStyleComboBox.Id = "d86d3d0a-3e35-4164-b997-c6afcf294d5c";
			this.LineJoinStyleComboBox.KeyTip = "L";
			this.LineJoinStyleComboBox.LabelAreaWidthTemplate = "Pen Dash Style";
			this.LineJoinStyleComboBox.LabelText = "Line Join Style";
			this.PenStyleGroup.SetLayoutGroupName(this.LineJoinStyleComboBox, "PenStyle");
			this.LineJoinStyleComboBox.Location = new System.Drawing.Point(4, 50);
			this.LineJoinStyleComboBox.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.LineJoinStyleComboBox.Name = "LineJoinStyleComboBox";
			this.LineJoinStyleComboBox.SelectedItem = null;
			this.LineJoinStyleComboBox.SelectedValue = null;
			this.LineJoinStyleComboBox.Size = new System.Drawing.Size(193, 24);
			this.LineJoinStyleComboBox.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.LineJoin)});
			this.LineJoinStyleComboBox.Sorted = false;
			this.LineJoinStyleComboBox.TabIndex = 2;
			this.LineJoinStyleComboBox.TextEditorWidth = 75;
			// 
			// separator3
			// 
			this.separator3.CommandName = null;
			this.separator3.Id = "aa6d5963-f1b0-436e-aa51-118c1b8c2140";
			this.separator3.Location = new System.Drawing.Point(201, 7);
			this.separator3.Margin = new System.Windows.Forms.Padding(3, 5, 3, 7);
			this.separator3.Name = "separator3";
			this.separator3.Size = new System.Drawing.Size(2, 60);
			this.separator3.TabIndex = 4;
			this.separator3.Text = "separator3";
			// 
			// StartCapComboBox
			// 
			this.StartCapComboBox.CommandName = "StartCap";
			this.StartCapComboBox.DrawMode = System.Windows.Forms.DrawMode.Normal;
			this.StartCapComboBox.DroppedDown = false;
			this.StartCapComboBox.Editable = false;
			this.StartCapComboBox.FormatInfo = null;
			this.StartCapComboBox.FormatString = "";
			this.StartCapComboBox.FormattingEnabled = false;
			this.StartCapComboBox.Id = "dbf3ec67-3e41-407e-854f-a801ba4960c7";
			this.StartCapComboBox.InformativenessMaximumLevel = "Elegant.Ui.ComboBoxInformativenessLevel:ComboBoxWithLabel";
			this.StartCapComboBox.InformativenessMinimumLevel = "Elegant.Ui.ComboBoxInformativenessLevel:ComboBoxWithLabel";
			this.StartCapComboBox.KeyTip = "S";
			this.StartCapComboBox.LabelAreaWidthTemplate = "Dash Cap";
			this.StartCapComboBox.LabelText = "Start Cap";
			this.PenStyleGroup.SetLayoutGroupName(this.StartCapComboBox, "LineCap");
			this.StartCapComboBox.Location = new System.Drawing.Point(207, 2);
			this.StartCapComboBox.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.StartCapComboBox.Name = "StartCapComboBox";
			this.StartCapComboBox.SelectedItem = null;
			this.StartCapComboBox.SelectedValue = null;
			this.StartCapComboBox.Size = new System.Drawing.Size(149, 24);
			this.StartCapComboBox.Sorted = false;
			this.StartCapComboBox.TabIndex = 3;
			this.StartCapComboBox.TextEditorWidth = 77;
			// 
			// EndCapComboBox
			// 
			this.EndCapComboBox.CommandName = "EndCap";
			this.EndCapComboBox.DrawMode = System.Windows.Forms.DrawMode.Normal;
			this.EndCapComboBox.DroppedDown = false;
			this.EndCapComboBox.Editable = false;
			this.EndCapComboBox.FormatInfo = null;
			this.EndCapComboBox.FormatString = "";
			this.EndCapComboBox.FormattingEnabled = false;
			this.EndCapComboBox.Id = "704c7720-be48-47f3-9335-babdb0958ac0";
			this.EndCapComboBox.InformativenessMaximumLevel = "Elegant.Ui.ComboBoxInformativenessLevel:ComboBoxWithLabel";
			this.EndCapComboBox.InformativenessMinimumLevel = "Elegant.Ui.ComboBoxInformativenessLevel:ComboBoxWithLabel";
			this.EndCapComboBox.KeyTip = "E";
			this.EndCapComboBox.LabelAreaWidthTemplate = "Dash Cap";
			this.EndCapComboBox.LabelText = "End Cap";
			this.PenStyleGroup.SetLayoutGroupName(this.EndCapComboBox, "LineCap");
			this.EndCapComboBox.Location = new System.Drawing.Point(207, 26);
			this.EndCapComboBox.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.EndCapComboBox.Name = "EndCapComboBox";
			this.EndCapComboBox.SelectedItem = null;
			this.EndCapComboBox.SelectedValue = null;
			this.EndCapComboBox.Size = new System.Drawing.Size(149, 24);
			this.EndCapComboBox.Sorted = false;
			this.EndCapComboBox.TabIndex = 5;
			this.EndCapComboBox.TextEditorWidth = 77;
			// 
			// DashCapComboBox
			// 
			this.DashCapComboBox.CommandName = "DashCap";
			this.DashCapComboBox.DrawMode = System.Windows.Forms.DrawMode.Normal;
			this.DashCapComboBox.DroppedDown = false;
			this.DashCapComboBox.Editable = false;
			this.DashCapComboBox.FormatInfo = null;
			this.DashCapComboBox.FormatString = "";
			this.DashCapComboBox.FormattingEnabled = false;
			this.DashCapComboBox.Id = "ecd72384-febd-4b60-a4c7-9998bc794bfc";
			this.DashCapComboBox.InformativenessMaximumLevel = "Elegant.Ui.ComboBoxInformativenessLevel:ComboBoxWithLabel";
			this.DashCapComboBox.InformativenessMinimumLevel = "Elegant.Ui.ComboBoxInformativenessLevel:ComboBoxWithLabel";
			this.DashCapComboBox.KeyTip = "D";
			this.DashCapComboBox.LabelAreaWidthTemplate = "Start Cap";
			this.DashCapComboBox.LabelText = "Dash Cap";
			this.PenStyleGroup.SetLayoutGroupName(this.DashCapComboBox, "LineCap");
			this.DashCapComboBox.Location = new System.Drawing.Point(207, 50);
			this.DashCapComboBox.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.DashCapComboBox.Name = "DashCapComboBox";
			this.DashCapComboBox.SelectedItem = null;
			this.DashCapComboBox.SelectedValue = null;
			this.DashCapComboBox.Size = new System.Drawing.Size(149, 24);
			this.DashCapComboBox.Sorted = false;
			this.DashCapComboBox.TabIndex = 6;
			this.DashCapComboBox.TextEditorWidth = 77;
			// 
			// PenColorGroup
			// 
			this.PenColorGroup.CommandName = null;
			this.PenColorGroup.DialogLauncherButtonCommandName = null;
			this.PenColorGroup.DialogLauncherButtonVisible = false;
			this.PenColorGroup.Id = "f10cf59d-c068-4855-9372-7d22e56af32e";
			this.PenColorGroup.KeyTip = "ZP";
			this.PenColorGroup.Location = new System.Drawing.Point(367, 3);
			this.PenColorGroup.Name = "PenColorGroup";
			this.PenColorGroup.Size = new System.Drawing.Size(72, 94);
			this.PenColorGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Color)});
			this.PenColorGroup.TabIndex = 1;
			this.PenColorGroup.Text = "Pen Color";
			// 
			// DrawingGroup
			// 
			this.DrawingGroup.CommandName = null;
			this.DrawingGroup.Controls.Add(this.ClearDrawingButton);
			this.DrawingGroup.Controls.Add(this.separator1);
			this.DrawingGroup.Controls.Add(this.BackgroundColorLabel);
			this.DrawingGroup.Controls.Add(this.BackgroundColorButtonGroup);
			this.DrawingGroup.DialogLauncherButtonCommandName = null;
			this.DrawingGroup.DialogLauncherButtonVisible = false;
			this.DrawingGroup.Id = "f9af151d-775e-49bb-8dfe-ab698894bd52";
			this.DrawingGroup.KeyTip = "ZD";
			this.DrawingGroup.Location = new System.Drawing.Point(441, 3);
			this.DrawingGroup.Name = "DrawingGroup";
			this.DrawingGroup.Size = new System.Drawing.Size(161, 94);
			this.DrawingGroup.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.Drawing)});
			this.DrawingGroup.TabIndex = 2;
			this.DrawingGroup.Text = "Drawing";
			// 
			// ClearDrawingButton
			// 
			this.ClearDrawingButton.CommandName = "ClearDrawing";
			this.ClearDrawingButton.DescriptionText = null;
			this.ClearDrawingButton.Id = "65a04832-264b-4aa1-991e-4c971f3bae01";
			this.ClearDrawingButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.ClearDrawingButton.KeyTip = "C";
			this.ClearDrawingButton.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.ClearDrawing)});
			this.ClearDrawingButton.Location = new System.Drawing.Point(4, 2);
			this.ClearDrawingButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.ClearDrawingButton.Name = "ClearDrawingButton";
			this.ClearDrawingButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.ClearDrawingButton.Size = new System.Drawing.Size(48, 72);
			this.ClearDrawingButton.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.ScribbleSample.Properties.Resources.ClearDrawingSmall)});
			this.ClearDrawingButton.TabIndex = 0;
			this.ClearDrawingButton.Text = "Clear Drawing";
			// 
			// separator1
			// 
			this.separator1.CommandName = null;
			this.separator1.Id = "d1870f99-8f96-49e5-929f-45294b472aaf";
			this.separator1.Location = new System.Drawing.Point(56, 7);
			this.separator1.Margin = new System.Windows.Forms.Padding(3, 5, 3, 7);
			this.separator1.Name = "separator1";
			this.separator1.Size = new System.Drawing.Size(2, 60);
			this.separator1.TabIndex = 2;
			this.separator1.Text = "separator1";
			// 
			// BackgroundColorLabel
			// 
			this.BackgroundColorLabel.CommandName = null;
			this.BackgroundColorLabel.Id = "7765f5c2-d36c-49d9-a66e-35193996c870";
			this.BackgroundColorLabel.Location = new System.Drawing.Point(61, 2);
			this.BackgroundColorLabel.Margin = new System.Windows.Forms.Padding(0);
			this.BackgroundColorLabel.Name = "BackgroundColorLabel";
			this.BackgroundColorLabel.ScreenTip.Caption = "Test";
			this.BackgroundColorLabel.ScreenTip.Text = "Test";
			this.BackgroundColorLabel.Size = new System.Drawing.Size(96, 24);
			this.BackgroundColorLabel.TabIndex = 3;
			this.BackgroundColorLabel.Text = "Background Color";
			// 
			// BackgroundColorButtonGroup
			// 
			this.BackgroundColorButtonGroup.AutoSize = true;
			this.BackgroundColorButtonGroup.CommandName = null;
			this.BackgroundColorButtonGroup.Id = "0aec95af-4827-47f9-8024-7ad8b5a74a86";
			this.BackgroundColorButtonGroup.InformativenessMaximumLevel = "Elegant.Ui.RibbonGroupControlGroupInformativenessLevel:Tight";
			this.BackgroundColorButtonGroup.Location = new System.Drawing.Point(62, 26);
			this.BackgroundColorButtonGroup.Name = "BackgroundColorButtonGroup";
			this.BackgroundColorButtonGroup.Size = new System.Drawing.Size(10, 24);
			this.BackgroundColorButtonGroup.TabIndex = 1;
			// 
			// formFrameSkinner
			// 
			this.formFrameSkinner.Form = this;
			// 
			// DrawingPanel
			// 
			this.DrawingPanel.BackColor = System.Drawing.Color.White;
			this.DrawingPanel.Dock = System.Windows.Forms.DockStyle.Fill;
			this.DrawingPanel.Location = new System.Drawing.Point(0, 154);
			this.DrawingPanel.Name = "DrawingPanel";
			this.DrawingPanel.Size = new System.Drawing.Size(696, 365);
			this.DrawingPanel.TabIndex = 2;
			// 
			// statusBar1
			// 
			this.statusBar1.CommandName = null;
			this.statusBar1.Controls.Add(this.statusBarNotificationsArea1);
			this.statusBar1.Controls.Add(this.statusBarControlsArea1);
			this.statusBar1.ControlsArea = this.statusBarControlsArea1;
			this.statusBar1.Dock = System.Windows.Forms.DockStyle.Bottom;
			this.statusBar1.Id = "5e58894b-f15a-45e2-9171-85eaa05de8fb";
			this.statusBar1.Location = new System.Drawing.Point(0, 519);
			this.statusBar1.Name = "statusBar1";
			this.statusBar1.NotificationsArea = this.statusBarNotificationsArea1;
			this.statusBar1.Size = new System.Drawing.Size(696, 23);
			this.statusBar1.TabIndex = 3;
			this.statusBar1.Text = "statusBar1";
			// 
			// statusBarNotificationsArea1
			// 
			this.statusBarNotificationsArea1.AutoSize = true;
			this.statusBarNotificationsArea1.CommandName = null;
			this.statusBarNotificationsArea1.Controls.Add(this.MousePositionStatusBarPane);
			this.statusBarNotificationsArea1.Dock = System.Windows.Forms.DockStyle.Fill;
			this.statusBarNotificationsArea1.Id = "f2ac57e0-0b13-4891-a8d3-47b8f09491a0";
			this.statusBarNotificationsArea1.Location = new System.Drawing.Point(0, 0);
			this.statusBarNotificationsArea1.MaximumSize = new System.Drawing.Size(0, 23);
			this.statusBarNotificationsArea1.MinimumSize = new System.Drawing.Size(0, 23);
			this.statusBarNotificationsArea1.Name = "statusBarNotificationsArea1";
			this.statusBarNotificationsArea1.Size = new System.Drawing.Size(640, 23);
			this.statusBarNotificationsArea1.TabIndex = 1;
			// 
			// MousePositionStatusBarPane
			// 
			this.MousePositionStatusBarPane.AutoSize = true;
			this.MousePositionStatusBarPane.CommandName = null;
			this.MousePositionStatusBarPane.Controls.Add(this.MouseCursorPositionLabel);
			this.MousePositionStatusBarPane.Id = "e47df998-8817-4388-8b48-a4629550e2f5";
			this.MousePositionStatusBarPane.Location = new System.Drawing.Point(0, 0);
			this.MousePositionStatusBarPane.MaximumSize = new System.Drawing.Size(0, 23);
			this.MousePositionStatusBarPane.MinimumSize = new System.Drawing.Size(100, 23);
			this.MousePositionStatusBarPane.Name = "MousePositionStatusBarPane";
			this.MousePositionStatusBarPane.Size = new System.Drawing.Size(100, 23);
			this.MousePositionStatusBarPane.TabIndex = 0;
			// 
			// MouseCursorPositionLabel
			// 
			this.MouseCursorPositionLabel.CommandName = null;
			this.MouseCursorPositionLabel.Id = "d2c3e7c0-8aaf-4e33-bbb1-816883af52c7";
			this.MouseCursorPositionLabel.Location = new System.Drawing.Point(5, 2);
			this.MouseCursorPositionLabel.Name = "MouseCursorPositionLabel";
			this.MouseCursorPositionLabel.Size = new System.Drawing.Size(0, 20);
			this.MouseCursorPositionLabel.TabIndex = 0;
			// 
			// statusBarControlsArea1
			// 
			this.statusBarControlsArea1.AutoSize = true;
			this.statusBarControlsArea1.CommandName = null;
			this.statusBarControlsArea1.Dock = System.Windows.Forms.DockStyle.Right;
			this.statusBarControlsArea1.Id = "cc65da00-9117-4d06-ab5e-f25bfab1403e";
			this.statusBarControlsArea1.Location = new System.Drawing.Point(640, 0);
			this.statusBarControlsArea1.MaximumSize = new System.Drawing.Size(0, 23);
			this.statusBarControlsArea1.MinimumSize = new System.Drawing.Size(0, 23);
			this.statusBarControlsArea1.Name = "statusBarControlsArea1";
			this.statusBarControlsArea1.Size = new System.Drawing.Size(56, 23);
			this.statusBarControlsArea1.TabIndex = 0;
			// 
			// MainForm
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(696, 542);
			this.Controls.Add(this.DrawingPanel);
			this.Controls.Add(this.statusBar1);
			this.Controls.Add(this.Ribbon);
			this.Name = "MainForm";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.Text = "Elegant Scribble Sample";
			((System.ComponentModel.ISupportInitialize)(this.Ribbon)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.applicationMenu1)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.applicationMenuRightPanePopupMenu1)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.HomeTabPage)).EndInit();
			this.HomeTabPage.ResumeLayout(false);
			this.HomeTabPage.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.PenStyleGroup)).EndInit();
			this.PenStyleGroup.ResumeLayout(false);
			this.PenStyleGroup.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.PenThicknessNumericUpDown)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.PenColorGroup)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.DrawingGroup)).EndInit();
			this.DrawingGroup.ResumeLayout(false);
			this.DrawingGroup.PerformLayout();
			this.statusBar1.ResumeLayout(false);
			this.statusBar1.PerformLayout();
			this.statusBarNotificationsArea1.ResumeLayout(false);
			this.statusBarNotificationsArea1.PerformLayout();
			this.MousePositionStatusBarPane.ResumeLayout(false);
			this.MousePositionStatusBarPane.PerformLayout();
			this.ResumeLayout(false);
			this.PerformLayout();

		}
		#endregion
	}
}
