// Stand-in for Visual Studio's toolbox service (System.Drawing.Design.IToolboxService), which only Visual Studio
// provides: it records the items it is given under their categories. Members nothing calls throw
// NotSupportedException.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel.Design;
using System.Drawing.Design;

namespace VsShellHost
{
	public partial class RecordingToolboxService : IToolboxService
	{
		private readonly List<KeyValuePair<string, ToolboxItem>> _items = new List<KeyValuePair<string, ToolboxItem>>();

		/// <summary>The items on the toolbox, each with its category, in the order they were added.</summary>
		public IList<KeyValuePair<string, ToolboxItem>> Items
		{
			get { return _items; }
		}

		public void AddToolboxItem(ToolboxItem toolboxItem, string category)
		{
			_items.Add(new KeyValuePair<string, ToolboxItem>(category, toolboxItem));
		}

		/// <summary>Removes the item from every category; items are the same when they make the same type.</summary>
		public void RemoveToolboxItem(ToolboxItem toolboxItem)
		{
			_items.RemoveAll(item => item.Value.TypeName == toolboxItem.TypeName && item.Value.AssemblyName.FullName == toolboxItem.AssemblyName.FullName);
		}

		// Members nothing calls:
		public void AddToolboxItem(ToolboxItem toolboxItem) { throw new NotSupportedException(); }
		/// <summary>
		/// Unlike a real toolbox service, where this overload removes the item from the named
		/// category only, this one throws. Here only the one-argument RemoveToolboxItem removes
		/// items, and it removes them from every category.
		/// </summary>
		public void RemoveToolboxItem(ToolboxItem toolboxItem, string category) { throw new NotSupportedException(); }
		public CategoryNameCollection CategoryNames { get { throw new NotSupportedException(); } }
		public string SelectedCategory { get { throw new NotSupportedException(); } set { throw new NotSupportedException(); } }
		public void AddCreator(ToolboxItemCreatorCallback creator, string format) { throw new NotSupportedException(); }
		public void AddCreator(ToolboxItemCreatorCallback creator, string format, IDesignerHost host) { throw new NotSupportedException(); }
		public void AddLinkedToolboxItem(ToolboxItem toolboxItem, IDesignerHost host) { throw new NotSupportedException(); }
		public void AddLinkedToolboxItem(ToolboxItem toolboxItem, string category, IDesignerHost host) { throw new NotSupportedException(); }
		public ToolboxItem DeserializeToolboxItem(object serializedObject) { throw new NotSupportedException(); }
		public ToolboxItem DeserializeToolboxItem(object serializedObject, IDesignerHost host) { throw new NotSupportedException(); }
		public ToolboxItem GetSelectedToolboxItem() { throw new NotSupportedException(); }
		public ToolboxItem GetSelectedToolboxItem(IDesignerHost host) { throw new NotSupportedException(); }
		public ToolboxItemCollection GetToolboxItems() { throw new NotSupportedException(); }
		public ToolboxItemCollection GetToolboxItems(IDesignerHost host) { throw new NotSupportedException(); }
		public ToolboxItemCollection GetToolboxItems(string category) { throw new NotSupportedException(); }
		public ToolboxItemCollection GetToolboxItems(string category, IDesignerHost host) { throw new NotSupportedException(); }
		public bool IsSupported(object serializedObject, IDesignerHost host) { throw new NotSupportedException(); }
		public bool IsSupported(object serializedObject, ICollection filterAttributes) { throw new NotSupportedException(); }
		public bool IsToolboxItem(object serializedObject) { throw new NotSupportedException(); }
		public bool IsToolboxItem(object serializedObject, IDesignerHost host) { throw new NotSupportedException(); }
		public void Refresh() { throw new NotSupportedException(); }
		public void RemoveCreator(string format) { throw new NotSupportedException(); }
		public void RemoveCreator(string format, IDesignerHost host) { throw new NotSupportedException(); }
		public void SelectedToolboxItemUsed() { throw new NotSupportedException(); }
		public object SerializeToolboxItem(ToolboxItem toolboxItem) { throw new NotSupportedException(); }
		public bool SetCursor() { throw new NotSupportedException(); }
		public void SetSelectedToolboxItem(ToolboxItem toolboxItem) { throw new NotSupportedException(); }
	}
}
