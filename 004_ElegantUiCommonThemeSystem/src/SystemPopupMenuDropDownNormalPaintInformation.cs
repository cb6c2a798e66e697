using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the system based drop down popup menu item paint information for normal state.
	/// </summary>
	[Serializable]
    public class SystemPopupMenuDropDownNormalPaintInformation : PopupMenuDropDownPaintInformation
    {
        #region Public properties

        /// <summary>
        /// Gets or sets the foreground color.
        /// </summary>
        [global::System.Xml.Serialization.XmlIgnore]
        public override global::System.Drawing.Color ForegroundColor
        {
            // The theme is checked on every read through a hidden window, since there may be no
            // real control here.
            get
            {
                // Obtain menu theme handle
                IntPtr menuTheme = UxThemeHandleCache.GetThemeHandle( Control.InvisibleDummyWindow, "MENU" );

                // Use the themed color if the menu theme is available
                if( menuTheme != IntPtr.Zero )
                {
                    // When the theme is available, the stored colour is returned.
                    return base.ForegroundColor;
                }

                // Without a theme, the system menu text colour always wins over any value that was
                // set.
                return SystemColors.MenuText;
            }
            set
            {
                // A value set here is used only while the theme is available.
                base.ForegroundColor = value;
            }
        }

        #endregion
	}
}
