// Stand-in for the Elegant.Ui library (not in the repository): the Windows API helpers. No call
// reaches a Windows DLL here; messages are managed no-ops.
using System;

namespace Elegant.Ui
{
	public static partial class WinApi
	{
		public enum WindowMessage
		{
			WM_SETREDRAW = 0x000B,
		}

		/// <summary>Deletes a font handle: forgets the font read from it; the handle itself belongs to its Font.</summary>
		public static bool DeleteObject(IntPtr handle)
		{
			GdiUtilities.DeleteFont(handle);
			return true;
		}

		/// <summary>A no-op here: the control repaints when WinForms lays it out.</summary>
		public static IntPtr SendMessage(IntPtr hWnd, int msg, IntPtr wParam, IntPtr lParam)
		{
			return IntPtr.Zero;
		}
	}
}
