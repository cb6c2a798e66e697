/*
 * Exercises the data binding sample end to end. Each test starts the program through
 * ProgramRunner, reaches its private controls by field name, and drives them the way a user would.
 * Press and Edit give a control the focus before acting on it, so focus moves between fields as it
 * does in real use. WaitFor pumps the message loop so that timer-driven changes can happen.
 * Employees returns the binding manager of the employee table, whose Count and Position the tests
 * read to check navigation. Marks counts the controls in the item marks panel.
 */
using System;
using System.Data;
using System.Linq;
using System.Windows.Forms;
using Elegant.Ui.Tests;
using Xunit;

namespace Elegant.Ui.Samples.DataBindingSample.Tests
{
	public class DataBindingSampleTests
	{
		private static void RunSample(Action<MainForm> test)
		{
			ProgramRunner.Run(typeof(MainForm).Assembly, test);
		}

		private static T Field<T>(MainForm form, string name)
		{
			return ProgramRunner.Field<T>(form, name);
		}

		private static BindingManagerBase Employees(MainForm form)
		{
			// Indexing BindingContext by the data set and the member name gives the currency
			// manager for that pair. The tests rely on it being the one the form's fields use,
			// since Count and Position are read from it.
			return form.BindingContext[Field<EmployeesDataSet>(form, "EmployeesDataSet"), "EmployeesTable"];
		}

		private static int Marks(MainForm form)
		{
			// The tests expect this count to equal Position + 1: 1 at start, 5 after four Next
			// presses, and 3 after stepping back two.
			return Field<FlowLayoutPanel>(form, "ItemMarksPanel").Controls.Count;
		}

		/// <summary>Clicks a button as the user does: only while it is enabled, and the click takes the focus.</summary>
		private static void Press(MainForm form, string button, int times = 1)
		{
			for (int i = 0; i < times; i++)
			{
				Button target = Field<Button>(form, button);
				// Asserting Enabled makes a press on a disabled button fail the test instead of
				// silently doing nothing.
				Assert.True(target.Enabled);
				target.Focus();
				ProgramRunner.Click(target);
			}
		}

		/// <summary>Types into a field as the user does: the field's editor takes the focus first.</summary>
		private static void Edit(System.Windows.Forms.Control field, Action<System.Windows.Forms.Control> type)
		{
			// When the field has children, its first child is taken as the editor that gets focus
			// and text; otherwise the field itself is used.
			System.Windows.Forms.Control editor = field.Controls.Count > 0 ? field.Controls[0] : field;
			editor.Focus();
			type(editor);
		}

		/// <summary>Lets the program's message loop run until the condition holds.</summary>
		private static void WaitFor(Func<bool> condition)
		{
			// The limit is five seconds, and the final assert turns a timeout into a test failure
			// instead of a silent return.
			DateTime deadline = DateTime.Now.AddSeconds(5);
			while (!condition() && DateTime.Now < deadline)
				Application.DoEvents();
			Assert.True(condition());
		}

		[Fact]
		public void StartShowsTheFirstOfSeventeenRecords()
		{
			RunSample(form =>
			{
				Assert.Equal("Elegant Controls Data Binding Sample", form.Text);
				Assert.Equal(17, Employees(form).Count);
				// The expected values are, in order: the name label, name, occupation, homepage,
				// age (a decimal, since NumericUpDown.Value is decimal) and married.
				Assert.Equal(new object[] { "Name", "John Smith", "Driver", "smithdriver123.com", 40m, true }, new object[] { Field<TextBox>(form, "NameTextBox").LabelText, Field<TextBox>(form, "NameTextBox").Text, Field<TextBox>(form, "OccupationTextBox").Text, Field<TextBox>(form, "HomepageTextBox").Text, Field<NumericUpDown>(form, "AgeNumericUpDown").Value, Field<CheckBox>(form, "MarriedCheckBox").Checked });
				Assert.False(Field<Button>(form, "PreviousButton").Enabled);
				Assert.True(Field<Button>(form, "NextButton").Enabled);
				Assert.Equal(1, Marks(form));
			});
		}

		[Fact]
		public void NextMovesOnUntilTheLastRecord()
		{
			RunSample(form =>
			{
				Press(form, "NextButton");
				Assert.Equal("Alexander Grove", Field<TextBox>(form, "NameTextBox").Text);
				Assert.True(Field<Button>(form, "PreviousButton").Enabled);
				// One press reached index 1; fifteen more reach index 16, the last of the 17
				// records.
				Press(form, "NextButton", 15);
				Assert.Equal("John Kicker", Field<TextBox>(form, "NameTextBox").Text);
				Assert.False(Field<Button>(form, "NextButton").Enabled);
			});
		}

