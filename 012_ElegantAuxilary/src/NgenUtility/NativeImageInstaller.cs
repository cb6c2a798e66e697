using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Runtime.InteropServices;
using System.Text;

namespace Elegant.Auxilary.NgenUtility
{
    /// <summary>
    /// Contains APIs to install or uninstall native images via ngen.exe.
    /// </summary>
    public sealed class NativeImageInstaller
    {
        /// <summary>
        /// Gets path of ngen.exe files.
        /// </summary>
        private List<String> _NGENFilePaths;
        /// <summary>
        /// Retrieves the directory where the current version of the common
        /// language runtime is installed.
        /// </summary>
        /// <param name="buffer">Buffer to store assembly location.</param>
        /// <param name="bufferLength">Buffer capacity.</param>
        /// <param name="length">Required assembly buffer length.</param>
        [DllImport("mscoree.dll")]
        private static extern Int32 GetCORSystemDirectory
        (
            [MarshalAs(UnmanagedType.LPWStr)]
            StringBuilder buffer,
            Int32 bufferLength,
            out Int32 length
        );
        /// <summary>
        /// Ensures that necessary information about ngen.exe instances set is
        /// collected.
        /// </summary>
        /// <exception cref="System.Exception">Unable to find ngen.exe location.</exception>
        private void EnsureNGENInfoCollected()
        {
            // The search runs once per instance and its result is cached; the empty check below
            // still runs on every call, so a failed search throws again each time.
            if (_NGENFilePaths == null)
            {
                // Get the CommonLanguageRuntimeLibrary path.
                StringBuilder buffer = new StringBuilder(1024);
                Int32 length;
                // The return code and required length are ignored; if the call fails the buffer
                // stays empty and the search later finds nothing, which ends in the exception
                // below.
                GetCORSystemDirectory(buffer, buffer.Capacity, out length);
                // Normalize string format.
                String runtimeDirectory = buffer.ToString();
                // The runtime directory is returned with a trailing separator, e.g.
                // "...\Framework64\v4.0.30319\"; trimming it lets GetFileName yield the version
                // folder instead of an empty string.
                runtimeDirectory = runtimeDirectory.TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar);
                // Find out .NET version and framework architecture.
                List<String> frameworkDirectories = new List<string>();
                List<String> versions = new List<string>();
                // For "...\Microsoft.NET\Framework64\v4.0.30319" this gives "v4.0.30319", the
                // folder to probe under each architecture directory.
                String framework = Path.GetFileName(runtimeDirectory);
                versions.Add(framework);
                String frameworkDirectory = Path.GetDirectoryName(runtimeDirectory);
                // One level above the architecture folder, e.g. "...\Microsoft.NET", where the
                // sibling architecture folder is looked for.
                String frameworkRoot = Path.GetDirectoryName(frameworkDirectory);
                // Possible combinations.
                List<String> architectures = new List<string>();
                // Only the sibling of the running architecture is added; any other folder name
                // adds nothing, so just the current directory is searched.
                switch (Path.GetFileName(frameworkDirectory))
                {
                    case "Framework":
                        architectures.Add("Framework64");
                        break;
                    case "Framework64":
                        architectures.Add("Framework");
                        break;
                }
                // The running architecture goes first, so its ngen.exe runs before the sibling's.
                frameworkDirectories.Add(frameworkDirectory);
                foreach (String architecture in architectures)
                {
                    String frameworkPath = Path.Combine(frameworkRoot, architecture);
                    if (Directory.Exists(frameworkPath))
                    {
                        frameworkDirectories.Add(frameworkPath);
                    }
                }
                // Now search for ngen.exe.
                _NGENFilePaths = new List<string>();
                foreach (String directory in frameworkDirectories)
                {
                    foreach (String version in versions)
                    {
                        String versionDirectory = Path.Combine(directory, version);
                        String ngenFilePath = Path.Combine(versionDirectory, "ngen.exe");
                        if (File.Exists(ngenFilePath))
                        {
                            _NGENFilePaths.Add(ngenFilePath);
                        }
                    }
                }
            }
            // Ensure that our instance is valid.
            if (_NGENFilePaths.Count == 0)
            {
                // Thrown on every call while no ngen.exe is known, including when the cached list
                // is empty.
                throw new Exception("Unable to find ngen.exe location.");
            }
        }
        /// <summary>
        /// Runs ngen.exe instance with the specified command line arguments.
        /// </summary>
        /// <param name="filePath">Path to the ngen.exe file.</param>
        /// <param name="arguments">Command line arguments.</param>
        private static void RunNGEN(String filePath, String arguments)
        {
            ProcessStartInfo info = new ProcessStartInfo(filePath, arguments);
            info.WindowStyle = ProcessWindowStyle.Hidden;
            // Run
            Process process;
            try
            {
                process = Process.Start(info);
                // Blocks until ngen.exe ends, so callers see the exit code only after the whole
                // run.
                process.WaitForExit();
            }
            catch (Exception ex)
            {
                // Failures to start or wait are wrapped so all callers see one exception type with
                // the cause kept inside.
                throw new Exception("Unable to run ngen.exe.", ex);
            }
            // Ensure that exit code is ok.
            Int32 exitCode = process.ExitCode;
            // Any nonzero exit code counts as a failure, with no distinction between codes.
            if (exitCode != 0)
            {
                throw new Exception(String.Format("ngen.exe failed with exit code {0}.", exitCode));
            }
        }
        /// <summary>
        /// Runs ngen.exe instance with the specified command line arguments.
        /// </summary>
        /// <param name="arguments">Command line arguments.</param>
        private void RunNGEN(String arguments)
        {
            // First, ensure that _NGENFilePaths field is properly set.
            EnsureNGENInfoCollected();
            // Run all instances.
            Exception exception = null;
            Int32 failedRuns = 0;
            foreach (String ngenFilePath in _NGENFilePaths)
            {
                try
                {
                    RunNGEN(ngenFilePath, arguments);
                }
                catch (Exception ex)
                {
                    // Only the last failure is kept; earlier ones are dropped.
                    exception = ex;
                    failedRuns++;
                }
            }
            // If all failed, fail.
            if (failedRuns == _NGENFilePaths.Count && exception != null)
            {
                throw exception;
            }
        }
        /// <summary>
        /// Installs given assembly into native image cache.
        /// </summary>
        /// <param name="assemblyPath">Path to the assembly.</param>
        /// <exception cref="System.Exception">ngen.exe failed with exit code {0}.</exception>
        public void InstallAssembly(String assemblyPath)
        {
            InstallAssembly(assemblyPath, false);
        }
        /// <summary>
        /// Installs given assembly into native image cache.
        /// </summary>
        /// <param name="assemblyPath">Path to the assembly.</param>
        /// <param name="queue">Indicates whether it should be queued.</param>
        /// <exception cref="System.Exception">ngen.exe failed with exit code {0}.</exception>
        public void InstallAssembly(String assemblyPath, Boolean queue)
        {
            InstallAssembly(assemblyPath, queue, -1);
        }
        /// <summary>
        /// Appends file path to the args. The path will be inserted between the
        /// quote marks.
        /// </summary>
        /// <param name="sb">StringBuilder to append data to.</param>
        /// <param name="filePath">File path.</param>
        private static void AppendFilePathArgument(StringBuilder sb, String filePath)
        {
            // Embedded quotes are stripped so the path cannot end the quoted argument early; a
            // null path gives an empty quoted argument.
            sb.Append('\"').Append(filePath == null ? null : filePath.Replace("\"", String.Empty)).Append('\"');
        }
        /// <summary>
        /// Installs given assembly into native image cache.
        /// </summary>
        /// <param name="assemblyPath">Path to the assembly.</param>
        /// <param name="queue">Indicates whether it should be queued.</param>
        /// <param name="priority">
        /// <para>
        /// Queue priority. Only applies to background queues processed by
        /// cliext.exe.
        /// </para>
        /// <para>
        /// Priority can be in the range from 1 to 3. A priority of 1 (the
        /// default) corresponds to the highest priority, which occurs when code
        /// generation is performed on the thread that triggers the loading of
        /// the image. A priority of 3 is the lowest priority and works best for
        /// scenarios that do not require immediate generation of the native
        /// image.
        /// </para>
        /// <para>If priority is not used, set this parameter to be -1.</para>
        /// </param>
        /// <exception cref="System.Exception">ngen.exe failed with exit code {0}.</exception>
        public void InstallAssembly(String assemblyPath, Boolean queue, int priority)
        {
            // Prepare arguments
            StringBuilder Args = new StringBuilder();
            Args.Append("install ");
            AppendFilePathArgument(Args, assemblyPath);
            if (queue)
            {
                Args.Append(' ').Append("/queue");
                // The priority is appended only with /queue, e.g. "install \"a.dll\" /queue:3"; -1
                // leaves plain "/queue". Other values are passed through unchecked.
                if (priority != -1)
                {
                    Args.Append(':').Append(priority);
                }
            }
            // Run
            RunNGEN(Args.ToString());
        }
        /// <summary>
        /// Uninstalls given assembly from native image cache.
        /// </summary>
        /// <param name="assemblyPath">Path to the assembly.</param>
        /// <exception cref="System.Exception">ngen.exe failed with exit code {0}.</exception>
        public void UninstallAssembly(String assemblyPath)
        {
            // Prepare arguments
            StringBuilder Args = new StringBuilder();
            Args.Append("uninstall ");
            AppendFilePathArgument(Args, assemblyPath);
            // Run
            RunNGEN(Args.ToString());
        }
    }
}
