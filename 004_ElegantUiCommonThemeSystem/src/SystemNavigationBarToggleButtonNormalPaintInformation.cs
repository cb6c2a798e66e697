/*
 * Chooses the text color of a normal navigation bar toggle button based on whether a MENU theme
 * handle exists. With a handle it returns the base color; without one it returns the system
 * MenuText color. The setter always writes to the base, so a set color is read back only while a
 * theme is present.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Xml.Serialization;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class SystemNavigationBarToggleButtonNormalPaintInformation : ToggleButtonPaintInformation {

        #region ForegroundColor

        /// <summary>
        /// XmlIgnore keeps this computed color out of XML serialization.
        /// </summary>
        [XmlIgnore]
        public override Color ForegroundColor {
            get {
                IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(Control.InvisibleDummyWindow, "MENU");
                if (themeHandle != IntPtr.Zero) {
                    return base.ForegroundColor;
                } else {
                    return SystemColors.MenuText;
                }
            }
            set {
                base.ForegroundColor = value;
            }
        }
        #endregion ForegroundColor

    }
}
