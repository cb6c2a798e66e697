/*
 * Text color for a selected popup menu drop-down item: MenuText when a MENU theme handle exists,
 * HighlightText when it does not. The setter passes the value to the base, but the getter never
 * reads it, so setting a color does not change what this property returns.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Xml.Serialization;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class SystemPopupMenuDropDownSelectedPaintInformation : PopupMenuDropDownPaintInformation {

        #region ForegroundColor

        /// <summary>
        /// XmlIgnore keeps this computed color out of XML serialization.
        /// </summary>
        [XmlIgnore]
        public override Color ForegroundColor {
            get {
                IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(Control.InvisibleDummyWindow, "MENU");
                if (themeHandle != IntPtr.Zero) {
                    return SystemColors.MenuText;
                } else {
                    return SystemColors.HighlightText;
                }
            }
            set {
                base.ForegroundColor = value;
            }
        }
        #endregion ForegroundColor

    }
}
