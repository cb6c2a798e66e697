/*
 * These tests drive the Commands sample's MainForm through ProgramRunner.Run with the sample's
 * assembly. Helpers reach private controls by field name and read BoundGridControl's rows from its
 * private _rows list. They learn the colour a row is painted with by hooking ModifyCellStyle while
 * the grid draws into a bitmap. The tests call the highlight timers' Tick handlers directly
 * instead of waiting for their intervals. The tests check the dynamic ribbon controls, the event
 * log, row highlighting, enabling commands from the grid, themes, the application menu and layout.
 */
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Elegant.Ui.Grid;
using Elegant.Ui.Tests;
using Xunit;

namespace Elegant.Ui.Samples.CommandsSample.Tests
{
	public class CommandsSampleTests
	{
		private static void RunCommands(System.Action<MainForm> test)
		{
			ProgramRunner.Run(typeof(MainForm).Assembly, test);
		}

		private static RibbonGroup DynamicGroup(MainForm form)
		{
			return ProgramRunner.Field<RibbonGroup>(form, "AddedControlsGroup");
		}

		private static BoundGridControl Grid(MainForm form, string name)
		{
			return ProgramRunner.Field<BoundGridControl>(form, name);
		}

		/// <summary>The items the grid shows a row for.</summary>
		private static List<object> GridItems(BoundGridControl grid)
		{
			// DataRow is qualified as Grid.DataRow because both System.Data and Elegant.Ui.Grid
			// are imported. Inside this namespace, Grid resolves to Elegant.Ui.Grid.
			var rows = (List<Grid.DataRow>)typeof(BoundGridControl).GetField("_rows", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(grid);
			return rows.Select(row => row.Data).ToList();
		}

		private static System.Data.DataTable Events(MainForm form)
		{
			// The log of command events that the events grid is bound to.
			return ProgramRunner.Field<CommandEventsDataSet>(form, "CommandEventsDataSet").CommandEventsTable;
		}

		private static void Press(MainForm form, string button)
		{
			ProgramRunner.Field<Button>(form, button).PerformClick();
		}

		/// <summary>Clicks the cell of the first row of All Commands at x.</summary>
		private static void ClickFirstRow(BoundGridControl grid, int x)
		{
			int rowHeight = grid.Font.Height + 6;
			// The y value skips a header band of max(22, rowHeight) and lands in the middle of the
			// first data row. For example, a font 13 px high gives rowHeight 19 and y = 22 + 9 =
			// 31.
			ProgramRunner.Mouse(grid, "OnMouseClick", x, System.Math.Max(22, rowHeight) + rowHeight / 2);
		}

		/// <summary>Runs one tick of a highlight timer, as its interval passing does.</summary>
		private static void Tick(MainForm form, string handler)
		{
			// The handler is called with a null sender and empty event args; this is one tick,
			// with no waiting for the timer.
			typeof(MainForm).GetMethod(handler, BindingFlags.Instance | BindingFlags.NonPublic).Invoke(form, new object[] { null, System.EventArgs.Empty });
		}

		/// <summary>The background each data row of All Commands is painted with, by its item.</summary>
		private static Dictionary<object, Color> PaintedRowColors(BoundGridControl grid)
		{
			var colors = new Dictionary<object, Color>();
			ModifyCellStyleEventHandler handler = (sender, e) =>
			{
				// Header and other non-data rows are skipped. For a row whose cells are styled
				// more than once, the last colour set wins.
				if (e.Cell.Row is Grid.DataRow)
					colors[((Grid.DataRow)e.Cell.Row).Data] = e.Style.BackgroundColor;
			};
			grid.ModifyCellStyle += handler;
			using (Bitmap bitmap = new Bitmap(grid.Width, grid.Height))
				grid.DrawToBitmap(bitmap, grid.ClientRectangle);
			// The handler is removed again, so later paints are not recorded into a dictionary
			// that has already been returned.
			grid.ModifyCellStyle -= handler;
			return colors;
		}

		[Fact]
		public void StartShowsTheGridsAndTwoDynamicControls()
		{
			RunCommands(form =>
			{
				Assert.Equal("Elegant UI Commands Sample", form.Text);
				Assert.DoesNotContain(Application.OpenForms.Cast<Form>(), f => f is SplashForm && f.Visible);
				Assert.True(ProgramRunner.Field<Ribbon>(form, "Ribbon").Visible);
				// The grid has to show exactly CommandManager's commands, in the same order.
				Assert.Equal(CommandManager.Commands.Cast<object>(), GridItems(Grid(form, "AllCommandsGridControl")));
				// The sample starts with two dynamic controls, numbered 1 and 2.
				Assert.Equal(new[] { "Dynamic Button 1", "Dynamic Toggle Button 2" }, DynamicGroup(form).Controls.Cast<System.Windows.Forms.Control>().Select(c => c.Text));
				Assert.Empty(GridItems(Grid(form, "CommandEventsGridControl")));
			});
		}

		[Fact]
		public void AddButtonsAddNumberedControlsWithNewCommands()
		{
			RunCommands(form =>
			{
				Press(form, "AddCheckBoxButton");
				Press(form, "AddTextBoxButton");
				Press(form, "AddComboBoxButton");
				Press(form, "AddNumericUpDownButton");
				// Control and Button here are Elegant.Ui's types, found before the Windows Forms
				// ones because they sit in an enclosing namespace. Skip(2) passes over the two
				// controls created at startup.
				var added = DynamicGroup(form).Controls.Cast<Control>().Skip(2).ToList();
				// Numbering continues from 3, and controls with a label show their text in
				// LabelText rather than Text.
				Assert.Equal(new[] { "Dynamic Check Box 3", "Dynamic Text Box 4", "Dynamic ComboBox 5", "Dynamic Numeric Up/Down 6" }, added.Select(c => c is ControlWithLabel ? ((ControlWithLabel)c).LabelText : c.Text));
				Assert.IsType<ComboBox>(added[2]);
				Assert.Equal(3, ((ComboBox)added[2]).Items.Count);
				Assert.Equal("Dynamic4", added[1].Command.Name);
				Assert.NotNull(added[3].SmallImages.GetImage(NumericUpDownState.Normal));
				Assert.Contains(added[3].Command, GridItems(Grid(form, "AllCommandsGridControl")));
				// In a DataTable filter, * is a wildcard, so this counts log rows for any Dynamic
				// command. Adding controls must log no events.
				Assert.Equal(0, Events(form).Select("CommandName LIKE 'Dynamic*'").Length);
			});
		}

		[Fact]
		public void RemoveTakesAwayTheControlAndItsCommand()
		{
			RunCommands(form =>
			{
				RibbonGroup group = DynamicGroup(form);
				Control first = (Control)group.Controls[0];
				Command command = first.Command;
				Press(form, "RemoveFirstControlButton");
				// Removing a control both disposes it and unregisters its command, so the command
				// also leaves the All Commands grid.
				Assert.True(first.IsDisposed);
				Assert.DoesNotContain(command, CommandManager.Commands);
				Assert.DoesNotContain(command, GridItems(Grid(form, "AllCommandsGridControl")));
				Press(form, "RemoveLastControlButton");
				Assert.Equal(0, group.Controls.Count);
				// Pressing remove on an empty group does nothing and throws nothing.
				Press(form, "RemoveLastControlButton");
				Press(form, "RemoveFirstControlButton");
				Assert.Equal(0, group.Controls.Count);
				Press(form, "AddButtonButton");
				// Once the group is empty, numbering starts again at 1.
				Assert.Equal("Dynamic Button 1", group.Controls[0].Text);
			});
		}

		[Fact]
		public void UsingControlsLogsEventsAndHighlightsTheRow()
		{
			RunCommands(form =>
			{
				// Cast<Button> needs both startup controls to be Buttons, yet the second is logged
				// as a ToggleButton.
				var controls = DynamicGroup(form).Controls.Cast<Button>().ToList();
				BoundGridControl grid = Grid(form, "AllCommandsGridControl");
				controls[0].PerformClick();
				Tick(form, "HighlightingExecutedCommandTimer_Tick");
				// After one tick, a command that was just executed shows red. A data change shows
				// blue on its own timer.
				Assert.Equal(Color.Red, PaintedRowColors(grid)[controls[0].Command]);
				controls[1].PerformClick();
				Tick(form, "HighlightingDataChangedCommandTimer_Tick");
				Assert.Equal(Color.Blue, PaintedRowColors(grid)[controls[1].Command]);
				var rows = Events(form).Rows.Cast<System.Data.DataRow>().Select(r => r["CommandName"] + "|" + r["EventType"] + "|" + r["Invoker"]).ToList();
				// Each log row is turned into "name|event|invoker" so that whole rows can be
				// compared as strings.
				Assert.Contains("Dynamic1|Executed|DynamicButton1 (Button)", rows);
				Assert.Contains("Dynamic2|Data Changed|DynamicToggleButton2 (ToggleButton)", rows);
				Assert.Equal(GridItems(Grid(form, "CommandEventsGridControl")).Count, Events(form).Rows.Count);
			});
		}

		[Fact]
		public void HighlightBlinksThenEnds()
		{
			RunCommands(form =>
			{
				Button button = (Button)DynamicGroup(form).Controls[0];
				BoundGridControl grid = Grid(form, "AllCommandsGridControl");
				button.PerformClick();
				var seen = new List<Color>();
				for (int i = 0; i < 5; i++)
				{
					seen.Add(PaintedRowColors(grid)[button.Command]);
					Tick(form, "HighlightingExecutedCommandTimer_Tick");
				}
				// Colours are captured before each tick, so the row starts at Window and then
				// swaps with red on every tick.
				Assert.Equal(new[] { SystemColors.Window, Color.Red, SystemColors.Window, Color.Red, SystemColors.Window }, seen);
				Assert.False(ProgramRunner.Field<Timer>(form, "_highlightingExecutedCommandTimer").Enabled);
				// After the fifth tick the timer is off, and the row gets no style at all, which
				// reads as Color.Empty.
				Assert.Equal(Color.Empty, PaintedRowColors(grid)[button.Command]);
			});
		}

		[Fact]
		public void GridExecutesCommandsAndSwitchesEnabled()
		{
			RunCommands(form =>
			{
				BoundGridControl grid = Grid(form, "AllCommandsGridControl");
				Assert.Same(ApplicationCommands.AddButton, GridItems(grid)[0]);
				// Clicking this cell executes AddButton, which adds a third control. Because the
				// grid is not a control that invokes commands, the log records an empty invoker.
				ClickFirstRow(grid, 23 + 155 - 10);
				Assert.Equal(3, DynamicGroup(form).Controls.Count);
				Assert.Contains(Events(form).Rows.Cast<System.Data.DataRow>(), r => (string)r["CommandName"] == "AddButton" && (string)r["EventType"] == "Executed" && (string)r["Invoker"] == "");
				Button addButton = ProgramRunner.Field<Button>(form, "AddButtonButton");
				// Paints that are still pending are run before the hook is added, so only repaints
				// caused by the next click count.
				Application.DoEvents();
				bool repainted = false;
				grid.ModifyCellStyle += (sender, e) => repainted |= e.Cell is CheckBoxCell;
				// A click in the Enabled check box cell turns the command off. The sample's Add
				// Button button follows it, and a second click turns both back on.
				ClickFirstRow(grid, 23 + 155 + 25);
				Application.DoEvents();
				Assert.True(repainted);
				Assert.False(ApplicationCommands.AddButton.Enabled);
				Assert.False(addButton.Enabled);
				ClickFirstRow(grid, 23 + 155 + 25);
				Assert.True(addButton.Enabled);
			});
		}

		[Fact]
		public void ThemeMenuLoadsTheChosenTheme()
		{
			RunCommands(form =>
			{
				PopupMenu themes = ProgramRunner.Field<PopupMenu>(form, "applicationMenuRightPanePopupMenu1");
				// The application menu's right pane holds 21 theme toggle buttons sharing the
				// AppMenu radio group.
				Assert.Equal(21, themes.Items.OfType<ToggleButton>().Count(b => b.RadioGroupName == "AppMenu"));
				ToggleButton orange = ProgramRunner.Field<ToggleButton>(form, "Office2013OrangeDarkGreyToggleButton");
				ProgramRunner.Click(orange);
				Assert.Equal(EmbeddedTheme.Office2013OrangeDarkGrey, SkinManager.CurrentTheme);
				Assert.False(ProgramRunner.Field<ToggleButton>(form, "Office2010BlueToggleButton").Pressed);
				// Once the theme is applied, the splitter and the label take its colours, checked
				// here as exact RGB values.
				Assert.Equal(Color.FromArgb(229, 229, 229), ProgramRunner.Field<Splitter>(form, "splitter1").BackColor);
				Assert.Equal(Color.FromArgb(229, 229, 229), ProgramRunner.Field<Label>(form, "AllCommandsLabel").BackColor);
				ProgramRunner.Click(ProgramRunner.Field<ToggleButton>(form, "SystemOfAppMenuToggleButton"));
				Assert.Equal(EmbeddedTheme.System, SkinManager.CurrentTheme);
				Assert.False(orange.Pressed);
			});
		}

		[Fact]
		public void CloseAndExitInTheMenuCloseTheWindow()
		{
			RunCommands(form =>
			{
				Press(form, "CloseOfAppMenuButton");
				// Closing can either hide the form or dispose it, and the test accepts both.
				Assert.True(form.IsDisposed || !form.Visible);
			});
			RunCommands(form =>
			{
				ApplicationMenu menu = ProgramRunner.Field<ApplicationMenu>(form, "applicationMenu1");
				ProgramRunner.Find<Button>(menu, "ExitButton").PerformClick();
				Assert.True(form.IsDisposed || !form.Visible);
			});
		}

		[Fact]
		public void ResizeKeepsTheCommandsPanelAtTwoFifths()
		{
			RunCommands(form =>
			{
				form.Width = 1000;
				// At a width of 1000, two fifths gives 400.
				Assert.Equal(400, ProgramRunner.Field<Panel>(form, "AllCommandsPanel").Width);
			});
		}

		[Fact]
		public void ApplicationMenuKeepsItsWidthAtEveryOpening()
		{
			RunCommands(form =>
			{
				ApplicationMenu menu = ProgramRunner.Field<ApplicationMenu>(form, "applicationMenu1");
				var widths = new List<int>();
				for (int i = 0; i < 5; i++)
				{
					// Clicking at this point on the ribbon opens the application menu, and it is
					// hidden again before the next opening.
					ProgramRunner.Mouse(ProgramRunner.Field<Ribbon>(form, "Ribbon"), "OnMouseClick", 20, 36);
					widths.Add(menu.Width);
					menu.Hide();
				}
				Assert.Equal(widths[0], widths[4]);
			});
		}

		[Fact]
		public void AddingAndRemovingControlsFitsTheRibbonAgain()
		{
			RunCommands(form =>
			{
				for (int i = 0; i < 12; i++)
					Press(form, "AddTextBoxButton");
				// Twelve more text boxes no longer fit, so the group collapses.
				Assert.False(DynamicGroup(form).Expanded);
				for (int i = 0; i < 12; i++)
					Press(form, "RemoveLastControlButton");
				// Removing them again lets the group expand once more.
				Assert.True(DynamicGroup(form).Expanded);
			});
		}
	}
}
