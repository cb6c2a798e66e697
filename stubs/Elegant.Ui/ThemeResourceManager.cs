// Stand-in for the Elegant.Ui library (not in the repository): the resource manager of the theme
// assemblies. A theme assembly's own System.Resources.ResourceManager derives from it, so it lives in
// that namespace; it reads the images the theme assembly embeds.
using System;
using System.Reflection;

namespace System.Resources
{
	public class ThemeResourceManager : ResourceManager
	{
		public ThemeResourceManager(string baseName, Assembly assembly)
			: base(baseName, assembly)
		{
		}

		public ThemeResourceManager(string baseName, Assembly assembly, Type usingResourceSet)
			: base(baseName, assembly, usingResourceSet)
		{
		}

		public ThemeResourceManager(Type resourceSource)
			: base(resourceSource)
		{
		}
	}
}