		[Fact]
		public void PreviousMovesBackUntilTheFirstRecord()
		{
			RunSample(form =>
			{
				Press(form, "NextButton", 2);
				Press(form, "PreviousButton");
				Assert.Equal("Alexander Grove", Field<TextBox>(form, "NameTextBox").Text);
				Press(form, "PreviousButton");
				// Two Next presses went to index 2, so two Previous presses come back to 0.
				Assert.Equal(0, Employees(form).Position);
				Assert.False(Field<Button>(form, "PreviousButton").Enabled);
				Assert.True(Field<Button>(form, "NextButton").Enabled);
			});
		}

		[Fact]
		public void SlideShowStepsWrapsAndLocksTheFields()
		{
			RunSample(form =>
			{
				// Starting at the last record lets the test see the slide show wrap from index 16
				// back to 0.
				Press(form, "NextButton", 15);
				ToggleButton slideShow = Field<ToggleButton>(form, "SlideShowButton");
				ProgramRunner.Click(slideShow);
				Assert.True(slideShow.Pressed);
				Assert.False(Field<TextBox>(form, "NameTextBox").Enabled);
				Assert.False(Field<CheckBox>(form, "MarriedCheckBox").Enabled);
				Assert.False(Field<Button>(form, "PreviousButton").Enabled);
				// The slide show advances on a timer, so Position changes only while the message
				// loop runs.
				WaitFor(() => Employees(form).Position == 16);
				Assert.False(Field<Button>(form, "NextButton").Enabled);
				WaitFor(() => Employees(form).Position == 0);
				Assert.Equal("John Smith", Field<TextBox>(form, "NameTextBox").Text);
				ProgramRunner.Click(slideShow);
				Assert.False(slideShow.Pressed);
				Assert.True(Field<TextBox>(form, "NameTextBox").Enabled);
				Assert.True(Field<Button>(form, "NextButton").Enabled);
				// After stopping, 900 ms of message pumping with Position still at 0 shows the
				// timer no longer steps.
				DateTime until = DateTime.Now.AddMilliseconds(900);
				while (DateTime.Now < until)
					Application.DoEvents();
				Assert.Equal(0, Employees(form).Position);
			});
		}

		[Fact]
		public void ItemMarksFollowThePosition()
		{
			RunSample(form =>
			{
				Press(form, "NextButton", 4);
				Assert.Equal(5, Marks(form));
				Press(form, "PreviousButton", 2);
				Assert.Equal(3, Marks(form));
			});
		}

		[Fact]
		public void EditsChangeTheCurrentRecord()
		{
			RunSample(form =>
			{
				Press(form, "NextButton");
				Edit(Field<TextBox>(form, "NameTextBox"), editor => editor.Text = "Alex Grove");
				Edit(Field<TextBox>(form, "OccupationTextBox"), editor => editor.Text = "Tester");
				Edit(Field<TextBox>(form, "HomepageTextBox"), editor => editor.Text = "grove.example");
				// The arrow part of the age control is the one child of its inner control that is
				// not a text box. The test expects the press and release at (2,2) to leave the age
				// at 26.
				var ageArrows = Field<NumericUpDown>(form, "AgeNumericUpDown").Controls[0].Controls.Cast<System.Windows.Forms.Control>().Single(c => !(c is System.Windows.Forms.TextBoxBase));
				ProgramRunner.Mouse(ageArrows, "OnMouseDown", 2, 2);
				ProgramRunner.Mouse(ageArrows, "OnMouseUp", 2, 2);
				Edit(Field<CheckBox>(form, "MarriedCheckBox"), ProgramRunner.Click);
				// Moving to another record and back makes the fields reload from the data, so the
				// asserts below see what was actually stored.
				Press(form, "NextButton");
				Press(form, "PreviousButton");
				Assert.Equal(new object[] { "Alex Grove", "Tester", "grove.example", 26m, true }, new object[] { Field<TextBox>(form, "NameTextBox").Text, Field<TextBox>(form, "OccupationTextBox").Text, Field<TextBox>(form, "HomepageTextBox").Text, Field<NumericUpDown>(form, "AgeNumericUpDown").Value, Field<CheckBox>(form, "MarriedCheckBox").Checked });
				DataRow row = Field<EmployeesDataSet>(form, "EmployeesDataSet").EmployeesTable.Rows[1];
				// The row holds Age as an int while the control reports a decimal, hence 26 here
				// and 26m above.
				Assert.Equal(new object[] { "Alex Grove", 26, true }, new object[] { row["Name"], row["Age"], row["Married"] });
			});
		}
	}
}
