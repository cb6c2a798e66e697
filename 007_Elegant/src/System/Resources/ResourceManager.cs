/*
 * Puts a ResourceManager under the System.Resources namespace as a subclass of
 * ThemeResourceManager, passing each of its three constructor forms straight to the matching base
 * constructor and adding no members.
 */
#region every referenced outside this namespace

using System;
using System.Diagnostics.CodeAnalysis;
using System.Reflection;
using System.Runtime;
using System.Runtime.Remoting;
using System.Runtime.Versioning;

#endregion

namespace System.Resources
{
	/// <summary>
	/// Internal and sealed: it is visible only inside its own assembly and cannot be subclassed.
	/// </summary>
	internal sealed class ResourceManager : ThemeResourceManager
	{
		public ResourceManager(String baseName, Assembly assembly) :
			base(baseName, assembly)
		{
		}

		public ResourceManager(String baseName, Assembly assembly, Type usingResourceSet) :
			base(baseName, assembly, usingResourceSet)
		{
		}

		public ResourceManager(Type resourceSource) :
			base(resourceSource)
		{
		}
	}
}
