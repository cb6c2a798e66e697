// Stand-in for the .NET Framework's ngen.exe (a Windows tool this machine lacks): "install <path>" and
// "uninstall <path>" check that the path is a managed assembly and record or remove its full path in
// installed.txt beside this program; no native image is made.
using System;
using System.Collections.Generic;
using System.IO;
using System.Reflection;

namespace NgenStandIn
{
	static class Program
	{
		static int Main(string[] args)
		{
			if (args.Length < 2 || args[0] != "install" && args[0] != "uninstall")
				return Fail("Usage: ngen.exe install <assembly> | uninstall <assembly>");
			string path = Path.GetFullPath(args[1]);
			if (!File.Exists(path))
				return Fail("File not found: " + path);
			try
			{
				AssemblyName.GetAssemblyName(path);
			}
			catch (BadImageFormatException)
			{
				return Fail("Not a managed assembly: " + path);
			}
			string list = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "installed.txt");
			var installed = new List<string>(File.Exists(list) ? File.ReadAllLines(list) : new string[0]);
			if (args[0] == "install")
			{
				if (!installed.Contains(path))
					installed.Add(path);
			}
			else if (!installed.Remove(path))
				return Fail("Not installed: " + path);
			File.WriteAllLines(list, installed);
			Console.WriteLine(args[0] + "ed " + path);
			return 0;
		}

		static int Fail(string message)
		{
			Console.Error.WriteLine(message);
			return 1;
		}
	}
}
