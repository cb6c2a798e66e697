// Stand-in for Visual Studio's service provider (Microsoft.VisualStudio.OLE.Interop.IServiceProvider), which only
// Visual Studio provides: it hands out the services it was given, by their type's GUID.
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;

namespace VsShellHost
{
	public partial class OleServiceProvider : Microsoft.VisualStudio.OLE.Interop.IServiceProvider
	{
		private readonly Dictionary<Guid, object> _services = new Dictionary<Guid, object>();

		public void AddService(Type serviceType, object service)
		{
			_services[serviceType.GUID] = service;
		}

		public int QueryService(ref Guid guidService, ref Guid riid, out IntPtr ppvObject)
		{
			object service;
			ppvObject = IntPtr.Zero;
			if (!_services.TryGetValue(guidService, out service))
				return unchecked((int)0x80004002); // E_NOINTERFACE
			ppvObject = Marshal.GetIUnknownForObject(service);
			return 0;
		}
	}
}
