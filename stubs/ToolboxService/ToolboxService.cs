// Stand-in for System.Drawing.Design.ToolboxService.GetToolboxItems, which Mono's System.Drawing.Design leaves
// unimplemented (it throws NotImplementedException). It sits in the global namespace, so code there that names
// ToolboxService finds it before the framework class its usings bring in.
using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing.Design;
using System.Reflection;

public static class ToolboxService
{
	/// <summary>A toolbox item for each public, creatable component type of the assembly whose ToolboxItem
	/// attribute (inherited, or the default one) names an item type; [ToolboxItem(false)] leaves a type out.</summary>
	public static ICollection GetToolboxItems(Assembly a, string newCodeBase)
	{
		if (newCodeBase != null)
			throw new NotSupportedException();
		ArrayList items = new ArrayList();
		foreach (Type type in a.GetExportedTypes())
		{
			if (type.IsAbstract || !typeof(IComponent).IsAssignableFrom(type) || type.GetConstructor(Type.EmptyTypes) == null)
				continue;
			ToolboxItemAttribute attribute = (ToolboxItemAttribute)TypeDescriptor.GetAttributes(type)[typeof(ToolboxItemAttribute)];
			if (attribute == null || attribute.ToolboxItemType == null)
				continue;
			items.Add((ToolboxItem)Activator.CreateInstance(attribute.ToolboxItemType, type));
		}
		return items;
	}
}
