/*
 * These tests drive the Commands Designer form, CommandEditorForm, over throwaway project folders
 * that Project writes into the temp directory. Designer builds the same kind of service container
 * and HostDte that the host program builds. It then shows the form without blocking, runs the test
 * body, and detaches the grid's binding before the form is disposed. Buttons that open a modal
 * dialog block until that dialog closes, so each test arms Answer before the click, and Answer's
 * timer then answers from inside the dialog's message loop. xUnit makes a new instance for each
 * test and calls Dispose after it, which clears the commands the designer registered.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel.Design;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using EnvDTEHost;
using Xunit;

namespace Elegant.Ui.Tests
{
	public class CommandsDesignerTests : IDisposable
	{
		/// <summary>
		/// This attribute uses the two-argument form, with both arguments naming
		/// Temp.ApplicationCommands. OkWithNoCommandsClassCreatesApplicationCommands expects the
		/// same text in the file the designer generates.
		/// </summary>
		private const string Attribute = "[assembly: Elegant.Ui.CommandSourceAttribute(\"Temp.ApplicationCommands\", \"Temp.ApplicationCommands\")]\n";
		private const string Commands = Attribute + "namespace Temp\n{\n    public class ApplicationCommands\n    {\n" +
			"        public static Elegant.Ui.Command Open = new Elegant.Ui.Command(\"Open\");\n" +
			"        public static Elegant.Ui.Command Save = new Elegant.Ui.Command(\"Save\");\n    }\n}\n";

		/// <summary>A new project folder holding MainForm.cs and, when given, ApplicationCommands.cs.</summary>
		private static string Project(string commands)
		{
			// The "N" format gives 32 hex digits with no hyphens, so every call gets a folder of
			// its own and tests never see each other's files.
			string folder = Path.Combine(Path.GetTempPath(), "Temp" + Guid.NewGuid().ToString("N"));
			Directory.CreateDirectory(folder);
			// MainForm.cs only has to exist as the active document that HostDte is given. Here it
			// is a plain class, not a Form.
			File.WriteAllText(Path.Combine(folder, "MainForm.cs"), "namespace Temp\n{\n    public class MainForm\n    {\n    }\n}\n");
			// With null, no ApplicationCommands.cs is written, which leaves the designer with no
			// commands class to read.
			if (commands != null)
				File.WriteAllText(Path.Combine(folder, "ApplicationCommands.cs"), commands);
			return folder;
		}

		/// <summary>Opens the designer over the project as the host does, with MainForm.cs active.</summary>
		private static void Designer(string folder, Action<CommandEditorForm> test, bool selection = false, string selected = null)
		{
			ServiceContainer services = new ServiceContainer();
			// The project file is named Temp.csproj whatever the folder is called, unlike the
			// host's Main, which names it after the folder.
			services.AddService(typeof(EnvDTE.DTE), new HostDte(Path.Combine(folder, "Temp.csproj"), "Temp", "MainForm.cs"));
			using (CommandEditorForm form = new CommandEditorForm(selection, selected, services))
			{
				form.Show();
				// DoEvents runs the messages that Show queued, so the form has loaded and bound
				// its grid before the test body looks at it.
				Application.DoEvents();
				test(form);
				// Unbind runs while the form still exists; the using block disposes the form
				// afterwards.
				Unbind(form);
			}
		}

		/// <summary>Under Mono a disposed BindingSource keeps listening to the command list, which outlives the designer.</summary>
		private static void Unbind(CommandEditorForm form)
		{
			// Setting DataSource to null makes the binding source stop listening to the shared
			// command list.
			ProgramRunner.Field<BindingSource>(form, "CommandsBindingSource").DataSource = null;
		}

		private static string[] Listed(CommandEditorForm form)
		{
			// The names come back in grid row order, read from the Command each row is bound to.
			return Grid(form).Rows.Cast<DataGridViewRow>().Select(row => ((Command)row.DataBoundItem).Name).ToArray();
		}

		private static DataGridView Grid(CommandEditorForm form)
		{
			return ProgramRunner.Field<DataGridView>(form, "CommandsGridView");
		}

		private static void Select(CommandEditorForm form, string name)
		{
			Grid(form).ClearSelection();
			// Single throws unless exactly one row carries that name, so a missing or duplicated
			// command fails the test here.
			Grid(form).Rows.Cast<DataGridViewRow>().Single(row => ((Command)row.DataBoundItem).Name == name).Selected = true;
		}

		private static void Click(Form form, string button)
		{
			ProgramRunner.Click(ProgramRunner.Field<System.Windows.Forms.Control>(form, button));
		}

		/// <summary>Answers the next dialog that <paramref name="match"/> accepts, as the user does, while the
		/// code that showed it waits.</summary>
		private static void Answer(Func<Form, bool> match, Action<Form> answer)
		{
			// This is the Windows Forms Timer, whose Tick runs on the UI thread. It therefore also
			// ticks inside the modal loop of ShowDialog or a message box, every 50 ms until a
			// dialog matches.
			Timer timer = new Timer { Interval = 50 };
			timer.Tick += (sender, e) =>
			{
				Form dialog = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.Visible && match(f));
				if (dialog == null)
					return;
				// The timer is disposed before answering, so each Answer handles exactly one
				// dialog; a second dialog needs a second Answer.
				timer.Dispose();
				answer(dialog);
			};
			timer.Start();
		}

		/// <summary>Types each name into the Add Command dialog, noting whether OK is enabled, and then presses
		/// OK on the last.</summary>
		private static List<bool> AddCommand(CommandEditorForm form, params string[] names)
		{
			List<bool> enabled = new List<bool>();
			// The answer is armed before the button is clicked, because the click does not return
			// until the dialog is closed.
			Answer(f => f is AddCommandForm, dialog =>
			{
				foreach (string name in names)
				{
					((AddCommandForm)dialog).NameTextBox.Text = name;
					// OK's state is read right after each Text change. With "class", "2nd",
					// "Save", "Print", the test expects false for a keyword, a leading digit and
					// an existing name, and true for the new name.
					enabled.Add(ProgramRunner.Field<Button>(dialog, "OkButton").Enabled);
				}
				Click(dialog, "OkButton");
			});
			Click(form, "AddCommandButton");
			// The list is complete by now, because Click returned only after OK closed the dialog.
			return enabled;
		}

		private static void Ok(CommandEditorForm form)
		{
			Click(form, "OkButton");
		}

		/// <summary>The designer leaves its commands registered; other test assemblies share the list.</summary>
		public void Dispose()
		{
			CommandManager.UnregisterAllCommands();
		}

		[Fact]
		public void OpenListsTheCommandsOfTheProjectsCommandsFile()
		{
			ProgramRunner.Run<CommandEditorForm>(typeof(HostDte).Assembly, form =>
			{
				Assert.Equal(new[] { "Open", "Save" }, Listed(form));
				Unbind(form);
			});
		}

		[Fact]
		public void AddCommandTakesOnlyANewIdentifier()
		{
			Designer(Project(Commands), form =>
			{
				// Only the last name is submitted, so Print is the one command added.
				List<bool> enabled = AddCommand(form, "class", "2nd", "Save", "Print");
				Assert.Equal(new[] { false, false, false, true }, enabled);
				Assert.Equal(new[] { "Open", "Save", "Print" }, Listed(form));
			});
		}

		[Fact]
		public void OkWritesAddedAndRemovedCommandsIntoTheFile()
		{
			string folder = Project(Commands);
			Designer(folder, form =>
			{
				AddCommand(form, "Print");
				Select(form, "Open");
				Click(form, "RemoveCommandButton");
				Ok(form);
			});
			string text = File.ReadAllText(Path.Combine(folder, "ApplicationCommands.cs"));
			Assert.Contains("public static Elegant.Ui.Command Print = new Elegant.Ui.Command(\"Print\");", text);
			// Not even the word Open may remain anywhere in the file, so both its field and its
			// string are gone.
			Assert.DoesNotContain("Open", text);
			// The names are sorted because the file and the grid need not list Print and Save in
			// the same order.
			Designer(folder, form => Assert.Equal(new[] { "Print", "Save" }, Listed(form).OrderBy(n => n)));

			// A file that does not compile is reported, and neither the listed commands nor the file change.
			string broken = text.Replace("new Elegant.Ui.Command(\"Save\")", "new Elegant.Ui.Comand(\"Save\")");
			File.WriteAllText(Path.Combine(folder, "ApplicationCommands.cs"), broken);
			int told = 0;
			string[] listed = null;
			// This answer is armed before Designer because the compile error is reported while the
			// form opens. The timer stops after that first box, so the second Answer covers the
			// box OK shows.
			Answer(f => f.GetType().Name == "MessageBoxForm", box => { told++; box.Close(); });
			Designer(folder, form =>
			{
				listed = Listed(form);
				Answer(f => f.GetType().Name == "MessageBoxForm", box => { told++; box.Close(); });
				Ok(form);
			});
			Assert.Equal(new[] { "Print", "Save" }, listed.OrderBy(n => n));
			// Two means the broken file was reported once on opening and once on OK.
			Assert.Equal(2, told);
			Assert.Equal(broken, File.ReadAllText(Path.Combine(folder, "ApplicationCommands.cs")));
		}

		[Fact]
		public void OkWithNoCommandsClassCreatesApplicationCommands()
		{
			string folder = Project(null);
			bool told = false;
			Designer(folder, form =>
			{
				Assert.Empty(Listed(form));
				AddCommand(form, "Run");
				Answer(f => f.GetType().Name == "MessageBoxForm", box =>
				{
					told = true;
					box.Close();
				});
				Ok(form);
			});
			Assert.True(told);
			string text = File.ReadAllText(Path.Combine(folder, "ApplicationCommands.cs"));
			// Trim drops the attribute's trailing newline, so the match does not depend on how the
			// generated file ends its lines.
			Assert.Contains(Attribute.Trim(), text);
			Assert.Contains("public class ApplicationCommands", text);
			Assert.Contains("public static Elegant.Ui.Command Run = new Elegant.Ui.Command(\"Run\");", text);
			Designer(folder, form => Assert.Equal(new[] { "Run" }, Listed(form)));
		}

		[Fact]
		public void EscapeWritesNothing()
		{
			string folder = Project(Commands);
			Designer(folder, form =>
			{
				Select(form, "Open");
				Click(form, "RemoveCommandButton");
				// ProcessDialogKey is protected, so reflection calls it with Escape, just as the
				// form would on a key press.
				typeof(CommandEditorForm).GetMethod("ProcessDialogKey", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(form, new object[] { Keys.Escape });
				Assert.Equal(DialogResult.Cancel, form.DialogResult);
			});
			// The file must be byte-identical to what Project wrote, even though Open had been
			// removed in the grid.
			Assert.Equal(Commands, File.ReadAllText(Path.Combine(folder, "ApplicationCommands.cs")));
		}

		[Fact]
		public void SelectionModeReturnsTheChosenCommand()
		{
			Designer(Project(Commands), form =>
			{
				// With selection on and "Save" passed as the selected command, the grid opens with
				// Save's row selected.
				Assert.Equal("Save", ((Command)Grid(form).SelectedRows[0].DataBoundItem).Name);
				Select(form, "Open");
				Ok(form);
				Assert.Equal(DialogResult.OK, form.DialogResult);
				Assert.Equal("Open", form.SelectedCommand.Name);
			}, true, "Save");
		}

		[Fact]
		public void CommandsAreMatchedByNameAndRemovedByFieldName()
		{
			// A single attribute argument names the class, and a field may be named apart from its command.
			string folder = Project("[assembly: Elegant.Ui.CommandSourceAttribute(\"Temp.Commands\")]\nnamespace Temp\n{\n    public class Commands\n    {\n" +
				"        public static Elegant.Ui.Command OpenCommand = new Elegant.Ui.Command(\"Open\");\n" +
				"        public static Elegant.Ui.Command SaveCommand = new Elegant.Ui.Command(\"Save\");\n    }\n}\n");
			Designer(folder, form =>
			{
				Assert.Equal(new[] { "Open", "Save" }, Listed(form));
				Select(form, "Open");
				Click(form, "RemoveCommandButton");
				Ok(form);
			});
			// The file keeps its name ApplicationCommands.cs even though the class in it is
			// Commands; the designer edits it in place.
			string text = File.ReadAllText(Path.Combine(folder, "ApplicationCommands.cs"));
			Assert.DoesNotContain("OpenCommand", text);
			// Save keeps its own field name, SaveCommand, which shows that the removal matched
			// Open by command name and deleted only the field that creates it.
			Assert.Contains("SaveCommand = new Elegant.Ui.Command(\"Save\");", text);
		}
	}
}
