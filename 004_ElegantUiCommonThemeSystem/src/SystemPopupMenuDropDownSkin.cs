/*
 * Sizes the submenu arrow of a popup menu drop-down. With a MENU theme handle it reports the size
 * of the MP_POPUPSUBMENU part in MSM_NORMAL, measured with a Graphics from
 * Control.InvisibleDummyWindow. Without a handle it returns the base value, which is the only
 * place a value set through the setter is read.
 */
using System;

using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class SystemPopupMenuDropDownSkin : PopupMenuDropDownSkin {

        #region DropDownArrowSize

        public override Size DropDownArrowSize {
            get {
                // The Graphics is created even when no theme is found, and the using block
                // disposes it after either return.
                using (Graphics graphics = Control.InvisibleDummyWindow.CreateGraphics()) {
                    IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(Control.InvisibleDummyWindow, "MENU");
                    if (themeHandle != IntPtr.Zero) {
                        return UxThemeUtilities.GetThemePartSize(themeHandle, graphics, UxThemePart.MP_POPUPSUBMENU, UxThemeState.MSM_NORMAL);
                    } else {
                        return base.DropDownArrowSize;
                    }
                }
            }
            set {
                base.DropDownArrowSize = value;
            }
        }
        #endregion DropDownArrowSize

    }
}
