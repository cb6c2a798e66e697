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
		/// <summary>The package with the toolbox proffered to it, as the host does under Mono.</summary>
		private static IVsPackage Package(RecordingToolboxService toolbox)
		{
			PackageToolbox package = new PackageToolbox();
			((IServiceContainer)package).AddService(typeof(IToolboxService), toolbox);
			return package;
		}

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
			string[] lines = output.ToString().Split('\n').Select(l => l.Trim()).ToArray();
			Assert.Contains("Elegant UI: Elegant.Ui.Ribbon", lines);
			Assert.Contains("Elegant UI: Elegant.Ui.Button", lines);

			RecordingToolboxService toolbox = new RecordingToolboxService();
			Package(toolbox).ResetDefaults((uint)__VSPKGRESETFLAGS.PKGRF_TOOLBOXITEMS);
			Assert.All(toolbox.Items, item => Assert.Equal("Elegant UI", item.Key));
			// Control and Ribbon live in one stand-in assembly, so each item comes twice.
			Assert.Equal(2, toolbox.Items.Count(item => item.Value.TypeName == "Elegant.Ui.Ribbon"));
			Assert.Contains("Toolbox initialized: " + toolbox.Items.Count + " items", lines);
		}

		[Fact]
		public void ToolboxUpgradeReplacesTheOldItems()
		{
			RecordingToolboxService toolbox = new RecordingToolboxService();
			toolbox.AddToolboxItem(new ToolboxItem(typeof(Elegant.Ui.Button)), "Old tab");
			IVsPackage package = Package(toolbox);
			package.ResetDefaults((uint)__VSPKGRESETFLAGS.PKGRF_TOOLBOXITEMS);
			int installed = toolbox.Items.Count - 1;
			package.ResetDefaults((uint)__VSPKGRESETFLAGS.PKGRF_TOOLBOXSETUP);
			Assert.Equal(installed, toolbox.Items.Count);
			Assert.All(toolbox.Items, item => Assert.Equal("Elegant UI", item.Key));
		}
	}
}
