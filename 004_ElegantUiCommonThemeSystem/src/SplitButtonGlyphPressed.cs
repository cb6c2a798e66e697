using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
    /// <summary>
    /// Defines the Elegant theme glyph for split button in pressed state.
    /// </summary>
    [Serializable]
    public class SplitButtonGlyphPressed : SplitButtonGlyphBase
    {
        #region Protected methods

        /// <summary>
        /// Performs non-themed rendering.
        /// </summary>
        /// <param name="g">The graphics to use.</param>
        /// <param name="bounds">The bounds to render.</param>
        protected override void RenderNonThemed( Graphics g, Rectangle bounds )
        {
            // The pressed state is drawn without regard to whether the control is enabled.
            ButtonRenderer.DrawButton( g, bounds, PushButtonState.Pressed );
        }

        #endregion

        #region Protected properties

        /// <summary>
        /// Gets theme state of the button.
        /// </summary>
        protected override UxThemeState ThemeState
        {
            get
            {
                // Has to match PushButtonState.Pressed on the classic path.
                return UxThemeState.PBS_PRESSED;
            }
        }

        #endregion
    }
}
