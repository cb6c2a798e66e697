/*
 * Checks that the Visual Studio package puts the Elegant UI controls in the toolbox. One test runs
 * the host program's entry point and reads its printed toolbox lines. The other drives
 * PackageToolbox directly with a recording IToolboxService.
 */
using System;
using System.ComponentModel.Design;
using System.Drawing.Design;
using System.IO;
using System.Linq;
using Microsoft.VisualStudio.Shell.Interop;
using Xunit;

namespace VsShellHost.Tests
{
	public class PackageToolboxTests
	{
		[Fact]
		public void ToolboxInitializationAddsTheLibrarysItemsUnderElegantUi()
		{
			StringWriter output = new StringWriter();
			TextWriter console = Console.Out;
			Console.SetOut(output);
			try
			{
				typeof(Program).Assembly.EntryPoint.Invoke(null, new object[] { new string[0] });
			}
			finally
			{
				Console.SetOut(console);
			}
			string[] lines = output.ToString().Split('\n');
			Assert.Contains("  Elegant UI: Elegant.Ui.Ribbon", lines);
			Assert.Contains("  Elegant UI: Elegant.Ui.Button", lines);
			// Every indented line must be an Elegant UI item, so no other tab gets items.
			Assert.All(lines.Where(l => l.StartsWith("  ")), l => Assert.StartsWith("  Elegant UI: ", l));
		}

		[Fact]
		public void ToolboxUpgradeReplacesTheOldItems()
		{
			RecordingToolboxService toolbox = new RecordingToolboxService();
			toolbox.AddToolboxItem(new ToolboxItem(typeof(Elegant.Ui.Button)), "Old tab");
			IVsPackage package = new PackageToolbox();
			((IServiceContainer)package).AddService(typeof(IToolboxService), toolbox);
			package.ResetDefaults((uint)__VSPKGRESETFLAGS.PKGRF_TOOLBOXITEMS);
			// One item was added beforehand under "Old tab", so the count minus one is what the
			// reset itself installed.
			int installed = toolbox.Items.Count - 1;
			package.ResetDefaults((uint)__VSPKGRESETFLAGS.PKGRF_TOOLBOXSETUP);
			// An equal count after the setup reset means the old item went away and nothing was
			// added twice.
			Assert.Equal(installed, toolbox.Items.Count);
			Assert.All(toolbox.Items, item => Assert.Equal("Elegant UI", item.Key));
		}
	}
}
