/*
 * Builds a demo panel around a grouped navigation bar. The bar is docked left, a property grid
 * bound to it sits in the middle under three behavior-mode toggle buttons, and an event log sits
 * on the right inside a second navigation bar. The designer layout creates six groups, and the
 * constructor then appends a seventh group of keyboard-key items whose small icons are drawn at
 * run time. Each toggle handler sets the bar's behavior mode and refreshes the grid. Each bar
 * event handler formats one line and passes it to the shared log routine, which appends it, keeps
 * the text near 100 lines and scrolls to the end.
 */
using System;
using System.Drawing;
using System.Collections.Generic;
using System.Windows.Forms;
using System.ComponentModel;

namespace Elegant.Ui.Samples.NavigationBarSample
{
	public class OverviewUserControl : UserControl
	{
		public OverviewUserControl()
		{
			// InitializeComponent must run first: it creates NavigationBar, EventLogTextBox,
			// EventsLogNavBar and NavbarPropertyGrid, which every following line uses.
			InitializeComponent();

			MainForm.SetFontForNavBar(NavigationBar);
			MainForm.SetMonospaceFont(EventLogTextBox);

			// Runs after the designer groups exist, so the keys group is appended behind the six
			// designer groups and shows last.
			AddKeysGroup();

			// this fixes a strange painting bug with the text box control
			EventLogTextBox.SetStyle(ControlStyles.SupportsTransparentBackColor, false);

			EventsLogNavBar.Visible = true;

			// Colors the grid once now; the ThemeChanged handler below repeats the same call on
			// each theme change, so both paths stay identical.
			MainForm.ColorizePropertyGrid(NavbarPropertyGrid);
			SkinManager.ThemeChanged += new Ui.ThemeChangedEventHandler(SkinManager_ThemeChanged);
		}

		private void SkinManager_ThemeChanged(object sender, Ui.ThemeChangedEventArgs e)
		{
			MainForm.ColorizePropertyGrid(NavbarPropertyGrid);
		}

		/// <summary>
		/// Returns a new 16x16 bitmap owned by the caller: white fill, a one-pixel black frame, and
		/// the key text centered in 8-point Courier New. The Graphics, brushes, pen and font used
		/// for drawing are disposed before returning. Callers pass single characters, for example
		/// "+" for the Plus item.
		/// </summary>
		private static Bitmap GenerateSmallKeyImage(string key)
		{
			Size iconSize = new Size(16, 16);

			Bitmap result = new Bitmap(iconSize.Width, iconSize.Height);
			using (Graphics g = Graphics.FromImage(result))
			{
				Rectangle rc = new Rectangle(new Point(0, 0), iconSize);
				using (SolidBrush brush = new SolidBrush(Color.White))
				{
					g.FillRectangle(brush, rc);
				}

				using (Pen pen = new Pen(Color.Black, 1.0f))
				{
					// The rectangle is shrunk by one because a 1-pixel pen's DrawRectangle covers
					// width+1 pixels; a 15x15 rectangle spans pixels 0 to 15, so the right and
					// bottom edges land inside the 16-pixel bitmap.
					g.DrawRectangle(pen, new Rectangle(new Point(0, 0), iconSize - new Size(1, 1)));
				}

				// Centers the text both horizontally and vertically in the full 16x16 rectangle,
				// so a single character sits in the middle of the frame.
				StringFormat sf = new StringFormat();
				sf.Alignment = StringAlignment.Center;
				sf.LineAlignment = StringAlignment.Center;
				using (SolidBrush brush = new SolidBrush(Color.Black))
				{
					using (Font font = new Font(@"Courier New", 8.0f))
					{
						g.DrawString(key, font, brush, rc, sf);
					}
				}
			}

			return result;
		}

