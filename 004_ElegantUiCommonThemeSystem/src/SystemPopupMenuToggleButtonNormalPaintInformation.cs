/*
 * Overrides the foreground colour of a popup-menu toggle button. The stored value is used only
 * while a MENU theme handle exists; otherwise the system menu-text colour is returned.
 */
#region Using Directives

using System;
using System.Drawing;
using System.Windows.Forms;
using System.Xml.Serialization;

#endregion Using Directives

namespace Elegant.Ui.Common.Theme.System
{
	[Serializable]
	public class SystemPopupMenuToggleButtonNormalPaintInformation : PopupMenuToggleButtonPaintInformation
	{
		#region Properties

		[XmlIgnore]
		public override Color ForegroundColor {
			get {
				IntPtr menuThemeHandle = UxThemeHandleCache.GetThemeHandle(Control.InvisibleDummyWindow, "MENU");
				if (menuThemeHandle != IntPtr.Zero) {
					return base.ForegroundColor;
				} else {
					return SystemColors.MenuText;
				}
			}
			set {
				// The setter always stores the value, even when the getter would currently ignore
				// it.
				base.ForegroundColor = value;
			}
		}

		#endregion Properties
	}
}
