/*
 * Chooses the selected toggle button's text colour from whether a MENU theme handle exists:
 * MenuText when themed, HighlightText otherwise.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Xml.Serialization;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class SystemPopupMenuToggleButtonSelectedPaintInformation : PopupMenuToggleButtonPaintInformation
    {
        /// <summary>
        /// XmlIgnore keeps this computed value out of XML serialization.
        /// </summary>
        [XmlIgnore]
        public override Color ForegroundColor
        {
            get
            {
                IntPtr theme = UxThemeHandleCache.GetThemeHandle(Control.InvisibleDummyWindow, "MENU");
                return theme != IntPtr.Zero ? SystemColors.MenuText : SystemColors.HighlightText;
            }
            set
            {
                base.ForegroundColor = value;
            }
        }
    }
}
