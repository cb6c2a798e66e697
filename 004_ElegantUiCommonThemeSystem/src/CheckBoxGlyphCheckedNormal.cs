using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
    /// <summary>
    /// Defines the Elegant theme glyph for checkbox in checked normal state.
    /// </summary>
    [Serializable]
    public class CheckBoxGlyphCheckedNormal : CheckBoxGlyphBase
    {
        #region Protected methods

        /// <summary>
        /// Performs non-themed rendering.
        /// </summary>
        /// <param name="g">The graphics to use.</param>
        /// <param name="bounds">The bounds to render.</param>
        protected override void RenderNonThemed( Graphics g, Rectangle bounds )
        {
            // The check box is drawn at its standard size at the bounds location, and the bounds
            // size is ignored.
            CheckBoxRenderer.DrawCheckBox( g, bounds.Location , global::System.Windows.Forms.VisualStyles.CheckBoxState.CheckedNormal );
        }

        #endregion

        #region Protected properties

        /// <summary>
        /// Gets the theme state.
        /// </summary>
        protected override UxThemeState ThemeState
        {
            get
            {
                // Has to match CheckedNormal on the classic path.
                return UxThemeState.BUTTON_CHECKED;
            }
        }

        #endregion
    }
}
