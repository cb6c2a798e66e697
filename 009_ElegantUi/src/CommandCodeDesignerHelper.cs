using System.CodeDom;
using System.CodeDom.Compiler;
using System.Collections.Generic;
using System.Diagnostics.CodeAnalysis;
using System.IO;
using EnvDTE;
using System.Reflection;
using System;
using System.Windows.Forms;

namespace Elegant.Ui
{
    /// <summary>
    /// Provides a set of writing/reading operations with command associated code. 
    /// </summary>
    internal static class CommandCodeDesignerHelper
    {
        /// <summary>
        /// Commands editor title.
        /// </summary>
        public static string CommandEditorTitle = "Commands Designer";

        /// <summary>
        /// Name of commands class name.
        /// </summary>
        private const string _CommandsClassName = "ApplicationCommands";

        #region Helpers

        /// <summary>
        /// Gets an instance of DTE from service provider.
        /// </summary>
        /// <param name="serviceProvider">Document root.</param>
        /// <returns>Instance of DTE.</returns>
        private static EnvDTE.DTE GetDTE(IServiceProvider serviceProvider)
        {
            return (EnvDTE.DTE)serviceProvider.GetService(typeof(EnvDTE.DTE));
        }

        /// <summary>
        /// Gets the current project.
        /// </summary>
        /// <param name="dte">DTE.</param>
        /// <returns>The current project.</returns>
        private static Project GetCurrentProject(EnvDTE.DTE dte)
        {
            return dte.ActiveDocument.ProjectItem.ContainingProject;
        }

        /// <summary>
        /// Gets a default namespace name.
        /// </summary>
        /// <param name="project">The current project.</param>
        /// <returns>Default specified namespace for the current project.</returns>
        private static string GetDefaultNameSpaceName(Project project)
        {
            try
            {
                // A missing property or a failing lookup yields null, and the class is then
                // created without a namespace.
                return project.Properties.Item("DefaultNamespace").Value as string;
            }
            catch (Exception)
            {
            }

            return null;
        }

        /// <summary>
        /// Gets a code file extension.
        /// </summary>
        /// <param name="dte">DTE.</param>
        /// <returns>Extension.</returns>
        private static string GetCodeFileExtension(EnvDTE.DTE dte)
        {
            string fileName = dte.ActiveDocument.ProjectItem.Name;
            if (string.IsNullOrEmpty(fileName))
            {
                return null;
            }

            return Path.GetExtension(fileName);
        }

        /// <summary>
        /// Gets a CodeDomProvider for current code file.
        /// </summary>
        /// <param name="dte">DTE.</param>
        /// <returns>CodeDomProvider for current code file.</returns>
        private static CodeDomProvider GetCodeDomProvider(EnvDTE.DTE dte)
        {
            // The language follows the active document's extension, such as .cs or .vb. An
            // extension with no registered provider makes GetLanguageFromExtension throw.
            string language = CodeDomProvider.GetLanguageFromExtension(GetCodeFileExtension(dte));
            return CodeDomProvider.CreateProvider(language);
        }

        /// <summary>
        /// Gets the commands source.
        /// </summary>
        /// <param name="project">The current project.</param>
        /// <returns>A type name of the commands class from the CommandSourceAttribute of the current project.</returns>
        private static string GetCommandsSource(Project project)
        {
            if (project == null)
            {
                return null;
            }

            // Every file's code model in the project is searched, and the first
            // CommandSourceAttribute found wins.
            CodeAttribute commandsSource = (CodeAttribute)SearchForCodeElement(project.ProjectItems, vsCMElement.vsCMElementAttribute, typeof(CommandSourceAttribute).FullName);
            if (commandsSource == null)
            {
                return null;
            }

            string commandSource = commandsSource.Value;
            if (!string.IsNullOrEmpty(commandSource))
            {
                // The attribute value arrives as source text, such as "N.ApplicationCommands",
                // "N.ApplicationCommands" in C#. Rendering one space as a literal with the
                // project's provider puts the language's quote character first, so the quotes and
                // spaces can be stripped and the rest split on commas.
                string commaGeneratedWithCodeDomProvider = GenerateLiteralString(project.DTE, " ");

                // replacing all generated quotes.
                commandSource = commandSource.Replace(new string(commaGeneratedWithCodeDomProvider[0], 1), "");

                // replacing all spaces.
                commandSource = commandSource.Replace(new string(' ', 1), "");

                // extracting a type name.
                string[] arguments = commandSource.Split(',');
                if (arguments.Length == 0)
                {
                    return null;
                }

                // A single argument is taken as the type name itself.
                if (arguments.Length == 1)
                {
                    return commandSource;
                }

                // With two or more arguments the second is taken, which is where
                // CreateCommandsClass writes the class FullName from the code model. For example,
                // N.ApplicationCommands,N.ApplicationCommands gives N.ApplicationCommands. Any
                // further arguments are ignored.
                return arguments[1];
            }

            return null;
        }