		/// <summary>
		/// Nests BeginInit/EndInit for the bar and the new container. The finally blocks make sure
		/// both EndInit calls run even if building an item throws; the container's finally runs
		/// before the bar's.
		/// </summary>
		private void AddKeysGroup()
		{
			NavigationBar.BeginInit();
			try
			{
				NavigationBarGroup group = new NavigationBarGroup();
				group.Title = "Keyboard Keys";
				group.ToolTip = "Keyboard Keys";
				group.LargeImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.KeysGroup;
				// The group header's small icon is drawn as the "E" key rather than loaded from
				// resources.
				group.SmallImage = GenerateSmallKeyImage("E");

				NavigationBarGroupItemsContainer container = new NavigationBarGroupItemsContainer();
				container.BeginInit();
				try
				{
					// The container opts out of the bar's appearance settings so that its own
					// ItemDisplayMode below applies. The designer uses the same pattern for the
					// NES container.
					container.UseParentAppearanceSettings = false;
					container.ItemDisplayMode = GroupedNavigationBarItemDisplayMode.Large;

					group.ContentControl = container;

					// 39 items in keyboard-row order: ten digits, three operator keys, then letter
					// rows of 10, 9 and 7. Each item gets its text, a generated small icon and a
					// large resource bitmap. Operator items use word text ("Plus") with a symbol
					// icon ("+").
					NavigationBarItem[] items = new NavigationBarItem[]
                    {
                        new NavigationBarItem("1", GenerateSmallKeyImage("1"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_1),
                        new NavigationBarItem("2", GenerateSmallKeyImage("2"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_2),
                        new NavigationBarItem("3", GenerateSmallKeyImage("3"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_3),
                        new NavigationBarItem("4", GenerateSmallKeyImage("4"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_4),
                        new NavigationBarItem("5", GenerateSmallKeyImage("5"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_5),
                        new NavigationBarItem("6", GenerateSmallKeyImage("6"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_6),
                        new NavigationBarItem("7", GenerateSmallKeyImage("7"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_7),
                        new NavigationBarItem("8", GenerateSmallKeyImage("8"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_8),
                        new NavigationBarItem("9", GenerateSmallKeyImage("9"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_9),
                        new NavigationBarItem("0", GenerateSmallKeyImage("0"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_0),
                        new NavigationBarItem("Plus", GenerateSmallKeyImage("+"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_Plus),
                        new NavigationBarItem("Minus", GenerateSmallKeyImage("-"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_Minus),
                        new NavigationBarItem("Asterisk", GenerateSmallKeyImage("*"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_Asterisk),
                        new NavigationBarItem("Q", GenerateSmallKeyImage("Q"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_Q),
                        new NavigationBarItem("W", GenerateSmallKeyImage("W"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_W),
                        new NavigationBarItem("E", GenerateSmallKeyImage("E"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_E),
                        new NavigationBarItem("R", GenerateSmallKeyImage("R"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_R),
                        new NavigationBarItem("T", GenerateSmallKeyImage("T"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_T),
                        new NavigationBarItem("Y", GenerateSmallKeyImage("Y"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_Y),
                        new NavigationBarItem("U", GenerateSmallKeyImage("U"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_U),
                        new NavigationBarItem("I", GenerateSmallKeyImage("I"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_I),
                        new NavigationBarItem("O", GenerateSmallKeyImage("O"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_O),
                        new NavigationBarItem("P", GenerateSmallKeyImage("P"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_P),
                        new NavigationBarItem("A", GenerateSmallKeyImage("A"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_A),
                        new NavigationBarItem("S", GenerateSmallKeyImage("S"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_S),
                        new NavigationBarItem("D", GenerateSmallKeyImage("D"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_D),
                        new NavigationBarItem("F", GenerateSmallKeyImage("F"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_F),
                        new NavigationBarItem("G", GenerateSmallKeyImage("G"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_G),
                        new NavigationBarItem("H", GenerateSmallKeyImage("H"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_H),
                        new NavigationBarItem("J", GenerateSmallKeyImage("J"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_J),
                        new NavigationBarItem("K", GenerateSmallKeyImage("K"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_K),
                        new NavigationBarItem("L", GenerateSmallKeyImage("L"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_L),
                        new NavigationBarItem("Z", GenerateSmallKeyImage("Z"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_Z),
                        new NavigationBarItem("X", GenerateSmallKeyImage("X"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_X),
                        new NavigationBarItem("C", GenerateSmallKeyImage("C"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_C),
                        new NavigationBarItem("V", GenerateSmallKeyImage("V"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_V),
                        new NavigationBarItem("B", GenerateSmallKeyImage("B"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_B),
                        new NavigationBarItem("N", GenerateSmallKeyImage("N"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_N),
                        new NavigationBarItem("M", GenerateSmallKeyImage("M"), global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Kbd_M)
                    };

					container.Items.AddRange(items);

					// The group is added while both the bar and the container are still inside
					// their init blocks.
					NavigationBar.Groups.Add(group);
				}
				finally
				{
					container.EndInit();
				}
			}
			finally
			{
				NavigationBar.EndInit();
			}
		}

		/// <summary>
		/// The three toggle buttons share RadioGroupName "BehaviorMode". The handler acts only when
		/// its own button becomes pressed, so the released button's PressedChanged does nothing.
		/// Refresh makes the grid, whose SelectedObject is NavigationBar, show the new BehaviorMode
		/// value.
		/// </summary>
		private void NormalBehaviorToggleButton_PressedChanged(object sender, EventArgs e)
		{
			if (NormalBehaviorToggleButton.Pressed)
			{
				NavigationBar.BehaviorMode = GroupedNavigationBarBehaviorMode.Normal;
				NavbarPropertyGrid.Refresh();
			}
		}

		/// <summary>
		/// Same pattern as the Normal handler, selecting Accordion mode.
		/// </summary>
		private void AccordionBehaviorToggleButton_PressedChanged(object sender, EventArgs e)
		{
			if (AccordionBehaviorToggleButton.Pressed)
			{
				NavigationBar.BehaviorMode = GroupedNavigationBarBehaviorMode.Accordion;
				NavbarPropertyGrid.Refresh();
			}
		}

		/// <summary>
		/// Same pattern again, selecting Outlook mode.
		/// </summary>
		private void OutlookBehaviorToggleButton_PressedChanged(object sender, EventArgs e)
		{
			if (OutlookBehaviorToggleButton.Pressed)
			{
				NavigationBar.BehaviorMode = GroupedNavigationBarBehaviorMode.Outlook;
				NavbarPropertyGrid.Refresh();
			}
		}

		private int _eventsCounter;
		/// <summary>
		/// Appends one line to the log and trims the oldest line when the text reaches 100 counted
		/// lines. Every bar event handler below funnels through here. The whole Text is rebuilt and
		/// reassigned on each call.
		/// </summary>
		private void AddEventsLogMessage(string message)
		{
			_eventsCounter++;
			string newText = EventLogTextBox.Text + message + Environment.NewLine;
			// If the text starts with a newline, firstIndex is 0 and the trimming block is skipped
			// entirely.
			int firstIndex = newText.IndexOf(Environment.NewLine);
			if (firstIndex > 0)
			{
				int count = 0;
				int idx = firstIndex + Environment.NewLine.Length;

				// Counts lines. The first count covers the text up to the first newline. Each
				// later pass looks for the next newline starting just past the previous match. The
				// loop ends when IndexOf returns -1 or the search start reaches the last
				// character. Example with lines "ab", "cd", "ef": firstIndex=2, idx=4, count=1;
				// then a newline is found at 6, count=2; then at 10, count=3; newIdx=12 is at
				// least 11, so the loop stops with 3.
				while (idx > 0)
				{
					count++;
					int newIdx = idx + Environment.NewLine.Length;
					if (newIdx >= newText.Length - 1)
						break;

					idx = newText.IndexOf(Environment.NewLine, newIdx);
				}

				// Only the first line, including its newline, is removed. For messages like the
				// ones logged here, the box settles at 99 lines: each append brings it to 100 and
				// the oldest line is dropped.
				if (count == 100)
				{
					newText = newText.Remove(0, firstIndex + Environment.NewLine.Length);
				}
			}

			// After replacing the text, the caret moves to the end and ScrollToCaret keeps the
			// newest line visible.
			EventLogTextBox.Text = newText;
			EventLogTextBox.Select(EventLogTextBox.TextLength, 0);
			EventLogTextBox.ScrollToCaret();
		}

		/// <summary>
		/// The enum value is concatenated, so its name appears in the log.
		/// </summary>
		private void NavigationBar_BehaviorChanged(object sender, EventArgs e)
		{
			AddEventsLogMessage("BehaviorModeChanged, New Value: " + NavigationBar.BehaviorMode);
		}

		private void NavigationBar_ExpandedGroupChanged(object sender, PropertyChangedEventArgs<NavigationBarGroup> e)
		{
			AddEventsLogMessage(string.Format("ExpandedGroupChanged, New Value: {0}", (NavigationBar.ExpandedGroup != null) ? NavigationBar.ExpandedGroup.Title : "<none>"));
		}

		/// <summary>
		/// Logs the group from the event arguments together with its Expanded flag after the
		/// change.
		/// </summary>
		private void NavigationBar_GroupExpansionChanged(object sender, Ui.NavigationBarGroupEventArgs e)
		{
			AddEventsLogMessage(string.Format("GroupExpansionChanged, Group:{0}, New Value: {1}", e.Group.Title, e.Group.Expanded));
		}

		private void NavigationBar_GroupVisibilityChanged(object sender, Ui.NavigationBarGroupEventArgs e)
		{
			AddEventsLogMessage(string.Format("GroupVisibilityChanged, Group:{0}, New Value: {1}", e.Group.Title, e.Group.Visible));
		}

		/// <summary>
		/// Wired to ItemClick in the designer; logs the clicked item's text.
		/// </summary>
		private void NavigationBar_ItemClick(object sender, Ui.GroupedNavigationBarItemEventArgs e)
		{
			AddEventsLogMessage(string.Format("ItemClick, Item:{0}", e.Item.Text));
		}

		private void NavigationBar_MinimizedChanged(object sender, EventArgs e)
		{
			AddEventsLogMessage(string.Format("MinimizedChanged, New Value:{0}", NavigationBar.Minimized));
		}

		private void NavigationBar_SelectedItemChanged(object sender, PropertyChangedEventArgs<NavigationBarItem> e)
		{
			AddEventsLogMessage(string.Format("SelectedItemChanged, New Value: {0}", (NavigationBar.SelectedItem != null) ? NavigationBar.SelectedItem.Text : "<none>"));
		}

		private void NavigationBar_ItemSelectionChanged(object sender, Ui.GroupedNavigationBarItemEventArgs e)
		{
			// Logs the item whose selection flipped and its Selected value after the change.
			AddEventsLogMessage(string.Format("ItemSelectionChanged, Item: {0}, New Value: {1}", e.Item.Text, e.Item.Selected));
		}

		private void NavigationBar_VisibleOutlookGroupHeadersCountChanged(object sender, EventArgs e)
		{
			// The designer starts this count at 4 for NavigationBar.
			AddEventsLogMessage(string.Format("VisibleOutlookGroupHeadersCountChanged, New Value: {0}", NavigationBar.VisibleOutlookGroupHeadersCount));
		}

		#region Component Designer generated code

		/// <summary>
		/// Required designer variable.
		/// </summary>
		private IContainer components = null;

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		/// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
		protected override void Dispose(bool disposing)
		{
			// The components container, which owns TreeViewImageList, is disposed only on an
			// explicit Dispose (disposing true). Child controls are handled by base.Dispose
			// through the Controls collection.
			if (disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		#region PropertiesPanel

		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(OverviewUserControl));
            this.PropertiesPanel = new System.Windows.Forms.Panel();
            this.NavbarPropertyGrid = new System.Windows.Forms.PropertyGrid();
            this.NavigationBar = new Elegant.Ui.GroupedNavigationBar();
            this.MonthsGroup = new Elegant.Ui.NavigationBarGroup();
            this.MonthsItemsContainer = new Elegant.Ui.NavigationBarGroupItemsContainer();
            this.M1Item = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem2 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem3 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem4 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem5 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem6 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem7 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem8 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem9 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem10 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem11 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem12 = new Elegant.Ui.NavigationBarItem();
            this.HomerBarGroup = new Elegant.Ui.NavigationBarGroup();
            this.navigationBarGroupItemsContainer3 = new Elegant.Ui.NavigationBarGroupItemsContainer();
            this.OdysseyItem1 = new Elegant.Ui.NavigationBarItem();
            this.OdysseyItem2 = new Elegant.Ui.NavigationBarItem();
            this.OdysseyItem3 = new Elegant.Ui.NavigationBarItem();
            this.OdysseyItem4 = new Elegant.Ui.NavigationBarItem();
            this.OdysseyItem5 = new Elegant.Ui.NavigationBarItem();
            this.PictureBoxGroup = new Elegant.Ui.NavigationBarGroup();
            this.PictureBox = new Elegant.Ui.PictureBox();
            this.DataInputUserControlGroup = new Elegant.Ui.NavigationBarGroup();
            this.DataEntryUserControl = new Elegant.Ui.Samples.NavigationBarSample.DataEntryUserControl();
            this.HDDsGroup = new Elegant.Ui.NavigationBarGroup();
            this.navigationBarGroupItemsContainer2 = new Elegant.Ui.NavigationBarGroupItemsContainer();
            this.navigationBarItem20 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem21 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem22 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem23 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem24 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem25 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem26 = new Elegant.Ui.NavigationBarItem();
            this.NESThemeBarGroup = new Elegant.Ui.NavigationBarGroup();
            this.navigationBarGroupItemsContainer1 = new Elegant.Ui.NavigationBarGroupItemsContainer();
            this.navigationBarItem1 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem13 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem14 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem15 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem16 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem17 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem18 = new Elegant.Ui.NavigationBarItem();
            this.navigationBarItem19 = new Elegant.Ui.NavigationBarItem();
            this.centeringHorizontalStackPanel1 = new CenteringHorizontalStackPanel();
            this.NormalBehaviorToggleButton = new Elegant.Ui.ToggleButton();
            this.AccordionBehaviorToggleButton = new Elegant.Ui.ToggleButton();
            this.OutlookBehaviorToggleButton = new Elegant.Ui.ToggleButton();
            this.TreeViewImageList = new System.Windows.Forms.ImageList(this.components);
            this.splitter1 = new System.Windows.Forms.Splitter();
            this.EventsLogNavBar = new Elegant.Ui.GroupedNavigationBar();
            this.LogTextboxNavigationBarGroup = new Elegant.Ui.NavigationBarGroup();
            this.EventLogTextBox = new Elegant.Ui.TextBox();
            this.PropertiesPanel.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.NavigationBar)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.MonthsItemsContainer)).BeginInit();
            this.MonthsItemsContainer.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.navigationBarGroupItemsContainer3)).BeginInit();
            this.navigationBarGroupItemsContainer3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.navigationBarGroupItemsContainer2)).BeginInit();
            this.navigationBarGroupItemsContainer2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.navigationBarGroupItemsContainer1)).BeginInit();
            this.navigationBarGroupItemsContainer1.SuspendLayout();
            this.centeringHorizontalStackPanel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.EventsLogNavBar)).BeginInit();
            this.EventsLogNavBar.SuspendLayout();
            this.SuspendLayout();
            // 
            // PropertiesPanel
            // 
            this.PropertiesPanel.Controls.Add(this.NavbarPropertyGrid);
            this.PropertiesPanel.Controls.Add(this.centeringHorizontalStackPanel1);
            this.PropertiesPanel.Dock = System.Windows.Forms.DockStyle.Fill;
            this.PropertiesPanel.Location = new System.Drawing.Point(309, 0);
            this.PropertiesPanel.Name = "PropertiesPanel";
            this.PropertiesPanel.Size = new System.Drawing.Size(457, 767);
            this.PropertiesPanel.TabIndex = 1;
            // 
            // NavbarPropertyGrid
            // 
            this.NavbarPropertyGrid.Dock = System.Windows.Forms.DockStyle.Fill;
            this.NavbarPropertyGrid.Location = new System.Drawing.Point(0, 31);
            this.NavbarPropertyGrid.Name = "NavbarPropertyGrid";
            this.NavbarPropertyGrid.SelectedObject = this.NavigationBar;
            this.NavbarPropertyGrid.Size = new System.Drawing.Size(457, 736);
            this.NavbarPropertyGrid.TabIndex = 1;
            this.NavbarPropertyGrid.ToolbarVisible = false;
            // 
            // NavigationBar
            // 
            this.NavigationBar.BackgroundImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.SpaceItemSelected;
            this.NavigationBar.Dock = System.Windows.Forms.DockStyle.Left;
            this.NavigationBar.GroupHeaderImageMode = Elegant.Ui.GroupedNavigationBarGroupHeaderImageMode.Small;
            this.NavigationBar.Groups.AddRange(new Elegant.Ui.NavigationBarGroup[] {
            this.MonthsGroup,
            this.HomerBarGroup,
            this.PictureBoxGroup,
            this.DataInputUserControlGroup,
            this.HDDsGroup,
            this.NESThemeBarGroup});
            this.NavigationBar.Id = "a7e55229-a2c5-4d2f-abe3-b168df5628af";
            this.NavigationBar.ItemDisplayMode = Elegant.Ui.GroupedNavigationBarItemDisplayMode.Large;
            this.NavigationBar.Location = new System.Drawing.Point(0, 0);
            this.NavigationBar.MinimizeButtonVisible = true;
            this.NavigationBar.Name = "NavigationBar";
            this.NavigationBar.Size = new System.Drawing.Size(306, 767);
            this.NavigationBar.TabIndex = 0;
            this.NavigationBar.Text = "Demo Navigation Bar";
            this.NavigationBar.VisibleOutlookGroupHeadersCount = 4;
            this.NavigationBar.GroupVisibilityChanged += new System.EventHandler<Elegant.Ui.NavigationBarGroupEventArgs>(this.NavigationBar_GroupVisibilityChanged);
            this.NavigationBar.SelectedItemChanged += new Elegant.Ui.PropertyChangedEventHandler<Elegant.Ui.NavigationBarItem>(this.NavigationBar_SelectedItemChanged);
            this.NavigationBar.ItemClick += new System.EventHandler<Elegant.Ui.GroupedNavigationBarItemEventArgs>(this.NavigationBar_ItemClick);
            this.NavigationBar.MinimizedChanged += new System.EventHandler(this.NavigationBar_MinimizedChanged);
            this.NavigationBar.BehaviorModeChanged += new System.EventHandler(this.NavigationBar_BehaviorChanged);
            this.NavigationBar.ExpandedGroupChanged += new Elegant.Ui.PropertyChangedEventHandler<Elegant.Ui.NavigationBarGroup>(this.NavigationBar_ExpandedGroupChanged);
            this.NavigationBar.GroupExpansionChanged += new System.EventHandler<Elegant.Ui.NavigationBarGroupEventArgs>(this.NavigationBar_GroupExpansionChanged);
            this.NavigationBar.VisibleOutlookGroupHeadersCountChanged += new System.EventHandler(this.NavigationBar_VisibleOutlookGroupHeadersCountChanged);
            this.NavigationBar.ItemSelectionChanged += new System.EventHandler<Elegant.Ui.GroupedNavigationBarItemEventArgs>(this.NavigationBar_ItemSelectionChanged);
            // 
            // MonthsGroup
            // 
            this.MonthsGroup.ContentControl = this.MonthsItemsContainer;
            this.MonthsGroup.LargeImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.MonthsBig;
            this.MonthsGroup.SmallImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.MonthsSmall;
            this.MonthsGroup.Title = "Months";
            this.MonthsGroup.ToolTip = "Months";
            // 
            // MonthsItemsContainer
            // 
            this.MonthsItemsContainer.Id = "81be2592-cd07-4faa-9615-18b26d6b2b15";
            this.MonthsItemsContainer.ItemActionMode = Elegant.Ui.GroupedNavigationBarItemActionMode.ExecuteWhenMouseHoverItemOrOnArrows;
            this.MonthsItemsContainer.Items.AddRange(new Elegant.Ui.NavigationBarItem[] {
            this.M1Item,
            this.navigationBarItem2,
            this.navigationBarItem3,
            this.navigationBarItem4,
            this.navigationBarItem5,
            this.navigationBarItem6,
            this.navigationBarItem7,
            this.navigationBarItem8,
            this.navigationBarItem9,
            this.navigationBarItem10,
            this.navigationBarItem11,
            this.navigationBarItem12});
            this.MonthsItemsContainer.Location = new System.Drawing.Point(0, 43);
            this.MonthsItemsContainer.Name = "MonthsItemsContainer";
            this.MonthsItemsContainer.Size = new System.Drawing.Size(287, 274);
            this.MonthsItemsContainer.TabIndex = 2;
            this.MonthsItemsContainer.UseParentActionMode = false;
            this.MonthsItemsContainer.UseParentAppearanceSettings = false;
            // 
            // M1Item
            // 
            this.M1Item.Id = "c6a18535-2a19-4ac2-9352-9d63bccce72b";
            this.M1Item.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.M1)});
            this.M1Item.Location = new System.Drawing.Point(0, 0);
            this.M1Item.Name = "M1Item";
            this.M1Item.Size = new System.Drawing.Size(287, 22);
            this.M1Item.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.MonthSmall)});
            this.M1Item.TabIndex = 1;
            this.M1Item.Text = "January";
            // 
            // navigationBarItem2
            // 
            this.navigationBarItem2.Id = "42164a38-642d-4c4d-a50b-c2f2af246ce2";
            this.navigationBarItem2.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.M2)});
            this.navigationBarItem2.Location = new System.Drawing.Point(0, 22);
            this.navigationBarItem2.Name = "navigationBarItem2";
            this.navigationBarItem2.Size = new System.Drawing.Size(287, 22);
            this.navigationBarItem2.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", ((System.Drawing.Image)(resources.GetObject("navigationBarItem2.SmallImages.Images"))))});
            this.navigationBarItem2.TabIndex = 2;
            this.navigationBarItem2.Text = "February";
            // 
            // navigationBarItem3
            // 
            this.navigationBarItem3.Id = "a9a9efa7-cd4e-4970-a8f6-10768f60b4e8";
            this.navigationBarItem3.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.M3)});
            this.navigationBarItem3.Location = new System.Drawing.Point(0, 44);
            this.navigationBarItem3.Name = "navigationBarItem3";
            this.navigationBarItem3.Size = new System.Drawing.Size(287, 22);
            this.navigationBarItem3.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", ((System.Drawing.Image)(resources.GetObject("navigationBarItem3.SmallImages.Images"))))});
            this.navigationBarItem3.TabIndex = 3;
            this.navigationBarItem3.Text = "March";
            // 
            // navigationBarItem4
            // 
            this.navigationBarItem4.Id = "3132b93f-7697-4ae2-9773-83a799b2620c";
            this.navigationBarItem4.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.M4)});
            this.navigationBarItem4.Location = new System.Drawing.Point(0, 66);
            this.navigationBarItem4.Name = "navigationBarItem4";
            this.navigationBarItem4.Size = new System.Drawing.Size(287, 22);
            this.navigationBarItem4.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", ((System.Drawing.Image)(resources.GetObject("navigationBarItem4.SmallImages.Images"))))});
            this.navigationBarItem4.TabIndex = 4;
            this.navigationBarItem4.Text = "April";
            // 
            // navigationBarItem5
            // 
            this.navigationBarItem5.Id = "821a8c12-163b-467b-ab18-6250fcd49cf4";
            this.navigationBarItem5.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.M5)});
            this.navigationBarItem5.Location = new System.Drawing.Point(0, 88);
            this.navigationBarItem5.Name = "navigationBarItem5";
            this.navigationBarItem5.Size = new System.Drawing.Size(287, 22);
            this.navigationBarItem5.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", ((System.Drawing.Image)(resources.GetObject("navigationBarItem5.SmallImages.Images"))))});
            this.navigationBarItem5.TabIndex = 5;
            this.navigationBarItem5.Text = "May";
            // 
            // navigationBarItem6
            // 
            this.navigationBarItem6.Id = "09375679-61f1-4570-a8b5-27e0e11e9a1f";
            this.navigationBarItem6.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.M6)});
            this.navigationBarItem6.Location = new System.Drawing.Point(0, 110);
            this.navigationBarItem6.Name = "navigationBarItem6";
            this.navigationBarItem6.Size = new System.Drawing.Size(287, 22);
            this.navigationBarItem6.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", ((System.Drawing.Image)(resources.GetObject("navigationBarItem6.SmallImages.Images"))))});
            this.navigationBarItem6.TabIndex = 6;
            this.navigationBarItem6.Text = "June";
            // 
            // navigationBarItem7
            // 
            this.navigationBarItem7.Id = "0d1c1e90-0679-4a71-afa1-9e781d63069f";
            this.navigationBarItem7.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.M7)});
            this.navigationBarItem7.Location = new System.Drawing.Point(0, 132);
            this.navigationBarItem7.Name = "navigationBarItem7";
            this.navigationBarItem7.Size = new System.Drawing.Size(287, 22);
            this.navigationBarItem7.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", ((System.Drawing.Image)(resources.GetObject("navigationBarItem7.SmallImages.Images"))))});
            this.navigationBarItem7.TabIndex = 7;
            this.navigationBarItem7.Text = "July";
            // 
            // navigationBarItem8
            // 
            this.navigationBarItem8.Id = "df8a41e6-98aa-431c-ad90-41a18f42f8a4";
            this.navigationBarItem8.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.M8)});
            this.navigationBarItem8.Location = new System.Drawing.Point(0, 154);
            this.navigationBarItem8.Name = "navigationBarItem8";
            this.navigationBarItem8.Size = new System.Drawing.Size(287, 22);
            this.navigationBarItem8.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", ((System.Drawing.Image)(resources.GetObject("navigationBarItem8.SmallImages.Images"))))});
            this.navigationBarItem8.TabIndex = 8;
            this.navigationBarItem8.Text = "August";
            // 
            // navigationBarItem9
            // 
            this.navigationBarItem9.Id = "41116ad7-eca4-4faf-ab62-cf0935281f78";
            this.navigationBarItem9.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.M9)});
            this.navigationBarItem9.Location = new System.Drawing.Point(0, 176);
            this.navigationBarItem9.Name = "navigationBarItem9";
            this.navigationBarItem9.Size = new System.Drawing.Size(287, 22);
            this.navigationBarItem9.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", ((System.Drawing.Image)(resources.GetObject("navigationBarItem9.SmallImages.Images"))))});
            this.navigationBarItem9.TabIndex = 9;
            this.navigationBarItem9.Text = "September";
            // 
            // navigationBarItem10
            // 
            this.navigationBarItem10.Id = "a404b947-f3d6-438a-95d3-b8654cdb28f3";
            this.navigationBarItem10.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.M10)});
            this.navigationBarItem10.Location = new System.Drawing.Point(0, 198);
            this.navigationBarItem10.Name = "navigationBarItem10";
            this.navigationBarItem10.Size = new System.Drawing.Size(287, 22);
            this.navigationBarItem10.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", ((System.Drawing.Image)(resources.GetObject("navigationBarItem10.SmallImages.Images"))))});
            this.navigationBarItem10.TabIndex = 10;
            this.navigationBarItem10.Text = "October";
            // 
            // navigationBarItem11
            // 
            this.navigationBarItem11.Enabled = false;
            this.navigationBarItem11.Id = "cbd49ba9-1ded-47dd-bf01-26071acdd4e0";
            this.navigationBarItem11.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.M11)});
            this.navigationBarItem11.Location = new System.Drawing.Point(0, 220);
            this.navigationBarItem11.Name = "navigationBarItem11";
            this.navigationBarItem11.Size = new System.Drawing.Size(287, 22);
            this.navigationBarItem11.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", ((System.Drawing.Image)(resources.GetObject("navigationBarItem11.SmallImages.Images"))))});
            this.navigationBarItem11.TabIndex = 11;
            this.navigationBarItem11.Text = "November";
            // 
            // navigationBarItem12
            // 
            this.navigationBarItem12.Enabled = false;
            this.navigationBarItem12.Id = "97788e61-0c71-4332-b706-b515be144dae";
            this.navigationBarItem12.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.M12)});
            this.navigationBarItem12.Location = new System.Drawing.Point(0, 242);
            this.navigationBarItem12.Name = "navigationBarItem12";
            this.navigationBarItem12.Size = new System.Drawing.Size(287, 22);
            this.navigationBarItem12.SmallImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", ((System.Drawing.Image)(resources.GetObject("navigationBarItem12.SmallImages.Images"))))});
            this.navigationBarItem12.TabIndex = 12;
            this.navigationBarItem12.Text = "December";
            // 
            // HomerBarGroup
            // 
            this.HomerBarGroup.ContentControl = this.navigationBarGroupItemsContainer3;
            this.HomerBarGroup.LargeImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.StarLarge;
            this.HomerBarGroup.SmallImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.StarSmall;
            this.HomerBarGroup.Title = "Homer: The Odyssey";
            this.HomerBarGroup.ToolTip = "Homer: The Odyssey";
            // 
            // navigationBarGroupItemsContainer3
            // 
            this.navigationBarGroupItemsContainer3.Id = "8e06930e-b0fc-44ad-a06e-762ee11b0c5b";
            this.navigationBarGroupItemsContainer3.Items.AddRange(new Elegant.Ui.NavigationBarItem[] {
            this.OdysseyItem1,
            this.OdysseyItem2,
            this.OdysseyItem3,
            this.OdysseyItem4,
            this.OdysseyItem5});
            this.navigationBarGroupItemsContainer3.Location = new System.Drawing.Point(0, 350);
            this.navigationBarGroupItemsContainer3.Name = "navigationBarGroupItemsContainer3";
            this.navigationBarGroupItemsContainer3.Size = new System.Drawing.Size(287, 105);
            this.navigationBarGroupItemsContainer3.TabIndex = 15;
            // 
            // OdysseyItem1
            // 
            this.OdysseyItem1.Id = "3e82e65d-9281-4ae7-b249-824e782cc583";
            this.OdysseyItem1.Location = new System.Drawing.Point(0, 0);
            this.OdysseyItem1.Name = "OdysseyItem1";
            this.OdysseyItem1.Size = new System.Drawing.Size(287, 19);
            this.OdysseyItem1.TabIndex = 1;
            this.OdysseyItem1.Text = "Tell me, O muse, of that ingenious hero who travelled far and wide after he had sa" +
                "cked the famous town of Troy.";
            // 
            // OdysseyItem2
            // 
            this.OdysseyItem2.Id = "b32f8c92-8c20-4394-ace8-477e0c44608f";
            this.OdysseyItem2.Location = new System.Drawing.Point(0, 19);
            this.OdysseyItem2.Name = "OdysseyItem2";
            this.OdysseyItem2.Size = new System.Drawing.Size(287, 19);
            this.OdysseyItem2.TabIndex = 2;
            this.OdysseyItem2.Text = "Many cities did he visit, and many were the nations with whose manners and customs" +
                " he was acquainted;";
            // 
            // OdysseyItem3
            // 
            this.OdysseyItem3.Id = "debfaf0c-8ed6-4eca-9a07-5131c3dba37a";
            this.OdysseyItem3.Location = new System.Drawing.Point(0, 38);
            this.OdysseyItem3.Name = "OdysseyItem3";
            this.OdysseyItem3.Size = new System.Drawing.Size(287, 19);
            this.OdysseyItem3.TabIndex = 3;
            this.OdysseyItem3.Text = "Moreover he suffered much by sea while trying to save his own life and bring his m" +
                "en safely home;";
            // 
            // OdysseyItem4
            // 
            this.OdysseyItem4.Id = "17414f2c-ccf8-4a9b-a476-f367998182da";
            this.OdysseyItem4.Location = new System.Drawing.Point(0, 57);
            this.OdysseyItem4.Name = "OdysseyItem4";
            this.OdysseyItem4.Size = new System.Drawing.Size(287, 19);
            this.OdysseyItem4.TabIndex = 4;
            this.OdysseyItem4.Text = "But do what he might he could not save his men, for they perished through their o" +
                "wn sheer folly in eating the cattle of the Sun-god Hyperion; so the god prevente" +
                "d them from ever reaching home.";
            // 
            // OdysseyItem5
            // 
            this.OdysseyItem5.Id = "31f51734-3614-4e47-b164-99751a813e0b";
            this.OdysseyItem5.Location = new System.Drawing.Point(0, 76);
            this.OdysseyItem5.Name = "OdysseyItem5";
            this.OdysseyItem5.Size = new System.Drawing.Size(287, 19);
            this.OdysseyItem5.TabIndex = 5;
            this.OdysseyItem5.Text = "Tell me, too, about all these things, O daughter of Jove, from whatsoever source y" +
                "ou may know them.";
            // 
            // PictureBoxGroup
            // 
            this.PictureBoxGroup.ContentControl = this.PictureBox;
            this.PictureBoxGroup.LargeImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.StarLarge;
            this.PictureBoxGroup.SmallImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.StarSmall;
            this.PictureBoxGroup.Title = "Picture Box";
            this.PictureBoxGroup.ToolTip = "Picture Box";
            // 
            // PictureBox
            // 
            this.PictureBox.BackColor = System.Drawing.Color.Transparent;
            this.PictureBox.BackgroundImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Fazer;
            this.PictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center;
            this.PictureBox.Location = new System.Drawing.Point(0, 488);
            this.PictureBox.Name = "PictureBox";
            this.PictureBox.Size = new System.Drawing.Size(287, 230);
            this.PictureBox.TabIndex = 3;
            this.PictureBox.TabStop = false;
            // 
            // DataInputUserControlGroup
            // 
            this.DataInputUserControlGroup.ContentControl = this.DataEntryUserControl;
            this.DataInputUserControlGroup.LargeImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.StarLarge;
            this.DataInputUserControlGroup.SmallImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.StarSmall;
            this.DataInputUserControlGroup.Title = "Data Input User Control";
            this.DataInputUserControlGroup.ToolTip = "Data Input User Control";
            // 
            // DataEntryUserControl
            // 
            this.DataEntryUserControl.Location = new System.Drawing.Point(0, 751);
            this.DataEntryUserControl.Name = "DataEntryUserControl";
            this.DataEntryUserControl.Size = new System.Drawing.Size(287, 157);
            this.DataEntryUserControl.TabIndex = 3;
            // 
            // HDDsGroup
            // 
            this.HDDsGroup.ContentControl = this.navigationBarGroupItemsContainer2;
            this.HDDsGroup.LargeImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.HDDGroup;
            this.HDDsGroup.SmallImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.StarSmall;
            this.HDDsGroup.Title = "External Hard Disk Drives";
            this.HDDsGroup.ToolTip = "External Hard Disk Drives";
            // 
            // navigationBarGroupItemsContainer2
            // 
            this.navigationBarGroupItemsContainer2.Id = "e4b8ed09-521e-44af-ae46-7048a840aec2";
            this.navigationBarGroupItemsContainer2.ItemActionMode = Elegant.Ui.GroupedNavigationBarItemActionMode.ActByClickingItemArea;
            this.navigationBarGroupItemsContainer2.Items.AddRange(new Elegant.Ui.NavigationBarItem[] {
            this.navigationBarItem20,
            this.navigationBarItem21,
            this.navigationBarItem22,
            this.navigationBarItem23,
            this.navigationBarItem24,
            this.navigationBarItem25,
            this.navigationBarItem26});
            this.navigationBarGroupItemsContainer2.Location = new System.Drawing.Point(0, 951);
            this.navigationBarGroupItemsContainer2.Name = "navigationBarGroupItemsContainer2";
            this.navigationBarGroupItemsContainer2.Size = new System.Drawing.Size(287, 276);
            this.navigationBarGroupItemsContainer2.TabIndex = 9;
            this.navigationBarGroupItemsContainer2.UseParentActionMode = false;
            // 
            // navigationBarItem20
            // 
            this.navigationBarItem20.Id = "9e3c4d8d-241e-4c27-af6f-c7043ceb107a";
            this.navigationBarItem20.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.HDD_Black)});
            this.navigationBarItem20.Location = new System.Drawing.Point(0, 0);
            this.navigationBarItem20.Name = "navigationBarItem20";
            this.navigationBarItem20.Size = new System.Drawing.Size(287, 38);
            this.navigationBarItem20.TabIndex = 1;
            this.navigationBarItem20.Text = "Black";
            // 
            // navigationBarItem21
            // 
            this.navigationBarItem21.Id = "b6a4575d-8e8d-4bca-97fe-c73cf1fb1a21";
            this.navigationBarItem21.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.HDD_Cobalt)});
            this.navigationBarItem21.Location = new System.Drawing.Point(0, 38);
            this.navigationBarItem21.Name = "navigationBarItem21";
            this.navigationBarItem21.Size = new System.Drawing.Size(287, 38);
            this.navigationBarItem21.TabIndex = 2;
            this.navigationBarItem21.Text = "Cobalt";
            // 
            // navigationBarItem22
            // 
            this.navigationBarItem22.Id = "7f48d827-37a6-48af-ac66-0bd7b65e2093";
            this.navigationBarItem22.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.HDD_Green)});
            this.navigationBarItem22.Location = new System.Drawing.Point(0, 76);
            this.navigationBarItem22.Name = "navigationBarItem22";
            this.navigationBarItem22.Size = new System.Drawing.Size(287, 38);
            this.navigationBarItem22.TabIndex = 3;
            this.navigationBarItem22.Text = "Green";
            // 
            // navigationBarItem23
            // 
            this.navigationBarItem23.Id = "011701e2-89a8-4399-9310-08a3e33bf958";
            this.navigationBarItem23.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.HDD_Metallic)});
            this.navigationBarItem23.Location = new System.Drawing.Point(0, 114);
            this.navigationBarItem23.Name = "navigationBarItem23";
            this.navigationBarItem23.Size = new System.Drawing.Size(287, 38);
            this.navigationBarItem23.TabIndex = 4;
            this.navigationBarItem23.Text = "Metallic";
            // 
            // navigationBarItem24
            // 
            this.navigationBarItem24.Id = "dab86fea-60f9-4050-a2bb-a88aaddfa80a";
            this.navigationBarItem24.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.HDD_Orange)});
            this.navigationBarItem24.Location = new System.Drawing.Point(0, 152);
            this.navigationBarItem24.Name = "navigationBarItem24";
            this.navigationBarItem24.Size = new System.Drawing.Size(287, 38);
            this.navigationBarItem24.TabIndex = 5;
            this.navigationBarItem24.Text = "Orange";
            // 
            // navigationBarItem25
            // 
            this.navigationBarItem25.Id = "22792d4b-c0b1-4636-8c98-c06cc0a13de6";
            this.navigationBarItem25.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.HDD_Purple)});
            this.navigationBarItem25.Location = new System.Drawing.Point(0, 190);
            this.navigationBarItem25.Name = "navigationBarItem25";
            this.navigationBarItem25.Size = new System.Drawing.Size(287, 38);
            this.navigationBarItem25.TabIndex = 6;
            this.navigationBarItem25.Text = "Purple";
            // 
            // navigationBarItem26
            // 
            this.navigationBarItem26.Id = "78bb59e0-f0b2-4b7e-b8d5-cc87db33d413";
            this.navigationBarItem26.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.HDD_Snowy)});
            this.navigationBarItem26.Location = new System.Drawing.Point(0, 228);
            this.navigationBarItem26.Name = "navigationBarItem26";
            this.navigationBarItem26.Size = new System.Drawing.Size(287, 38);
            this.navigationBarItem26.TabIndex = 7;
            this.navigationBarItem26.Text = "Snowy";
            // 
            // NESThemeBarGroup
            // 
            this.NESThemeBarGroup.ContentControl = this.navigationBarGroupItemsContainer1;
            this.NESThemeBarGroup.LargeImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Console;
            this.NESThemeBarGroup.SmallImage = global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.StarSmall;
            this.NESThemeBarGroup.Title = "NES Theme";
            this.NESThemeBarGroup.ToolTip = "NES Theme";
            // 
            // navigationBarGroupItemsContainer1
            // 
            this.navigationBarGroupItemsContainer1.Id = "62ac6a75-bde7-463d-bc40-d8ce5613e65a";
            this.navigationBarGroupItemsContainer1.ItemDisplayMode = Elegant.Ui.GroupedNavigationBarItemDisplayMode.LargeImageOnly;
            this.navigationBarGroupItemsContainer1.Items.AddRange(new Elegant.Ui.NavigationBarItem[] {
            this.navigationBarItem1,
            this.navigationBarItem13,
            this.navigationBarItem14,
            this.navigationBarItem15,
            this.navigationBarItem16,
            this.navigationBarItem17,
            this.navigationBarItem18,
            this.navigationBarItem19});
            this.navigationBarGroupItemsContainer1.ItemsFont = new System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, ((byte)(204)));
            this.navigationBarGroupItemsContainer1.Location = new System.Drawing.Point(0, 1302);
            this.navigationBarGroupItemsContainer1.Name = "navigationBarGroupItemsContainer1";
            this.navigationBarGroupItemsContainer1.Size = new System.Drawing.Size(287, 570);
            this.navigationBarGroupItemsContainer1.TabIndex = 5;
            this.navigationBarGroupItemsContainer1.UseParentAppearanceSettings = false;
            // 
            // navigationBarItem1
            // 
            this.navigationBarItem1.Id = "50c96cd1-9449-42c7-b9d6-9ab30ae8df39";
            this.navigationBarItem1.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Adapter)});
            this.navigationBarItem1.Location = new System.Drawing.Point(0, 0);
            this.navigationBarItem1.Name = "navigationBarItem1";
            this.navigationBarItem1.Size = new System.Drawing.Size(287, 70);
            this.navigationBarItem1.TabIndex = 1;
            this.navigationBarItem1.Text = "Console AC Adapter";
            // 
            // navigationBarItem13
            // 
            this.navigationBarItem13.Id = "1bf1d2b0-20cb-4470-ae35-485cc5b607b5";
            this.navigationBarItem13.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.BoxZelda)});
            this.navigationBarItem13.Location = new System.Drawing.Point(0, 70);
            this.navigationBarItem13.Name = "navigationBarItem13";
            this.navigationBarItem13.Size = new System.Drawing.Size(287, 70);
            this.navigationBarItem13.TabIndex = 2;
            this.navigationBarItem13.Text = "\"The Legend of Zelda\" Game Box";
            // 
            // navigationBarItem14
            // 
            this.navigationBarItem14.Id = "4b1d09d1-964e-4995-b282-6304a4370375";
            this.navigationBarItem14.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.CartridgeZelda)});
            this.navigationBarItem14.Location = new System.Drawing.Point(0, 140);
            this.navigationBarItem14.Name = "navigationBarItem14";
            this.navigationBarItem14.Size = new System.Drawing.Size(287, 70);
            this.navigationBarItem14.TabIndex = 3;
            this.navigationBarItem14.Text = "Cartridge";
            // 
            // navigationBarItem15
            // 
            this.navigationBarItem15.Id = "7587b052-0998-4c46-90aa-ea11d680132f";
            this.navigationBarItem15.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources._1up)});
            this.navigationBarItem15.Location = new System.Drawing.Point(0, 210);
            this.navigationBarItem15.Name = "navigationBarItem15";
            this.navigationBarItem15.Size = new System.Drawing.Size(287, 70);
            this.navigationBarItem15.TabIndex = 4;
            this.navigationBarItem15.Text = "1UP!";
            // 
            // navigationBarItem16
            // 
            this.navigationBarItem16.Id = "5fd5bc71-3ee4-40fc-91c5-72be876e4b12";
            this.navigationBarItem16.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Mario)});
            this.navigationBarItem16.Location = new System.Drawing.Point(0, 280);
            this.navigationBarItem16.Name = "navigationBarItem16";
            this.navigationBarItem16.Size = new System.Drawing.Size(287, 70);
            this.navigationBarItem16.TabIndex = 5;
            this.navigationBarItem16.Text = "\"Super Mario\" Game";
            // 
            // navigationBarItem17
            // 
            this.navigationBarItem17.Id = "faa7ffd1-dd9f-4d60-9f4a-41439f7173f7";
            this.navigationBarItem17.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Pad)});
            this.navigationBarItem17.Location = new System.Drawing.Point(0, 350);
            this.navigationBarItem17.Name = "navigationBarItem17";
            this.navigationBarItem17.Size = new System.Drawing.Size(287, 70);
            this.navigationBarItem17.TabIndex = 6;
            this.navigationBarItem17.Text = "Gamepad";
            // 
            // navigationBarItem18
            // 
            this.navigationBarItem18.Id = "056b48da-38d2-407f-8ae8-2ce2cca13e58";
            this.navigationBarItem18.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.Todd)});
            this.navigationBarItem18.Location = new System.Drawing.Point(0, 420);
            this.navigationBarItem18.Name = "navigationBarItem18";
            this.navigationBarItem18.Size = new System.Drawing.Size(287, 70);
            this.navigationBarItem18.TabIndex = 7;
            this.navigationBarItem18.Text = "Todd";
            // 
            // navigationBarItem19
            // 
            this.navigationBarItem19.Id = "adb9f32f-4c9a-45fe-9981-e0f07e5477a1";
            this.navigationBarItem19.LargeImages.Images.AddRange(new Elegant.Ui.ControlImage[] {
            new Elegant.Ui.ControlImage("Normal", global::Elegant.Ui.Samples.NavigationBarSample.Properties.Resources.TV)});
            this.navigationBarItem19.Location = new System.Drawing.Point(0, 490);
            this.navigationBarItem19.Name = "navigationBarItem19";
            this.navigationBarItem19.Size = new System.Drawing.Size(287, 70);
            this.navigationBarItem19.TabIndex = 8;
            this.navigationBarItem19.Text = "TV Set";
            // 
            // centeringHorizontalStackPanel1
            // 
            this.centeringHorizontalStackPanel1.BackColor = System.Drawing.Color.White;
            this.centeringHorizontalStackPanel1.Controls.Add(this.NormalBehaviorToggleButton);
            this.centeringHorizontalStackPanel1.Controls.Add(this.AccordionBehaviorToggleButton);
            this.centeringHorizontalStackPanel1.Controls.Add(this.OutlookBehaviorToggleButton);
            this.centeringHorizontalStackPanel1.ControlsSpacing = 5;
            this.centeringHorizontalStackPanel1.Dock = System.Windows.Forms.DockStyle.Top;
            this.centeringHorizontalStackPanel1.Location = new System.Drawing.Point(0, 0);
            this.centeringHorizontalStackPanel1.Name = "centeringHorizontalStackPanel1";
            this.centeringHorizontalStackPanel1.Size = new System.Drawing.Size(457, 31);
            this.centeringHorizontalStackPanel1.TabIndex = 0;
            this.centeringHorizontalStackPanel1.Text = "centeringHorizontalStackPanel1";
            // 
            // NormalBehaviorToggleButton
            // 
            this.NormalBehaviorToggleButton.Id = "e7725086-6654-4969-ab32-c122f8be37b7";
            this.NormalBehaviorToggleButton.Location = new System.Drawing.Point(111, 4);
            this.NormalBehaviorToggleButton.Name = "NormalBehaviorToggleButton";
            this.NormalBehaviorToggleButton.Pressed = true;
            this.NormalBehaviorToggleButton.RadioGroupName = "BehaviorMode";
            this.NormalBehaviorToggleButton.Size = new System.Drawing.Size(75, 23);
            this.NormalBehaviorToggleButton.TabIndex = 0;
            this.NormalBehaviorToggleButton.Text = "Normal";
            this.NormalBehaviorToggleButton.PressedChanged += new System.EventHandler(this.NormalBehaviorToggleButton_PressedChanged);
            // 
            // AccordionBehaviorToggleButton
            // 
            this.AccordionBehaviorToggleButton.Id = "e8fca326-fa1c-459b-abbc-5f02434179e0";
            this.AccordionBehaviorToggleButton.Location = new System.Drawing.Point(191, 4);
            this.AccordionBehaviorToggleButton.Name = "AccordionBehaviorToggleButton";
            this.AccordionBehaviorToggleButton.RadioGroupName = "BehaviorMode";
            this.AccordionBehaviorToggleButton.Size = new System.Drawing.Size(75, 23);
            this.AccordionBehaviorToggleButton.TabIndex = 1;
            this.AccordionBehaviorToggleButton.Text = "Accordion";
            this.AccordionBehaviorToggleButton.PressedChanged += new System.EventHandler(this.AccordionBehaviorToggleButton_PressedChanged);
            // 
            // OutlookBehaviorToggleButton
            // 
            this.OutlookBehaviorToggleButton.Id = "430ddd80-230a-40a9-bae4-f324ee6c150e";
            this.OutlookBehaviorToggleButton.Location = new System.Drawing.Point(271, 4);
            this.OutlookBehaviorToggleButton.Name = "OutlookBehaviorToggleButton";
            this.OutlookBehaviorToggleButton.RadioGroupName = "BehaviorMode";
            this.OutlookBehaviorToggleButton.Size = new System.Drawing.Size(75, 23);
            this.OutlookBehaviorToggleButton.TabIndex = 2;
            this.OutlookBehaviorToggleButton.Text = "Outlook";
            this.OutlookBehaviorToggleButton.PressedChanged += new System.EventHandler(this.OutlookBehaviorToggleButton_PressedChanged);
            // 
            // TreeViewImageList
            // 
            this.TreeViewImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit;
            this.TreeViewImageList.ImageSize = new System.Drawing.Size(16, 16);
            this.TreeViewImageList.TransparentColor = System.Drawing.Color.Magenta;
            // 
            // splitter1
            // 
            this.splitter1.Location = new System.Drawing.Point(306, 0);
            this.splitter1.Name = "splitter1";
            this.splitter1.Size = new System.Drawing.Size(3, 767);
            this.splitter1.TabIndex = 2;
            this.splitter1.TabStop = false;
            // 
            // EventsLogNavBar
            // 
            this.EventsLogNavBar.AllowCollapseAllGroups = false;
            this.EventsLogNavBar.BehaviorMode = Elegant.Ui.GroupedNavigationBarBehaviorMode.Outlook;
            this.EventsLogNavBar.CloseButtonVisible = true;
            this.EventsLogNavBar.Dock = System.Windows.Forms.DockStyle.Right;
            this.EventsLogNavBar.Groups.AddRange(new Elegant.Ui.NavigationBarGroup[] {
            this.LogTextboxNavigationBarGroup});
            this.EventsLogNavBar.Id = "c36ed79b-2569-48e6-a2a0-fadd47044310";
            this.EventsLogNavBar.Location = new System.Drawing.Point(766, 0);
            this.EventsLogNavBar.MinimizeButtonDirection = Elegant.Ui.NavigationBarCaptionMinimizeButtonDirection.PointingDown;
            this.EventsLogNavBar.MinimizeButtonVisible = true;
            this.EventsLogNavBar.Name = "EventsLogNavBar";
            this.EventsLogNavBar.OutlookHeadersSplitterVisible = false;
            this.EventsLogNavBar.OutlookIconBarVisible = false;
            this.EventsLogNavBar.Size = new System.Drawing.Size(277, 767);
            this.EventsLogNavBar.TabIndex = 6;
            this.EventsLogNavBar.Text = "Events Log";
            this.EventsLogNavBar.VisibleOutlookGroupHeadersCount = 0;
            // 
            // LogTextboxNavigationBarGroup
            // 
            this.LogTextboxNavigationBarGroup.ContentControl = this.EventLogTextBox;
            // 
            // EventLogTextBox
            // 
            this.EventLogTextBox.Id = "f6fac4a7-3d0c-4674-aa43-24b05f524b8b";
            this.EventLogTextBox.Location = new System.Drawing.Point(1, 24);
            this.EventLogTextBox.Multiline = true;
            this.EventLogTextBox.Name = "EventLogTextBox";
            this.EventLogTextBox.Size = new System.Drawing.Size(275, 742);
            this.EventLogTextBox.TabIndex = 7;
            this.EventLogTextBox.WordWrap = false;
            // 
            // OverviewUserControl
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.Color.Transparent;
            this.Controls.Add(this.PropertiesPanel);
            this.Controls.Add(this.splitter1);
            this.Controls.Add(this.NavigationBar);
            this.Controls.Add(this.EventsLogNavBar);
            this.Name = "OverviewUserControl";
            this.Size = new System.Drawing.Size(1043, 767);
            this.PropertiesPanel.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.NavigationBar)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.MonthsItemsContainer)).EndInit();
            this.MonthsItemsContainer.ResumeLayout(false);
            this.MonthsItemsContainer.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.navigationBarGroupItemsContainer3)).EndInit();
            this.navigationBarGroupItemsContainer3.ResumeLayout(false);
            this.navigationBarGroupItemsContainer3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.navigationBarGroupItemsContainer2)).EndInit();
            this.navigationBarGroupItemsContainer2.ResumeLayout(false);
            this.navigationBarGroupItemsContainer2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.navigationBarGroupItemsContainer1)).EndInit();
            this.navigationBarGroupItemsContainer1.ResumeLayout(false);
            this.navigationBarGroupItemsContainer1.PerformLayout();
            this.centeringHorizontalStackPanel1.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.EventsLogNavBar)).EndInit();
            this.EventsLogNavBar.ResumeLayout(false);
            this.EventsLogNavBar.PerformLayout();
            this.ResumeLayout(false);
        }

        /// <summary>
        /// Docked left. It is the grid's SelectedObject, holds the six designer groups plus the
        /// keys group, and every logging handler in this class is attached to it.
        /// </summary>
        private GroupedNavigationBar NavigationBar;
        private System.Windows.Forms.Panel PropertiesPanel;
        private Splitter splitter1;
        /// <summary>
        /// Docked at the top of PropertiesPanel with 5-pixel spacing, holding the three behavior
        /// toggle buttons.
        /// </summary>
        private CenteringHorizontalStackPanel centeringHorizontalStackPanel1;
        /// <summary>
        /// Starts pressed; together with the next two buttons it forms the "BehaviorMode" radio
        /// group.
        /// </summary>
        private ToggleButton NormalBehaviorToggleButton;
        private ToggleButton AccordionBehaviorToggleButton;
        private ToggleButton OutlookBehaviorToggleButton;

        #endregion

        #region MonthsGroup

        private NavigationBarGroup MonthsGroup;
        /// <summary>
        /// Uses its own action mode, ExecuteWhenMouseHoverItemOrOnArrows, and its own appearance
        /// instead of the bar's.
        /// </summary>
        private NavigationBarGroupItemsContainer MonthsItemsContainer;
        private NavigationBarItem M1Item;
        private NavigationBarItem navigationBarItem2;
        private NavigationBarItem navigationBarItem3;
        private NavigationBarItem navigationBarItem4;
        private NavigationBarItem navigationBarItem5;
        private NavigationBarItem navigationBarItem6;
        private NavigationBarItem navigationBarItem7;
        private NavigationBarItem navigationBarItem8;
        private NavigationBarItem navigationBarItem9;
        private NavigationBarItem navigationBarItem10;
        /// <summary>
        /// The November and December items are created disabled.
        /// </summary>
        private NavigationBarItem navigationBarItem11;
        private NavigationBarItem navigationBarItem12;

        #endregion

        #region NESThemeGroup

        private NavigationBarGroup NESThemeBarGroup;
        /// <summary>
        /// Shows items as LargeImageOnly with an italic Arial items font, with parent appearance
        /// turned off.
        /// </summary>
        private NavigationBarGroupItemsContainer navigationBarGroupItemsContainer1;
        private NavigationBarItem navigationBarItem1;
        private NavigationBarItem navigationBarItem13;
        private NavigationBarItem navigationBarItem14;
        private NavigationBarItem navigationBarItem15;
        private NavigationBarItem navigationBarItem16;
        private NavigationBarItem navigationBarItem17;
        private NavigationBarItem navigationBarItem18;
        private NavigationBarItem navigationBarItem19;
        private ImageList TreeViewImageList;

        #endregion

        #region HDDsGroup

        private NavigationBarGroup HDDsGroup;
        /// <summary>
        /// Overrides the parent action mode with ActByClickingItemArea.
        /// </summary>
        private NavigationBarGroupItemsContainer navigationBarGroupItemsContainer2;
        private NavigationBarItem navigationBarItem20;
        private NavigationBarItem navigationBarItem21;
        private NavigationBarItem navigationBarItem22;
        private NavigationBarItem navigationBarItem23;
        private NavigationBarItem navigationBarItem24;
        private NavigationBarItem navigationBarItem25;
        private NavigationBarItem navigationBarItem26;

        #endregion

        #region PictureBoxGroup

        private NavigationBarGroup PictureBoxGroup;
        /// <summary>
        /// A group's content can be a plain control; this picture box shows a centered background
        /// image.
        /// </summary>
        private PictureBox PictureBox;

        #endregion

        #region DataInputUserControlGroup

        private NavigationBarGroup DataInputUserControlGroup;
        /// <summary>
        /// Another group hosts a whole user control as its content.
        /// </summary>
        private DataEntryUserControl DataEntryUserControl;

        #endregion

        #region Homer (The Odyssey) Group

        private NavigationBarGroup HomerBarGroup;
        private NavigationBarGroupItemsContainer navigationBarGroupItemsContainer3;
        private NavigationBarItem OdysseyItem1;
        private NavigationBarItem OdysseyItem2;
        private NavigationBarItem OdysseyItem3;
        private NavigationBarItem OdysseyItem4;
        private NavigationBarItem OdysseyItem5;

        #endregion

        /// <summary>
        /// A second bar docked right, in Outlook mode with zero visible headers and collapse-all
        /// disallowed. Its only group hosts the log text box.
        /// </summary>
        private GroupedNavigationBar EventsLogNavBar;
        private NavigationBarGroup LogTextboxNavigationBarGroup;
        /// <summary>
        /// Bound to NavigationBar, refreshed by the toggle handlers and recolored on theme changes.
        /// </summary>
        private PropertyGrid NavbarPropertyGrid;
        /// <summary>
        /// Multiline with word wrap off, so each logged message stays on one line.
        /// </summary>
        private TextBox EventLogTextBox;

		#endregion
	}
}
