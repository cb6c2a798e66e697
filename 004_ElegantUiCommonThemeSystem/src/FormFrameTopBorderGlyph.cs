#region Using Directives

using System;
using System.Drawing;
using System.Windows.Forms;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class FormFrameTopBorderGlyph : Glyph
	{
		#region Fields

		private Boolean _Active = true;

		#endregion Fields

		#region Methods

		public override void Render(global::System.Windows.Forms.Control control, IntPtr hdc, Rectangle bounds) {
			FormFrameTopBorder formFrameTopBorder = control as FormFrameTopBorder;
			if (formFrameTopBorder == null) {
				return;
			}
			IntPtr windowThemeHandle = UxThemeHandleCache.GetThemeHandle(control, "WINDOW");
			if (windowThemeHandle != IntPtr.Zero) {
				WinApi.RECT rect = new WinApi.RECT(bounds);
				WinApi.RECT clipRect = new WinApi.RECT(bounds);
				// The drawn rectangle is extended down by the caption height while the clip
				// rectangle stays at bounds. The theme part is therefore laid out as if it
				// included the caption, but only the border strip is painted.
				rect.bottom += formFrameTopBorder.FormFrame.Caption.Height;
				UxThemeUtilities.DrawThemeBackground(windowThemeHandle, hdc, Convert.ToInt32(UxThemePart.WP_WINDOW), Convert.ToInt32(this.Active ? UxThemeState.AS_ACTIVE : UxThemeState.AS_INACTIVE), ref rect, ref clipRect);
			} else {
				IntPtr gdiObject;

				WinApi.RECT rect = new WinApi.RECT(bounds);
				// The fill brush is a GDI object and is deleted straight after FillRect.
				gdiObject = WinApi.CreateSolidBrush(GdiUtilities.ColorToRgb(this.Active ? SystemColors.ActiveBorder : SystemColors.InactiveBorder));
				WinApi.FillRect(hdc, ref rect, gdiObject);
				WinApi.DeleteObject(gdiObject);

				WinApi.POINT lpPoint = new WinApi.POINT();
				// gdiObject holds the pen that was selected before, so it can be restored at the
				// end. Each later SelectObject returns the previous pen, which is then deleted.
				gdiObject = WinApi.SelectObject(hdc, WinApi.CreatePen(WinApi.PS_SOLID, 0, GdiUtilities.ColorToRgb(SystemColors.Control)));
				WinApi.MoveToEx(hdc, bounds.Left, bounds.Top, ref lpPoint);
				WinApi.LineTo(hdc, bounds.Right - 1, bounds.Top);
				// The control-colour pen draws the outer top and left lines; the lightest pen then
				// draws the inner top and left lines one pixel in.
				WinApi.MoveToEx(hdc, bounds.Left, bounds.Top, ref lpPoint);
				WinApi.LineTo(hdc, bounds.Left, bounds.Bottom);
				WinApi.DeleteObject(WinApi.SelectObject(hdc, WinApi.CreatePen(WinApi.PS_SOLID, 0, GdiUtilities.ColorToRgb(SystemColors.ControlLightLight))));
				WinApi.MoveToEx(hdc, bounds.Left + 1, bounds.Top + 1, ref lpPoint);
				WinApi.LineTo(hdc, bounds.Right - 2, bounds.Top + 1);
				WinApi.MoveToEx(hdc, bounds.Left + 1, bounds.Top + 1, ref lpPoint);
				WinApi.LineTo(hdc, bounds.Left + 1, bounds.Bottom);
				// The right edge is drawn in two columns: darkest control colour at Right - 1
				// (outer) and dark control colour at Right - 2 (inner).
				WinApi.DeleteObject(WinApi.SelectObject(hdc, WinApi.CreatePen(WinApi.PS_SOLID, 0, GdiUtilities.ColorToRgb(SystemColors.ControlDarkDark))));
				WinApi.MoveToEx(hdc, bounds.Right - 1, bounds.Top, ref lpPoint);
				WinApi.LineTo(hdc, bounds.Right - 1, bounds.Bottom);
				WinApi.DeleteObject(WinApi.SelectObject(hdc, WinApi.CreatePen(WinApi.PS_SOLID, 0, GdiUtilities.ColorToRgb(SystemColors.ControlDark))));
				WinApi.MoveToEx(hdc, bounds.Right - 2, bounds.Top + 1, ref lpPoint);
				WinApi.LineTo(hdc, bounds.Right - 2, bounds.Bottom);
				// Puts the original pen back and deletes the last pen created.
				WinApi.DeleteObject(WinApi.SelectObject(hdc, gdiObject));
			}
		}

		#endregion Methods

		#region Properties

		public Boolean Active {
			get {
				return this._Active;
			}
			set {
				this._Active = value;
			}
		}

		#endregion Properties
	}
}
