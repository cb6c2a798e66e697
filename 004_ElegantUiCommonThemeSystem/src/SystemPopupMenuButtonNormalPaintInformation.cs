using System;
using System.Drawing;
using System.Windows.Forms;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
	/// <summary>
	/// Defines the system based button popup menu item paint information for normal state.
	/// </summary>
	[Serializable]
    public class SystemPopupMenuButtonNormalPaintInformation : PopupMenuButtonPaintInformation
    {
        #region Public properties

        /// <summary>
        /// Gets or sets the foreground color.
        /// </summary>
        [global::System.Xml.Serialization.XmlIgnore]
        public override global::System.Drawing.Color ForegroundColor
        {
            // The handle is looked up again on every read, so the result follows the current
            // theme.
            get
            {
                // Obtain menu theme handle
                IntPtr menuTheme = UxThemeHandleCache.GetThemeHandle( Control.InvisibleDummyWindow, "MENU" );

                // Use the themed color if the menu theme is available
                if( menuTheme != IntPtr.Zero )
                {
                    // When a theme is present, the stored colour is used.
                    return base.ForegroundColor;
                }

                // In classic mode any assigned colour is ignored.
                return SystemColors.MenuText;
            }
            set
            {
                // The value is stored, but it only shows when the menu theme is present.
                base.ForegroundColor = value;
            }
        }

        #endregion
	}
}
