/*
 * Runs a ribbon demo in which ribbon buttons, menu items and grid cell buttons raise commands, and
 * each command execution or data change is logged and flashed in a grid. The constructor hooks the
 * application commands and builds the layout. MainForm_Load then binds the left grid to
 * CommandManager.Commands and subscribes to the manager's global events. AddDynamicControl builds
 * numbered controls, each with a fresh Command, and the remove handlers dispose both. The manager
 * handlers append rows to CommandEventsDataSet and start one of two blink timers; their ticks
 * drive the colors picked in AllCommandsGridControl_ModifyCellStyle. Theme toggle handlers all
 * funnel into SetTheme.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using Elegant.Ui;
using System.Drawing;
using Elegant.Ui.Grid;
using System.Drawing.Drawing2D;

namespace Elegant.Ui.Samples.CommandsSample
{
	/// <summary>
	/// The main window: the ribbon on top, the list of all commands docked left, and the command
	/// event log filling the rest.
	/// </summary>
	public class MainForm : Form
	{
		#region Constants

		//color and font of the text on the image for the control added at runtime
		private const int ImageForDynamicControlMaximumFontSize = 24;
		/// <summary>
		/// Font family used for the number drawn on generated images; sizes start at
		/// ImageForDynamicControlMaximumFontSize and shrink until the text fits.
		/// </summary>
		private const string ImageForDynamicControlTextFontFamily = "Arial";

		//the size of the band around the image of the control added at runtime
		private const int ImageForDynamicControlBorderThickness = 2;

		//blinking of the highlighted commands
		private const int ExecutedCommandHightlightBlinkInterval = 100;
		/// <summary>
		/// The counter starts at this value and counts down once per tick, so 4 gives painted
		/// states 3, 2, 1, 0: two colored flashes, about 100 ms apart, before the highlight clears.
		/// </summary>
		private const int HighlightingExecutedCommandBlinksCount = 4;
		/// <summary>
		/// Tick interval in milliseconds for the data-changed blink timer, matching the
		/// executed-command timer.
		/// </summary>
		private const int DataChangedCommandHightlightBlinkInterval = 100;
		/// <summary>
		/// Blink count for data-changed highlighting; reset to this value each time a blink
		/// sequence ends.
		/// </summary>
		private const int HighlightingDataChangedCommandBlinksCount = 4;

		#endregion Constants

		#region Fields

		//for generating the random background colors of the control image
		private Random _random = new Random(Environment.TickCount);

		//for generating the image of the control added at runtime (text will be centered on this image)
		private Padding _imageForDynamicControlPadding = new Padding(2);

		//the border color of the control image
		private Color _imageForDynamicControlBorderColor = Color.DarkGray;

		//the text color of the control image
		private Color _imageForDynamicControlTextColor = Color.Black;

		/// <summary>
		/// Shown from the constructor and closed in OnShown; set to null afterward so the close
		/// happens only once.
		/// </summary>
		private SplashForm _splashForm = null;

		/// <summary>
		/// Created after InitializeComponent because it needs formFrameSkinner, and shown again
		/// after each theme load in SetTheme.
		/// </summary>
		private FormFrameShadow formShadow;

		//this is needed because if the Glass effect is disabled we set the Transparency key of form to Fuchsia, and
		//we need the original color on OnPaintBackground.
		private Color _formBackColor;

		//while a dynamic control is being added we do not log command events in a grid.
		private bool _skipCommandEventLogging = false;

		//executed commands are highlighted in AllCommandsGridControl
		private Command _highlightingExecutedCommand = null;
		/// <summary>
		/// Background used on odd counter values; even values fall back to SystemColors.Window,
		/// which produces the blink.
		/// </summary>
		private readonly Color _executedCommandHightlightBackgroundColor = Color.Red;
		private readonly Color _executedCommandHightlightTextColor = Color.White;
		/// <summary>
		/// Windows Forms timer, so its Tick runs on the UI thread and may touch the grid directly.
		/// </summary>
		private readonly Timer _highlightingExecutedCommandTimer;
		/// <summary>
		/// Counts down from HighlightingExecutedCommandBlinksCount to 0; its parity picks the
		/// highlight or plain color in ModifyCellStyle.
		/// </summary>
		private int _highlightingExecutedCommandRemainingBlinksCount = HighlightingExecutedCommandBlinksCount;

		//data changed commands are highlighted in AllCommandsGridControl
		private Command _highlightingDataChangedCommand = null;
		/// <summary>
		/// Blue highlight for data changes; ModifyCellStyle applies it after the executed-command
		/// colors, so it wins when one command has both highlights active.
		/// </summary>
		private readonly Color _dataChangedCommandHightlightBackgroundColor = Color.Blue;
		private readonly Color _dataChangedCommandHightlightTextColor = Color.White;
		/// <summary>
		/// Started by CommandManager_CommandDataChanged and stopped by its own Tick handler once
		/// the count reaches zero.
		/// </summary>
		private readonly Timer _highlightingDataChangedCommandTimer;
		/// <summary>
		/// Shared between the tick handler and ModifyCellStyle; it is not reset when a new data
		/// change arrives mid-sequence, so a new command takes over only the remaining blinks.
		/// </summary>
		private int _highlightingDataChangedCommandRemainingBlinksCount = HighlightingDataChangedCommandBlinksCount;

		#endregion Fields

		#region Designer fields

		/// <summary>
		/// Container that owns designer components such as the application menus; disposed in
		/// Dispose.
		/// </summary>
		private System.ComponentModel.IContainer components = null;
		private Ribbon Ribbon;
		private RibbonTabPage HomeTabPage;
		private FormFrameSkinner formFrameSkinner;
		private Panel AllCommandsPanel;
		private Panel CommandEventsPanel;
		private Label CommandEventsLabel;
		private System.Windows.Forms.Splitter splitter1;
		private Label AllCommandsLabel;
		private Elegant.Ui.Grid.BoundGridControl AllCommandsGridControl;
		private Elegant.Ui.Grid.BoundGridControl CommandEventsGridControl;
		/// <summary>
		/// Typed data set whose CommandEventsTable is the log shown by CommandEventsGridControl and
		/// filled by AddCommandEventRecord.
		/// </summary>
		private CommandEventsDataSet CommandEventsDataSet;
		private Elegant.Ui.Grid.Column TimestampColumn;
		private Elegant.Ui.Grid.Column CommandNameColumn;
		private Elegant.Ui.Grid.Column EventTypeColumn;
		private Elegant.Ui.Grid.Column InvokerColumn;
		private Elegant.Ui.Grid.DateTimeCellStyle dateTimeCellStyle3;
		private Elegant.Ui.Grid.Column ManagerCommandNameColumn;
		private Elegant.Ui.Grid.Column ManagerCommandEnabledColumn;
		private Elegant.Ui.Grid.Column ManagerCommandDataColumn;
		private Elegant.Ui.Grid.TextCellStyle textCellStyle3;
		private Elegant.Ui.Grid.TextCellStyle textCellStyle4;
		private RibbonGroup AddControlsGroup;
		private Button AddButtonButton;
		private Button AddToggleButtonButton;
		private Button AddCheckBoxButton;
		private Button AddTextBoxButton;
		private RibbonGroup RemoveControlsRibbonGroup;
		private Button RemoveFirstControlButton;
		private Button RemoveLastControlButton;
		/// <summary>
		/// Holds only the runtime-created controls; the add and remove handlers read its Controls
		/// collection by index and rely on each control's Tag holding an int.
		/// </summary>
		private RibbonGroup AddedControlsGroup;
		private Elegant.Ui.Grid.ColumnHeaderCellStyle columnHeaderCellStyle3;
		private Elegant.Ui.Grid.CellStyle cellStyle3;
		private Elegant.Ui.Grid.TextCellStyle textCellStyle5;
		private Elegant.Ui.Grid.ComboBoxCellStyle comboBoxCellStyle3;
		private Elegant.Ui.Grid.DateTimeCellStyle dateTimeCellStyle4;
		private Elegant.Ui.Grid.NumericCellStyle numericCellStyle3;
		private Elegant.Ui.Grid.GroupRowCellStyle groupRowCellStyle3;
		private Elegant.Ui.Grid.RowHeaderCellStyle rowHeaderCellStyle3;
		private Elegant.Ui.Grid.ColumnHeaderRowHeaderCellStyle columnHeaderRowHeaderCellStyle3;
		private Elegant.Ui.Grid.ExpandCellButtonStyle expandCellButtonStyle1;
		private Elegant.Ui.Grid.EllipsisCellButtonStyle ellipsisCellButtonStyle1;
		private Elegant.Ui.Grid.DropDownCellButtonStyle dropDownCellButtonStyle1;
		private Elegant.Ui.Grid.CheckBoxCellButtonStyle checkBoxCellButtonStyle1;
		private Elegant.Ui.Grid.TextCellButtonStyle textCellButtonStyle1;
		private Elegant.Ui.Grid.SortArrowCellButtonStyle sortArrowCellButtonStyle1;
		private Elegant.Ui.Grid.ColumnHeaderCellStyle columnHeaderCellStyle1;
		private Elegant.Ui.Grid.CellStyle cellStyle1;
		private Elegant.Ui.Grid.TextCellStyle textCellStyle1;
		private Elegant.Ui.Grid.ComboBoxCellStyle comboBoxCellStyle1;
		private Elegant.Ui.Grid.DateTimeCellStyle dateTimeCellStyle1;
		private Elegant.Ui.Grid.NumericCellStyle numericCellStyle1;
		private Elegant.Ui.Grid.GroupRowCellStyle groupRowCellStyle1;
		private Elegant.Ui.Grid.RowHeaderCellStyle rowHeaderCellStyle1;
		private Elegant.Ui.Grid.ColumnHeaderRowHeaderCellStyle columnHeaderRowHeaderCellStyle1;
		private Elegant.Ui.Grid.TextCellStyle textCellStyle2;
		private Elegant.Ui.Grid.TextCellStyle textCellStyle6;
		private Separator separator1;
		private Elegant.Ui.Grid.DateTimeCellStyle dateTimeCellStyle2;
		private Button AddComboBoxButton;
		private Button AddNumericUpDownButton;
		private ApplicationMenu applicationMenu1;
		private DropDown ThemeOfAppMenuDropDown;
		private ApplicationMenuRightPanePopupMenu applicationMenuRightPanePopupMenu1;
		private ToggleButton Office2007BlueOfAppMenuToggleButton;
		private ToggleButton Office2007BlackOfAppMenuToggleButton;
		private Separator separator3;
		private Button Item1Button;
		private Button Item2Button;
		private Button Item3Button;
		private Button Item4Button;
		private Button Item5Button;
		private Button Item6Button;
		private Button Item7Button;
		private Button Item8Button;
		private Separator separator4;
		private Button CloseOfAppMenuButton;
		private ToggleButton Office2007SilverOfAppMenuToggleButton;
		private ToggleButton SystemOfAppMenuToggleButton;
		private ToggleButton Office2010TPOfAppMenuToggleButton;
		private ToggleButton Windows7OfAppMenuToggleButton;
		private ToggleButton Office2010SilverToggleButton;
		private ToggleButton Office2010BlackToggleButton;
		private ToggleButton Windows7ToggleButton;
		private ToggleButton Office2010BlueToggleButton;
		private ToggleButton Office2013AzureWhiteToggleButton;
		private ToggleButton Office2013AzureLightGreyToggleButton;
		private ToggleButton Office2013AzureDarkGreyToggleButton;
		private ToggleButton Office2013GreenWhiteToggleButton;
		private ToggleButton Office2013GreenLightGreyToggleButton;
		private ToggleButton Office2013GreenDarkGreyToggleButton;
		private ToggleButton Office2013OrangeWhiteToggleButton;
		private ToggleButton Office2013OrangeLightGreyToggleButton;
		private ToggleButton Office2013OrangeDarkGreyToggleButton;
		private ToggleButton Office2013RedWhiteToggleButton;
		private ToggleButton Office2013RedLightGreyToggleButton;
		private ToggleButton Office2013RedDarkGreyToggleButton;

		#endregion Designer fields

		#region Constructors
		/// <summary>
		/// Sets up timers and command handlers, builds the layout, then adds the frame shadow, the
		/// recent documents pane and the theme handlers.
		/// </summary>
		public MainForm()
		{
			// opens splash form window
			_splashForm = new SplashForm();
			// Show plus Refresh paints the splash at once, before the slow component setup below
			// blocks the UI thread.
			_splashForm.Show();
			_splashForm.Refresh();

			// Both timers are created here, not in the field initializers, because their Tick
			// handlers are instance methods.
			_highlightingExecutedCommandTimer = new Timer();
			_highlightingExecutedCommandTimer.Interval = ExecutedCommandHightlightBlinkInterval;
			_highlightingExecutedCommandTimer.Tick += HighlightingExecutedCommandTimer_Tick;

			_highlightingDataChangedCommandTimer = new Timer();
			_highlightingDataChangedCommandTimer.Interval = DataChangedCommandHightlightBlinkInterval;
			_highlightingDataChangedCommandTimer.Tick += HighlightingDataChangedCommandTimer_Tick;

			//button "Add Button" clicked
			ApplicationCommands.AddButton.Executed += AddButton_Executed;

			//button "Add Toggle Button" clicked
			ApplicationCommands.AddToggleButton.Executed += AddToggleButton_Executed;

			//button "Add Check Box" clicked
			ApplicationCommands.AddCheckBox.Executed += AddCheckBox_Executed;

			//button "Add Text Box" clicked
			ApplicationCommands.AddTextBox.Executed += AddTextBox_Executed;

			//button "Add Combo Box" clicked
			ApplicationCommands.AddComboBox.Executed += AddComboBox_Executed;

			//button "Add Numeric Up/Down" clicked
			ApplicationCommands.AddNumericUpDown.Executed += AddNumericUpDown_Executed;


			// REMOVING dynamic CONTROLS
			//button "Remove Last Control" clicked
			ApplicationCommands.RemoveLastControl.Executed += RemoveLastControl_Executed;

			//button "Remove First Control" clicked
			ApplicationCommands.RemoveFirstControl.Executed += RemoveFirstControl_Executed;

			// Executing Exit closes the form, which runs OnClosing and saves the ribbon state.
			ApplicationCommands.Exit.Executed += Exit_Executed;

			// Builds every designer control; code below that uses formFrameSkinner or
			// applicationMenu1 must run after this call.
			InitializeComponent();

			// Requires the skinner from InitializeComponent; SetTheme calls ShowShadow again after
			// each theme change.
			formShadow = new FormFrameShadow(formFrameSkinner);
			formShadow.ShowShadow();
			// Glass is turned off here, so by OnLoad GlassEnabled is normally false and the
			// transparency-key path there is taken.
			formFrameSkinner.AllowGlass = false;
			// Adding recent document control to applicationMenu1.
			RecentDocumentsControl recentdocs = new RecentDocumentsControl();

			// Placeholder entries; they only fill the menu's right pane and open nothing.
			recentdocs.Items.Add("Document1");
			recentdocs.Items.Add("Document2");
			recentdocs.Items.Add("Document3");
			recentdocs.Items.Add("Document4");
			// Replaces whatever control the designer placed in the menu's right pane.
			applicationMenu1.RightPaneControl = recentdocs;


			//load the theme when a theme toggle button is pressed
			ApplicationCommands.Office2007Blue.DataChanged += Office2007Blue_DataChanged;
			// Theme handlers are attached after InitializeComponent, so they see only data changes
			// made from this point on.
			ApplicationCommands.Office2007Black.DataChanged += Office2007Black_DataChanged;
			ApplicationCommands.Office2007Silver.DataChanged += Office2007Silver_DataChanged;
			ApplicationCommands.Office2010TP.DataChanged += Office2010Tp_DataChanged;
			ApplicationCommands.Windows7.DataChanged += Windows7_DataChanged;
			ApplicationCommands.System.DataChanged += System_DataChanged;
			ApplicationCommands.Office2010Black.DataChanged += Office2010Black_DataChanged;
			ApplicationCommands.Office2010Blue.DataChanged += Office2010Blue_DataChanged;
			ApplicationCommands.Office2010Silver.DataChanged += Office2010Silver_DataChanged;
			ApplicationCommands.Office2013AzureWhite.DataChanged += Office2013AzureWhite_DataChanged;
			ApplicationCommands.Office2013AzureLightGrey.DataChanged += Office2013AzureLightGrey_DataChanged;
			ApplicationCommands.Office2013AzureDarkGrey.DataChanged += Office2013AzureDarkGrey_DataChanged;
			ApplicationCommands.Office2013GreenWhite.DataChanged += Office2013GreenWhite_DataChanged;
			ApplicationCommands.Office2013GreenLightGrey.DataChanged += Office2013GreenLightGrey_DataChanged;
			ApplicationCommands.Office2013GreenDarkGrey.DataChanged += Office2013GreenDarkGrey_DataChanged;
			ApplicationCommands.Office2013OrangeWhite.DataChanged += Office2013OrangeWhite_DataChanged;
			ApplicationCommands.Office2013OrangeLightGrey.DataChanged += Office2013OrangeLightGrey_DataChanged;
			ApplicationCommands.Office2013OrangeDarkGrey.DataChanged += Office2013OrangeDarkGrey_DataChanged;
			ApplicationCommands.Office2013RedWhite.DataChanged += Office2013RedWhite_DataChanged;
			ApplicationCommands.Office2013RedLightGrey.DataChanged += Office2013RedLightGrey_DataChanged;
			ApplicationCommands.Office2013RedDarkGrey.DataChanged += Office2013RedDarkGrey_DataChanged;
			
		}

		#endregion Constructors
		/// <summary>
		/// Stores the real back color before the form background is replaced by the transparency
		/// key.
		/// </summary>
		protected override void OnLoad(EventArgs e)
		{
			// When glass is off, fuchsia becomes both back color and TransparencyKey, so any area
			// left in that color shows through.
			if (!formFrameSkinner.GlassEnabled)
			{
				// Saved so OnPaintBackground can keep painting the real color while BackColor
				// holds the key color.
				_formBackColor = BackColor;
				BackColor = Color.Fuchsia;
				TransparencyKey = Color.Fuchsia;
			}
			// Base OnLoad raises Load, which runs MainForm_Load after the color swap has been
			// made.
			base.OnLoad(e);
		}


		/// <summary>
		/// Fills the client area with the saved color instead of BackColor, so the fuchsia key
		/// color never appears in the client area.
		/// </summary>
		protected override void OnPaintBackground(PaintEventArgs e)
		{
			e.Graphics.FillRectangle(new SolidBrush(_formBackColor), ClientRectangle);
		}

		#region Event handlers

		/// <summary>
		/// Like every theme handler, acts only when the toggle command's Data becomes true; a false
		/// value, such as a radio partner turning off, is ignored.
		/// </summary>
		private void Office2013AzureWhite_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				// The second argument colors the splitter and both grid title labels, here plain
				// white.
				this.SetTheme(EmbeddedTheme.Office2013AzureWhite, Color.FromArgb(255, 255, 255));
			}
		}

		/// <summary>
		/// Light grey variant of the same theme family; the color passed is 246 on each channel.
		/// </summary>
		private void Office2013AzureLightGrey_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2013AzureLightGrey, Color.FromArgb(246, 246, 246));
			}
		}
		/// <summary>
		/// Dark grey variant; passes 229 on each channel for the splitter and labels.
		/// </summary>
		private void Office2013AzureDarkGrey_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2013AzureDarkGrey, Color.FromArgb(229, 229, 229));
			}
		}
		/// <summary>
		/// Same pattern as the first handler, with the green theme and a white splitter.
		/// </summary>
		private void Office2013GreenWhite_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2013GreenWhite, Color.FromArgb(255, 255, 255));
			}
		}
		/// <summary>
		/// Green light grey theme; the handler ignores the command turning off.
		/// </summary>
		private void Office2013GreenLightGrey_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2013GreenLightGrey, Color.FromArgb(246, 246, 246));
			}
		}
		/// <summary>
		/// Green dark grey theme; the splitter and labels become 229 grey.
		/// </summary>
		private void Office2013GreenDarkGrey_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2013GreenDarkGrey, Color.FromArgb(229, 229, 229));
			}
		}
		/// <summary>
		/// Orange white theme, applied only when the toggle command becomes true.
		/// </summary>
		private void Office2013OrangeWhite_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2013OrangeWhite, Color.FromArgb(255, 255, 255));
			}
		}

		/// <summary>
		/// Orange light grey theme with a 246 grey splitter.
		/// </summary>
		private void Office2013OrangeLightGrey_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2013OrangeLightGrey, Color.FromArgb(246, 246, 246));
			}
		}

		/// <summary>
		/// Orange dark grey theme with a 229 grey splitter.
		/// </summary>
		private void Office2013OrangeDarkGrey_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2013OrangeDarkGrey, Color.FromArgb(229, 229, 229));
			}
		}

		/// <summary>
		/// Red white theme, applied only on a true data value.
		/// </summary>
		private void Office2013RedWhite_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{
			
				this.SetTheme(EmbeddedTheme.Office2013RedWhite, Color.FromArgb(255, 255, 255));
			}

		}

		/// <summary>
		/// Red light grey theme with a 246 grey splitter.
		/// </summary>
		private void Office2013RedLightGrey_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{
				
				this.SetTheme(EmbeddedTheme.Office2013RedLightGrey, Color.FromArgb(246, 246, 246));
			}

		}

		/// <summary>
		/// Red dark grey theme with a 229 grey splitter.
		/// </summary>
		private void Office2013RedDarkGrey_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{
				
				this.SetTheme(EmbeddedTheme.Office2013RedDarkGrey, Color.FromArgb(229, 229, 229));
			}

		}
		/// <summary>
		/// Loads this theme and colors the splitter and labels 226, 228, 231.
		/// </summary>
		private void Office2010Silver_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2010Silver, Color.FromArgb(226, 228, 231));
			}
		}

		/// <summary>
		/// Uses the same splitter color, 213, 228, 242, that the designer gives splitter1 at
		/// startup.
		/// </summary>
		private void Office2010Blue_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2010Blue, Color.FromArgb(213, 228, 242));
			}
		}

		/// <summary>
		/// Loads this theme with a 235 grey splitter.
		/// </summary>
		private void Office2010Black_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2010Black, Color.FromArgb(235, 235, 235));
			}

		}

		/// <summary>
		/// Loads this theme with a darker blue-grey splitter, 176, 192, 213.
		/// </summary>
		private void Windows7_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Windows7, Color.FromArgb(176, 192, 213));
			}

		}

		/// <summary>
		/// The CommandName is Office2010TP while the enum member is Office2010Tp; the handler links
		/// the two.
		/// </summary>
		private void Office2010Tp_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2010Tp, Color.FromArgb(226, 228, 231));
			}

		}

		/// <summary>
		/// Creates a numbered numeric up/down in the dynamic group, using its Normal state as the
		/// image key.
		/// </summary>
		private void AddNumericUpDown_Executed(object sender, CommandExecutedEventArgs e)
		{
			this.AddDynamicControl<NumericUpDown>("Numeric Up/Down", NumericUpDownState.Normal);
		}

		/// <summary>
		/// The returned, typed control is used to fill the list; this runs after AddDynamicControl
		/// has cleared the logging flag.
		/// </summary>
		private void AddComboBox_Executed(object sender, CommandExecutedEventArgs e)
		{
			ComboBox comboBox = this.AddDynamicControl<ComboBox>("ComboBox", ComboBoxState.Normal);
			comboBox.Items.Add("Item 1");
			comboBox.Items.Add("Item 2");
			comboBox.Items.Add("Item 3");
		}

		/// <summary>
		/// Passes Color.Empty, so the splitter and labels get an empty color for this theme.
		/// </summary>
		private void System_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.System, Color.Empty);

			}

		}

		/// <summary>
		/// Loads this theme with a 235 grey splitter.
		/// </summary>
		private void Office2007Silver_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2007Silver, Color.FromArgb(235, 235, 235));

			}
		}

		/// <summary>
		/// Loads this theme with the same 235 grey as the silver variant.
		/// </summary>
		private void Office2007Black_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2007Black, Color.FromArgb(235, 235, 235));
			}
		}

		/// <summary>
		/// Loads this theme with the same splitter color as the designer default.
		/// </summary>
		private void Office2007Blue_DataChanged(object sender, CommandDataEventArgs e)
		{
			if ((bool)e.Command.Data)
			{

				this.SetTheme(EmbeddedTheme.Office2007Blue, Color.FromArgb(213, 228, 242));

			}
		}

		/// <summary>
		/// Loads a theme, then reapplies the splitter color to the splitter and both title labels
		/// and shows the frame shadow again.
		/// </summary>
		private void SetTheme(EmbeddedTheme ribbonTheme, Color splitterColor)
		{
			Cursor saveCurrent = Cursor.Current;
			// The previous cursor is saved first so the finally block can restore it even if
			// loading the theme throws.
			Cursor.Current = Cursors.WaitCursor;
			try
			{
				Elegant.Ui.SkinManager.LoadEmbeddedTheme(ribbonTheme, Product.Ribbon);

				this.splitter1.BackColor = splitterColor;
				// Turning off theme backgrounds lets the explicit BackColor below show on the
				// labels.
				CommandEventsLabel.UseVisualThemeForBackground = false;
				CommandEventsLabel.BackColor = splitterColor;
				AllCommandsLabel.UseVisualThemeForBackground = false;
				AllCommandsLabel.BackColor = splitterColor;
				formShadow.ShowShadow();
			}
			finally
			{
				Cursor.Current = saveCurrent;
				// Repaints the whole form once, after the cursor is restored, whether or not the
				// theme loaded.
				Refresh();
			}
		}

		// Implemented Exit button 
		private void Exit_Executed(object sender, CommandExecutedEventArgs e)
		{
			// Closing runs OnClosing, which saves state before the base closing logic.
			Close();
		}

		/// <summary>
		/// The base call comes first so the form is on screen before the splash closes.
		/// </summary>
		protected override void OnShown(EventArgs e)
		{
			base.OnShown(e);
			if (_splashForm != null)
			{
				_splashForm.Close();
				_splashForm = null;
			}
		}

		//remove the first control added
		private void RemoveFirstControl_Executed(object sender, CommandExecutedEventArgs e)
		{
			// With nothing left in the group there is nothing to remove, so the command does
			// nothing.
			if (AddedControlsGroup.Controls.Count == 0)
			{
				return;
			}

			// Index 0 is the oldest remaining control, because AddDynamicControl always appends at
			// the end.
			Control control = (Control)AddedControlsGroup.Controls[0];
			// The control is removed from the group before it is disposed.
			AddedControlsGroup.Controls.Remove(control);

			//Control does not dispose Command, so we need to do it manually
			Command command = control.Command;

			//dispose control
			control.Dispose();

			//dispose command
			command.Dispose();
		}

		//remove the last control added
		private void RemoveLastControl_Executed(object sender, CommandExecutedEventArgs e)
		{
			//  if no dynamic controls, exit.
			if (AddedControlsGroup.Controls.Count == 0)
			{
				// Same empty-group guard as the remove-first handler.
				return;
			}

			// The last index holds the newest control; its Tag also sets the next number, so
			// removing it lets that number be used again.
			Control control = (Control)AddedControlsGroup.Controls[AddedControlsGroup.Controls.Count - 1];
			// Once removed, the next add derives its number from the control now last.
			AddedControlsGroup.Controls.Remove(control);

			//Control does not dispose Command, so we need to do it manually
			Command command = control.Command;

			//dispose control
			control.Dispose();

			//dispose command
			command.Dispose();
		}

		private void AddTextBox_Executed(object sender, CommandExecutedEventArgs e)
		{
			// Adds a numbered text box; the Normal state is the key for its generated images.
			this.AddDynamicControl<TextBox>("Text Box", TextBoxState.Normal);
		}

		private void AddCheckBox_Executed(object sender, CommandExecutedEventArgs e)
		{

			// Adds a numbered check box with generated images stored under its Normal state.
			this.AddDynamicControl<CheckBox>("Check Box", CheckBoxState.Normal);

		}

		private void AddToggleButton_Executed(object sender, CommandExecutedEventArgs e)
		{
			// Adds a numbered toggle button; this type is also created once at load.
			this.AddDynamicControl<ToggleButton>("Toggle Button", ToggleButtonState.Normal);
		}

		//add normal button with dynamic command to the AddedControlsGroup
		private void AddButton_Executed(object sender, CommandExecutedEventArgs e)
		{
			// Same path that MainForm_Load uses for the first initial control.
			this.AddDynamicControl<Button>("Button", ButtonState.Normal);
		}

		/// <summary>
		/// Draws a square-ish image showing number on a random light background with a grey border;
		/// the font is the largest point size from 24 down whose measured text fits inside the
		/// padding.
		/// </summary>
		private Image GenerateImageForDynamicControl(int number, Size imageSize)
		{
			// The caller takes ownership of the bitmap; it is handed to the control's image sets
			// or screen tip.
			Bitmap image = new Bitmap(imageSize.Width, imageSize.Height);
			string numberText = number.ToString();

			using (Graphics g = Graphics.FromImage(image))
			{
				//determine the font size so the text fits with the padding.
				int fontSize = ImageForDynamicControlMaximumFontSize;
				// Padding of 2 on every side gives a Padding.Size of 4 by 4, so a 16 by 16 image
				// leaves a 12 by 12 area for text.
				Size requiredSize = Size.Subtract(imageSize, _imageForDynamicControlPadding.Size);

				// NoWrap keeps a multi-digit number on one line, so the size check covers its full
				// width.
				StringFormat sf = new StringFormat(StringFormatFlags.NoWrap);
				sf.Alignment = StringAlignment.Center;

				SizeF textSizeF = new SizeF();
				// Shrinks one point per pass; for "12" at 16 by 16 it stops at the first size
				// whose ceiling-rounded width and height are both at most 12.
				for (; fontSize > 0; fontSize--)
				{
					using (Font font = new Font(ImageForDynamicControlTextFontFamily, fontSize))
					{
						// Measuring against imageSize rather than requiredSize lets the result
						// exceed the padded area, which the check below then rejects.
						textSizeF = g.MeasureString(numberText, font, imageSize, sf);
						if ((Math.Ceiling(textSizeF.Width) <= requiredSize.Width) && (Math.Ceiling(textSizeF.Height) <= requiredSize.Height))
						{
							break;
						}
					}
				}

				//generate random bright background color
				Color backgroundColor = Color.FromArgb(_random.Next(200, 255), _random.Next(200, 255), _random.Next(200, 255));

				using (Brush backgroundBrush = new SolidBrush(backgroundColor))
				{
					//fill with this background color
					g.FillRectangle(backgroundBrush, new Rectangle(new Point(), imageSize));
				}

				// A 2-pixel pen centered on the image edge, so only about half of its width falls
				// inside the bitmap.
				using (Pen borderPen = new Pen(_imageForDynamicControlBorderColor, ImageForDynamicControlBorderThickness))
				{
					//draw the border
					g.DrawRectangle(borderPen, new Rectangle(new Point(), imageSize));
				}

				//draw the text
				using (Font font = new Font(ImageForDynamicControlTextFontFamily, fontSize))
				{
					// The text is drawn with the same size the loop settled on, using a new font
					// instance.
					using (Brush textBrush = new SolidBrush(_imageForDynamicControlTextColor))
					{
						// Starts at the padding offset, for example (2, 2), with the padded size
						// as the bounds.
						Rectangle textBounds = new Rectangle(new Point(_imageForDynamicControlPadding.Left, _imageForDynamicControlPadding.Top), requiredSize);
						//center the text vertically in the declared rectangle.
						textBounds.Y += ((requiredSize.Height - Convert.ToInt32(Math.Floor(textSizeF.Height))) / 2);

						// Horizontal centering comes from the StringFormat alignment set above.
						g.DrawString(numberText, font, textBrush, textBounds, sf);
					}

				}
			}

			return image;
		}

		/// <summary>
		/// Creates a control of TControl, gives it a new Command, number-based text and name,
		/// generated images and a screen tip, and appends it to AddedControlsGroup; the next number
		/// is the last control's Tag plus one.
		/// </summary>
		private TControl AddDynamicControl<TControl>(string name, Enum stateForImage)
		where TControl : Control
		{
			try
			{
				// Command events raised while the control and command are being set up are kept
				// out of the log and highlights; the finally block clears the flag even if setup
				// throws.
				_skipCommandEventLogging = true;

				int number = 1;
				// Numbers follow the last control, not the count: with Tags 2 and 3 left after
				// removing 1, the next control gets 4; an empty group restarts at 1.
				if (AddedControlsGroup.Controls.Count > 0)
				{
					// Tag is unboxed as int, so every control in this group must have been created
					// here.
					number = (int)AddedControlsGroup.Controls[AddedControlsGroup.Controls.Count - 1].Tag + 1;
				}

				//dynamically create command for button and add it to the command manager
				Command command = new Command("Dynamic" + number);

				//dynamically create button
				Control buttonControl = (Control)Activator.CreateInstance(typeof(TControl));
				// For a button numbered 4 the text is "Dynamic Button 4" and the name below
				// becomes "DynamicButton4".
				string controlText = "Dynamic " + name + " " + number;
				buttonControl.Text = controlText;
				// Controls that carry a separate label get the same text there, so both places
				// show the number.
				ControlWithLabel controlWithLabel = buttonControl as ControlWithLabel;
				if (controlWithLabel != null)
				{
					controlWithLabel.LabelText = controlText;
				}
				buttonControl.Name = controlText.Replace(" ", "");
				// The command named "Dynamic" plus the number, for example "Dynamic4", is what the
				// event log shows for this control.
				buttonControl.Command = command;
				// Images are stored under the given state value, so each control type passes its
				// own Normal member.
				buttonControl.SmallImages.SetImage(stateForImage, this.GenerateImageForDynamicControl(number, new Size(16, 16)));
				buttonControl.LargeImages.SetImage(stateForImage, this.GenerateImageForDynamicControl(number, new Size(32, 32)));
				// The number kept here is read back by the next call to pick the following number.
				buttonControl.Tag = number;
				buttonControl.ScreenTip.Caption = buttonControl.Text;
				// A third, 40 by 40 image is generated for the screen tip, each with its own
				// random background.
				buttonControl.ScreenTip.Image = this.GenerateImageForDynamicControl(number, new Size(40, 40));
				buttonControl.ScreenTip.Text = "Dynamically added control.";
				// Appending keeps the group ordered oldest to newest, which the remove handlers
				// rely on.
				AddedControlsGroup.Controls.Add(buttonControl);

				return (TControl)buttonControl;
			}
			finally
			{
				_skipCommandEventLogging = false;
			}
		}

		/// <summary>
		/// Runs from base.OnLoad, after the back color swap in OnLoad.
		/// </summary>
		private void MainForm_Load(object sender, EventArgs e)
		{
			//set the data source of the AllCommandsGridControl to CommandManager.Commands
			AllCommandsGridControl.DataSource = CommandManager.Commands;

			//subscribe to CommandExecuted event on CommandManager
			CommandManager.CommandExecuted += CommandManager_CommandExecuted;

			//subscribe to CommandDataChanged event on CommandManager
			CommandManager.CommandDataChanged += CommandManager_CommandDataChanged;

			//add one initial button and one initial toggle button
			this.AddDynamicControl<Button>("Button", ButtonState.Normal);
			// The two initial controls get numbers 1 and 2; the logging flag keeps their setup out
			// of the event log.
			this.AddDynamicControl<ToggleButton>("Toggle Button", ToggleButtonState.Normal);
		}

		/// <summary>
		/// Adds one row to the log table; a null invoker gives an empty Invoker cell, otherwise
		/// "Name (TypeName)", for example "AddButtonButton (Button)".
		/// </summary>
		private void AddCommandEventRecord(DateTime timestamp, String commandName, String eventType, System.Windows.Forms.Control invoker)
		{
			String invokerString = String.Empty;
			if (invoker != null)
			{
				invokerString = String.Format("{0} ({1})", invoker.Name, invoker.GetType().Name);
			}
			// The events grid is bound to this table through DataMember "CommandEventsTable", so
			// the new row appears there.
			CommandEventsDataSet.CommandEventsTable.AddCommandEventsTableRow(timestamp, commandName, eventType, invokerString);
		}

		/// <summary>
		/// Logs a data change, scrolls the command's row into view and starts the blue blink for
		/// it.
		/// </summary>
		private void CommandManager_CommandDataChanged(object sender, CommandDataEventArgs e)
		{
			// Set while AddDynamicControl runs, so changes during control setup are neither logged
			// nor highlighted.
			if (_skipCommandEventLogging) { return; }

			this.AddCommandEventRecord(DateTime.Now, e.Command.Name, "Data Changed", e.Invoker);

			//do something when data has changed for the command, for example highlight the executed command
			AllCommandsGridControl.Invalidate();
			// Scrolls the all-commands grid so the highlighted row can be seen.
			AllCommandsGridControl.EnsureVisibleVerticallyByDataSourceItem(e.Command);
			_highlightingDataChangedCommand = e.Command;
			// If the timer is already running its count is not reset, so the new command inherits
			// the remaining blinks.
			_highlightingDataChangedCommandTimer.Start();
		}

		/// <summary>
		/// Logs an execution, then scrolls to the command's row and starts the red blink for it.
		/// </summary>
		private void CommandManager_CommandExecuted(object sender, CommandExecutedEventArgs e)
		{
			// IsDisposed is checked because the command manager's event can still fire once the
			// form is gone.
			if (_skipCommandEventLogging || IsDisposed) { return; }

			this.AddCommandEventRecord(DateTime.Now, e.Command.Name, "Executed", e.Invoker);

			// While disposing, the log row is still written but the grid and timer are left alone.
			if (Disposing) { return; }

			//do something when commmand is executed, for example highlight the executed command
			AllCommandsGridControl.EnsureVisibleVerticallyByDataSourceItem(e.Command);
			_highlightingExecutedCommand = e.Command;
			_highlightingExecutedCommandTimer.Start();
		}

		/// <summary>
		/// Only cells in the Name column show an Execute button, through textCellStyle2, so clicks
		/// on other columns are ignored.
		/// </summary>
		private void AllCommandsGridControl_CellButtonClick(object sender, CellButtonEventArgs e)
		{
			if (e.Button.Cell.Column == ManagerCommandNameColumn)
			{
				//user clicked on "Execute" button on the "Name" cell, execute this command
				((Command)((DataRow)e.Button.Cell.Row).Data).Execute();
			}
		}

		/// <summary>
		/// Each tick repaints the grid, then decrements the counter; once it reaches zero the timer
		/// stops, the counter resets and the highlight clears with a final repaint.
		/// </summary>
		private void HighlightingExecutedCommandTimer_Tick(object sender, EventArgs e)
		{
			if (_highlightingExecutedCommandRemainingBlinksCount == 0)
			{
				// Stopping and resetting here lets the next execution start a full blink sequence.
				_highlightingExecutedCommandTimer.Stop();
				_highlightingExecutedCommandRemainingBlinksCount = HighlightingExecutedCommandBlinksCount;
				_highlightingExecutedCommand = null;
				AllCommandsGridControl.Invalidate();
			}
			else
			{
				// The repaint runs after the decrement, so paints see 3, 2, 1 and 0, giving red on
				// 3 and 1.
				AllCommandsGridControl.Invalidate();
				_highlightingExecutedCommandRemainingBlinksCount--;
			}
		}

		/// <summary>
		/// Same countdown as the executed-command tick, driving the blue highlight.
		/// </summary>
		private void HighlightingDataChangedCommandTimer_Tick(object sender, EventArgs e)
		{
			if (_highlightingDataChangedCommandRemainingBlinksCount == 0)
			{
				_highlightingDataChangedCommandTimer.Stop();
				_highlightingDataChangedCommandRemainingBlinksCount = HighlightingDataChangedCommandBlinksCount;
				// Clearing the command before the last Invalidate makes that repaint show the row
				// in normal colors.
				_highlightingDataChangedCommand = null;
				AllCommandsGridControl.Invalidate();
			}
			else
			{
				AllCommandsGridControl.Invalidate();
				_highlightingDataChangedCommandRemainingBlinksCount--;
			}
		}

		/// <summary>
		/// Recolors the row of each command that is being highlighted; an odd counter gives the
		/// highlight colors and an even one gives SystemColors.Window.
		/// </summary>
		private void AllCommandsGridControl_ModifyCellStyle(object sender, ModifyCellStyleEventArgs e)
		{
			// Header rows have no command behind them and keep their style.
			if (e.Cell.Row is HeaderRow)
			{
				return;
			}

			DataRow commandRow = e.Cell.Row as DataRow;
			if (commandRow != null)
			{
				// Reference comparison against the row's data item, which is one of
				// CommandManager.Commands.
				if (_highlightingExecutedCommand == commandRow.Data)
				{
					e.Style.BackgroundColor = _highlightingExecutedCommandRemainingBlinksCount % 2 == 0 ? SystemColors.Window : _executedCommandHightlightBackgroundColor;
					// Only text styles have a text color; other cell styles change only their
					// background.
					TextCellStyle textStyle = e.Style as TextCellStyle;
					if (textStyle != null)
					{
						textStyle.TextColor = _highlightingExecutedCommandRemainingBlinksCount % 2 == 0 ? SystemColors.Window : _executedCommandHightlightTextColor;
					}
				}
				// Checked after the executed-command block, so its colors overwrite those when
				// both target one row.
				if (_highlightingDataChangedCommand == commandRow.Data)
				{
					e.Style.BackgroundColor = _highlightingDataChangedCommandRemainingBlinksCount % 2 == 0 ? SystemColors.Window : _dataChangedCommandHightlightBackgroundColor;
					TextCellStyle textStyle = e.Style as TextCellStyle;
					if (textStyle != null)
					{
						textStyle.TextColor = _highlightingDataChangedCommandRemainingBlinksCount % 2 == 0 ? SystemColors.Window : _dataChangedCommandHightlightTextColor;
					}
				}
			}
		}
		/// <summary>
		/// Keeps the commands panel at 40% of the form width: 1000 pixels give 400, 822 gives 328
		/// after truncation.
		/// </summary>
		private void MainForm_SizeChanged(object sender, EventArgs e)
		{
			AllCommandsPanel.Width = (int)(Width / 2.5);
		}

		/// <summary>
		/// Saves the ribbon state before the base class raises Closing.
		/// </summary>
		protected override void OnClosing(System.ComponentModel.CancelEventArgs e)
		{
			// Save the state of the ribbon to isolate stroage
			Elegant.Ui.PersistentStateManager.SaveToIsolatedStorageForDomain();
			base.OnClosing(e);
		}

		/// <summary>
		/// Disposes the designer container together with its components, then lets the base class
		/// dispose the controls.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}


		#endregion Event handlers Implemention_methods

		#region Windows Form Designer generated code

		/// <summary>
		/// Designer-built layout. Controls are added fill-first and ribbon-last, so docking places
		/// the ribbon on top, the commands panel on the left, then the splitter, and the event
		/// panel fills the rest. Buttons reach ApplicationCommands through CommandName strings, and
		/// the grid's CellButtonClick and ModifyCellStyle events are wired here.
		/// </summary>
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.expandCellButtonStyle1 = new Elegant.Ui.Grid.ExpandCellButtonStyle();
			this.ellipsisCellButtonStyle1 = new Elegant.Ui.Grid.EllipsisCellButtonStyle();
			this.dropDownCellButtonStyle1 = new Elegant.Ui.Grid.DropDownCellButtonStyle();
			this.checkBoxCellButtonStyle1 = new Elegant.Ui.Grid.CheckBoxCellButtonStyle();
			this.textCellButtonStyle1 = new Elegant.Ui.Grid.TextCellButtonStyle();
			this.sortArrowCellButtonStyle1 = new Elegant.Ui.Grid.SortArrowCellButtonStyle();
			this.textCellStyle4 = new Elegant.Ui.Grid.TextCellStyle();
			this.textCellStyle3 = new Elegant.Ui.Grid.TextCellStyle();
			this.CommandEventsDataSet = new CommandEventsDataSet();
			this.splitter1 = new System.Windows.Forms.Splitter();
			this.CommandEventsPanel = new Panel();
			this.CommandEventsGridControl = new Elegant.Ui.Grid.BoundGridControl();
			this.columnHeaderCellStyle3 = new Elegant.Ui.Grid.ColumnHeaderCellStyle();
			this.cellStyle3 = new Elegant.Ui.Grid.CellStyle();
			this.textCellStyle5 = new Elegant.Ui.Grid.TextCellStyle();
			this.comboBoxCellStyle3 = new Elegant.Ui.Grid.ComboBoxCellStyle();
			this.dateTimeCellStyle4 = new Elegant.Ui.Grid.DateTimeCellStyle();
			this.numericCellStyle3 = new Elegant.Ui.Grid.NumericCellStyle();
			this.groupRowCellStyle3 = new Elegant.Ui.Grid.GroupRowCellStyle();
			this.rowHeaderCellStyle3 = new Elegant.Ui.Grid.RowHeaderCellStyle();
			this.columnHeaderRowHeaderCellStyle3 = new Elegant.Ui.Grid.ColumnHeaderRowHeaderCellStyle();
			this.TimestampColumn = new Elegant.Ui.Grid.Column();
			this.dateTimeCellStyle2 = new Elegant.Ui.Grid.DateTimeCellStyle();
			this.CommandNameColumn = new Elegant.Ui.Grid.Column();
			this.EventTypeColumn = new Elegant.Ui.Grid.Column();
			this.InvokerColumn = new Elegant.Ui.Grid.Column();
			this.CommandEventsLabel = new Label();
			this.AllCommandsPanel = new Panel();
			this.AllCommandsGridControl = new Elegant.Ui.Grid.BoundGridControl();
			this.columnHeaderCellStyle1 = new Elegant.Ui.Grid.ColumnHeaderCellStyle();
			this.cellStyle1 = new Elegant.Ui.Grid.CellStyle();
			this.textCellStyle1 = new Elegant.Ui.Grid.TextCellStyle();
			this.comboBoxCellStyle1 = new Elegant.Ui.Grid.ComboBoxCellStyle();
			this.dateTimeCellStyle1 = new Elegant.Ui.Grid.DateTimeCellStyle();
			this.numericCellStyle1 = new Elegant.Ui.Grid.NumericCellStyle();
			this.groupRowCellStyle1 = new Elegant.Ui.Grid.GroupRowCellStyle();
			this.rowHeaderCellStyle1 = new Elegant.Ui.Grid.RowHeaderCellStyle();
			this.columnHeaderRowHeaderCellStyle1 = new Elegant.Ui.Grid.ColumnHeaderRowHeaderCellStyle();
			this.ManagerCommandNameColumn = new Elegant.Ui.Grid.Column();
			this.textCellStyle2 = new Elegant.Ui.Grid.TextCellStyle();
			this.ManagerCommandEnabledColumn = new Elegant.Ui.Grid.Column();
			this.ManagerCommandDataColumn = new Elegant.Ui.Grid.Column();
			this.textCellStyle6 = new Elegant.Ui.Grid.TextCellStyle();
			this.AllCommandsLabel = new Label();
			this.Ribbon = new Ribbon();
			this.applicationMenu1 = new ApplicationMenu(this.components);
			this.ThemeOfAppMenuDropDown = new DropDown();
			this.applicationMenuRightPanePopupMenu1 = new ApplicationMenuRightPanePopupMenu(this.components);
			this.Office2013AzureWhiteToggleButton = new ToggleButton();
			this.Office2013AzureLightGreyToggleButton = new ToggleButton();
			this.Office2013AzureDarkGreyToggleButton = new ToggleButton();
			this.Office2013GreenWhiteToggleButton = new ToggleButton();
			this.Office2013GreenLightGreyToggleButton = new ToggleButton();
			this.Office2013GreenDarkGreyToggleButton = new ToggleButton();
			this.Office2013OrangeWhiteToggleButton = new ToggleButton();
			this.Office2013OrangeLightGreyToggleButton = new ToggleButton();
			this.Office2013OrangeDarkGreyToggleButton = new ToggleButton();
			this.Office2013RedWhiteToggleButton = new ToggleButton();
			this.Office2013RedLightGreyToggleButton = new ToggleButton();
			this.Office2013RedDarkGreyToggleButton = new ToggleButton();
			this.Office2010BlueToggleButton = new ToggleButton();
			this.Office2010SilverToggleButton = new ToggleButton();
			this.Office2010BlackToggleButton = new ToggleButton();
			this.Office2010TPOfAppMenuToggleButton = new ToggleButton();
			this.Windows7OfAppMenuToggleButton = new ToggleButton();
			this.Office2007BlueOfAppMenuToggleButton = new ToggleButton();
			this.Office2007BlackOfAppMenuToggleButton = new ToggleButton();
			this.Office2007SilverOfAppMenuToggleButton = new ToggleButton();
			this.SystemOfAppMenuToggleButton = new ToggleButton();
			this.separator3 = new Separator();
			this.Item1Button = new Button();
			this.Item2Button = new Button();
			this.Item3Button = new Button();
			this.Item4Button = new Button();
			this.Item5Button = new Button();
			this.Item6Button = new Button();
			this.Item7Button = new Button();
			this.Item8Button = new Button();
			this.separator4 = new Separator();
			this.CloseOfAppMenuButton = new Button();
			this.HomeTabPage = new RibbonTabPage();
			this.AddControlsGroup = new RibbonGroup();
			this.AddButtonButton = new Button();
			this.AddToggleButtonButton = new Button();
			this.AddCheckBoxButton = new Button();
			this.AddTextBoxButton = new Button();
			this.AddComboBoxButton = new Button();
			this.AddNumericUpDownButton = new Button();
			this.RemoveControlsRibbonGroup = new RibbonGroup();
			this.RemoveFirstControlButton = new Button();
			this.RemoveLastControlButton = new Button();
			this.AddedControlsGroup = new RibbonGroup();
			this.formFrameSkinner = new FormFrameSkinner();
			this.Windows7ToggleButton = new ToggleButton();
			this.separator1 = new Separator();
			this.dateTimeCellStyle3 = new Elegant.Ui.Grid.DateTimeCellStyle();
			((System.ComponentModel.ISupportInitialize)(this.CommandEventsDataSet)).BeginInit();
			this.CommandEventsPanel.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.CommandEventsGridControl)).BeginInit();
			this.AllCommandsPanel.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.AllCommandsGridControl)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.Ribbon)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.applicationMenu1)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.applicationMenuRightPanePopupMenu1)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.HomeTabPage)).BeginInit();
			this.HomeTabPage.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.AddControlsGroup)).BeginInit();
			this.AddControlsGroup.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.RemoveControlsRibbonGroup)).BeginInit();
			this.RemoveControlsRibbonGroup.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.AddedControlsGroup)).BeginInit();
			this.SuspendLayout();
			// 
			// textCellStyle4
			// 
			this.textCellStyle4.AllowEdit = false;
			this.textCellStyle4.AlwaysShowRightButton = true;
			this.textCellStyle4.RightButtonText = "Execute";
			this.textCellStyle4.RightButtonType = typeof(Elegant.Ui.Grid.TextCellButton);
			// 
			// textCellStyle3
			// 
			this.textCellStyle3.AllowEdit = false;
			this.textCellStyle3.AlwaysShowRightButton = false;
			this.textCellStyle3.RightButtonText = "";
			this.textCellStyle3.RightButtonType = null;
			// 
			// CommandEventsDataSet
			// 
			this.CommandEventsDataSet.DataSetName = "CommandEventsDataSet";
			this.CommandEventsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
			// 
			// splitter1
			// 
			this.splitter1.BackColor = System.Drawing.Color.FromArgb(213, 228, 242);
			this.splitter1.Location = new System.Drawing.Point(329, 158);
			this.splitter1.Name = "splitter1";
			this.splitter1.Size = new System.Drawing.Size(3, 464);
			this.splitter1.TabIndex = 3;
			this.splitter1.TabStop = false;
			// 
			// CommandEventsPanel
			// 
			this.CommandEventsPanel.Controls.Add(this.CommandEventsGridControl);
			this.CommandEventsPanel.Controls.Add(this.CommandEventsLabel);
			this.CommandEventsPanel.Dock = System.Windows.Forms.DockStyle.Fill;
			this.CommandEventsPanel.Location = new System.Drawing.Point(332, 158);
			this.CommandEventsPanel.Name = "CommandEventsPanel";
			this.CommandEventsPanel.Size = new System.Drawing.Size(490, 464);
			this.CommandEventsPanel.TabIndex = 2;
			// 
			// CommandEventsGridControl
			// 
			this.CommandEventsGridControl.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.CommandEventsGridControl.CellStyles.AddRange(new Elegant.Ui.Grid.CellStyle[] {
				this.columnHeaderCellStyle3,
				this.cellStyle3,
				this.textCellStyle5,
				this.comboBoxCellStyle3,
				this.dateTimeCellStyle4,
				this.numericCellStyle3,
				this.groupRowCellStyle3,
				this.rowHeaderCellStyle3,
				this.columnHeaderRowHeaderCellStyle3});
			this.CommandEventsGridControl.Columns.AddRange(new Elegant.Ui.Grid.Column[] {
				this.TimestampColumn,
				this.CommandNameColumn,
				this.EventTypeColumn,
				this.InvokerColumn});
			this.CommandEventsGridControl.DataMember = "CommandEventsTable";
			this.CommandEventsGridControl.DataRowIndent = 0;
			this.CommandEventsGridControl.DataSource = this.CommandEventsDataSet;
			this.CommandEventsGridControl.Dock = System.Windows.Forms.DockStyle.Fill;
			this.CommandEventsGridControl.FullRowFocus = true;
			this.CommandEventsGridControl.GroupByBoxVisible = true;
			this.CommandEventsGridControl.HorizontalScrollBarEnabled = false;
			this.CommandEventsGridControl.HorizontalScrollBarVisible = false;
			this.CommandEventsGridControl.Id = "dad68b30-e1e9-475e-8e36-e0424d6f51ed";
			this.CommandEventsGridControl.Location = new System.Drawing.Point(0, 17);
			this.CommandEventsGridControl.Name = "CommandEventsGridControl";
			this.CommandEventsGridControl.Size = new System.Drawing.Size(490, 447);
			this.CommandEventsGridControl.TabIndex = 2;
			this.CommandEventsGridControl.VerticalScrollBarEnabled = false;
			this.CommandEventsGridControl.VerticalScrollBarVisible = false;
			// 
			// columnHeaderCellStyle3
			// 
			this.columnHeaderCellStyle3.MinimalHeight = 22;
			// 
			// cellStyle3
			// 
			this.cellStyle3.AllowEdit = false;
			// 
			// textCellStyle5
			// 
			this.textCellStyle5.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// dateTimeCellStyle4
			// 
			this.dateTimeCellStyle4.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// groupRowCellStyle3
			// 
			this.groupRowCellStyle3.MinimalHeight = 34;
			// 
			// TimestampColumn
			// 
			this.TimestampColumn.CellStyles.AddRange(new Elegant.Ui.Grid.CellStyle[] {
				this.dateTimeCellStyle2});
			this.TimestampColumn.CellType = typeof(Elegant.Ui.Grid.DateTimeCell);
			this.TimestampColumn.DataPropertyName = "Timestamp";
			this.TimestampColumn.FillWeight = 63.7999F;
			this.TimestampColumn.HeaderText = "Timestamp";
			this.TimestampColumn.MappingDisplayDataMember = null;
			this.TimestampColumn.MappingValueDataMember = null;
			this.TimestampColumn.Width = 79;
			// 
			// dateTimeCellStyle2
			// 
			this.dateTimeCellStyle2.Format = DateTimePickerFormat.LongTime;
			// 
			// CommandNameColumn
			// 
			this.CommandNameColumn.DataPropertyName = "CommandName";
			this.CommandNameColumn.FillWeight = 142.587F;
			this.CommandNameColumn.HeaderText = "Command Name";
			this.CommandNameColumn.MappingDisplayDataMember = null;
			this.CommandNameColumn.MappingValueDataMember = null;
			this.CommandNameColumn.Width = 165;
			// 
			// EventTypeColumn
			// 
			this.EventTypeColumn.DataPropertyName = "EventType";
			this.EventTypeColumn.FillWeight = 104.8623F;
			this.EventTypeColumn.HeaderText = "Event Type";
			this.EventTypeColumn.MappingDisplayDataMember = null;
			this.EventTypeColumn.MappingValueDataMember = null;
			this.EventTypeColumn.Width = 123;
			// 
			// InvokerColumn
			// 
			this.InvokerColumn.DataPropertyName = "Invoker";
			this.InvokerColumn.FillWeight = 104.8623F;
			this.InvokerColumn.HeaderText = "Invoker";
			this.InvokerColumn.MappingDisplayDataMember = null;
			this.InvokerColumn.MappingValueDataMember = null;
			this.InvokerColumn.Width = 123;
			// 
			// CommandEventsLabel
			// 
			this.CommandEventsLabel.Dock = System.Windows.Forms.DockStyle.Top;
			this.CommandEventsLabel.Location = new System.Drawing.Point(0, 0);
			this.CommandEventsLabel.Name = "CommandEventsLabel";
			this.CommandEventsLabel.Padding = new System.Windows.Forms.Padding(0, 2, 0, 2);
			this.CommandEventsLabel.Size = new System.Drawing.Size(490, 17);
			this.CommandEventsLabel.TabIndex = 1;
			this.CommandEventsLabel.Text = "Command Events";
			this.CommandEventsLabel.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// AllCommandsPanel
			// 
			this.AllCommandsPanel.Controls.Add(this.AllCommandsGridControl);
			this.AllCommandsPanel.Controls.Add(this.AllCommandsLabel);
			this.AllCommandsPanel.Dock = System.Windows.Forms.DockStyle.Left;
			this.AllCommandsPanel.Location = new System.Drawing.Point(0, 158);
			this.AllCommandsPanel.Name = "AllCommandsPanel";
			this.AllCommandsPanel.Size = new System.Drawing.Size(329, 464);
			this.AllCommandsPanel.TabIndex = 4;
			// 
			// AllCommandsGridControl
			// 
			this.AllCommandsGridControl.AllowRowSelection = false;
			this.AllCommandsGridControl.BorderStyle = System.Windows.Forms.BorderStyle.None;
			this.AllCommandsGridControl.CellButtonStyles.AddRange(new Elegant.Ui.Grid.CellButtonStyle[] {
				this.expandCellButtonStyle1,
				this.ellipsisCellButtonStyle1,
				this.dropDownCellButtonStyle1,
				this.checkBoxCellButtonStyle1,
				this.textCellButtonStyle1,
				this.sortArrowCellButtonStyle1});
			this.AllCommandsGridControl.CellStyles.AddRange(new Elegant.Ui.Grid.CellStyle[] {
				this.columnHeaderCellStyle1,
				this.cellStyle1,
				this.textCellStyle1,
				this.comboBoxCellStyle1,
				this.dateTimeCellStyle1,
				this.numericCellStyle1,
				this.groupRowCellStyle1,
				this.rowHeaderCellStyle1,
				this.columnHeaderRowHeaderCellStyle1});
			this.AllCommandsGridControl.Columns.AddRange(new Elegant.Ui.Grid.Column[] {
				this.ManagerCommandNameColumn,
				this.ManagerCommandEnabledColumn,
				this.ManagerCommandDataColumn});
			this.AllCommandsGridControl.DataMember = null;
			this.AllCommandsGridControl.DataRowIndent = 0;
			this.AllCommandsGridControl.Dock = System.Windows.Forms.DockStyle.Fill;
			this.AllCommandsGridControl.HorizontalScrollBarEnabled = true;
			this.AllCommandsGridControl.HorizontalScrollBarVisible = true;
			this.AllCommandsGridControl.Id = "e66922ee-53c6-477b-aeac-66c7fab98aff";
			this.AllCommandsGridControl.Location = new System.Drawing.Point(0, 17);
			this.AllCommandsGridControl.Name = "AllCommandsGridControl";
			this.AllCommandsGridControl.RowHeaderColumn.Visible = true;
			this.AllCommandsGridControl.RowHeaderColumn.Width = 23;
			this.AllCommandsGridControl.Size = new System.Drawing.Size(329, 447);
			this.AllCommandsGridControl.TabIndex = 1;
			this.AllCommandsGridControl.VerticalScrollBarEnabled = true;
			this.AllCommandsGridControl.VerticalScrollBarVisible = true;
			this.AllCommandsGridControl.CellButtonClick += new Elegant.Ui.Grid.CellButtonEventHandler(this.AllCommandsGridControl_CellButtonClick);
			this.AllCommandsGridControl.ModifyCellStyle += new Elegant.Ui.Grid.ModifyCellStyleEventHandler(this.AllCommandsGridControl_ModifyCellStyle);
			// 
			// columnHeaderCellStyle1
			// 
			this.columnHeaderCellStyle1.MinimalHeight = 22;
			// 
			// textCellStyle1
			// 
			this.textCellStyle1.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// groupRowCellStyle1
			// 
			this.groupRowCellStyle1.MinimalHeight = 34;
			// 
			// ManagerCommandNameColumn
			// 
			this.ManagerCommandNameColumn.CellStyles.AddRange(new Elegant.Ui.Grid.CellStyle[] {
				this.textCellStyle2});
			this.ManagerCommandNameColumn.DataPropertyName = "Name";
			this.ManagerCommandNameColumn.FillWeight = 164.5063F;
			this.ManagerCommandNameColumn.HeaderText = "Name";
			this.ManagerCommandNameColumn.MappingDisplayDataMember = null;
			this.ManagerCommandNameColumn.MappingValueDataMember = null;
			this.ManagerCommandNameColumn.Width = 155;
			// 
			// textCellStyle2
			// 
			this.textCellStyle2.AllowEdit = false;
			this.textCellStyle2.AlwaysShowRightButton = true;
			this.textCellStyle2.RightButtonText = "Execute";
			this.textCellStyle2.RightButtonType = typeof(Elegant.Ui.Grid.TextCellButton);
			// 
			// ManagerCommandEnabledColumn
			// 
			this.ManagerCommandEnabledColumn.CellType = typeof(Elegant.Ui.Grid.CheckBoxCell);
			this.ManagerCommandEnabledColumn.DataPropertyName = "Enabled";
			this.ManagerCommandEnabledColumn.FillWeight = 45.40902F;
			this.ManagerCommandEnabledColumn.HeaderText = "Enabled";
			this.ManagerCommandEnabledColumn.MappingDisplayDataMember = null;
			this.ManagerCommandEnabledColumn.MappingValueDataMember = null;
			this.ManagerCommandEnabledColumn.Width = 50;
			// 
			// ManagerCommandDataColumn
			// 
			this.ManagerCommandDataColumn.AllowSorting = false;
			this.ManagerCommandDataColumn.CellStyles.AddRange(new Elegant.Ui.Grid.CellStyle[] {
				this.textCellStyle6});
			this.ManagerCommandDataColumn.DataPropertyName = "Data";
			this.ManagerCommandDataColumn.FillWeight = 102.9319F;
			this.ManagerCommandDataColumn.HeaderText = "Data";
			this.ManagerCommandDataColumn.MappingDisplayDataMember = null;
			this.ManagerCommandDataColumn.MappingValueDataMember = null;
			this.ManagerCommandDataColumn.Width = 101;
			// 
			// textCellStyle6
			// 
			this.textCellStyle6.AllowEdit = false;
			// 
			// AllCommandsLabel
			// 
			this.AllCommandsLabel.Dock = System.Windows.Forms.DockStyle.Top;
			this.AllCommandsLabel.Location = new System.Drawing.Point(0, 0);
			this.AllCommandsLabel.Name = "AllCommandsLabel";
			this.AllCommandsLabel.Padding = new System.Windows.Forms.Padding(1, 2, 0, 2);
			this.AllCommandsLabel.Size = new System.Drawing.Size(329, 17);
			this.AllCommandsLabel.TabIndex = 0;
			this.AllCommandsLabel.Text = "All Commands";
			this.AllCommandsLabel.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Ribbon
			// 
			this.Ribbon.ApplicationButtonImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.E_ribbon_file_button_icon)});
			this.Ribbon.ApplicationButtonKeyTip = "F";
			this.Ribbon.ApplicationButtonPopup = this.applicationMenu1;
			this.Ribbon.ApplicationButtonStyle = RibbonApplicationButtonStyle.Office2007;
			this.Ribbon.CurrentTabPage = this.HomeTabPage;
			this.Ribbon.Dock = System.Windows.Forms.DockStyle.Top;
			this.Ribbon.Id = "bb15e642-8c0f-4d56-bd96-835e0a3df7ff";
			this.Ribbon.Location = new System.Drawing.Point(0, 0);
			this.Ribbon.Name = "Ribbon";
			this.Ribbon.QuickAccessToolbarControls.AddRange(new IControl[] {
				this.AddButtonButton,
				this.AddToggleButtonButton});
			this.Ribbon.QuickAccessToolbarPlacementMode = QuickAccessToolbarPlacementMode.BelowRibbon;
			this.Ribbon.Size = new System.Drawing.Size(822, 158);
			this.Ribbon.TabIndex = 0;
			this.Ribbon.TabPages.AddRange(new RibbonTabPage[] {
				this.HomeTabPage});
			this.Ribbon.Text = "ribbon1";
			// 
			// applicationMenu1
			// 
			this.applicationMenu1.ContentMinimumHeight = 0;
			this.applicationMenu1.ExitButtonCommandName = "Exit";
			this.applicationMenu1.ExitButtonImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.ExitWord_Small)});
			this.applicationMenu1.Items.AddRange(new System.Windows.Forms.Control[] {
				this.ThemeOfAppMenuDropDown,
				this.separator3,
				this.Item1Button,
				this.Item2Button,
				this.Item3Button,
				this.Item4Button,
				this.Item5Button,
				this.Item6Button,
				this.Item7Button,
				this.Item8Button,
				this.separator4,
				this.CloseOfAppMenuButton});
			this.applicationMenu1.KeepPopupsWithOffsetPlacementWithinPlacementArea = false;
			this.applicationMenu1.OptionsButtonImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Default", Properties.Resources.WordOptions_Small),
				new ControlImage("Normal", Properties.Resources.WordOptions_Small)});
			this.applicationMenu1.PlacementMode = PopupPlacementMode.Custom;
			this.applicationMenu1.Size = new System.Drawing.Size(100, 100);
			// 
			// ThemeOfAppMenuDropDown
			// 
			this.ThemeOfAppMenuDropDown.Id = "16d6adf9-cb98-4c0f-927b-d7a9d2079b8b";
			this.ThemeOfAppMenuDropDown.KeyTip = "T";
			this.ThemeOfAppMenuDropDown.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Themes_Large)});
			this.ThemeOfAppMenuDropDown.Location = new System.Drawing.Point(0, 0);
			this.ThemeOfAppMenuDropDown.Name = "ThemeOfAppMenuDropDown";
			this.ThemeOfAppMenuDropDown.Popup = this.applicationMenuRightPanePopupMenu1;
			this.ThemeOfAppMenuDropDown.Size = new System.Drawing.Size(137, 34);
			this.ThemeOfAppMenuDropDown.TabIndex = 3;
			this.ThemeOfAppMenuDropDown.Text = "Theme";
			this.ThemeOfAppMenuDropDown.TogglePopupByClickWhenOpen = false;
			// 
			// applicationMenuRightPanePopupMenu1
			// 
			this.applicationMenuRightPanePopupMenu1.Items.AddRange(new System.Windows.Forms.Control[] {
				this.Office2013AzureWhiteToggleButton,
				this.Office2013AzureLightGreyToggleButton,
				this.Office2013AzureDarkGreyToggleButton,
				this.Office2013GreenWhiteToggleButton,
				this.Office2013GreenLightGreyToggleButton,
				this.Office2013GreenDarkGreyToggleButton,
				this.Office2013OrangeWhiteToggleButton,
				this.Office2013OrangeLightGreyToggleButton,
				this.Office2013OrangeDarkGreyToggleButton,
				this.Office2013RedWhiteToggleButton,
				this.Office2013RedLightGreyToggleButton,
				this.Office2013RedDarkGreyToggleButton,
				this.Office2010BlueToggleButton,
				this.Office2010SilverToggleButton,
				this.Office2010BlackToggleButton,
				this.Office2010TPOfAppMenuToggleButton,
				this.Windows7OfAppMenuToggleButton,
				this.Office2007BlueOfAppMenuToggleButton,
				this.Office2007BlackOfAppMenuToggleButton,
				this.Office2007SilverOfAppMenuToggleButton,
				this.SystemOfAppMenuToggleButton});
			this.applicationMenuRightPanePopupMenu1.KeepPopupsWithOffsetPlacementWithinPlacementArea = false;
			this.applicationMenuRightPanePopupMenu1.PlacementMode = PopupPlacementMode.Right;
			this.applicationMenuRightPanePopupMenu1.Size = new System.Drawing.Size(100, 100);
			// 
			// Office2013AzureWhiteToggleButton
			// 
			this.Office2013AzureWhiteToggleButton.CommandName = "Office2013AzureWhite";
			this.Office2013AzureWhiteToggleButton.Id = "c85f10f6-e144-44bc-8e87-0a80d0cab6a0";
			this.Office2013AzureWhiteToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2013Azure32x32)});
			this.Office2013AzureWhiteToggleButton.Location = new System.Drawing.Point(2, 2);
			this.Office2013AzureWhiteToggleButton.Name = "Office2013AzureWhiteToggleButton";
			this.Office2013AzureWhiteToggleButton.RadioGroupName = "AppMenu";
			this.Office2013AzureWhiteToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2013AzureWhiteToggleButton.TabIndex = 10;
			this.Office2013AzureWhiteToggleButton.Text = "Office 2013 Azure White";
			// 
			// Office2013AzureLightGreyToggleButton
			// 
			this.Office2013AzureLightGreyToggleButton.CommandName = "Office2013AzureLightGrey";
			this.Office2013AzureLightGreyToggleButton.Id = "b0cfeae8-e151-4762-a886-7b84de1a2540";
			this.Office2013AzureLightGreyToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2013Azure32x32)});
			this.Office2013AzureLightGreyToggleButton.Location = new System.Drawing.Point(2, 40);
			this.Office2013AzureLightGreyToggleButton.Name = "Office2013AzureLightGreyToggleButton";
			this.Office2013AzureLightGreyToggleButton.RadioGroupName = "AppMenu";
			this.Office2013AzureLightGreyToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2013AzureLightGreyToggleButton.TabIndex = 12;
			this.Office2013AzureLightGreyToggleButton.Text = "Office2013 Azure LightGrey";
			// 
			// Office2013AzureDarkGreyToggleButton
			// 
			this.Office2013AzureDarkGreyToggleButton.CommandName = "Office2013AzureDarkGrey";
			this.Office2013AzureDarkGreyToggleButton.Id = "4b079ed8-739a-4ba6-9b33-3b89c1e4d8d5";
			this.Office2013AzureDarkGreyToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2013Azure32x32)});
			this.Office2013AzureDarkGreyToggleButton.Location = new System.Drawing.Point(2, 78);
			this.Office2013AzureDarkGreyToggleButton.Name = "Office2013AzureDarkGreyToggleButton";
			this.Office2013AzureDarkGreyToggleButton.RadioGroupName = "AppMenu";
			this.Office2013AzureDarkGreyToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2013AzureDarkGreyToggleButton.TabIndex = 13;
			this.Office2013AzureDarkGreyToggleButton.Text = "Office2013 Azure DarkGrey";
			// 
			// Office2013GreenWhiteToggleButton
			// 
			this.Office2013GreenWhiteToggleButton.CommandName = "Office2013GreenWhite";
			this.Office2013GreenWhiteToggleButton.Id = "026ee181-23fb-40aa-9f22-3c813a8e95d3";
			this.Office2013GreenWhiteToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2013Green32x32)});
			this.Office2013GreenWhiteToggleButton.Location = new System.Drawing.Point(2, 116);
			this.Office2013GreenWhiteToggleButton.Name = "Office2013GreenWhiteToggleButton";
			this.Office2013GreenWhiteToggleButton.RadioGroupName = "AppMenu";
			this.Office2013GreenWhiteToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2013GreenWhiteToggleButton.TabIndex = 14;
			this.Office2013GreenWhiteToggleButton.Text = "Office2013 Green White";
			// 
			// Office2013GreenLightGreyToggleButton
			// 
			this.Office2013GreenLightGreyToggleButton.CommandName = "Office2013GreenLightGrey";
			this.Office2013GreenLightGreyToggleButton.Id = "40ad34cc-5fac-4e55-9968-c5f182b6e764";
			this.Office2013GreenLightGreyToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2013Green32x32)});
			this.Office2013GreenLightGreyToggleButton.Location = new System.Drawing.Point(2, 154);
			this.Office2013GreenLightGreyToggleButton.Name = "Office2013GreenLightGreyToggleButton";
			this.Office2013GreenLightGreyToggleButton.RadioGroupName = "AppMenu";
			this.Office2013GreenLightGreyToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2013GreenLightGreyToggleButton.TabIndex = 15;
			this.Office2013GreenLightGreyToggleButton.Text = "Office2013 Green LightGrey";
			// 
			// Office2013GreenDarkGreyToggleButton
			// 
			this.Office2013GreenDarkGreyToggleButton.CommandName = "Office2013GreenDarkGrey";
			this.Office2013GreenDarkGreyToggleButton.Id = "b16aaa1d-0546-4e28-b8a3-7ae5c2a73a8a";
			this.Office2013GreenDarkGreyToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2013Green32x32)});
			this.Office2013GreenDarkGreyToggleButton.Location = new System.Drawing.Point(2, 192);
			this.Office2013GreenDarkGreyToggleButton.Name = "Office2013GreenDarkGreyToggleButton";
			this.Office2013GreenDarkGreyToggleButton.RadioGroupName = "AppMenu";
			this.Office2013GreenDarkGreyToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2013GreenDarkGreyToggleButton.TabIndex = 16;
			this.Office2013GreenDarkGreyToggleButton.Text = "Office2013 Green DarkGrey";
			// 
			// Office2013OrangeWhiteToggleButton
			// 
			this.Office2013OrangeWhiteToggleButton.CommandName = "Office2013OrangeWhite";
			this.Office2013OrangeWhiteToggleButton.Id = "99ccad52-0aeb-4618-baad-3bf83b7eefa8";
			this.Office2013OrangeWhiteToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2013Orange32x32)});
			this.Office2013OrangeWhiteToggleButton.Location = new System.Drawing.Point(2, 230);
			this.Office2013OrangeWhiteToggleButton.Name = "Office2013OrangeWhiteToggleButton";
			this.Office2013OrangeWhiteToggleButton.RadioGroupName = "AppMenu";
			this.Office2013OrangeWhiteToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2013OrangeWhiteToggleButton.TabIndex = 17;
			this.Office2013OrangeWhiteToggleButton.Text = "Office2013 Orange White";
			// 
			// Office2013OrangeLightGreyToggleButton
			// 
			this.Office2013OrangeLightGreyToggleButton.CommandName = "Office2013OrangeLightGrey";
			this.Office2013OrangeLightGreyToggleButton.Id = "559ef5f7-ef56-4d74-a110-5862ce51a992";
			this.Office2013OrangeLightGreyToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2013Orange32x32)});
			this.Office2013OrangeLightGreyToggleButton.Location = new System.Drawing.Point(2, 268);
			this.Office2013OrangeLightGreyToggleButton.Name = "Office2013OrangeLightGreyToggleButton";
			this.Office2013OrangeLightGreyToggleButton.RadioGroupName = "AppMenu";
			this.Office2013OrangeLightGreyToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2013OrangeLightGreyToggleButton.TabIndex = 18;
			this.Office2013OrangeLightGreyToggleButton.Text = "Office2013 Orange LightGrey";
			// 
			// Office2013OrangeDarkGreyToggleButton
			// 
			this.Office2013OrangeDarkGreyToggleButton.CommandName = "Office2013OrangeDarkGrey";
			this.Office2013OrangeDarkGreyToggleButton.Id = "7f3b6497-5c00-4ca3-8842-b2cbfb7731ed";
			this.Office2013OrangeDarkGreyToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2013Orange32x32)});
			this.Office2013OrangeDarkGreyToggleButton.Location = new System.Drawing.Point(2, 306);
			this.Office2013OrangeDarkGreyToggleButton.Name = "Office2013OrangeDarkGreyToggleButton";
			this.Office2013OrangeDarkGreyToggleButton.RadioGroupName = "AppMenu";
			this.Office2013OrangeDarkGreyToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2013OrangeDarkGreyToggleButton.TabIndex = 19;
			this.Office2013OrangeDarkGreyToggleButton.Text = "Office2013 Orange DarkGrey";
			// 
			// Office2013RedWhiteToggleButton
			// 
			this.Office2013RedWhiteToggleButton.CommandName = "Office2013RedWhite";
			this.Office2013RedWhiteToggleButton.Id = "6395b6c0-3f22-4837-8588-4d96cbff2341";
			this.Office2013RedWhiteToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2013Red32x32)});
			this.Office2013RedWhiteToggleButton.Location = new System.Drawing.Point(2, 344);
			this.Office2013RedWhiteToggleButton.Name = "Office2013RedWhiteToggleButton";
			this.Office2013RedWhiteToggleButton.RadioGroupName = "AppMenu";
			this.Office2013RedWhiteToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2013RedWhiteToggleButton.TabIndex = 22;
			this.Office2013RedWhiteToggleButton.Text = "Office2013 Red White";
			// 
			// Office2013RedLightGreyToggleButton
			// 
			this.Office2013RedLightGreyToggleButton.CommandName = "Office2013RedLightGrey";
			this.Office2013RedLightGreyToggleButton.Id = "92d7d466-4785-4f85-a6ca-a29246bfdd26";
			this.Office2013RedLightGreyToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2013Red32x32)});
			this.Office2013RedLightGreyToggleButton.Location = new System.Drawing.Point(2, 382);
			this.Office2013RedLightGreyToggleButton.Name = "Office2013RedLightGreyToggleButton";
			this.Office2013RedLightGreyToggleButton.RadioGroupName = "AppMenu";
			this.Office2013RedLightGreyToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2013RedLightGreyToggleButton.TabIndex = 21;
			this.Office2013RedLightGreyToggleButton.Text = "Office2013 Red LightGrey";
			// 
			// Office2013RedDarkGreyToggleButton
			// 
			this.Office2013RedDarkGreyToggleButton.CommandName = "Office2013RedDarkGrey";
			this.Office2013RedDarkGreyToggleButton.Id = "2f42b8f9-16e0-4af7-abb0-b36ce725b306";
			this.Office2013RedDarkGreyToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2013Red32x32)});
			this.Office2013RedDarkGreyToggleButton.Location = new System.Drawing.Point(2, 420);
			this.Office2013RedDarkGreyToggleButton.Name = "Office2013RedDarkGreyToggleButton";
			this.Office2013RedDarkGreyToggleButton.RadioGroupName = "AppMenu";
			this.Office2013RedDarkGreyToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2013RedDarkGreyToggleButton.TabIndex = 20;
			this.Office2013RedDarkGreyToggleButton.Text = "Office2013 Red DarkGrey";
			// 
			// Office2010BlueToggleButton
			// 
			this.Office2010BlueToggleButton.CommandName = "Office2010Blue";
			this.Office2010BlueToggleButton.Id = "c21c9aff-521d-4634-981c-f99f968de7db";
			this.Office2010BlueToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Blue32x32)});
			this.Office2010BlueToggleButton.Location = new System.Drawing.Point(2, 458);
			this.Office2010BlueToggleButton.Name = "Office2010BlueToggleButton";
			this.Office2010BlueToggleButton.Pressed = true;
			this.Office2010BlueToggleButton.RadioGroupName = "AppMenu";
			this.Office2010BlueToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2010BlueToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.OfficeMondo2010Blue)});
			this.Office2010BlueToggleButton.TabIndex = 0;
			this.Office2010BlueToggleButton.Text = "Office 2010 Blue";
			// 
			// Office2010SilverToggleButton
			// 
			this.Office2010SilverToggleButton.CommandName = "Office2010Silver";
			this.Office2010SilverToggleButton.Id = "ae999ce3-e7a8-45db-9787-118d328f8193";
			this.Office2010SilverToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Silver32x32)});
			this.Office2010SilverToggleButton.Location = new System.Drawing.Point(2, 496);
			this.Office2010SilverToggleButton.Name = "Office2010SilverToggleButton";
			this.Office2010SilverToggleButton.RadioGroupName = "AppMenu";
			this.Office2010SilverToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2010SilverToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.OfficeMondo2010Silver)});
			this.Office2010SilverToggleButton.TabIndex = 1;
			this.Office2010SilverToggleButton.Text = "Office 2010 Silver";
			// 
			// Office2010BlackToggleButton
			// 
			this.Office2010BlackToggleButton.CommandName = "Office2010Black";
			this.Office2010BlackToggleButton.Id = "c91b6891-0b51-40af-a65a-c511be55bdfc";
			this.Office2010BlackToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Black32x32)});
			this.Office2010BlackToggleButton.Location = new System.Drawing.Point(2, 534);
			this.Office2010BlackToggleButton.Name = "Office2010BlackToggleButton";
			this.Office2010BlackToggleButton.RadioGroupName = "AppMenu";
			this.Office2010BlackToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2010BlackToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.OfficeMondo2010Black)});
			this.Office2010BlackToggleButton.TabIndex = 2;
			this.Office2010BlackToggleButton.Text = "Office 2010  Black";
			// 
			// Office2010TPOfAppMenuToggleButton
			// 
			this.Office2010TPOfAppMenuToggleButton.CommandName = "Office2010TP";
			this.Office2010TPOfAppMenuToggleButton.Id = "55f4664f-776d-4d46-b977-644441ea70ae";
			this.Office2010TPOfAppMenuToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.office_2010_blue_32)});
			this.Office2010TPOfAppMenuToggleButton.Location = new System.Drawing.Point(2, 572);
			this.Office2010TPOfAppMenuToggleButton.Name = "Office2010TPOfAppMenuToggleButton";
			this.Office2010TPOfAppMenuToggleButton.RadioGroupName = "AppMenu";
			this.Office2010TPOfAppMenuToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2010TPOfAppMenuToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.office_2010_tp_16)});
			this.Office2010TPOfAppMenuToggleButton.TabIndex = 3;
			this.Office2010TPOfAppMenuToggleButton.Text = "Office 2010 TP";
			// 
			// Windows7OfAppMenuToggleButton
			// 
			this.Windows7OfAppMenuToggleButton.CommandName = "Windows7";
			this.Windows7OfAppMenuToggleButton.Id = "63a9dabe-b275-436c-a950-5d59af162103";
			this.Windows7OfAppMenuToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.system7_32)});
			this.Windows7OfAppMenuToggleButton.Location = new System.Drawing.Point(2, 610);
			this.Windows7OfAppMenuToggleButton.Name = "Windows7OfAppMenuToggleButton";
			this.Windows7OfAppMenuToggleButton.RadioGroupName = "AppMenu";
			this.Windows7OfAppMenuToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Windows7OfAppMenuToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.system7_16)});
			this.Windows7OfAppMenuToggleButton.TabIndex = 4;
			this.Windows7OfAppMenuToggleButton.Text = "Windows 7";
			// 
			// Office2007BlueOfAppMenuToggleButton
			// 
			this.Office2007BlueOfAppMenuToggleButton.CommandName = "Office2007Blue";
			this.Office2007BlueOfAppMenuToggleButton.Id = "05561785-e13a-448c-be7f-130f5d7d8d17";
			this.Office2007BlueOfAppMenuToggleButton.KeyTip = "B";
			this.Office2007BlueOfAppMenuToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2007BlueTheme)});
			this.Office2007BlueOfAppMenuToggleButton.Location = new System.Drawing.Point(2, 648);
			this.Office2007BlueOfAppMenuToggleButton.Name = "Office2007BlueOfAppMenuToggleButton";
			this.Office2007BlueOfAppMenuToggleButton.RadioGroupName = "AppMenu";
			this.Office2007BlueOfAppMenuToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2007BlueOfAppMenuToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.office_2007_blue_16)});
			this.Office2007BlueOfAppMenuToggleButton.TabIndex = 5;
			this.Office2007BlueOfAppMenuToggleButton.Text = "Office 2007 Blue";
			// 
			// Office2007BlackOfAppMenuToggleButton
			// 
			this.Office2007BlackOfAppMenuToggleButton.CommandName = "Office2007Black";
			this.Office2007BlackOfAppMenuToggleButton.Id = "f2d0600e-cc0d-4b4b-a589-073c4b09ada4";
			this.Office2007BlackOfAppMenuToggleButton.KeyTip = "K";
			this.Office2007BlackOfAppMenuToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2007GrayTheme)});
			this.Office2007BlackOfAppMenuToggleButton.Location = new System.Drawing.Point(2, 686);
			this.Office2007BlackOfAppMenuToggleButton.Name = "Office2007BlackOfAppMenuToggleButton";
			this.Office2007BlackOfAppMenuToggleButton.RadioGroupName = "AppMenu";
			this.Office2007BlackOfAppMenuToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2007BlackOfAppMenuToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.office_2007_black_16)});
			this.Office2007BlackOfAppMenuToggleButton.TabIndex = 6;
			this.Office2007BlackOfAppMenuToggleButton.Text = "Office 2007 Black";
			// 
			// Office2007SilverOfAppMenuToggleButton
			// 
			this.Office2007SilverOfAppMenuToggleButton.CommandName = "Office2007Silver";
			this.Office2007SilverOfAppMenuToggleButton.Id = "64ed4445-4fb7-48c0-886c-5ef436709b59";
			this.Office2007SilverOfAppMenuToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Office2007SilverTheme)});
			this.Office2007SilverOfAppMenuToggleButton.Location = new System.Drawing.Point(2, 724);
			this.Office2007SilverOfAppMenuToggleButton.Name = "Office2007SilverOfAppMenuToggleButton";
			this.Office2007SilverOfAppMenuToggleButton.RadioGroupName = "AppMenu";
			this.Office2007SilverOfAppMenuToggleButton.Size = new System.Drawing.Size(296, 38);
			this.Office2007SilverOfAppMenuToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.office_2007_silver_16)});
			this.Office2007SilverOfAppMenuToggleButton.TabIndex = 7;
			this.Office2007SilverOfAppMenuToggleButton.Text = "Office 2007 Silver";
			// 
			// SystemOfAppMenuToggleButton
			// 
			this.SystemOfAppMenuToggleButton.CommandName = "System";
			this.SystemOfAppMenuToggleButton.Id = "b9b5eefb-cd49-4d00-ac08-3ef862098175";
			this.SystemOfAppMenuToggleButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.SystemTheme)});
			this.SystemOfAppMenuToggleButton.Location = new System.Drawing.Point(2, 762);
			this.SystemOfAppMenuToggleButton.Name = "SystemOfAppMenuToggleButton";
			this.SystemOfAppMenuToggleButton.RadioGroupName = "AppMenu";
			this.SystemOfAppMenuToggleButton.Size = new System.Drawing.Size(296, 38);
			this.SystemOfAppMenuToggleButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.system_16)});
			this.SystemOfAppMenuToggleButton.TabIndex = 8;
			this.SystemOfAppMenuToggleButton.Text = "System";
			// 
			// separator3
			// 
			this.separator3.Id = "a8edc1ff-54d9-423a-9084-5d3c5956465b";
			this.separator3.Location = new System.Drawing.Point(0, 34);
			this.separator3.Name = "separator3";
			this.separator3.Orientation = SeparatorOrientation.Horizontal;
			this.separator3.Size = new System.Drawing.Size(137, 5);
			this.separator3.TabIndex = 4;
			this.separator3.Text = "separator3";
			// 
			// Item1Button
			// 
			this.Item1Button.Id = "ed6249ec-51ee-4fae-a82e-8af861695043";
			this.Item1Button.KeyTip = "1";
			this.Item1Button.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.New_Large)});
			this.Item1Button.Location = new System.Drawing.Point(0, 39);
			this.Item1Button.Name = "Item1Button";
			this.Item1Button.Size = new System.Drawing.Size(137, 38);
			this.Item1Button.TabIndex = 5;
			this.Item1Button.Text = "Item 1";
			// 
			// Item2Button
			// 
			this.Item2Button.Id = "52a6e24d-7bcd-497b-8fa1-0445877741e9";
			this.Item2Button.KeyTip = "2";
			this.Item2Button.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Open_Large)});
			this.Item2Button.Location = new System.Drawing.Point(0, 77);
			this.Item2Button.Name = "Item2Button";
			this.Item2Button.Size = new System.Drawing.Size(137, 38);
			this.Item2Button.TabIndex = 6;
			this.Item2Button.Text = "Item 2";
			// 
			// Item3Button
			// 
			this.Item3Button.Id = "0ed36ac9-769c-4dcb-a35d-774434abae6c";
			this.Item3Button.KeyTip = "3";
			this.Item3Button.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Save_Large)});
			this.Item3Button.Location = new System.Drawing.Point(0, 115);
			this.Item3Button.Name = "Item3Button";
			this.Item3Button.Size = new System.Drawing.Size(137, 38);
			this.Item3Button.TabIndex = 7;
			this.Item3Button.Text = "Item 3";
			// 
			// Item4Button
			// 
			this.Item4Button.Id = "d4e31ce4-10ea-4d6c-b174-b78897d17583";
			this.Item4Button.KeyTip = "4";
			this.Item4Button.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.SaveAs_Large)});
			this.Item4Button.Location = new System.Drawing.Point(0, 153);
			this.Item4Button.Name = "Item4Button";
			this.Item4Button.Size = new System.Drawing.Size(137, 38);
			this.Item4Button.TabIndex = 8;
			this.Item4Button.Text = "Item 4";
			// 
			// Item5Button
			// 
			this.Item5Button.Id = "4c379cd4-263e-4e48-b1e8-ff5e6cff6ad7";
			this.Item5Button.KeyTip = "5";
			this.Item5Button.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Print_Large)});
			this.Item5Button.Location = new System.Drawing.Point(0, 191);
			this.Item5Button.Name = "Item5Button";
			this.Item5Button.Size = new System.Drawing.Size(137, 38);
			this.Item5Button.TabIndex = 9;
			this.Item5Button.Text = "Item 5";
			// 
			// Item6Button
			// 
			this.Item6Button.Id = "fcaa6646-6227-4ad7-ad7d-f1b6c640b2fc";
			this.Item6Button.KeyTip = "6";
			this.Item6Button.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Prepare_Large)});
			this.Item6Button.Location = new System.Drawing.Point(0, 229);
			this.Item6Button.Name = "Item6Button";
			this.Item6Button.Size = new System.Drawing.Size(137, 38);
			this.Item6Button.TabIndex = 10;
			this.Item6Button.Text = "Item 6";
			// 
			// Item7Button
			// 
			this.Item7Button.Id = "46558cde-f7e9-4eb6-94ea-60792d35273c";
			this.Item7Button.KeyTip = "7";
			this.Item7Button.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Send_Large)});
			this.Item7Button.Location = new System.Drawing.Point(0, 267);
			this.Item7Button.Name = "Item7Button";
			this.Item7Button.Size = new System.Drawing.Size(137, 38);
			this.Item7Button.TabIndex = 11;
			this.Item7Button.Text = "Item 7";
			// 
			// Item8Button
			// 
			this.Item8Button.Id = "2b6a78a7-9116-4cd8-8328-ed9cafc4623c";
			this.Item8Button.KeyTip = "8";
			this.Item8Button.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Publish_Large)});
			this.Item8Button.Location = new System.Drawing.Point(0, 305);
			this.Item8Button.Name = "Item8Button";
			this.Item8Button.Size = new System.Drawing.Size(137, 38);
			this.Item8Button.TabIndex = 12;
			this.Item8Button.Text = "Item 8";
			// 
			// separator4
			// 
			this.separator4.Id = "e271f6e3-28f2-4a59-9b37-df50e2af5d7e";
			this.separator4.Location = new System.Drawing.Point(0, 343);
			this.separator4.Name = "separator4";
			this.separator4.Orientation = SeparatorOrientation.Horizontal;
			this.separator4.Size = new System.Drawing.Size(137, 5);
			this.separator4.TabIndex = 13;
			this.separator4.Text = "separator4";
			// 
			// CloseOfAppMenuButton
			// 
			this.CloseOfAppMenuButton.CommandName = "Exit";
			this.CloseOfAppMenuButton.Id = "acbc8df8-e3c4-46c7-82d2-53a5de64ce57";
			this.CloseOfAppMenuButton.KeyTip = "C";
			this.CloseOfAppMenuButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.Close_Large)});
			this.CloseOfAppMenuButton.Location = new System.Drawing.Point(0, 348);
			this.CloseOfAppMenuButton.Name = "CloseOfAppMenuButton";
			this.CloseOfAppMenuButton.Size = new System.Drawing.Size(137, 38);
			this.CloseOfAppMenuButton.TabIndex = 14;
			this.CloseOfAppMenuButton.Text = "Close";
			// 
			// HomeTabPage
			// 
			this.HomeTabPage.Controls.Add(this.AddControlsGroup);
			this.HomeTabPage.Controls.Add(this.RemoveControlsRibbonGroup);
			this.HomeTabPage.Controls.Add(this.AddedControlsGroup);
			this.HomeTabPage.Dock = System.Windows.Forms.DockStyle.Fill;
			this.HomeTabPage.KeyTip = "H";
			this.HomeTabPage.Location = new System.Drawing.Point(0, 0);
			this.HomeTabPage.Name = "HomeTabPage";
			this.HomeTabPage.Size = new System.Drawing.Size(822, 99);
			this.HomeTabPage.TabIndex = 0;
			this.HomeTabPage.Text = "Home";
			// 
			// AddControlsGroup
			// 
			this.AddControlsGroup.Controls.Add(this.AddButtonButton);
			this.AddControlsGroup.Controls.Add(this.AddToggleButtonButton);
			this.AddControlsGroup.Controls.Add(this.AddCheckBoxButton);
			this.AddControlsGroup.Controls.Add(this.AddTextBoxButton);
			this.AddControlsGroup.Controls.Add(this.AddComboBoxButton);
			this.AddControlsGroup.Controls.Add(this.AddNumericUpDownButton);
			this.AddControlsGroup.DialogLauncherButtonVisible = false;
			this.AddControlsGroup.KeyTip = "ZA";
			this.AddControlsGroup.Location = new System.Drawing.Point(1, 1);
			this.AddControlsGroup.Name = "AddControlsGroup";
			this.AddControlsGroup.Size = new System.Drawing.Size(286, 94);
			this.AddControlsGroup.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.addcontrolsgroup)});
			this.AddControlsGroup.TabIndex = 0;
			this.AddControlsGroup.Text = "Add Controls";
			// 
			// AddButtonButton
			// 
			this.AddButtonButton.CommandName = "AddButton";
			this.AddButtonButton.Id = "53f4851b-57ed-4a5c-96ca-62c54239ae47";
			this.AddButtonButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.AddButtonButton.KeyTip = "B";
			this.AddButtonButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.newbutton)});
			this.AddControlsGroup.SetLayoutGroupName(this.AddButtonButton, "Add1");
			this.AddButtonButton.Location = new System.Drawing.Point(4, 2);
			this.AddButtonButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.AddButtonButton.Name = "AddButtonButton";
			this.AddButtonButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.AddButtonButton.ScreenTip.Caption = "Add Button";
			this.AddButtonButton.ScreenTip.Text = "Adds a button to the Dynamic Controls group";
			this.AddControlsGroup.SetShortcutKeys(this.AddButtonButton, System.Windows.Forms.Keys.None);
			this.AddButtonButton.Size = new System.Drawing.Size(42, 72);
			this.AddButtonButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.newbutton_small)});
			this.AddButtonButton.TabIndex = 0;
			this.AddButtonButton.Text = "Button";
			// 
			// AddToggleButtonButton
			// 
			this.AddToggleButtonButton.CommandName = "AddToggleButton";
			this.AddToggleButtonButton.Id = "4408f96f-a417-4009-9f13-e8210490d17d";
			this.AddToggleButtonButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.AddToggleButtonButton.KeyTip = "TG";
			this.AddToggleButtonButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.newtogglebutton)});
			this.AddControlsGroup.SetLayoutGroupName(this.AddToggleButtonButton, "Add1");
			this.AddToggleButtonButton.Location = new System.Drawing.Point(48, 2);
			this.AddToggleButtonButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.AddToggleButtonButton.Name = "AddToggleButtonButton";
			this.AddToggleButtonButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.AddToggleButtonButton.ScreenTip.Caption = "Add Toggle Button";
			this.AddToggleButtonButton.ScreenTip.Text = "Adds a toggle button to the Dynamic Controls group";
			this.AddControlsGroup.SetShortcutKeys(this.AddToggleButtonButton, System.Windows.Forms.Keys.None);
			this.AddToggleButtonButton.Size = new System.Drawing.Size(42, 72);
			this.AddToggleButtonButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.newtogglebutton_small)});
			this.AddToggleButtonButton.TabIndex = 1;
			this.AddToggleButtonButton.Text = "Toggle Button";
			// 
			// AddCheckBoxButton
			// 
			this.AddCheckBoxButton.CommandName = "AddCheckBox";
			this.AddCheckBoxButton.Id = "62852736-1945-415a-ac3d-61a75d45cf02";
			this.AddCheckBoxButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.AddCheckBoxButton.KeyTip = "CK";
			this.AddCheckBoxButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.newcheckbox)});
			this.AddControlsGroup.SetLayoutGroupName(this.AddCheckBoxButton, "Add1");
			this.AddCheckBoxButton.Location = new System.Drawing.Point(92, 2);
			this.AddCheckBoxButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.AddCheckBoxButton.Name = "AddCheckBoxButton";
			this.AddCheckBoxButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.AddCheckBoxButton.ScreenTip.Caption = "Add Check Box";
			this.AddCheckBoxButton.ScreenTip.Text = "Adds a check box to the Dynamic Controls group";
			this.AddControlsGroup.SetShortcutKeys(this.AddCheckBoxButton, System.Windows.Forms.Keys.None);
			this.AddCheckBoxButton.Size = new System.Drawing.Size(42, 72);
			this.AddCheckBoxButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.newcheckbox_small)});
			this.AddCheckBoxButton.TabIndex = 2;
			this.AddCheckBoxButton.Text = "Check Box";
			// 
			// AddTextBoxButton
			// 
			this.AddTextBoxButton.CommandName = "AddTextBox";
			this.AddTextBoxButton.Id = "703a5820-5699-4cb4-b13e-da424783afba";
			this.AddTextBoxButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.AddTextBoxButton.KeyTip = "TX";
			this.AddTextBoxButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.newtextbox)});
			this.AddControlsGroup.SetLayoutGroupName(this.AddTextBoxButton, "Add2");
			this.AddTextBoxButton.Location = new System.Drawing.Point(136, 2);
			this.AddTextBoxButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.AddTextBoxButton.Name = "AddTextBoxButton";
			this.AddTextBoxButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.AddTextBoxButton.ScreenTip.Caption = "Add Text Box";
			this.AddTextBoxButton.ScreenTip.Text = "Adds a text box to the Dynamic Controls group";
			this.AddControlsGroup.SetShortcutKeys(this.AddTextBoxButton, System.Windows.Forms.Keys.None);
			this.AddTextBoxButton.Size = new System.Drawing.Size(42, 72);
			this.AddTextBoxButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.newtextbox_small)});
			this.AddTextBoxButton.TabIndex = 3;
			this.AddTextBoxButton.Text = "Text Box";
			// 
			// AddComboBoxButton
			// 
			this.AddComboBoxButton.CommandName = "AddComboBox";
			this.AddComboBoxButton.Id = "835591ea-36a3-4e20-a48a-43a616866271";
			this.AddComboBoxButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.AddComboBoxButton.KeyTip = "CB";
			this.AddComboBoxButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.NewComboBox)});
			this.AddControlsGroup.SetLayoutGroupName(this.AddComboBoxButton, "Add2");
			this.AddComboBoxButton.Location = new System.Drawing.Point(180, 2);
			this.AddComboBoxButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.AddComboBoxButton.Name = "AddComboBoxButton";
			this.AddComboBoxButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.AddComboBoxButton.ScreenTip.Caption = "Add Combo Box";
			this.AddComboBoxButton.ScreenTip.Text = "Adds a combo box to the Dynamic Controls group";
			this.AddControlsGroup.SetShortcutKeys(this.AddComboBoxButton, System.Windows.Forms.Keys.None);
			this.AddComboBoxButton.Size = new System.Drawing.Size(44, 72);
			this.AddComboBoxButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.NewComboBox_small)});
			this.AddComboBoxButton.TabIndex = 4;
			this.AddComboBoxButton.Text = "Combo Box";
			// 
			// AddNumericUpDownButton
			// 
			this.AddNumericUpDownButton.CommandName = "AddNumericUpDown";
			this.AddNumericUpDownButton.Id = "31094977-d092-4e16-926d-f1673bf8ac2f";
			this.AddNumericUpDownButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:SmallImageWithText";
			this.AddNumericUpDownButton.KeyTip = "N";
			this.AddNumericUpDownButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.NewNumericUpDown)});
			this.AddControlsGroup.SetLayoutGroupName(this.AddNumericUpDownButton, "Add2");
			this.AddNumericUpDownButton.Location = new System.Drawing.Point(226, 2);
			this.AddNumericUpDownButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.AddNumericUpDownButton.Name = "AddNumericUpDownButton";
			this.AddNumericUpDownButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.AddNumericUpDownButton.ScreenTip.Caption = "Add Numeric Up/Down";
			this.AddNumericUpDownButton.ScreenTip.Text = "Adds a numeric up/down to the Dynamic Controls group";
			this.AddControlsGroup.SetShortcutKeys(this.AddNumericUpDownButton, System.Windows.Forms.Keys.None);
			this.AddNumericUpDownButton.Size = new System.Drawing.Size(55, 72);
			this.AddNumericUpDownButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.NewNumericUpDown_small)});
			this.AddNumericUpDownButton.TabIndex = 5;
			this.AddNumericUpDownButton.Text = "Numeric Up/Down";
			// 
			// RemoveControlsRibbonGroup
			// 
			this.RemoveControlsRibbonGroup.Controls.Add(this.RemoveFirstControlButton);
			this.RemoveControlsRibbonGroup.Controls.Add(this.RemoveLastControlButton);
			this.RemoveControlsRibbonGroup.DialogLauncherButtonVisible = false;
			this.RemoveControlsRibbonGroup.KeyTip = "ZR";
			this.RemoveControlsRibbonGroup.Location = new System.Drawing.Point(287, 1);
			this.RemoveControlsRibbonGroup.Name = "RemoveControlsRibbonGroup";
			this.RemoveControlsRibbonGroup.Size = new System.Drawing.Size(111, 94);
			this.RemoveControlsRibbonGroup.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.removecontrolsgroup)});
			this.RemoveControlsRibbonGroup.TabIndex = 2;
			this.RemoveControlsRibbonGroup.Text = "Remove Controls";
			// 
			// RemoveFirstControlButton
			// 
			this.RemoveFirstControlButton.CommandName = "RemoveFirstControl";
			this.RemoveFirstControlButton.Id = "797cfc52-d785-4352-95b3-b5e68fe737f6";
			this.RemoveFirstControlButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.RemoveFirstControlButton.KeyTip = "RF";
			this.RemoveFirstControlButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.removefirst)});
			this.RemoveControlsRibbonGroup.SetLayoutGroupName(this.RemoveFirstControlButton, "Remove");
			this.RemoveFirstControlButton.Location = new System.Drawing.Point(7, 2);
			this.RemoveFirstControlButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.RemoveFirstControlButton.Name = "RemoveFirstControlButton";
			this.RemoveFirstControlButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.RemoveFirstControlButton.ScreenTip.Caption = "Remove First Dynamic Control";
			this.RemoveFirstControlButton.ScreenTip.Text = "Removes the first  control from the Dynamic Controls  group";
			this.RemoveControlsRibbonGroup.SetShortcutKeys(this.RemoveFirstControlButton, System.Windows.Forms.Keys.None);
			this.RemoveFirstControlButton.Size = new System.Drawing.Size(47, 72);
			this.RemoveFirstControlButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.removefirstsmall)});
			this.RemoveFirstControlButton.TabIndex = 1;
			this.RemoveFirstControlButton.Text = "Remove First";
			// 
			// RemoveLastControlButton
			// 
			this.RemoveLastControlButton.CommandName = "RemoveLastControl";
			this.RemoveLastControlButton.Id = "311b70ad-a45c-4858-a59a-6af74cab352e";
			this.RemoveLastControlButton.InformativenessMinimumLevel = "Elegant.Ui.RibbonGroupButtonInformativenessLevel:LargeImageWithText";
			this.RemoveLastControlButton.KeyTip = "RL";
			this.RemoveLastControlButton.LargeImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.removelast1)});
			this.RemoveControlsRibbonGroup.SetLayoutGroupName(this.RemoveLastControlButton, "Remove");
			this.RemoveLastControlButton.Location = new System.Drawing.Point(56, 2);
			this.RemoveLastControlButton.Margin = new System.Windows.Forms.Padding(1, 0, 1, 0);
			this.RemoveLastControlButton.Name = "RemoveLastControlButton";
			this.RemoveLastControlButton.Padding = new System.Windows.Forms.Padding(2, 4, 2, 2);
			this.RemoveLastControlButton.ScreenTip.Caption = "Remove Last Dynamic Control";
			this.RemoveLastControlButton.ScreenTip.Text = "Removes the last control from the Dynamic Controls group";
			this.RemoveControlsRibbonGroup.SetShortcutKeys(this.RemoveLastControlButton, System.Windows.Forms.Keys.None);
			this.RemoveLastControlButton.Size = new System.Drawing.Size(47, 72);
			this.RemoveLastControlButton.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.removelastsmall)});
			this.RemoveLastControlButton.TabIndex = 2;
			this.RemoveLastControlButton.Text = "Remove Last";
			// 
			// AddedControlsGroup
			// 
			this.AddedControlsGroup.DialogLauncherButtonVisible = false;
			this.AddedControlsGroup.KeyTip = "ZD";
			this.AddedControlsGroup.Location = new System.Drawing.Point(398, 1);
			this.AddedControlsGroup.Name = "AddedControlsGroup";
			this.AddedControlsGroup.Size = new System.Drawing.Size(115, 94);
			this.AddedControlsGroup.SmallImages.Images.AddRange(new ControlImage[] {
				new ControlImage("Normal", Properties.Resources.dynaliccontrolsgroup)});
			this.AddedControlsGroup.TabIndex = 3;
			this.AddedControlsGroup.Text = "Dynamic Controls";
			// 
			// formFrameSkinner
			// 
			this.formFrameSkinner.Form = this;
			// 
			// Windows7ToggleButton
			// 
			this.Windows7ToggleButton.Id = "3b9b751a-b997-4ce6-8e6e-51422bcaea1e";
			this.Windows7ToggleButton.Location = new System.Drawing.Point(2, 268);
			this.Windows7ToggleButton.Name = "Windows7ToggleButton";
			this.Windows7ToggleButton.RadioGroupName = "AppMenu";
			this.Windows7ToggleButton.Size = new System.Drawing.Size(296, 23);
			this.Windows7ToggleButton.TabIndex = 14;
			this.Windows7ToggleButton.Text = "Windows 7";
			// 
			// separator1
			// 
			this.separator1.BackColor = System.Drawing.SystemColors.Control;
			this.separator1.Id = "cb6ca4b9-c3be-4cc6-ab3a-b2972a433e49";
			this.separator1.Location = new System.Drawing.Point(2, 23);
			this.separator1.Name = "separator1";
			this.separator1.Orientation = SeparatorOrientation.Horizontal;
			this.separator1.Size = new System.Drawing.Size(138, 5);
			this.separator1.TabIndex = 4;
			this.separator1.Text = "separator1";
			// 
			// dateTimeCellStyle3
			// 
			this.dateTimeCellStyle3.Format = DateTimePickerFormat.LongTime;
			// 
			// MainForm
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(822, 622);
			this.Controls.Add(this.CommandEventsPanel);
			this.Controls.Add(this.splitter1);
			this.Controls.Add(this.AllCommandsPanel);
			this.Controls.Add(this.Ribbon);
			this.Name = "MainForm";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.Text = "Elegant UI Commands Sample";
			this.Load += new System.EventHandler(this.MainForm_Load);
			this.SizeChanged += new System.EventHandler(this.MainForm_SizeChanged);
			((System.ComponentModel.ISupportInitialize)(this.CommandEventsDataSet)).EndInit();
			this.CommandEventsPanel.ResumeLayout(false);
			this.CommandEventsPanel.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.CommandEventsGridControl)).EndInit();
			this.AllCommandsPanel.ResumeLayout(false);
			this.AllCommandsPanel.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.AllCommandsGridControl)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.Ribbon)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.applicationMenu1)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.applicationMenuRightPanePopupMenu1)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.HomeTabPage)).EndInit();
			this.HomeTabPage.ResumeLayout(false);
			this.HomeTabPage.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.AddControlsGroup)).EndInit();
			this.AddControlsGroup.ResumeLayout(false);
			this.AddControlsGroup.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.RemoveControlsRibbonGroup)).EndInit();
			this.RemoveControlsRibbonGroup.ResumeLayout(false);
			this.RemoveControlsRibbonGroup.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.AddedControlsGroup)).EndInit();
			this.ResumeLayout(false);
		}

		#endregion Windows Form Designer generated code

	}
}
