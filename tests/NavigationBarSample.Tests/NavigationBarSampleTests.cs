/*
 * Tests the navigation bar sample's three pages by starting the program, selecting tab pages and
 * driving controls reached by field name. Where a plain click is not enough, Send builds a raw
 * Win32 mouse message, passes it to the control's WndProc and then pumps the message loop so that
 * follow-up work runs. ShowPage selects a tab and returns the user control held in its PageInfo
 * tag; page controls exist only once their page has been shown. Theme checks go through the visual
 * theme popup menu. Paint checks compare pixels that the bar draws to a bitmap or that are copied
 * from the screen.
 */
using System;
using System.Drawing;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Elegant.Ui.Tests;
using Xunit;

namespace Elegant.Ui.Samples.NavigationBarSample.Tests
{
	public class NavigationBarSampleTests
	{
		/// <summary>
		/// The library loads the theme assembly of 007 from beside Elegant.Ui.dll or takes it when it is
		/// already loaded. All test assemblies run in one process, where Elegant.Ui.dll may come from
		/// another test's folder, so the one copied beside this program is loaded here.
		/// </summary>
		static NavigationBarSampleTests()
		{
			Assembly.LoadFrom(System.IO.Path.Combine(System.IO.Path.GetDirectoryName(typeof(MainForm).Assembly.Location), "Elegant.Ui.NavigationBar.Theme.Office2013OrangeDarkGrey.dll"));
		}

		/// <summary>
		/// These are the Win32 mouse message numbers WM_MOUSEMOVE, WM_LBUTTONDOWN, WM_LBUTTONUP,
		/// WM_LBUTTONDBLCLK, WM_RBUTTONDOWN and WM_RBUTTONUP.
		/// </summary>
		private const int MouseMove = 0x200, LeftDown = 0x201, LeftUp = 0x202, LeftDoubleClick = 0x203, RightDown = 0x204, RightUp = 0x205;

