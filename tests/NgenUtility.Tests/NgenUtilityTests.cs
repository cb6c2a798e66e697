/*
 * Tests the NgenUtility command-line program end to end by calling its entry point with arguments
 * and checking three things: what it prints, the message of any exception it throws, and the
 * installed.txt file in each runtime folder. The constructor builds a temporary tree and points
 * MSCOREE_RUNTIME_ROOT and the current directory into it. Relative assembly paths are resolved
 * against the work folder. Dispose restores the directory and deletes the tree.
 */
using System;
using System.IO;
using System.Reflection;
using System.Runtime.ExceptionServices;
using Xunit;

namespace Elegant.Auxilary.NgenUtility.Tests
{
	/// <summary>
	/// Runs the program's own Main in a runtime folder of its own (MSCOREE_RUNTIME_ROOT) that holds the
	/// ngen.exe stand-in, from a working folder with an assembly and a text file to give it by relative path.
	/// </summary>
	public class NgenUtilityTests : IDisposable
	{
		/// <summary>
		/// A new GUID per test instance gives each test its own tree, so records left by one test
		/// never reach another.
		/// </summary>
		private readonly string _root = Path.Combine(Path.GetTempPath(), "ngenutility-" + Guid.NewGuid().ToString("N"));
		/// <summary>
		/// Read before the constructor changes the current directory, so Dispose can put it back.
		/// </summary>
		private readonly string _oldDirectory = Environment.CurrentDirectory;

		public NgenUtilityTests()
		{
			string bin = Path.GetDirectoryName(typeof(NgenUtilityTests).Assembly.Location);
			foreach (string arch in new[] { "Framework", "Framework64" })
			{
				Directory.CreateDirectory(Path.Combine(_root, "clr", arch, "v4.0.30319"));
				// Swapping the file name on the Installed path puts ngen.exe beside installed.txt,
				// for example clr/Framework64/v4.0.30319/ngen.exe.
				File.Copy(Path.Combine(bin, "ngen.exe"), Installed(arch).Replace("installed.txt", "ngen.exe"));
			}
			Directory.CreateDirectory(Path.Combine(_root, "work"));
			// Some.dll is a copy of a real assembly, so installing it can succeed, while notes.txt
			// is plain text and must fail.
			File.Copy(Path.Combine(bin, "NgenUtility.Tests.dll"), Path.Combine(_root, "work", "Some.dll"));
			File.WriteAllText(Path.Combine(_root, "work", "notes.txt"), "not an assembly");
			Environment.SetEnvironmentVariable("MSCOREE_RUNTIME_ROOT", Path.Combine(_root, "clr"));
			Environment.CurrentDirectory = Path.Combine(_root, "work");
		}

		public void Dispose()
		{
			Environment.CurrentDirectory = _oldDirectory;
			Directory.Delete(_root, true);
		}

		private string Installed(string arch)
		{
			return Path.Combine(_root, "clr", arch, "v4.0.30319", "installed.txt");
		}

		private string[] Records(string arch)
		{
			// A missing file counts as no records, so tests can assert emptiness before anything
			// was installed.
			return File.Exists(Installed(arch)) ? File.ReadAllLines(Installed(arch)) : new string[0];
		}

		/// <summary>Runs the program's Main and gives what it printed.</summary>
		private static string Run(params string[] args)
		{
			TextWriter oldOut = Console.Out;
			var output = new StringWriter();
			Console.SetOut(output);
			try
			{
				// Main takes one string[] parameter, so the whole args array is wrapped as the
				// single invoke argument.
				typeof(NativeImageInstaller).Assembly.EntryPoint.Invoke(null, new object[] { args });
			}
			catch (TargetInvocationException ex)
			{
				// Rethrows the program's own exception with its stack trace, so
				// Assert.Throws<Exception> matches its exact type and message.
				ExceptionDispatchInfo.Capture(ex.InnerException).Throw();
			}
			finally
			{
				Console.SetOut(oldOut);
			}
			return output.ToString();
		}

		[Fact]
		public void NoOptionOrBothPrintUsage()
		{
			Assert.StartsWith("Elegant Ngen Utility. Usage:", Run());
			Assert.StartsWith("Elegant Ngen Utility. Usage:", Run("-install", "Some.dll", "-uninstall", "Some.dll"));
			Assert.Empty(Records("Framework64"));
		}

		[Fact]
		public void InstallRecordsTheAssemblyInEveryRuntime()
		{
			// The relative name is recorded as the full path inside the work folder.
			Assert.Equal("Installing Some.dll..." + Environment.NewLine, Run("-install", "Some.dll"));
			string full = Path.Combine(_root, "work", "Some.dll");
			Assert.Equal(new[] { full }, Records("Framework64"));
			Assert.Equal(new[] { full }, Records("Framework"));
		}

		[Fact]
		public void UninstallRemovesTheRecord()
		{
			Run("-install", "Some.dll");
			// A slash prefix is accepted as well as a dash.
			Assert.Equal("Uninstalling Some.dll..." + Environment.NewLine, Run("/uninstall", "Some.dll"));
			Assert.Empty(Records("Framework64"));
			Assert.Empty(Records("Framework"));
		}

		[Fact]
		public void BadPathOrNoNgenFails()
		{
			Assert.Equal("ngen.exe failed with exit code 1.", Assert.Throws<Exception>(() => Run("-install", "notes.txt")).Message);
			// Uninstalling an assembly that no runtime recorded fails.
			Assert.Equal("ngen.exe failed with exit code 1.", Assert.Throws<Exception>(() => Run("-uninstall", "Some.dll")).Message);
			Assert.Equal("ngen.exe failed with exit code 1.", Assert.Throws<Exception>(() => Run("-install", "/work/Some.dll")).Message);
			// The work folder has no Framework subfolders, so no ngen.exe is found.
			Environment.SetEnvironmentVariable("MSCOREE_RUNTIME_ROOT", Path.Combine(_root, "work"));
			Assert.Equal("Unable to find ngen.exe location.", Assert.Throws<Exception>(() => Run("-install", "Some.dll")).Message);
		}

		[Fact]
		public void OneRuntimeSucceedingIsEnough()
		{
			// Only Framework holds a record, so Framework64 fails the uninstall, yet the run must
			// not throw.
			File.WriteAllText(Installed("Framework"), Path.Combine(_root, "work", "Some.dll"));
			Run("-uninstall", "Some.dll");
			Assert.Empty(Records("Framework"));
		}

		[Fact]
		public void InlineAndQuotedValuesAreRead()
		{
			// Shows a double-dash option with an inline value whose quotes are stripped, bare
			// flags that read as "true", and name lookup that ignores case.
			var args = new CommandLineArguments(new[] { "--Install='a b.dll'", "-queue", "/x" });
			Assert.Equal("a b.dll", args["install"]);
			Assert.Equal("true", args["queue"]);
			Assert.Equal("true", args["X"]);
			Assert.Null(args["uninstall"]);
		}
	}
}
