// Example host of the Commands Designer (009): it does Visual Studio's part, giving the designer a DTE over a
// project folder (by default the SampleProject beside the program) whose MainForm.cs is being designed.
using System;
using System.ComponentModel.Design;
using System.IO;
using System.Windows.Forms;
using Elegant.Ui;

namespace EnvDTEHost
{
	public static class Program
	{
		/// <summary>Arguments: [project folder] [--select]; with --select the designer picks a command.</summary>
		[STAThread]
		public static void Main(string[] args)
		{
			bool select = Array.IndexOf(args, "--select") >= 0;
			string folder = args.Length > 0 && args[0] != "--select" ? args[0] : Path.Combine(Path.GetDirectoryName(typeof(Program).Assembly.Location), "SampleProject");
			ServiceContainer services = new ServiceContainer();
			services.AddService(typeof(EnvDTE.DTE), new HostDte(Path.Combine(folder, Path.GetFileName(folder) + ".csproj"), Path.GetFileName(folder), "MainForm.cs"));
			Application.EnableVisualStyles();
			using (CommandEditorForm form = new CommandEditorForm(select, null, services))
			{
				DialogResult result = form.ShowDialog();
				Console.WriteLine(result + (select && form.SelectedCommand != null ? ": " + form.SelectedCommand.Name : ""));
			}
		}
	}
}