		/// <summary>Delivers a mouse message to a control as the message loop does.</summary>
		private static void Send(System.Windows.Forms.Control control, int message, int x, int y)
		{
			// wParam carries MK_LBUTTON (1) for left presses, left double-clicks and moves, as
			// during a left-button drag. Releases and right-button messages carry no key flags.
			int keys = message == LeftDown || message == LeftDoubleClick || message == MouseMove ? 1 : 0;
			// lParam packs the client point with y in the high word and x in the low word. For
			// example, (40,35) becomes 35 << 16 | 40 = 2293800.
			object[] args = { Message.Create(control.Handle, message, (IntPtr)keys, (IntPtr)((y << 16) | (x & 0xFFFF))) };
			// Calling WndProc directly bypasses the message queue, so the control handles the
			// message at once on this thread. Reading Handle above creates the window if it does
			// not exist yet.
			typeof(System.Windows.Forms.Control).GetMethod("WndProc", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(control, args);
			Application.DoEvents();
		}

		private static void Run(Action<MainForm> test)
		{
			ProgramRunner.Run(typeof(MainForm).Assembly, test);
		}

		/// <summary>Selects the tab with the title, as a click on it does, and returns its page's control.</summary>
		private static T ShowPage<T>(MainForm form, string title) where T : UserControl
		{
			TabControl tabs = ProgramRunner.Field<TabControl>(form, "MainTabControl");
			// Single makes a missing or repeated tab title fail the test.
			tabs.SelectedTabPage = Enumerable.Range(0, tabs.TabPages.Count).Select(i => tabs.TabPages[i]).Single(p => p.Text == title);
			// The control is read only after selecting, because a page's control is not built
			// until its page is first shown.
			return (T)((MainForm.PageInfo)tabs.SelectedTabPage.Tag).Control;
		}

		private static void ChooseTheme(MainForm form, string name)
		{
			PopupMenu menu = ProgramRunner.Field<PopupMenu>(form, "VisualThemePopupMenu");
			ProgramRunner.Click(menu.Items.OfType<ToggleButton>().Single(b => b.Text == name));
		}

		private static NavigationBarItem Item(GroupedNavigationBar bar, string text)
		{
			// Searches the items of every group whose content is an items container and returns
			// the first item with the text. Groups with other content are skipped.
			return bar.Groups.Select(g => g.ContentControl).OfType<NavigationBarGroupItemsContainer>().SelectMany(c => c.Items).First(i => i.Text == text);
		}

		[Fact]
		public void StartOpensOnFeaturesOverview()
		{
			Run(form =>
			{
				Assert.Equal("Elegant Navigation Bar Sample", form.Text);
				TabControl tabs = ProgramRunner.Field<TabControl>(form, "MainTabControl");
				Assert.Equal(new[] { "Features Overview", "Toolbox Demo", "Customization Demo" }, Enumerable.Range(0, 3).Select(i => tabs.TabPages[i].Text));
				Assert.IsType<OverviewUserControl>(((MainForm.PageInfo)tabs.SelectedTabPage.Tag).Control);
				// At start, only the selected first page has a control; the Toolbox page's control
				// is still null.
				Assert.Null(((MainForm.PageInfo)tabs.TabPages[1].Tag).Control);
			});
		}

		[Fact]
		public void VisualThemeLoadsTheThemeAndColoursTheGrids()
		{
			Run(form =>
			{
				PropertyGrid grid = ProgramRunner.Field<PropertyGrid>(ShowPage<OverviewUserControl>(form, "Features Overview"), "NavbarPropertyGrid");
				PopupMenu menu = ProgramRunner.Field<PopupMenu>(form, "VisualThemePopupMenu");
				Assert.Equal(21, menu.Items.Count);
				ChooseTheme(form, "Office 2010 Black");
				Assert.Equal(EmbeddedTheme.Office2010Black, SkinManager.CurrentTheme);
				// The property grid must take the background colour of the chosen theme's palette.
				Assert.Equal(SkinManager.GetPalette(EmbeddedTheme.Office2010Black).Background, grid.BackColor);
				ChooseTheme(form, "Office 2007 Blue");
				// The theme buttons act as a radio group: after the second choice, only that
				// button stays pressed.
				Assert.Equal(new[] { "Office 2007 Blue" }, menu.Items.OfType<ToggleButton>().Where(b => b.Pressed).Select(b => b.Text));
				Assert.Equal(SkinManager.GetPalette(EmbeddedTheme.Office2007Blue).Background, grid.BackColor);
			});
		}

		[Fact]
		public void Office2013OrangeDarkGreyPaintsTheBarThroughTheThemeAssembly()
		{
			Run(form =>
			{
				GroupedNavigationBar bar = ProgramRunner.Field<GroupedNavigationBar>(ShowPage<OverviewUserControl>(form, "Features Overview"), "NavigationBar");
				ChooseTheme(form, "Office 2013 OrangeDarkGrey");
				try
				{
					// Both the bar and a group's items container must get their paint manager from
					// the theme assembly loaded in the static constructor.
					Assert.Equal("Elegant.Ui.NavigationBar.Theme.Office2013OrangeDarkGrey", bar.PaintManager.GetType().Assembly.GetName().Name);
					Assert.Equal("Elegant.Ui.NavigationBar.Theme.Office2013OrangeDarkGrey", ProgramRunner.Field<NavigationBarGroupItemsContainer>(bar.Parent, "MonthsItemsContainer").PaintManager.GetType().Assembly.GetName().Name);
					// The theme's caption text is dark grey (59, 59, 59).
					using (Bitmap bitmap = new Bitmap(bar.Width, 30))
					{
						// The bitmap is only 30 rows high, so drawing the whole bar keeps just its
						// top strip, which is then scanned for the caption colour.
						bar.DrawToBitmap(bitmap, new Rectangle(0, 0, bar.Width, bar.Height));
						Assert.Contains(Color.FromArgb(59, 59, 59).ToArgb(), Enumerable.Range(0, bitmap.Width * 30).Select(i => bitmap.GetPixel(i % bitmap.Width, i / bitmap.Width).ToArgb()));
					}
				}
				finally
				{
					// A built-in theme is restored even on failure, so later tests do not paint
					// with this one.
					ChooseTheme(form, "Office 2007 Blue");
				}
				Assert.NotEqual("Elegant.Ui.NavigationBar.Theme.Office2013OrangeDarkGrey", bar.PaintManager.GetType().Assembly.GetName().Name);
			});
		}

		[Fact]
		public void OverviewBarWorksAndLogsEachEvent()
		{
			Run(form =>
			{
				OverviewUserControl overview = ShowPage<OverviewUserControl>(form, "Features Overview");
				GroupedNavigationBar bar = ProgramRunner.Field<GroupedNavigationBar>(overview, "NavigationBar");
				Assert.Same(bar, ProgramRunner.Field<PropertyGrid>(overview, "NavbarPropertyGrid").SelectedObject);
				Assert.Equal(new[] { "Months", "Homer: The Odyssey", "Picture Box", "Data Input User Control", "External Hard Disk Drives", "NES Theme", "Keyboard Keys" }, bar.Groups.Select(g => g.Title));
				ProgramRunner.Click(Item(bar, "February"));
				Assert.Equal("February", bar.SelectedItem.Text);
				// The log checked below shows that the header at (40,35) belongs to Months, and
				// that a press and release there collapses it.
				NavigationBarHitTestResult header = bar.HitTest(new Point(40, 35));
				Assert.Equal(NavigationBarHitTestResultType.GroupHeader, header.Type);
				Send(bar, LeftDown, 40, 35);
				Send(bar, LeftUp, 40, 35);
				Assert.False(((NavigationBarGroup)header.Target).Expanded);
				ProgramRunner.Click(ProgramRunner.Field<ToggleButton>(overview, "OutlookBehaviorToggleButton"));
				Assert.Equal(GroupedNavigationBarBehaviorMode.Outlook, bar.BehaviorMode);
				// In Outlook mode, exactly one group is left expanded.
				Assert.Single(bar.Groups.Where(g => g.Expanded));
				bar.VisibleOutlookGroupHeadersCount = 2;
				bar.Groups[1].Visible = false;
				Rectangle minimize = new Rectangle(bar.Width - 30, 0, 30, 26);
				// The minimize button is found by scanning a 30x26 strip at the bar's top right
				// for the first point whose hit test reports it, instead of using fixed
				// coordinates.
				Point button = Enumerable.Range(0, minimize.Width * minimize.Height).Select(i => new Point(minimize.Left + i % minimize.Width, i / minimize.Width)).First(p => bar.HitTest(p) != null && bar.HitTest(p).Type == NavigationBarHitTestResultType.MinimizeButton);
				Send(bar, LeftDown, button.X, button.Y);
				Send(bar, LeftUp, button.X, button.Y);
				Assert.True(bar.Minimized);
				string log = ProgramRunner.Field<TextBox>(overview, "EventLogTextBox").Text;
				// Each event raised above must appear as a whole line. The spacing differs between
				// messages (Item:February against Item: February), so the strings are matched
				// exactly.
				foreach (string line in new[] { "ItemClick, Item:February", "ItemSelectionChanged, Item: February, New Value: True", "SelectedItemChanged, New Value: February", "GroupExpansionChanged, Group:Months, New Value: False", "ExpandedGroupChanged, New Value: Homer: The Odyssey", "BehaviorModeChanged, New Value: Outlook", "VisibleOutlookGroupHeadersCountChanged, New Value: 2", "GroupVisibilityChanged, Group:Homer: The Odyssey, New Value: False", "MinimizedChanged, New Value:True" })
					Assert.Contains(line + Environment.NewLine, log);
			});
		}

		[Fact]
		public void AccordionButtonReleasesNormalAndLogsTheMode()
		{
			Run(form =>
			{
				OverviewUserControl overview = ShowPage<OverviewUserControl>(form, "Features Overview");
				ProgramRunner.Click(ProgramRunner.Field<ToggleButton>(overview, "AccordionBehaviorToggleButton"));
				// Pressing Accordion must release the Normal button.
				Assert.False(ProgramRunner.Field<ToggleButton>(overview, "NormalBehaviorToggleButton").Pressed);
				Assert.Contains("BehaviorModeChanged, New Value: Accordion" + Environment.NewLine, ProgramRunner.Field<TextBox>(overview, "EventLogTextBox").Text);
			});
		}

		[Fact]
		public void NewTextRepaintsTheCaption()
		{
			Run(form =>
			{
				GroupedNavigationBar bar = ProgramRunner.Field<GroupedNavigationBar>(ShowPage<OverviewUserControl>(form, "Features Overview"), "NavigationBar");
				// Pumping first clears paints that are already pending, so only the Text change
				// can set painted.
				Application.DoEvents();
				bool painted = false;
				bar.Paint += (sender, e) => painted = true;
				bar.Text = "New caption";
				Application.DoEvents();
				Assert.True(painted);
			});
		}

		[Fact]
		public void OutlookKeyboardKeysScrollToTheLastKey()
		{
			Run(form =>
			{
				OverviewUserControl overview = ShowPage<OverviewUserControl>(form, "Features Overview");
				GroupedNavigationBar bar = ProgramRunner.Field<GroupedNavigationBar>(overview, "NavigationBar");
				ProgramRunner.Click(ProgramRunner.Field<ToggleButton>(overview, "OutlookBehaviorToggleButton"));
				bar.Groups.Single(g => g.Title == "Keyboard Keys").Expanded = true;
				// Maximum - LargeChange + 1 is the largest value a user can scroll to, which puts
				// the bar at its end.
				bar.VScrollBar.Value = bar.VScrollBar.Maximum - bar.VScrollBar.LargeChange + 1;
				NavigationBarItem last = Item(bar, "M");
				// The last key's bounds are mapped into bar coordinates through the screen. A hit
				// just above their bottom must return that key, showing it is fully scrolled into
				// view.
				Rectangle shown = bar.RectangleToClient(last.RectangleToScreen(last.ClientRectangle));
				Assert.Same(last, bar.HitTest(new Point(shown.Left + 5, shown.Bottom - 2)).Target);
			});
		}

		/// <summary>The pixels of a part of the screen, once the program has painted what is waiting.</summary>
		private static int[] ScreenPixels(Rectangle bounds)
		{
			// Five rounds of pumping with 50 ms pauses let pending paints reach the screen before
			// it is copied.
			for (int i = 0; i < 5; i++)
			{
				Application.DoEvents();
				System.Threading.Thread.Sleep(50);
			}
			using (Bitmap bitmap = new Bitmap(bounds.Width, bounds.Height))
			{
				using (Graphics g = Graphics.FromImage(bitmap))
					g.CopyFromScreen(bounds.Location, Point.Empty, bounds.Size);
				// The pixels come back row by row as ARGB ints, so two reads can be compared with
				// Assert.Equal.
				return Enumerable.Range(0, bounds.Width * bounds.Height).Select(i => bitmap.GetPixel(i % bounds.Width, i / bounds.Width).ToArgb()).ToArray();
			}
		}

		[Fact]
		public void ScrollingRepaintsTheBarUnderItsCaption()
		{
			Run(form =>
			{
				GroupedNavigationBar bar = ProgramRunner.Field<GroupedNavigationBar>(ShowPage<OverviewUserControl>(form, "Features Overview"), "NavigationBar");
				foreach (NavigationBarGroup group in bar.Groups)
					group.Expanded = group.Title == "Keyboard Keys";
				// caption covers the top 20 rows without the right 30 pixels, and whole covers the
				// bar's full client area, both in screen coordinates.
				Rectangle caption = bar.RectangleToScreen(new Rectangle(0, 0, bar.Width - 30, 20)), whole = bar.RectangleToScreen(bar.ClientRectangle);
				int[] captionBefore = ScreenPixels(caption);
				NavigationBarItem key = Item(bar, "1");
				// Three steps of 20 are followed by one computed step. Adding the key's offset in
				// the bar plus half its height, less 10, moves the key's middle to y = 10, inside
				// the 20-row caption.
				foreach (int step in new[] { 20, 20, 20, 0 })
				{
					// The last step brings the first key under the caption.
					bar.VScrollBar.Value += step > 0 ? step : key.Parent.Top + key.Top + key.Height / 2 - 10;
					int[] scrolled = ScreenPixels(whole);
					// The caption must stay unchanged while the content scrolls under it. A full
					// repaint must then give the same pixels as the scroll did, showing the scroll
					// left nothing stale.
					Assert.Equal(captionBefore, ScreenPixels(caption));
					bar.Invalidate(true);
					Assert.Equal(scrolled, ScreenPixels(whole));
				}
			});
		}

		[Fact]
		public void ToolboxAddsSelectsMovesResizesAndDeletesControls()
		{
			Run(form =>
			{
				ToolboxUserControl toolbox = ShowPage<ToolboxUserControl>(form, "Toolbox Demo");
				GroupedNavigationBar toolboxBar = ProgramRunner.Field<GroupedNavigationBar>(toolbox, "ToolboxNavigationBar");
				DesignerSurface surface = ProgramRunner.Field<DesignerSurface>(toolbox, "DesignerSurface");
				PropertyGrid grid = ProgramRunner.Field<PropertyGrid>(toolbox, "SelectedControlPropertyGrid");
				Assert.Contains("B", toolboxBar.Groups.Select(g => g.Title));
				Assert.All(toolboxBar.Groups, g => Assert.All(((NavigationBarGroupItemsContainer)g.ContentControl).Items, i => Assert.StartsWith(g.Title, i.Text)));
				// The toolbox items live in a group of the outer bar, which is expanded so they
				// are shown before the double-click.
				ProgramRunner.Field<GroupedNavigationBar>(toolbox, "ToolboxContainerNavigationBar").ExpandedGroup = ProgramRunner.Field<NavigationBarGroup>(toolbox, "ToolboxNavigationBarGroup");
				Application.DoEvents();
				// A double-click on a toolbox item adds that control to the surface and selects
				// it.
				Send(Item(toolboxBar, "Button"), LeftDoubleClick, 5, 5);
				DesignerControlWrapper wrapper = surface.SelectedControl;
				Assert.IsType<Button>(wrapper.TheControl);
				Assert.Same(wrapper.TheControl, grid.SelectedObject);
				Point location = wrapper.Location;
				Send(wrapper, LeftDown, 2, 2);
				// The cursor is moved along with the message point, for code that reads the cursor
				// directly. A move of (40,30) from the press at (2,2) shifts the wrapper by
				// (40,30).
				Cursor.Position = surface.PointToScreen(new Point(location.X + 42, location.Y + 32));
				Send(wrapper, MouseMove, 42, 32);
				Send(wrapper, LeftUp, 42, 32);
				Assert.Equal(new Point(location.X + 40, location.Y + 30), wrapper.Location);
				Control gripper = wrapper.Controls.OfType<DesignerControlResizeGripper>().Single();
				Size size = wrapper.Size;
				Send(gripper, LeftDown, 1, 1);
				// The gripper is dragged from (1,1) to (21,11), and the wrapper must grow by the
				// same 20 by 10.
				Cursor.Position += new Size(20, 10);
				Send(gripper, MouseMove, 21, 11);
				Send(gripper, LeftUp, 21, 11);
				Assert.Equal(size + new Size(20, 10), wrapper.Size);
				Send(wrapper.TheControl, RightDown, 3, 3);
				Send(wrapper.TheControl, RightUp, 3, 3);
				// The menu takes the next click only when the right press has let go of the mouse.
				Assert.False(wrapper.TheControl.Capture);
				// The cast expects this exact ContextMenu type, and its ContextMenuControl must be
				// the wrapper it was opened for.
				ContextMenu menu = (ContextMenu)wrapper.ContextPopupMenu;
				Assert.Same(wrapper, menu.ContextMenuControl);
				ProgramRunner.Click(menu.Items.OfType<Button>().Single(b => b.Text == "Properties"));
				GroupedNavigationBar container = ProgramRunner.Field<GroupedNavigationBar>(toolbox, "ToolboxContainerNavigationBar");
				Assert.Same(ProgramRunner.Field<NavigationBarGroup>(toolbox, "PropertiesNavigationBarGroup"), container.ExpandedGroup);
				container.ExpandedGroup = container.Groups[0];
				// After Properties is collapsed, a double-click on the control must expand it
				// again, just as the menu's Properties command did.
				Send(wrapper.TheControl, LeftDoubleClick, 3, 3);
				Send(wrapper.TheControl, LeftUp, 3, 3);
				Assert.Same(ProgramRunner.Field<NavigationBarGroup>(toolbox, "PropertiesNavigationBarGroup"), container.ExpandedGroup);
				Send(wrapper.TheControl, RightDown, 3, 3);
				Send(wrapper.TheControl, RightUp, 3, 3);
				ProgramRunner.Click(menu.Items.OfType<Button>().Single(b => b.Text == "Delete"));
				// Delete must remove the wrapper and clear both the surface's selection and the
				// property grid.
				Assert.DoesNotContain(wrapper, surface.Controls.Cast<System.Windows.Forms.Control>());
				Assert.Null(surface.SelectedControl);
				Assert.Null(grid.SelectedObject);
			});
		}

		[Fact]
		public void PressOnAWrappedControlSelectsWithoutOperatingIt()
		{
			Run(form =>
			{
				ToolboxUserControl toolbox = ShowPage<ToolboxUserControl>(form, "Toolbox Demo");
				DesignerSurface surface = ProgramRunner.Field<DesignerSurface>(toolbox, "DesignerSurface");
				// The surface is expected to start with a selected control, which is used here as
				// the first one.
				DesignerControlWrapper first = surface.SelectedControl;
				DesignerControlWrapper second = surface.AddControl(typeof(CheckBox), new Point(200, 200));
				CheckBox checkBox = (CheckBox)second.TheControl;
				Send(first.TheControl, LeftDown, 3, 3);
				Send(first.TheControl, LeftUp, 3, 3);
				Assert.Same(first, surface.SelectedControl);
				Send(checkBox, LeftDown, 3, 3);
				Send(checkBox, LeftUp, 3, 3);
				Assert.Same(second, surface.SelectedControl);
				// The check box stays unchecked, because a press on a wrapped control only selects
				// it.
				Assert.False(checkBox.Checked);
			});
		}

		[Fact]
		public void CustomizationBrowsesPlanetsAndMovesStarsOnlyWhileShown()
		{
			Run(form =>
			{
				CustomizationUserControl customization = ShowPage<CustomizationUserControl>(form, "Customization Demo");
				GroupedNavigationBar planets = ProgramRunner.Field<GroupedNavigationBar>(customization, "PlanetsNavigationBar");
				GroupedNavigationBar info = ProgramRunner.Field<GroupedNavigationBar>(customization, "SatellitesAndInfoNavigationBar");
				SpaceBackgroundPanel background = ProgramRunner.Field<SpaceBackgroundPanel>(customization, "BackgroundPanel");
				Assert.Equal(new[] { "Inner Planets", "Outer Planets", "Trans-Neptunian Objects", "Description" }, planets.Groups.Select(g => g.Title));
				Assert.Equal("Mercury", planets.SelectedItem.Text);
				ProgramRunner.Click(Item(planets, "Saturn"));
				Assert.Equal(new[] { "Satellites", "Description" }, info.Groups.Select(g => g.Title));
				Assert.Equal(7, ((NavigationBarGroupItemsContainer)info.Groups[0].ContentControl).Items.Count);
				Assert.StartsWith("Saturn (9.5 AU)", info.Groups[1].ContentControl.Text);
				Assert.NotNull(background.SelectedPlanetImage);
				ProgramRunner.Click(Item(planets, "Pluto"));
				Assert.Equal(new[] { "Description" }, info.Groups.Select(g => g.Title));
				Assert.Null(background.SelectedPlanetImage);
				Assert.IsType<SpaceGroupedNavigationBarPaintManager>(planets.PaintManager);
				Assert.IsType<SpaceNavigationBarGroupItemsContainerPaintManager>(((NavigationBarGroupItemsContainer)planets.Groups[0].ContentControl).PaintManager);
				Assert.IsType<SpaceScrollBarPaintManager>(info.VScrollBar.CustomPaintManager);
				// Star movement runs only while the Customization page is shown: it stops when
				// another tab is selected and resumes on return.
				Assert.True(background.StarMovementEnabled);
				ShowPage<OverviewUserControl>(form, "Features Overview");
				Assert.False(background.StarMovementEnabled);
				ShowPage<CustomizationUserControl>(form, "Customization Demo");
				Assert.True(background.StarMovementEnabled);
			});
		}
	}
}
