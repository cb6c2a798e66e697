// Stand-in for the Elegant.Ui library (not in the repository): the Windows API helpers. No call
// reaches a Windows DLL here; messages are managed no-ops, and so are the GDI functions (only the
// form-frame glyphs name them, and the stand-in's FormFrameSkinner paints no frame).
using System;
using System.Drawing;
using System.Runtime.InteropServices;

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

		public const int PS_SOLID = 0;
		public const int EDGE_SUNKEN = 0x000A;
		public const int BF_RIGHT = 0x0004, BF_BOTTOM = 0x0008, BF_TOPLEFT = 0x0003, BF_BOTTOMRIGHT = 0x000C;
		public const int GRADIENT_FILL_RECT_H = 0;
		public const int GWL_STYLE = -16, GWL_EXSTYLE = -20;
		public const int WS_THICKFRAME = 0x00040000, WS_EX_WINDOWEDGE = 0x00000100, WS_EX_CLIENTEDGE = 0x00000200;

		[StructLayout(LayoutKind.Sequential)]
		public struct RECT
		{
			public int left, top, right, bottom;

			public RECT(Rectangle r)
			{
				left = r.Left;
				top = r.Top;
				right = r.Right;
				bottom = r.Bottom;
			}
		}

		[StructLayout(LayoutKind.Sequential)]
		public struct POINT
		{
			public int x, y;
		}

		[StructLayout(LayoutKind.Sequential)]
		public struct TRIVERTEX
		{
			public int x, y;
			public ushort Red, Green, Blue, Alpha;

			public TRIVERTEX(int x, int y, Color color)
			{
				this.x = x;
				this.y = y;
				Red = (ushort)(color.R << 8);
				Green = (ushort)(color.G << 8);
				Blue = (ushort)(color.B << 8);
				Alpha = (ushort)(color.A << 8);
			}
		}

		[StructLayout(LayoutKind.Sequential)]
		public struct GRADIENT_RECT
		{
			public uint UpperLeft, LowerRight;

			public GRADIENT_RECT(uint upperLeft, uint lowerRight)
			{
				UpperLeft = upperLeft;
				LowerRight = lowerRight;
			}
		}

		[StructLayout(LayoutKind.Sequential)]
		public struct BITMAPINFO
		{
			public int biSize, biWidth, biHeight;
			public short biPlanes, biBitCount;
			public int biCompression, biSizeImage, biXPelsPerMeter, biYPelsPerMeter, biClrUsed, biClrImportant;
		}

		public static IntPtr CreatePen(int style, int width, int color)
		{
			return IntPtr.Zero;
		}

		public static IntPtr CreateSolidBrush(int color)
		{
			return IntPtr.Zero;
		}

		public static IntPtr SelectObject(IntPtr hdc, IntPtr gdiObject)
		{
			return IntPtr.Zero;
		}

		public static bool MoveToEx(IntPtr hdc, int x, int y, ref POINT previous)
		{
			return true;
		}

		public static bool LineTo(IntPtr hdc, int x, int y)
		{
			return true;
		}

		public static int FillRect(IntPtr hdc, ref RECT rect, IntPtr brush)
		{
			return 1;
		}

		public static bool DrawEdge(IntPtr hdc, ref RECT rect, int edge, int flags)
		{
			return true;
		}

		public static bool GradientFill(IntPtr hdc, TRIVERTEX[] vertices, int vertexCount, GRADIENT_RECT[] rects, int rectCount, int mode)
		{
			return true;
		}

		/// <summary>
		/// Every window's styles read as 0 here, so any test of WS_THICKFRAME or the edge styles
		/// against the result is false; the Windows GetWindowLong function returns the window's
		/// actual style bits.
		/// </summary>
		public static int GetWindowLong(IntPtr hwnd, int index)
		{
			return 0;
		}

		public static IntPtr GetDC(IntPtr hwnd)
		{
			return IntPtr.Zero;
		}

		public static IntPtr CreateCompatibleDC(IntPtr hdc)
		{
			return IntPtr.Zero;
		}

		/// <summary>
		/// Neither a bitmap nor its pixel memory comes back here, since both are IntPtr.Zero; the
		/// Windows CreateDIBSection function returns a new bitmap handle and a pointer to its bits.
		/// </summary>
		public static IntPtr CreateDIBSection(IntPtr hdc, BITMAPINFO info, int usage, out IntPtr bits, IntPtr section, int offset)
		{
			bits = IntPtr.Zero;
			return IntPtr.Zero;
		}

		public static bool DeleteDC(IntPtr hdc)
		{
			return true;
		}

		public static int ReleaseDC(IntPtr hwnd, IntPtr hdc)
		{
			return 1;
		}

		public static bool BitBlt(IntPtr hdcDest, int x, int y, int width, int height, IntPtr hdcSource, int sourceX, int sourceY, int rop)
		{
			return true;
		}
	}
}
