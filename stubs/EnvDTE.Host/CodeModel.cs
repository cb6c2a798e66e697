// Stand-in for the Visual Studio automation model (EnvDTE), which only Visual Studio provides: the code model
// of a C# file (assembly attributes, namespaces, classes and fields), read from the file's text and edited by
// writing the text back. Members nothing calls throw NotSupportedException.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Text.RegularExpressions;
using EnvDTE;

namespace EnvDTEHost
{
	/// <summary>A declaration found in a file's text.</summary>
	internal sealed class CodeNode
	{
		public vsCMElement Kind;
		public string Name;
		public string FullName;
		/// <summary>Where the declaration begins, with its attributes.</summary>
		public int Start;
		/// <summary>Where its modifiers begin, after its attributes.</summary>
		public int DeclarationStart;
		/// <summary>After its closing brace or semicolon.</summary>
		public int End;
		/// <summary>After the opening brace of a namespace or class body.</summary>
		public int BodyStart;
		/// <summary>An attribute's arguments as written.</summary>
		public string Value;
		public List<CodeNode> Children = new List<CodeNode>();
	}

	/// <summary>Finds the declarations of a C# file: assembly attributes, namespaces, classes and fields.</summary>
	internal static class CodeParser
	{
		private static readonly Regex _commentOrLiteral = new Regex(@"//[^\n]*|/\*.*?\*/|^\s*#[^\n]*|@""(?:[^""]|"""")*""|""(?:[^""\\\n]|\\.)*""|'(?:[^'\\\n]|\\.)*'", RegexOptions.Singleline | RegexOptions.Multiline);

		public static List<CodeNode> Parse(string text)
		{
			// Comments, literals and preprocessor lines are blanked so that braces in them do not count.
			string code = _commentOrLiteral.Replace(text, m => Regex.Replace(m.Value, @"[^\n]", " "));
			List<CodeNode> nodes = new List<CodeNode>();
			ParseScope(text, code, 0, null, nodes);
			return nodes;
		}

		/// <summary>Reads the declarations from <paramref name="i"/> to the end of the scope; returns where it ends.</summary>
		private static int ParseScope(string text, string code, int i, CodeNode parent, List<CodeNode> nodes)
		{
			while (true)
			{
				i = SkipSpace(code, i);
				if (i >= code.Length || code[i] == '}')
					return i;
				int start = i;
				while (code[i] == '[')
				{
					int close = Match(code, i) - 1;
					Match target = Regex.Match(text.Substring(i + 1, close - i - 1), @"^\s*(?:assembly|module)\s*:\s*([\w.]+)\s*(?:\((.*)\))?\s*$", RegexOptions.Singleline);
					if (target.Success)
					{
						string name = target.Groups[1].Value;
						nodes.Add(new CodeNode { Kind = vsCMElement.vsCMElementAttribute, Name = name, FullName = name.EndsWith("Attribute") ? name : name + "Attribute", Start = i, DeclarationStart = i, End = close + 1, Value = target.Groups[2].Value.Trim() });
						start = SkipSpace(code, close + 1);
					}
					i = SkipSpace(code, close + 1);
					if (i >= code.Length)
						return i;
				}
				int j = code.IndexOfAny(new[] { '{', ';', '}' }, i);
				if (j < 0 || code[j] == '}')
					return j < 0 ? code.Length : j;
				string header = code.Substring(i, j - i).Trim();
				CodeNode node = new CodeNode { Start = start, DeclarationStart = i };
				Match scope = Regex.Match(header, @"^namespace\s+([\w.]+)$|^(?:[\w\s]*\s)?class\s+(\w+)");
				if (code[j] == '{' && scope.Success)
				{
					node.Kind = scope.Groups[1].Success ? vsCMElement.vsCMElementNamespace : vsCMElement.vsCMElementClass;
					node.Name = scope.Groups[1].Success ? scope.Groups[1].Value : scope.Groups[2].Value;
					node.FullName = parent == null ? node.Name : parent.FullName + "." + node.Name;
					node.BodyStart = j + 1;
					node.End = ParseScope(text, code, j + 1, node, node.Children) + 1;
				}
				else
				{
					// A field may have braces in its initializer; a method or property body ends at its brace.
					int equals = header.IndexOf('=');
					node.End = code[j] == '{' && equals < 0 ? Match(code, j) : EndOfStatement(code, j);
					Match field = Regex.Match(equals < 0 ? header : header.Substring(0, equals), @"^[^()]*\s(\w+)\s*$");
					bool arrow = equals >= 0 && header.IndexOf("=>") == equals;
					// Const fields are skipped here, while EnvDTE lists constants as variables
					// with IsConstant set. A field that declares several names yields only one of
					// them, not one element per name.
					if (parent == null || parent.Kind != vsCMElement.vsCMElementClass || !field.Success || arrow || Regex.IsMatch(header, @"^(?:[\w\s]*\s)?(?:event|const|operator)\s"))
					{
						i = node.End;
						continue;
					}
					node.Kind = vsCMElement.vsCMElementVariable;
					node.Name = field.Groups[1].Value;
					node.FullName = parent.FullName + "." + node.Name;
				}
				nodes.Add(node);
				i = node.End;
			}
		}

		private static int SkipSpace(string code, int i)
		{
			while (i < code.Length && char.IsWhiteSpace(code[i]))
				i++;
			return i;
		}

		/// <summary>After the bracket that closes the one at <paramref name="i"/>.</summary>
		private static int Match(string code, int i)
		{
			int depth = 0;
			for (; i < code.Length; i++)
			{
				if (code[i] == '{' || code[i] == '[' || code[i] == '(')
					depth++;
				else if ((code[i] == '}' || code[i] == ']' || code[i] == ')') && --depth == 0)
					return i + 1;
			}
			return code.Length;
		}

		/// <summary>After the semicolon that ends the statement going on at <paramref name="i"/>.</summary>
		private static int EndOfStatement(string code, int i)
		{
			while (i < code.Length && code[i] != ';')
				i = code[i] == '{' ? Match(code, i) : i + 1;
			return Math.Min(i + 1, code.Length);
		}

		/// <summary>The declaration of the given kind and full name, searched depth first.</summary>
		public static CodeNode Find(List<CodeNode> nodes, vsCMElement kind, string fullName)
		{
			foreach (CodeNode node in nodes)
			{
				if (node.Kind == kind && node.FullName == fullName)
					return node;
				CodeNode child = Find(node.Children, kind, fullName);
				if (child != null)
					return child;
			}
			return null;
		}
	}

	/// <summary>Edits of a file's text, shared by the file's code model and its elements.</summary>
	internal static class CodeWriter
	{
		public static void Insert(HostProjectItem item, int at, string text)
		{
			item.Text = item.Text.Insert(at, text);
		}

		/// <summary>Inserts a declaration into a namespace or class body (a null scope is the file), first
		/// for position 0 and last for -1, indented one step deeper than the scope.</summary>
		public static void InsertMember(HostProjectItem item, CodeNode scope, object position, string declaration)
		{
			// Position must be a boxed int here: 0 puts the member first, any other value puts it
			// last, and a CodeElement fails the cast. EnvDTE instead places the new element after
			// the one at that 1-based index, or after the given CodeElement.
			string text = item.Text;
			if (scope == null)
			{
				item.Text = (int)position == 0 ? declaration + "\n" + text : text.TrimEnd() + "\n" + declaration + "\n";
				return;
			}
			string indent = IndentAt(text, scope.DeclarationStart) + "    ";
			int at = (int)position == 0 ? scope.BodyStart : text.Substring(0, scope.End - 1).TrimEnd().Length;
			item.Text = text.Insert(at, "\n" + indent + declaration.Replace("\n", "\n" + indent));
		}

		/// <summary>The white space that begins the line holding <paramref name="at"/>.</summary>
		public static string IndentAt(string text, int at)
		{
			int lineStart = text.LastIndexOf('\n', Math.Max(at - 1, 0)) + 1;
			return Regex.Match(text.Substring(lineStart), @"^[ \t]*").Value;
		}

		public static string Modifier(vsCMAccess access)
		{
			switch (access)
			{
				case vsCMAccess.vsCMAccessPublic:
					return "public ";
				case vsCMAccess.vsCMAccessProject:
					return "internal ";
				case vsCMAccess.vsCMAccessPrivate:
					return "private ";
				// Protected, protected internal and default access throw here, though EnvDTE's
				// vsCMAccess lets a new element take them.
				default:
					throw new NotSupportedException();
			}
		}
	}

	public partial class HostFileCodeModel : MarshalByRefObject, FileCodeModel
	{
		private readonly HostProjectItem _item;

		public HostFileCodeModel(HostProjectItem item)
		{
			_item = item;
		}

		public CodeElements CodeElements
		{
			// Only attributes with an assembly or module target, namespaces, classes and fields
			// come back here. EnvDTE also lists using directives, interfaces, structs, enums and
			// delegates, and its class members include methods and properties.
			get { return new HostCodeElements(_item, CodeParser.Parse(_item.Text)); }
		}

		public CodeNamespace AddNamespace(string Name, object Position)
		{
			CodeWriter.InsertMember(_item, null, Position, "namespace " + Name + "\n{\n}");
			return new HostCodeElement(_item, vsCMElement.vsCMElementNamespace, Name);
		}

		public CodeClass AddClass(string Name, object Position, object Bases, object ImplementedInterfaces, vsCMAccess Access)
		{
			// Base classes and interfaces throw here, though EnvDTE's AddClass writes them into
			// the new class's declaration.
			if (Bases != null || ImplementedInterfaces != null)
				throw new NotSupportedException();
			CodeWriter.InsertMember(_item, null, Position, CodeWriter.Modifier(Access) + "class " + Name + "\n{\n}");
			return new HostCodeElement(_item, vsCMElement.vsCMElementClass, Name);
		}

		// Members nothing calls:
		public DTE DTE { get { throw new NotSupportedException(); } }
		public ProjectItem Parent { get { throw new NotSupportedException(); } }
		public string Language { get { throw new NotSupportedException(); } }
		public CodeElement CodeElementFromPoint(TextPoint Point, vsCMElement Scope) { throw new NotSupportedException(); }
		public CodeInterface AddInterface(string Name, object Position, object Bases, vsCMAccess Access) { throw new NotSupportedException(); }
		public CodeFunction AddFunction(string Name, vsCMFunction Kind, object Type, object Position, vsCMAccess Access) { throw new NotSupportedException(); }
		public CodeVariable AddVariable(string Name, object Type, object Position, vsCMAccess Access) { throw new NotSupportedException(); }
		public CodeAttribute AddAttribute(string Name, string Value, object Position) { throw new NotSupportedException(); }
		public CodeStruct AddStruct(string Name, object Position, object Bases, object ImplementedInterfaces, vsCMAccess Access) { throw new NotSupportedException(); }
		public CodeEnum AddEnum(string Name, object Position, object Bases, vsCMAccess Access) { throw new NotSupportedException(); }
		public CodeDelegate AddDelegate(string Name, object Type, object Position, vsCMAccess Access) { throw new NotSupportedException(); }
		public void Remove(object Element) { throw new NotSupportedException(); }
	}

	public partial class HostCodeElements : MarshalByRefObject, CodeElements
	{
		private readonly List<HostCodeElement> _elements = new List<HostCodeElement>();

		internal HostCodeElements(HostProjectItem item, List<CodeNode> nodes)
		{
			foreach (CodeNode node in nodes)
				_elements.Add(new HostCodeElement(item, node.Kind, node.FullName));
		}

		public IEnumerator GetEnumerator()
		{
			return _elements.ToArray().GetEnumerator();
		}

		/// <summary>The element of that name, or the one at that place counted from 1.</summary>
		public CodeElement Item(object index)
		{
			HostCodeElement element = index is int ? _elements[(int)index - 1] : _elements.Find(e => e.Name == (string)index);
			if (element == null)
				throw new ArgumentException("There is no element " + index + ".", "index");
			return element;
		}

		// Members nothing calls:
		public DTE DTE { get { throw new NotSupportedException(); } }
		public object Parent { get { throw new NotSupportedException(); } }
		public int Count { get { throw new NotSupportedException(); } }
		public void Reserved1(object Element) { throw new NotSupportedException(); }
		public bool CreateUniqueID(string Prefix, ref string NewName) { throw new NotSupportedException(); }
	}

	/// <summary>An attribute, namespace, class or field of a file. It is known by its kind and full name, so it
	/// stays valid while the text around it changes.</summary>
	public partial class HostCodeElement : MarshalByRefObject, CodeElement, CodeAttribute, CodeNamespace, CodeClass, CodeVariable
	{
		private readonly HostProjectItem _item;
		private readonly vsCMElement _kind;
		private readonly string _fullName;

		internal HostCodeElement(HostProjectItem item, vsCMElement kind, string fullName)
		{
			_item = item;
			_kind = kind;
			_fullName = fullName;
		}

		private CodeNode Node
		{
			get
			{
				CodeNode node = CodeParser.Find(CodeParser.Parse(_item.Text), _kind, _fullName);
				if (node == null)
					throw new InvalidOperationException("The element " + _fullName + " is no longer in the file.");
				return node;
			}
		}

		public vsCMElement Kind
		{
			get { return _kind; }
		}

		public string FullName
		{
			get { return _fullName; }
		}

		public string Name
		{
			get { return Node.Name; }
			// Renaming throws here; in EnvDTE, setting Name renames the element in the source.
			set { throw new NotSupportedException(); }
		}

		public string Value
		{
			get { return Node.Value; }
			// Changing an attribute's arguments throws here, though EnvDTE's CodeAttribute.Value
			// can be set.
			set { throw new NotSupportedException(); }
		}

		public CodeElements Children
		{
			get { return new HostCodeElements(_item, Node.Children); }
		}

		public CodeElements Members
		{
			get { return Children; }
		}

		public TextPoint StartPoint
		{
			get { return new HostEditPoint(_item, Node.Start); }
		}

		public DTE DTE
		{
			get { return _item.DTE; }
		}

		public ProjectItem ProjectItem
		{
			get { return _item; }
		}

		public CodeClass AddClass(string Name, object Position, object Bases, object ImplementedInterfaces, vsCMAccess Access)
		{
			if (Bases != null || ImplementedInterfaces != null)
				throw new NotSupportedException();
			CodeWriter.InsertMember(_item, Node, Position, CodeWriter.Modifier(Access) + "class " + Name + "\n{\n}");
			return new HostCodeElement(_item, vsCMElement.vsCMElementClass, _fullName + "." + Name);
		}

		public CodeVariable AddVariable(string Name, object Type, object Position, vsCMAccess Access, object Location)
		{
			// Location is ignored, and Type is written with its ToString. A vsCMTypeRef value
			// therefore comes out as its enum member name rather than the C# type EnvDTE would
			// write.
			CodeWriter.InsertMember(_item, Node, Position, CodeWriter.Modifier(Access) + Type + " " + Name + ";");
			return new HostCodeElement(_item, vsCMElement.vsCMElementVariable, _fullName + "." + Name);
		}

		public void RemoveMember(object Element)
		{
			// Only a HostCodeElement is accepted here. EnvDTE's RemoveMember also takes the
			// member's name, which fails this cast with InvalidCastException.
			CodeNode node = ((HostCodeElement)Element).Node;
			string text = _item.Text;
			// The member's lines go, with their indent and line end, when nothing else stands on them.
			int start = node.Start - CodeWriter.IndentAt(text, node.Start).Length;
			int end = text.IndexOf('\n', node.End - 1);
			if (start > 0 && text[start - 1] == '\n' && (end < 0 || text.Substring(node.End, end - node.End).Trim().Length == 0))
				_item.Text = text.Remove(start, (end < 0 ? text.Length : end + 1) - start);
			else
				_item.Text = text.Remove(node.Start, node.End - node.Start);
		}

		/// <summary>Puts the attribute on its own line above the declaration. The attributes of members are not
		/// part of this code model, so none is returned.</summary>
		public CodeAttribute AddAttribute(string Name, string Value, object Position)
		{
			CodeNode node = Node;
			// Position is ignored, so the attribute always lands after any existing attributes,
			// just before the modifiers; EnvDTE places it according to Position.
			CodeWriter.Insert(_item, node.DeclarationStart, "[" + Name + "(" + Value + ")]\n" + CodeWriter.IndentAt(_item.Text, node.DeclarationStart));
			return null;
		}

		public bool IsShared
		{
			get { return Regex.IsMatch(Header(Node), @"\bstatic\s"); }
			set
			{
				if (value == IsShared)
					return;
				// A static field cannot be made an instance field here, whereas EnvDTE's IsShared
				// setter also removes the modifier.
				if (!value)
					throw new NotSupportedException();
				CodeNode node = Node;
				Match modifiers = Regex.Match(_item.Text.Substring(node.DeclarationStart), @"^(?:(?:public|private|protected|internal|new)\s+)*");
				CodeWriter.Insert(_item, node.DeclarationStart + modifiers.Length, "static ");
			}
		}

		public object InitExpression
		{
			// Reading the initializer throws here; EnvDTE's InitExpression returns it.
			get { throw new NotSupportedException(); }
			set
			{
				CodeNode node = Node;
				string header = Header(node);
				int equals = header.IndexOf('=');
				int at = node.DeclarationStart + (equals < 0 ? header : header.Substring(0, equals)).TrimEnd().Length;
				_item.Text = _item.Text.Remove(at, node.End - 1 - at).Insert(at, " = " + value);
			}
		}

		/// <summary>A field's declaration without its ending semicolon.</summary>
		private string Header(CodeNode node)
		{
			return _item.Text.Substring(node.DeclarationStart, node.End - 1 - node.DeclarationStart);
		}

		// Members nothing calls:
		public CodeElements Collection { get { throw new NotSupportedException(); } }
		public bool IsCodeType { get { throw new NotSupportedException(); } }
		public vsCMInfoLocation InfoLocation { get { throw new NotSupportedException(); } }
		public string Language { get { throw new NotSupportedException(); } }
		public TextPoint EndPoint { get { throw new NotSupportedException(); } }
		public object ExtenderNames { get { throw new NotSupportedException(); } }
		public object get_Extender(string ExtenderName) { throw new NotSupportedException(); }
		public string ExtenderCATID { get { throw new NotSupportedException(); } }
		public TextPoint GetStartPoint(vsCMPart Part) { throw new NotSupportedException(); }
		public TextPoint GetEndPoint(vsCMPart Part) { throw new NotSupportedException(); }
		public object Parent { get { throw new NotSupportedException(); } }
		public void Delete() { throw new NotSupportedException(); }
		public string DocComment { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public string Comment { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public CodeNamespace AddNamespace(string Name, object Position) { throw new NotSupportedException(); }
		public CodeInterface AddInterface(string Name, object Position, object Bases, vsCMAccess Access) { throw new NotSupportedException(); }
		public CodeStruct AddStruct(string Name, object Position, object Bases, object ImplementedInterfaces, vsCMAccess Access) { throw new NotSupportedException(); }
		public CodeEnum AddEnum(string Name, object Position, object Bases, vsCMAccess Access) { throw new NotSupportedException(); }
		public CodeDelegate AddDelegate(string Name, object Type, object Position, vsCMAccess Access) { throw new NotSupportedException(); }
		public void Remove(object Element) { throw new NotSupportedException(); }
		public CodeNamespace Namespace { get { throw new NotSupportedException(); } }
		public CodeElements Bases { get { throw new NotSupportedException(); } }
		public vsCMAccess Access { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public CodeElements Attributes { get { throw new NotSupportedException(); } }
		public CodeElement AddBase(object Base, object Position) { throw new NotSupportedException(); }
		public void RemoveBase(object Element) { throw new NotSupportedException(); }
		public bool get_IsDerivedFrom(string FullName) { throw new NotSupportedException(); }
		public CodeElements DerivedTypes { get { throw new NotSupportedException(); } }
		public CodeElements ImplementedInterfaces { get { throw new NotSupportedException(); } }
		public bool IsAbstract { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public CodeInterface AddImplementedInterface(object Base, object Position) { throw new NotSupportedException(); }
		public CodeFunction AddFunction(string Name, vsCMFunction Kind, object Type, object Position, vsCMAccess Access, object Location) { throw new NotSupportedException(); }
		public CodeProperty AddProperty(string GetterName, string PutterName, object Type, object Position, vsCMAccess Access, object Location) { throw new NotSupportedException(); }
		public void RemoveInterface(object Element) { throw new NotSupportedException(); }
		public string get_Prototype(int Flags) { throw new NotSupportedException(); }
		public CodeTypeRef Type { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public bool IsConstant { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
	}

	/// <summary>A place in a file's text; inserting there writes the file and moves the point past the text.</summary>
	public partial class HostEditPoint : MarshalByRefObject, EditPoint
	{
		private readonly HostProjectItem _item;
		private int _offset;

		internal HostEditPoint(HostProjectItem item, int offset)
		{
			_item = item;
			_offset = offset;
		}

		public EditPoint CreateEditPoint()
		{
			return new HostEditPoint(_item, _offset);
		}

		public void Insert(string Text)
		{
			CodeWriter.Insert(_item, _offset, Text);
			_offset += Text.Length;
		}

		// Members nothing calls:
		public DTE DTE { get { throw new NotSupportedException(); } }
		public TextDocument Parent { get { throw new NotSupportedException(); } }
		public int Line { get { throw new NotSupportedException(); } }
		public int LineCharOffset { get { throw new NotSupportedException(); } }
		public int AbsoluteCharOffset { get { throw new NotSupportedException(); } }
		public int DisplayColumn { get { throw new NotSupportedException(); } }
		public bool AtEndOfDocument { get { throw new NotSupportedException(); } }
		public bool AtStartOfDocument { get { throw new NotSupportedException(); } }
		public bool AtEndOfLine { get { throw new NotSupportedException(); } }
		public bool AtStartOfLine { get { throw new NotSupportedException(); } }
		public int LineLength { get { throw new NotSupportedException(); } }
		public bool EqualTo(TextPoint Point) { throw new NotSupportedException(); }
		public bool LessThan(TextPoint Point) { throw new NotSupportedException(); }
		public bool GreaterThan(TextPoint Point) { throw new NotSupportedException(); }
		public bool TryToShow(vsPaneShowHow How, object PointOrCount) { throw new NotSupportedException(); }
		public CodeElement get_CodeElement(vsCMElement Scope) { throw new NotSupportedException(); }
		public void CharLeft(int Count) { throw new NotSupportedException(); }
		public void CharRight(int Count) { throw new NotSupportedException(); }
		public void EndOfLine() { throw new NotSupportedException(); }
		public void StartOfLine() { throw new NotSupportedException(); }
		public void EndOfDocument() { throw new NotSupportedException(); }
		public void StartOfDocument() { throw new NotSupportedException(); }
		public void WordLeft(int Count) { throw new NotSupportedException(); }
		public void WordRight(int Count) { throw new NotSupportedException(); }
		public void LineUp(int Count) { throw new NotSupportedException(); }
		public void LineDown(int Count) { throw new NotSupportedException(); }
		public void MoveToPoint(TextPoint Point) { throw new NotSupportedException(); }
		public void MoveToLineAndOffset(int Line, int Offset) { throw new NotSupportedException(); }
		public void MoveToAbsoluteOffset(int Offset) { throw new NotSupportedException(); }
		public void SetBookmark() { throw new NotSupportedException(); }
		public void ClearBookmark() { throw new NotSupportedException(); }
		public bool NextBookmark() { throw new NotSupportedException(); }
		public bool PreviousBookmark() { throw new NotSupportedException(); }
		public void PadToColumn(int Column) { throw new NotSupportedException(); }
		public void InsertFromFile(string File) { throw new NotSupportedException(); }
		public string GetText(object PointOrCount) { throw new NotSupportedException(); }
		public string GetLines(int Start, int ExclusiveEnd) { throw new NotSupportedException(); }
		public void Copy(object PointOrCount, bool Append) { throw new NotSupportedException(); }
		public void Cut(object PointOrCount, bool Append) { throw new NotSupportedException(); }
		public void Delete(object PointOrCount) { throw new NotSupportedException(); }
		public void Paste() { throw new NotSupportedException(); }
		public bool ReadOnly(object PointOrCount) { throw new NotSupportedException(); }
		public bool FindPattern(string Pattern, int vsFindOptionsValue, ref EditPoint EndPoint, ref TextRanges Tags) { throw new NotSupportedException(); }
		public bool ReplacePattern(TextPoint Point, string Pattern, string Replace, int vsFindOptionsValue, ref TextRanges Tags) { throw new NotSupportedException(); }
		public void Indent(TextPoint Point, int Count) { throw new NotSupportedException(); }
		public void Unindent(TextPoint Point, int Count) { throw new NotSupportedException(); }
		public void SmartFormat(TextPoint Point) { throw new NotSupportedException(); }
		public void OutlineSection(object PointOrCount) { throw new NotSupportedException(); }
		public void ReplaceText(object PointOrCount, string Text, int Flags) { throw new NotSupportedException(); }
		public void ChangeCase(object PointOrCount, vsCaseOptions How) { throw new NotSupportedException(); }
		public void DeleteWhitespace(vsWhitespaceOptions Direction) { throw new NotSupportedException(); }
	}
}
