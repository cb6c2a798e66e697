/*
 * Chooses the text color of a pressed navigation bar toggle button from whether a MENU
 * visual-style theme can be opened.
 */
using System;
using System.Drawing;
using System.Xml.Serialization;
using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class SystemNavigationBarToggleButtonPressedPaintInformation : ToggleButtonPaintInformation
    {
        /// <summary>
        /// Left out of XML serialization, so an assigned color is not saved.
        /// </summary>
        [XmlIgnore]
        public override Color ForegroundColor
        {
            get
            {
                // Both branches return a system color, menu text with a theme and highlight text
                // without, so the value given to the setter is never read back here.
                IntPtr themeHandle = UxThemeHandleCache.GetThemeHandle(Control.InvisibleDummyWindow, "MENU");

                if (themeHandle != IntPtr.Zero)
                {
                    return SystemColors.MenuText;
                }
                else
                {
                    return SystemColors.HighlightText;
                }
            }
            set
            {
                base.ForegroundColor = value;
            }
        }
    }
}
