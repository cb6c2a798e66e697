/*
 * Drives the Scribble sample through its own startup with ProgramRunner and checks several parts
 * of it: the main window, strokes drawn on the drawing panel, the ribbon's pen and background
 * controls, scrolling, the status bar and the application menu. Each test runs inside the sample's
 * message loop. It reaches designer fields and the private stroke list by reflection, and it feeds
 * the panel synthetic mouse events instead of real input. Strokes are read back from the static
 * Program.Drawing, so each assertion looks at the last polyline added there.
 */
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Elegant.Ui.Tests;
using Xunit;

namespace Elegant.Ui.Samples.ScribbleSample.Tests
{
	public class ScribbleSampleTests
	{
		/// <summary>
		/// The sample's Main is started and the test runs once the main window shows; a failure
		/// inside the test is rethrown here after Main returns.
		/// </summary>
		private static void RunScribble(System.Action<MainForm> test)
		{
			ProgramRunner.Run(typeof(MainForm).Assembly, test);
		}

		private static DrawingPanel Panel(MainForm form)
		{
			// Reads the designer field by reflection, so renaming that field in the form breaks
			// every test that uses this helper.
			return ProgramRunner.Field<DrawingPanel>(form, "DrawingPanel");
		}

		/// <summary>Draws a stroke with the left button and returns it.</summary>
		private static Polyline Stroke(MainForm form, int x1, int y1, int x2, int y2)
		{
			DrawingPanel panel = Panel(form);
			ProgramRunner.Mouse(panel, "OnMouseDown", x1, y1);
			// The midpoint uses integer division: 10,10 to 50,40 gives a move at 30,25, while
			// 10,10 to -5,-5 gives (10 + -5) / 2 = 2 for both coordinates.
			ProgramRunner.Mouse(panel, "OnMouseMove", (x1 + x2) / 2, (y1 + y2) / 2);
			ProgramRunner.Mouse(panel, "OnMouseUp", x2, y2);
			// The last entry of the private list is taken as the stroke just drawn, which holds
			// only while new strokes are appended at the end.
			var polylines = (List<Polyline>)typeof(Drawing).GetField("_polylines", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(Program.Drawing);
			return polylines.Last();
		}

		private static ToggleButton ColorButton(MainForm form, string id)
		{
			// Ids are the prefix followed by the colour's ToString text, built the same way by the
			// tests; Single throws if the group holds no match or several.
			string group = id.StartsWith("PenColor") ? "PenColorGroup" : "BackgroundColorButtonGroup";
			return ProgramRunner.Field<Control>(form, group).Controls.OfType<ToggleButton>().Single(b => b.Id == id);
		}

		[Fact]
		public void StartShowsTheMainWindowAfterTheSplash()
		{
			RunScribble(form =>
			{
				Assert.Equal("Elegant Scribble Sample", form.Text);
				// The splash must be gone or hidden by the time the main window is visible.
				Assert.DoesNotContain(Application.OpenForms.Cast<Form>(), f => f is SplashForm && f.Visible);
				Assert.True(ProgramRunner.Field<Ribbon>(form, "Ribbon").Visible);
				Assert.True(Panel(form).Visible);
				Assert.True(ProgramRunner.Field<StatusBar>(form, "statusBar1").Visible);
			});
		}

		[Fact]
		public void StrokeTakesThePointsAndTheDefaultPen()
		{
			RunScribble(form =>
			{
				Polyline stroke = Stroke(form, 10, 10, 50, 40);
				// The three points are the down, midpoint move and up positions, taken as given
				// because the panel has not been scrolled.
				Assert.Equal(new[] { new PointF(10, 10), new PointF(30, 25), new PointF(50, 40) }, stroke.Points);
				Assert.Equal(2f, stroke.Width);
				Assert.Equal(DashStyle.Dash, stroke.DashStyle);
				Assert.Equal(Program.CurrentPenColor, stroke.Color);
			});
		}

		[Fact]
		public void StrokeReleasedAboveTheOriginIsClosed()
		{
			RunScribble(form =>
			{
				Polyline stroke = Stroke(form, 10, 10, -5, -5);
				int points = stroke.Points.Count;
				// After the release at -5,-5, a move with no button held must add no point, which
				// shows the stroke is finished.
				ProgramRunner.Mouse(Panel(form), "OnMouseMove", 60, 60, MouseButtons.None);
				Assert.Equal(points, stroke.Points.Count);
			});
		}

		[Fact]
		public void DashStyleComboBoxListsTheStylesAndSetsTheStroke()
		{
			RunScribble(form =>
			{
				ComboBox comboBox = ProgramRunner.Field<ComboBox>(form, "PenDashStyleComboBox");
				// DashStyle.Custom, which GDI+ uses with a DashPattern, must be absent from the
				// list.
				Assert.DoesNotContain(DashStyle.Custom, comboBox.Items.Cast<object>());
				comboBox.SelectedItem = DashStyle.DashDotDot;
				Assert.Equal(DashStyle.DashDotDot, Stroke(form, 5, 5, 20, 20).DashStyle);
			});
		}

		[Fact]
		public void PenColorButtonSetsTheStrokeColor()
		{
			RunScribble(form =>
			{
				ProgramRunner.Click(ColorButton(form, "PenColor" + Color.Blue));
				Assert.Equal(Color.Blue, Stroke(form, 5, 5, 20, 20).Color);
			});
		}

		[Fact]
		public void BackgroundColorButtonsColorThePanel()
		{
			RunScribble(form =>
			{
				ProgramRunner.Click(ColorButton(form, "BackgroundColor" + Color.LightGreen));
				Assert.Equal(Color.LightGreen, Panel(form).BackColor);
			});
		}

		[Fact]
		public void ClearDrawingEmptiesTheDrawing()
		{
			RunScribble(form =>
			{
				Stroke(form, 5, 5, 20, 20);
				ProgramRunner.Click(ProgramRunner.Field<Button>(form, "ClearDrawingButton"));
				// PolylinesCount reads the same shared drawing that Stroke reads its result from.
				Assert.Equal(0, Program.Drawing.PolylinesCount);
			});
		}

		[Fact]
		public void LargeDrawingScrolls()
		{
			RunScribble(form =>
			{
				DrawingPanel panel = Panel(form);
				HorizontalScrollBar bar = panel.Controls.OfType<HorizontalScrollBar>().Single();
				// With no drawing wider than the panel the horizontal bar starts disabled; a
				// stroke ending 300 pixels past the right edge must enable it.
				Assert.False(bar.Enabled);
				Stroke(form, 10, 10, panel.Width + 300, 20);
				Assert.True(bar.Enabled);
				bar.Value = 100;
				// Points are stored in drawing coordinates: after scrolling 100 pixels, a press at
				// x 10 is stored at 10 + 100 = 110, with y unchanged.
				Assert.Equal(new PointF(110, 10), Stroke(form, 10, 10, 20, 20).Points[0]);
			});
		}

		[Fact]
		public void StatusBarShowsTheMousePosition()
		{
			RunScribble(form =>
			{
				ProgramRunner.Mouse(Panel(form), "OnMouseMove", 42, 17, MouseButtons.None);
				// The label follows the move's client coordinates even with no button pressed.
				Assert.Equal("X: 42; Y: 17", ProgramRunner.Field<Label>(form, "MouseCursorPositionLabel").Text);
			});
		}

		[Fact]
		public void ApplicationMenuCloseAndExitCloseTheWindow()
		{
			RunScribble(form =>
			{
				ProgramRunner.Field<Ribbon>(form, "Ribbon").ShowApplicationMenu();
				ProgramRunner.Click(ProgramRunner.Field<Button>(form, "CloseOfAppMenuButton"));
				// Either disposal or hiding counts as closed; ProgramRunner closes the form
				// afterward only if it is not yet disposed.
				Assert.True(form.IsDisposed || !form.Visible);
			});
			// A second run of Main is needed because the first one ends when its window closes.
			RunScribble(form =>
			{
				ApplicationMenu menu = ProgramRunner.Field<ApplicationMenu>(form, "applicationMenu1");
				// Exit is found by name anywhere under the menu's controls, not through a designer
				// field.
				ProgramRunner.Click(menu.Controls.Find("ExitButton", true).Single());
				Assert.True(form.IsDisposed || !form.Visible);
			});
		}

		[Fact]
		public void ApplicationMenuSwitchesTheTheme()
		{
			RunScribble(form =>
			{
				ApplicationMenu menu = ProgramRunner.Field<ApplicationMenu>(form, "applicationMenu1");
				DropDown themes = ProgramRunner.Field<DropDown>(form, "CurrentUIThemeOfAppMenuDropDown");
				// The theme drop-down must already be an item of the application menu before the
				// menu is shown.
				Assert.Contains(themes, menu.Items.Cast<System.Windows.Forms.Control>());
				ProgramRunner.Field<Ribbon>(form, "Ribbon").ShowApplicationMenu();
				ProgramRunner.Click(themes);
				ProgramRunner.Click(ProgramRunner.Field<ToggleButton>(form, "Office2007BlueOfAppMenuToggleButton"));
				Assert.Equal(EmbeddedTheme.LunaBlue, SkinManager.CurrentTheme);
				// Picking the blue theme leaves the black toggle released, so the theme toggles
				// act as a single choice.
				Assert.False(ProgramRunner.Field<ToggleButton>(form, "Office2007BlackOfAppMenuToggleButton").Pressed);
				ProgramRunner.Click(ProgramRunner.Field<ToggleButton>(form, "Office2007BlackOfAppMenuToggleButton"));
				Assert.Equal(EmbeddedTheme.LunaGray, SkinManager.CurrentTheme);
			});
		}
	}
}
