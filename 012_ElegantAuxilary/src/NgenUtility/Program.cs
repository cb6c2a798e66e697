/*
 * Takes an assembly path from either -install or -uninstall, rejects the call when both or neither
 * are given, and has NativeImageInstaller run ngen for the chosen action.
 */
using System;
using Elegant.Auxilary;

namespace Elegant.Auxilary.NgenUtility
{
    class Program
    {
        /// <summary>
        /// Application entry point.
        /// </summary>
        /// <param name="args">Command line arguments.</param>
        static void Main(string[] args)
        {
            CommandLineArguments commandLineArgs = new CommandLineArguments(args);
            // A flag given without a value is stored as "true", so "-install" alone asks to
            // install an assembly named "true".
            string installAssemblyPath = commandLineArgs["install"];
            string uninstallAssemblyPath = commandLineArgs["uninstall"];
            // && binds tighter than ||, so this prints usage for neither or both paths.
            if (String.IsNullOrEmpty(installAssemblyPath) &&
                String.IsNullOrEmpty(uninstallAssemblyPath) ||
                !String.IsNullOrEmpty(installAssemblyPath) &&
                !String.IsNullOrEmpty(uninstallAssemblyPath))
            {
                Console.WriteLine("Elegant Ngen Utility. Usage:\n ngenutility.exe -install <assembly> | -uninstall <assembly>");
                return;
            }
            var installer = new NativeImageInstaller();
            if (!String.IsNullOrEmpty(installAssemblyPath))
            {
                Console.WriteLine("Installing " + installAssemblyPath + "...");
                // Failures from ngen propagate out of Main uncaught.
                installer.InstallAssembly(installAssemblyPath);
            }
            else
            {
                Console.WriteLine("Uninstalling " + uninstallAssemblyPath + "...");
                installer.UninstallAssembly(uninstallAssemblyPath);
            }
        }
    }
}
