// Example host of PackageToolbox (005): it does Visual Studio's part, proffering a toolbox through the package's
// own service container, and raising the package's toolbox initialization and then its toolbox upgrade.
using System;
using System.Drawing.Design;
using Microsoft.VisualStudio.Shell.Interop;

namespace VsShellHost
{
	public static class Program
	{
		public static void Main(string[] args)
		{
			RecordingToolboxService toolbox = new RecordingToolboxService();
			IVsPackage package = new PackageToolbox();
			((System.ComponentModel.Design.IServiceContainer)package).AddService(typeof(IToolboxService), toolbox);
			package.ResetDefaults((uint)__VSPKGRESETFLAGS.PKGRF_TOOLBOXITEMS);
			Print("Toolbox initialized", toolbox);
			package.ResetDefaults((uint)__VSPKGRESETFLAGS.PKGRF_TOOLBOXSETUP);
			Print("Toolbox upgraded", toolbox);
		}

		private static void Print(string title, RecordingToolboxService toolbox)
		{
			Console.WriteLine(title + ": " + toolbox.Items.Count + " items");
			foreach (var item in toolbox.Items)
				Console.WriteLine("  " + item.Key + ": " + item.Value.TypeName);
		}
	}
}
