/*
 * Returns the popup menu separator height from the MENU visual style's separator part size. It
 * falls back to the base height when no theme is available. Setting the value has no effect.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System {
    [Serializable]
    public class SystemPopupMenuSeparatorSkin : PopupMenuSeparatorSkin {
        public override int SeparatorHeight {
            get {
                int height;
                // A Graphics from a hidden helper window is used because the size query needs a
                // device context. The Graphics is disposed after each read.
                using (Graphics g = Control.InvisibleDummyWindow.CreateGraphics()) {
                    IntPtr hTheme = UxThemeHandleCache.GetThemeHandle(Control.InvisibleDummyWindow, "MENU");
                    if (hTheme != IntPtr.Zero) {
                        // State 0 is passed, and only the height of the part size is used.
                        height = UxThemeUtilities.GetThemePartSize(hTheme, g, UxThemePart.MENU_POPUPSEPARATOR, 0).Height;

                    }
                    else {
                        height = base.SeparatorHeight;
                    }
                }
                return height;
            }
            set { /* nop */ }
        }
    }
}