        /// <summary>
        /// Searches for the code element.
        /// </summary>
        /// <param name="projectItems">Project items.</param>
        /// <param name="elementType">Element type.</param>
        /// <param name="fullName">Full name (name with namaspace) of the element if exist otherwise empty string.</param>
        /// <returns>Code element.</returns>
        private static CodeElement SearchForCodeElement(ProjectItems projectItems, vsCMElement elementType, string fullName)
        {
            if (projectItems == null || string.IsNullOrEmpty(fullName))
            {
                return null;
            }

            // for each project items we try to find a code element with specified element type and full name.
            foreach (ProjectItem projectItem in projectItems)
            {
                // The search is depth first: a file's own code model is searched before its nested
                // items, and the first match ends the search.
                FileCodeModel codeModel = projectItem.FileCodeModel;
                if (codeModel != null)
                {
                    CodeElement element = SearchForCodeElement(codeModel.CodeElements, elementType, fullName);
                    if (element != null)
                    {
                        return element;
                    }
                }

                CodeElement codeElement = SearchForCodeElement(projectItem.ProjectItems, elementType, fullName);
                if (codeElement != null)
                {
                    return codeElement;
                }
            }

            return null;
        }

        /// <summary>
        /// Recursively searches for the code element.
        /// </summary>
        /// <param name="codeElements">Code elements.</param>
        /// <param name="elementType">Element type.</param>
        /// <param name="fullName">Full name (name with namaspace) of the element if exist otherwise empty string.</param>
        /// <returns>Code element.</returns>
        private static CodeElement SearchForCodeElement(CodeElements codeElements, vsCMElement elementType, string fullName)
        {
            if (codeElements == null || string.IsNullOrEmpty(fullName))
            {
                return null;
            }

            // for each code element we try to find a code element with specified element type and full name.
            foreach (CodeElement element in codeElements)
            {
                // An element that throws on access is skipped, so the rest of the model is still
                // searched.
                try
                {
                    if (element.Kind == elementType &&
                        element.FullName == fullName)
                    {
                        return element;
                    }

                    CodeElement foundInChildren = SearchForCodeElement(element.Children, elementType, fullName);
                    if (foundInChildren != null)
                    {
                        return foundInChildren;
                    }
                }
                catch (Exception)
                {
                }
            }

            return null;
        }
        #endregion

        #region Changes Reflectors

        /// <summary>
        /// Reflects the changes of the source code.
        /// </summary>
        /// <param name="serviceProvider">Service provider.</param>
        public static void ReflectChangesFromCode(IServiceProvider serviceProvider)
        {
            if (serviceProvider == null)
            {
                throw new ArgumentNullException("serviceProvider");
            }

            // list of the current commands.
            EnvDTE.DTE dte = GetDTE(serviceProvider);
            Project project = GetCurrentProject(dte);
            if (project == null)
            {
                return;
            }

            // gets the code class that contains current commands.
            CodeClass commandsClass = FindCommandsClass(project);

            // fills the same as commands information for each command from code.
            List<CommandInfo> infos = commandsClass == null ? new List<CommandInfo>() : GetCommandsFromCode(commandsClass);
            // A class that could not be read leaves the registered commands as they are.
            if (infos == null)
            {
                return;
            }

            // unregisters the current commands that will be processed with the new code.
            CommandManager.UnregisterAllCommands();

            // Commands were unregistered above, so when no class or no commands are found, the
            // manager is not refilled.
            if (commandsClass == null)
            {
                return;
            }

            if (infos.Count == 0)
            {
                return;
            }

            // reflect changes from code.
            AddNewCommandsToCommandManager(infos);
            // Add runs before Remove, so Remove disposes only registered commands whose names the
            // code no longer declares.
            RemoveDeletedCommandsFromCommandManager(infos);
        }

