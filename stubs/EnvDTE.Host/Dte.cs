// Stand-in for the Visual Studio automation model (EnvDTE), which only Visual Studio provides: a DTE over a
// project folder on disk, with the members the Commands Designer calls. Members nothing calls throw
// NotSupportedException.
using System;
using System.Collections;
using System.Collections.Generic;
using System.IO;
using EnvDTE;

namespace EnvDTEHost
{
	/// <summary>The development environment: one project whose one document is open.</summary>
	public partial class HostDte : MarshalByRefObject, DTE
	{
		private readonly HostDocument _activeDocument;

		/// <summary>Opens the project whose file is <paramref name="projectFileName"/> (its folder's code files
		/// are its items) with the item <paramref name="activeFileName"/> as the active document.</summary>
		public HostDte(string projectFileName, string defaultNamespace, string activeFileName)
		{
			HostProject project = new HostProject(this, projectFileName, defaultNamespace);
			_activeDocument = new HostDocument(project.Items.Find(activeFileName));
		}

		public Document ActiveDocument
		{
			get { return _activeDocument; }
		}

		// Members nothing calls:
		public string Name { get { throw new NotSupportedException(); } }
		public string FileName { get { throw new NotSupportedException(); } }
		public string Version { get { throw new NotSupportedException(); } }
		public object CommandBars { get { throw new NotSupportedException(); } }
		public Windows Windows { get { throw new NotSupportedException(); } }
		public Events Events { get { throw new NotSupportedException(); } }
		public AddIns AddIns { get { throw new NotSupportedException(); } }
		public Window MainWindow { get { throw new NotSupportedException(); } }
		public Window ActiveWindow { get { throw new NotSupportedException(); } }
		public void Quit() { throw new NotSupportedException(); }
		public vsDisplay DisplayMode { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public Solution Solution { get { throw new NotSupportedException(); } }
		public Commands Commands { get { throw new NotSupportedException(); } }
		public object GetObject(string Name) { throw new NotSupportedException(); }
		public Properties get_Properties(string Category, string Page) { throw new NotSupportedException(); }
		public SelectedItems SelectedItems { get { throw new NotSupportedException(); } }
		public string CommandLineArguments { get { throw new NotSupportedException(); } }
		public Window OpenFile(string ViewKind, string FileName) { throw new NotSupportedException(); }
		public bool get_IsOpenFile(string ViewKind, string FileName) { throw new NotSupportedException(); }
		public DTE DTE { get { throw new NotSupportedException(); } }
		public int LocaleID { get { throw new NotSupportedException(); } }
		public WindowConfigurations WindowConfigurations { get { throw new NotSupportedException(); } }
		public Documents Documents { get { throw new NotSupportedException(); } }
		public void ExecuteCommand(string CommandName, string CommandArgs) { throw new NotSupportedException(); }
		public Globals Globals { get { throw new NotSupportedException(); } }
		public StatusBar StatusBar { get { throw new NotSupportedException(); } }
		public string FullName { get { throw new NotSupportedException(); } }
		public bool UserControl { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public ObjectExtenders ObjectExtenders { get { throw new NotSupportedException(); } }
		public Find Find { get { throw new NotSupportedException(); } }
		public vsIDEMode Mode { get { throw new NotSupportedException(); } }
		public wizardResult LaunchWizard(string VSZFile, ref System.Object[] ContextParams) { throw new NotSupportedException(); }
		public ItemOperations ItemOperations { get { throw new NotSupportedException(); } }
		public UndoContext UndoContext { get { throw new NotSupportedException(); } }
		public Macros Macros { get { throw new NotSupportedException(); } }
		public object ActiveSolutionProjects { get { throw new NotSupportedException(); } }
		public DTE MacrosIDE { get { throw new NotSupportedException(); } }
		public string RegistryRoot { get { throw new NotSupportedException(); } }
		public DTE Application { get { throw new NotSupportedException(); } }
		public ContextAttributes ContextAttributes { get { throw new NotSupportedException(); } }
		public SourceControl SourceControl { get { throw new NotSupportedException(); } }
		public bool SuppressUI { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public Debugger Debugger { get { throw new NotSupportedException(); } }
		public string SatelliteDllPath(string Path, string Name) { throw new NotSupportedException(); }
		public string Edition { get { throw new NotSupportedException(); } }
	}

	public partial class HostDocument : MarshalByRefObject, Document
	{
		private readonly ProjectItem _projectItem;

		public HostDocument(ProjectItem projectItem)
		{
			_projectItem = projectItem;
		}

		public ProjectItem ProjectItem
		{
			get { return _projectItem; }
		}

		// Members nothing calls:
		public DTE DTE { get { throw new NotSupportedException(); } }
		public string Kind { get { throw new NotSupportedException(); } }
		public Documents Collection { get { throw new NotSupportedException(); } }
		public Window ActiveWindow { get { throw new NotSupportedException(); } }
		public string FullName { get { throw new NotSupportedException(); } }
		public string Name { get { throw new NotSupportedException(); } }
		public string Path { get { throw new NotSupportedException(); } }
		public bool ReadOnly { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public bool Saved { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public Windows Windows { get { throw new NotSupportedException(); } }
		public void Activate() { throw new NotSupportedException(); }
		public void Close(vsSaveChanges Save) { throw new NotSupportedException(); }
		public Window NewWindow() { throw new NotSupportedException(); }
		public bool Redo() { throw new NotSupportedException(); }
		public bool Undo() { throw new NotSupportedException(); }
		public vsSaveStatus Save(string FileName) { throw new NotSupportedException(); }
		public object Selection { get { throw new NotSupportedException(); } }
		public object Object(string ModelKind) { throw new NotSupportedException(); }
		public object get_Extender(string ExtenderName) { throw new NotSupportedException(); }
		public object ExtenderNames { get { throw new NotSupportedException(); } }
		public string ExtenderCATID { get { throw new NotSupportedException(); } }
		public void PrintOut() { throw new NotSupportedException(); }
		public int IndentSize { get { throw new NotSupportedException(); } }
		public string Language { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public int TabSize { get { throw new NotSupportedException(); } }
		public void ClearBookmarks() { throw new NotSupportedException(); }
		public bool MarkText(string Pattern, int Flags) { throw new NotSupportedException(); }
		public bool ReplaceText(string FindText, string ReplaceText, int Flags) { throw new NotSupportedException(); }
		public string Type { get { throw new NotSupportedException(); } }
	}

	public partial class HostProject : MarshalByRefObject, Project
	{
		private readonly HostDte _dte;
		private readonly string _fileName;
		private readonly HostProjectItems _items;
		private readonly HostProperties _properties = new HostProperties();

		public HostProject(HostDte dte, string fileName, string defaultNamespace)
		{
			_dte = dte;
			_fileName = Path.GetFullPath(fileName);
			if (defaultNamespace != null)
				_properties.Add("DefaultNamespace", defaultNamespace);
			_properties.Add("FullPath", Path.GetDirectoryName(_fileName) + Path.DirectorySeparatorChar);
			_items = new HostProjectItems(this);
			// Items are every file directly in the project's folder other than the project file
			// itself, and subfolders are left out. In Visual Studio a project's items come from
			// what the project file lists, not from whatever sits in the folder.
			foreach (string file in Directory.GetFiles(Path.GetDirectoryName(_fileName)))
			{
				if (file != _fileName)
					_items.Add(new HostProjectItem(this, file));
			}
		}

		public HostProjectItems Items
		{
			get { return _items; }
		}

		public ProjectItems ProjectItems
		{
			get { return _items; }
		}

		public Properties Properties
		{
			get { return _properties; }
		}

		public string FileName
		{
			get { return _fileName; }
		}

		public DTE DTE
		{
			get { return _dte; }
		}

		// Members nothing calls:
		public string Name { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public bool IsDirty { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public Projects Collection { get { throw new NotSupportedException(); } }
		public void SaveAs(string NewFileName) { throw new NotSupportedException(); }
		public string Kind { get { throw new NotSupportedException(); } }
		public string UniqueName { get { throw new NotSupportedException(); } }
		public object Object { get { throw new NotSupportedException(); } }
		public object get_Extender(string ExtenderName) { throw new NotSupportedException(); }
		public object ExtenderNames { get { throw new NotSupportedException(); } }
		public string ExtenderCATID { get { throw new NotSupportedException(); } }
		public string FullName { get { throw new NotSupportedException(); } }
		public bool Saved { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public ConfigurationManager ConfigurationManager { get { throw new NotSupportedException(); } }
		public Globals Globals { get { throw new NotSupportedException(); } }
		public void Save(string FileName) { throw new NotSupportedException(); }
		public ProjectItem ParentProjectItem { get { throw new NotSupportedException(); } }
		public CodeModel CodeModel { get { throw new NotSupportedException(); } }
		public void Delete() { throw new NotSupportedException(); }
	}

	public partial class HostProjectItems : MarshalByRefObject, ProjectItems
	{
		private readonly HostProject _project;
		private readonly List<HostProjectItem> _items = new List<HostProjectItem>();

		public HostProjectItems(HostProject project)
		{
			_project = project;
		}

		internal void Add(HostProjectItem item)
		{
			_items.Add(item);
			_items.Sort((a, b) => string.CompareOrdinal(a.Name, b.Name));
		}

		/// <summary>The item of the file named <paramref name="name"/>.</summary>
		public HostProjectItem Find(string name)
		{
			return _items.Find(item => item.Name == name);
		}

		public IEnumerator GetEnumerator()
		{
			return _items.ToArray().GetEnumerator();
		}

		/// <summary>Adds a file that exists to the project.</summary>
		public ProjectItem AddFromFile(string FileName)
		{
			HostProjectItem item = new HostProjectItem(_project, Path.GetFullPath(FileName));
			if (!File.Exists(item.Path))
				throw new FileNotFoundException("The file is not there.", FileName);
			Add(item);
			return item;
		}

		// Members nothing calls:
		public int Count { get { throw new NotSupportedException(); } }
		public ProjectItem Item(object index) { throw new NotSupportedException(); }
		public object Parent { get { throw new NotSupportedException(); } }
		public DTE DTE { get { throw new NotSupportedException(); } }
		public string Kind { get { throw new NotSupportedException(); } }
		public ProjectItem AddFromTemplate(string FileName, string Name) { throw new NotSupportedException(); }
		public ProjectItem AddFromDirectory(string Directory) { throw new NotSupportedException(); }
		public Project ContainingProject { get { throw new NotSupportedException(); } }
		public ProjectItem AddFolder(string Name, string Kind) { throw new NotSupportedException(); }
		public ProjectItem AddFromFileCopy(string FilePath) { throw new NotSupportedException(); }
	}

	/// <summary>A file of the project. The code model's edits are written to the file at once, so the item is
	/// always saved.</summary>
	public partial class HostProjectItem : MarshalByRefObject, ProjectItem
	{
		private readonly HostProject _project;
		private readonly HostProperties _properties = new HostProperties();

		public HostProjectItem(HostProject project, string path)
		{
			_project = project;
			Path = path;
			_properties.Add("FullPath", path);
		}

		public string Path { get; private set; }

		/// <summary>The file's text; setting it writes the file.</summary>
		internal string Text
		{
			get { return File.ReadAllText(Path); }
			set { File.WriteAllText(Path, value); }
		}

		public string Name
		{
			get { return System.IO.Path.GetFileName(Path); }
			// Renaming is not supported here and throws, whereas in Visual Studio setting an
			// item's Name renames the item.
			set { throw new NotSupportedException(); }
		}

		/// <summary>C# files have a code model; other files have none.</summary>
		public FileCodeModel FileCodeModel
		{
			get { return string.Equals(System.IO.Path.GetExtension(Path), ".cs", StringComparison.OrdinalIgnoreCase) ? new HostFileCodeModel(this) : null; }
		}

		public ProjectItems ProjectItems
		{
			// This always gives a new, empty collection, so no item has sub-items here. In Visual
			// Studio an item's ProjectItems holds the items nested under it, such as a folder's
			// contents or dependent files.
			get { return new HostProjectItems(_project); }
		}

		public Project ContainingProject
		{
			get { return _project; }
		}

		public DTE DTE
		{
			get { return _project.DTE; }
		}

		public Properties Properties
		{
			get { return _properties; }
		}

		public bool Saved
		{
			// Saved is fixed at true here and cannot be set. In Visual Studio, Saved reports
			// whether the item has unsaved changes and can be set.
			get { return true; }
			set { throw new NotSupportedException(); }
		}

		public void Save(string FileName)
		{
			string text = Text;
			File.WriteAllText(string.IsNullOrEmpty(FileName) ? Path : FileName, text);
		}

		// Members nothing calls:
		public bool IsDirty { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public string get_FileNames(System.Int16 index) { throw new NotSupportedException(); }
		public bool SaveAs(string NewFileName) { throw new NotSupportedException(); }
		public System.Int16 FileCount { get { throw new NotSupportedException(); } }
		public ProjectItems Collection { get { throw new NotSupportedException(); } }
		public string Kind { get { throw new NotSupportedException(); } }
		public bool get_IsOpen(string ViewKind) { throw new NotSupportedException(); }
		public Window Open(string ViewKind) { throw new NotSupportedException(); }
		public void Remove() { throw new NotSupportedException(); }
		public void ExpandView() { throw new NotSupportedException(); }
		public object Object { get { throw new NotSupportedException(); } }
		public object get_Extender(string ExtenderName) { throw new NotSupportedException(); }
		public object ExtenderNames { get { throw new NotSupportedException(); } }
		public string ExtenderCATID { get { throw new NotSupportedException(); } }
		public ConfigurationManager ConfigurationManager { get { throw new NotSupportedException(); } }
		public Document Document { get { throw new NotSupportedException(); } }
		public Project SubProject { get { throw new NotSupportedException(); } }
		public void Delete() { throw new NotSupportedException(); }
	}

	public partial class HostProperties : MarshalByRefObject, Properties
	{
		private readonly Dictionary<string, HostProperty> _properties = new Dictionary<string, HostProperty>();

		internal void Add(string name, object value)
		{
			_properties[name] = new HostProperty(value);
		}

		public Property Item(object index)
		{
			HostProperty property;
			// Only a name works as the index here, because an integer index fails the cast. In
			// Visual Studio, Item also accepts a one-based position.
			if (!_properties.TryGetValue((string)index, out property))
				throw new ArgumentException("There is no property " + index + ".", "index");
			return property;
		}

		// Members nothing calls:
		public object Application { get { throw new NotSupportedException(); } }
		public object Parent { get { throw new NotSupportedException(); } }
		public int Count { get { throw new NotSupportedException(); } }
		public System.Collections.IEnumerator GetEnumerator() { throw new NotSupportedException(); }
		public DTE DTE { get { throw new NotSupportedException(); } }
	}

	public partial class HostProperty : MarshalByRefObject, Property
	{
		private readonly object _value;

		public HostProperty(object value)
		{
			_value = value;
		}

		public object Value
		{
			get { return _value; }
			// Values are read-only here, whereas in Visual Studio setting Value changes a writable
			// property.
			set { throw new NotSupportedException(); }
		}

		// Members nothing calls:
		public void let_Value(object lppvReturn) { throw new NotSupportedException(); }
		public object get_IndexedValue(object Index1, object Index2, object Index3, object Index4) { throw new NotSupportedException(); }
		public void set_IndexedValue(object Index1, object Index2, object Index3, object Index4, object Val) { throw new NotSupportedException(); }
		public System.Int16 NumIndices { get { throw new NotSupportedException(); } }
		public object Application { get { throw new NotSupportedException(); } }
		public Properties Parent { get { throw new NotSupportedException(); } }
		public string Name { get { throw new NotSupportedException(); } }
		public Properties Collection { get { throw new NotSupportedException(); } }
		public object Object { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public DTE DTE { get { throw new NotSupportedException(); } }
	}
}
