/*
 * Picks the text color of a normal drop-down list item from whether a MENU visual-style theme can
 * be opened.
 */
using System;
using System.Drawing;
using System.Xml.Serialization;
using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class ComboBoxDropDownListItemNormalPaintInformation : ComboBoxDropDownListItemPaintInformation
    {
        [XmlIgnore]
        public override Color ForegroundColor
        {
            get
            {
                // The lookup uses a hidden shared window rather than a real control; a zero handle
                // means no MENU theme is available.
                IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(Control.InvisibleDummyWindow, "MENU");

                if (themeHandle != IntPtr.Zero)
                {
                    return base.ForegroundColor;
                }
                else
                {
                    // Without a theme the stored color is passed over for the system menu text
                    // color, although the setter still stores its value.
                    return SystemColors.MenuText;
                }

            }
            set
            {
                base.ForegroundColor = value;
            }
        }
    }
}