        /// <summary>
        /// Reflects the changes of registered commands to a source code.
        /// </summary>
        /// <param name="serviceProvider">Service provider.</param>
        public static void ReflectChangesToCode(IServiceProvider serviceProvider)
        {
            if (serviceProvider == null)
            {
                throw new ArgumentNullException("serviceProvider");
            }

            // list of the current commands.
            EnvDTE.DTE dte = GetDTE(serviceProvider);
            Project project = GetCurrentProject(dte);
            if (project == null)
            {
                return;
            }

            // gets the code class that contains current commands (if not found then tries to create it).
            CodeClass commandsClass = FindCommandsClass(project);
            if (commandsClass == null)
            {
                // A newly created class is empty, so every registered command is written as new
                // and the removal step is skipped.
                commandsClass = CreateCommandsClass(project);
                if (commandsClass != null)
                {
                    AddNewCommandsToCode(commandsClass, new List<CommandInfo>());
                }

                return;
            }

            // fills the same as commands information for each command from code.
            List<CommandInfo> infos = GetCommandsFromCode(commandsClass);
            if (infos == null)
            {
                return;
            }

            // reflect changes to code.
            AddNewCommandsToCode(commandsClass, infos);
            RemoveDeletedCommandsFromCode(commandsClass, infos);
        }
        #endregion

        #region Chec identifier

        /// <summary>
        /// Checs the identifier.
        /// </summary>
        /// <param name="serviceProvider">Service provider.</param>
        /// <param name="identifier">Identifier.</param>
        /// <returns>Whether an identifier is valid.</returns>
        public static bool IsValidIdentifier(IServiceProvider serviceProvider, string identifier)
        {
            if (serviceProvider == null)
            {
                throw new ArgumentNullException("serviceProvider");
            }

            // code dom provider.
            using (CodeDomProvider provider = GetCodeDomProvider(GetDTE(serviceProvider)))
            {
                // The check follows the project language's rules, so in C# a keyword such as class
                // is rejected.
                return provider.IsValidIdentifier(identifier);
            }
        }
        #endregion

        #region Commands class methods

        /// <summary>
        /// Creats the commands class.
        /// </summary>
        /// <param name="project">Project.</param>
        /// <returns>Created commands class.</returns>
        private static CodeClass CreateCommandsClass(Project project)
        {
            string commandsClassPath = null;
            string extension = GetCodeFileExtension(project.DTE);
            string path = Path.GetDirectoryName(project.FileName) + "\\";
            int count = 0;
            bool unique = false;

            // Add a code file to project.
            while (!unique)
            {
                // Tries ApplicationCommands.cs, then ApplicationCommands1.cs,
                // ApplicationCommands2.cs and so on. It stops at the first name that is neither a
                // file in the project folder nor a top-level project item.
                unique = true;
                string name;
                if (count == 0)
                {
                    name = _CommandsClassName + extension;
                }
                else
                {
                    name = _CommandsClassName + count + extension;
                }
                commandsClassPath = path + name;

                if (!File.Exists(commandsClassPath))
                {
                    // checks whether a project doesn't have items with same name.
                    foreach (ProjectItem item in project.ProjectItems)
                    {
                        if (item.Name == name)
                        {
                            unique = false;
                            break;
                        }
                    }
                }
                else
                {
                    unique = false;
                }

                count++;
            }

            MessageBox.Show("The designer will create a file with the name \"" + commandsClassPath + "\"", CommandEditorTitle);

            try
            {
                // AddFromFile needs a file that exists, so an empty one is created first.
                using (FileStream fileStream = new FileStream(commandsClassPath, FileMode.Create))
                {
                    fileStream.Close();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show("Cannot create a file with the name: " + commandsClassPath + "\nReason: " + ex.Message, CommandEditorTitle);
            }

            ProjectItem commandsFileItem = project.ProjectItems.AddFromFile(commandsClassPath);
            if (commandsFileItem == null)
            {
                throw new ApplicationException("Cannot add the file to the project.");
            }

            CodeClass commandsClass;
            string commandsClassFullName = "";
            EditPoint creationEditPoint;

            string defaultNamespace = GetDefaultNameSpaceName(project);
            if (!string.IsNullOrEmpty(defaultNamespace))
            {
                EnvDTE.CodeNamespace codeNamespace = commandsFileItem.FileCodeModel.AddNamespace(defaultNamespace, 0);

                // The class goes inside the project's default namespace when one is set, otherwise
                // at the top level of the file.
                commandsClass = codeNamespace.AddClass(_CommandsClassName, 0, null, null, vsCMAccess.vsCMAccessPublic);
                commandsClassFullName = defaultNamespace + "." + _CommandsClassName;

                // the assembly attribute is inserted before the namespace.
                creationEditPoint = codeNamespace.StartPoint.CreateEditPoint();
            }
            else
            {
                commandsClass = commandsFileItem.FileCodeModel.AddClass(_CommandsClassName, 0, null, null, vsCMAccess.vsCMAccessPublic);
                commandsClassFullName = _CommandsClassName;

                // the assembly attribute is inserted before the class.
                creationEditPoint = commandsClass.StartPoint.CreateEditPoint();
            }

            if (commandsClass != null)
            {
                // inserting an assembly attribute with information about location of the commands class.
                if (creationEditPoint != null)
                {
                    using (StringWriter output = new StringWriter())
                    {
                        using (CodeDomProvider provider = GetCodeDomProvider(project.DTE))
                        {
                            CodeCompileUnit codeCompileUnit = new CodeCompileUnit();
                            // Both arguments carry the class name, and GetCommandsSource reads the
                            // second. In C# this is an assembly-level attribute, which must sit
                            // outside any namespace; hence the edit point before the namespace or
                            // class.
                            codeCompileUnit.AssemblyCustomAttributes.Add(new CodeAttributeDeclaration(typeof(CommandSourceAttribute).FullName,
                                new CodeAttributeArgument(new CodePrimitiveExpression(commandsClassFullName)),
                                new CodeAttributeArgument(new CodePrimitiveExpression(commandsClass.FullName))));

                            provider.GenerateCodeFromCompileUnit(codeCompileUnit, output, new CodeGeneratorOptions());
                        }

                        creationEditPoint.Insert(output.ToString());
                    }
                }

                // Inserting comment to the start point.
                string commentText = " This class is required for commands suppport." + Environment.NewLine + " Do not modify this code inside the editor.";
                string comment = GenerateComment(project.DTE, commentText);
                comment += Environment.NewLine;

                // This edit point is taken after the attribute was inserted, so the notice lands
                // directly above the class declaration.
                EditPoint insertDirectiveEditPoint = commandsClass.StartPoint.CreateEditPoint();
                insertDirectiveEditPoint.Insert(comment);
            }

            return commandsClass;
        }

        #region Code generation

        /// <summary>
        /// Generates an array with comment text.
        /// </summary>
        /// <param name="dte">DTE.</param>
        /// <param name="commentText">Comment text.</param>
        /// <returns>Array with generated comment text.</returns>
        private static string GenerateComment(EnvDTE.DTE dte, string commentText)
        {
            // Output uses the project language's comment syntax, so the notice placed above the
            // class compiles in that language.
            using (CodeDomProvider provider = GetCodeDomProvider(dte))
            {
                using (StringWriter output = new StringWriter())
                {
                    provider.GenerateCodeFromStatement(
                        new CodeCommentStatement(new CodeComment(commentText)),
                        output,
                        new CodeGeneratorOptions());

                    return output.ToString();
                }
            }
        }

        /// <summary>
        /// Generates a literal string. 
        /// </summary>
        /// <param name="dte">DTE.</param>
        /// <param name="text">A text for literal conversion.</param>
        /// <returns>Generated literal text.</returns>
        private static string GenerateLiteralString(EnvDTE.DTE dte, string text)
        {
            // Quotes and escapes text in the project's language. In C#, Microsoft.Usage becomes
            // "Microsoft.Usage" with the quotes included. GetCommandsSource relies on this to
            // learn the quote character.
            using (CodeDomProvider provider = GetCodeDomProvider(dte))
            {
                using (StringWriter output = new StringWriter())
                {
                    provider.GenerateCodeFromExpression(
                        new CodePrimitiveExpression(text),
                        output,
                        new CodeGeneratorOptions());

                    return output.ToString();
                }
            }
        }
        #endregion

        /// <summary>
        /// Finds the commands class recursively within all project items in the provided project.
        /// </summary>
        /// <param name="project">Project.</param>
        /// <returns>Commands class (can be null).</returns>
        private static CodeClass FindCommandsClass(Project project)
        {
            if (project == null)
            {
                return null;
            }

            // The attribute is the only link to the class. A class named ApplicationCommands
            // without it is not found, and ReflectChangesToCode then creates a new file.
            string commandsClassFullName = GetCommandsSource(project);
            if (string.IsNullOrEmpty(commandsClassFullName))
            {
                return null;
            }

            CodeClass commandsClass = (CodeClass)SearchForCodeElement(project.ProjectItems,
                vsCMElement.vsCMElementClass,
                commandsClassFullName);

            return commandsClass;
        }

        /// <summary>
        /// Gets the commands from code.
        /// </summary>
        /// <param name="commandsClass">Commands class.</param>
        /// <returns>Command infos.</returns>
        private static List<CommandInfo> GetCommandsFromCode(CodeClass commandsClass)
        {
            Type codeReflectorType = typeof(ApplicationCommandsCompilerClass);

            // creates a new sanboxed AppDomain in which the compiled assembly will be executed.
            AppDomainSetup setup = new AppDomainSetup();
            setup.ConfigurationFile = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile;
            // ApplicationBase is this assembly's folder so the new domain can load it to create
            // the compiler object.
            setup.ApplicationBase = Path.GetDirectoryName(codeReflectorType.Assembly.Location);

            AppDomain appDomain = AppDomain.CreateDomain("ApplicationCommandsDomain", null, setup);
            try
            {
                // The object lives in the new domain and is called through a proxy. The returned
                // list comes back by serialization, which is why CommandInfo is marked
                // Serializable.
                ApplicationCommandsCompilerClass compiler =
                    (ApplicationCommandsCompilerClass)appDomain.CreateInstanceAndUnwrap(codeReflectorType.Assembly.FullName, codeReflectorType.FullName);

                return compiler.GetCommandInfos(commandsClass);
            }
            catch (Exception ex)
            {
                // On failure null is returned, and callers then leave commands and code as they
                // are.
                MessageBox.Show("An error occured when loading the designer: " + ex.Message, CommandEditorTitle);
                return null;
            }
            finally
            {
                AppDomain.Unload(appDomain);
            }
        }

        /// <summary>
        /// Creates the commands class file copy.
        /// </summary>
        /// <param name="commandsClass">Commands class.</param>
        /// <returns>File copy path.</returns>
        private static string CreateCommandsClassFileCopy(CodeClass commandsClass)
        {
            ProjectItem item = commandsClass.ProjectItem;
            string itemPath = (string)item.Properties.Item("FullPath").Value;

            // if the item was not saved we save it in order to get changes.
            if (!item.Saved)
            {
                item.Save(itemPath);
            }

            // copy it to the new location since we cannot load assembly that is currently in use.
            string newPath = Path.GetTempFileName();
            File.Copy(itemPath, newPath, true);

            return newPath;
        }
        #endregion

        /// <summary>
        /// Fills the infos from existing commands.
        /// </summary>
        /// <returns>Command infos.</returns>
        private static List<CommandInfo> FillCommandInfoObjects()
        {
            Type commandsClass = null;

            // getting the generated assembly information.
            Assembly[] assemblies = AppDomain.CurrentDomain.GetAssemblies();

            foreach (Assembly assembly in assemblies)
            {
                // The first loaded assembly carrying the assembly-level attribute decides which
                // type is read. If no assembly carries it, an empty list is returned.
                if (assembly.IsDefined(typeof(CommandSourceAttribute), false))
                {
                    CommandSourceAttribute attr = (CommandSourceAttribute)Attribute.GetCustomAttribute(assembly, typeof(CommandSourceAttribute), false);
                    commandsClass = assembly.GetType(attr.SourceType);
                    break;
                }
            }

            if (commandsClass == null)
            {
                return new List<CommandInfo>();
            }

            FieldInfo[] commandFields = commandsClass.GetFields();
            if (commandFields.Length == 0)
            {
                return new List<CommandInfo>();
            }

            // extracting information.
            List<CommandInfo> infos = new List<CommandInfo>();
            foreach (FieldInfo field in commandFields)
            {
                // Only fields typed exactly as Command that hold a non-null value become entries.
                if (field.FieldType == typeof(Command))
                {
                    // Reading the static field runs the compiled class's static initializer, so
                    // these Command instances are built inside the domain that compiled the class,
                    // not in the designer's command manager.
                    Command command = (Command)field.GetValue(null);
                    if (command != null)
                    {
                        CommandInfo info = new CommandInfo();
                        info.Name = command.Name;
                        // Name comes from the constructor argument and VariableName from the
                        // field, and the two may differ. Matching goes by Name, while removal from
                        // code goes by VariableName.
                        info.VariableName = field.Name;
                        infos.Add(info);
                    }
                }
            }

            return infos;
        }

        #region Commands operations

        #region Reflecting from source

        /// <summary>
        /// Adds the new commands not registered to the manager.
        /// </summary>
        /// <param name="commandInfos">Command infos.</param>
        private static void AddNewCommandsToCommandManager(List<CommandInfo> commandInfos)
        {
            foreach (CommandInfo info in commandInfos)
            {
                if (CommandManager.FindCommandByName(info.Name) == null)
                {
                    new Command(info.Name);
                }
            }
        }

        /// <summary>
        /// Removes the deleted commands from command manager.
        /// </summary>
        /// <param name="commandInfos">Command infos.</param>
        private static void RemoveDeletedCommandsFromCommandManager(List<CommandInfo> commandInfos)
        {
            Predicate<CommandInfo> matchFunction = CommandInfoPredicate.Compare;

            // creating an array from commands collection in order to avoid foreach exception caused by collection modifying.
            Command[] arrayOfCommands = new Command[CommandManager.Commands.Count];
            CommandManager.Commands.CopyTo(arrayOfCommands, 0);

            foreach (Command command in arrayOfCommands)
            {
                CommandInfoPredicate.CommandName = command.Name;
                if (commandInfos.Find(matchFunction) == null)
                {
                    command.Dispose();
                }
            }
        }
        #endregion

        #region Reflecting to source

        /// <summary>
        /// Adds the new commands not added to the source code.
        /// </summary>
        /// <param name="commandsClass">Commands class.</param>
        /// <param name="infos">Command infos.</param>
        private static void AddNewCommandsToCode(CodeClass commandsClass, List<CommandInfo> infos)
        {
            Predicate<CommandInfo> matchFunction = CommandInfoPredicate.Compare;

            // for each command we try to find a command info with the same name.
            foreach (Command command in CommandManager.Commands)
            {
                CommandInfoPredicate.CommandName = command.Name;
                if (infos.Find(matchFunction) == null)
                {
                    // variable creation.
                    CodeVariable newField = commandsClass.AddVariable(command.Name, typeof(Command).FullName, -1, vsCMAccess.vsCMAccessPublic);
                    // The command name becomes the field name, so it must be a valid identifier in
                    // the project's language. The field is added at the end of the class (position
                    // -1).
                    if (newField != null)
                    {
                        // initializing with new value.
                        using (StringWriter output = new StringWriter())
                        {
                            CodeObjectCreateExpression codeExpression = new CodeObjectCreateExpression(typeof(Command), new CodePrimitiveExpression(command.Name));
                            using (CodeDomProvider provider = GetCodeDomProvider(commandsClass.DTE))
                            {
                                provider.GenerateCodeFromExpression(codeExpression, output, new CodeGeneratorOptions());

                                // Fields must be static because FillCommandInfoObjects reads them
                                // with GetValue(null).
                                newField.IsShared = true;
                                // The initializer is rendered by the provider, so a command named
                                // Save gets a constructor call with the literal Save in the
                                // project's own syntax.
                                newField.InitExpression = output.ToString();
                            }
                        }

                        // adding attribute to suppress field visibiliti warning.
                        newField.AddAttribute(typeof(SuppressMessageAttribute).FullName,
                            GenerateLiteralString(commandsClass.DTE, "Microsoft.Usage") + ", " + GenerateLiteralString(commandsClass.DTE, "CA2211:NonConstantFieldsShouldNotBeVisible"));
                    }
                }
            }
        }

        /// <summary>
        /// Removes the deleted commands from source code.
        /// </summary>
        /// <param name="commandsClass">Commands class.</param>
        /// <param name="infos">Command infos.</param>
        private static void RemoveDeletedCommandsFromCode(CodeClass commandsClass, List<CommandInfo> infos)
        {
            bool commitExceptionsOccured = false;

            // for each command info we try to find a command with the same name.
            foreach (CommandInfo info in infos)
            {
                if (CommandManager.FindCommandByName(info.Name) == null)
                {
                    try
                    {
                        // Members are looked up by field name, since it can differ from the
                        // command name.
                        commandsClass.RemoveMember(commandsClass.Members.Item(info.VariableName));
                    }
                    catch (Exception)
                    {
                        // A member that cannot be removed does not stop the rest; a single message
                        // is shown after the loop.
                        commitExceptionsOccured = true;
                    }
                }
            }

            if (commitExceptionsOccured)
            {
                MessageBox.Show("Errors occured when trying to apply the changes made.", CommandEditorTitle);
            }
        }
        #endregion
        #endregion

        /// <summary>
        /// This class is intended for creating distinct structural object that represents the specified command.
        /// </summary>
        [Serializable]
        public class CommandInfo
        {
            public String Name;
            public String VariableName;
        }

        /// <summary>
        /// Static class represents the acceptance function on the specified condition.
        /// </summary>
        private static class CommandInfoPredicate
        {
            /// <summary>
            /// This name is shared by every Find that uses Compare, so callers set it right before
            /// each search. A null name or a null entry never matches.
            /// </summary>
            public static string CommandName;

            /// <summary>
            /// Tests the condition to compare command names.
            /// </summary>
            /// <param name="value">Command information.</param>
            /// <returns>Result of the comparing.</returns>
            public static bool Compare(CommandInfo value)
            {
                if (CommandName == null || value == null)
                {
                    return false;
                }

                return CommandName == value.Name;
            }
        }

        /// <summary>
        /// The inner class represents the "compiler" concpetion for the commands class.
        /// </summary>
        public class ApplicationCommandsCompilerClass : MarshalByRefObject
        {
            /// <summary>
            /// Gets the infos from the commands class.
            /// </summary>
            /// <param name="commandsClass">The commands class.</param>
            /// <returns>Command infos.</returns>
            public List<CommandInfo> GetCommandInfos(CodeClass commandsClass)
            {
                if (commandsClass == null)
                {
                    return new List<CommandInfo>();
                }

                string commandsClassPath = CreateCommandsClassFileCopy(commandsClass);
                try
                {
                    // using statement is obligatory because c. dom provider must be disposed and the file can be unlocked for deleting later.
                    using (CodeDomProvider provider = GetCodeDomProvider(commandsClass.DTE))
                    {
                        // The file is compiled against the assembly defining CommandManager so its
                        // Command fields resolve. Compiling in memory loads the result into this
                        // domain, where FillCommandInfoObjects looks for it.
                        CompilerParameters parameters = new CompilerParameters(new string[] { typeof(CommandManager).Assembly.Location });
                        parameters.GenerateInMemory = true;
                        CompilerResults results = provider.CompileAssemblyFromFile(parameters, commandsClassPath);
                        if (results.Errors.HasErrors)
                        {
                            throw new ApplicationException(results.Errors[0].ToString());
                        }

                        return FillCommandInfoObjects();
                    }
                }
                finally
                {
                    // The temporary copy is deleted even when compiling throws.
                    File.Delete(commandsClassPath);
                }
            }

        }
    }
}
