using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
    /// <summary>
    /// Defines the Elegant theme glyph for checkbox in checked hovered state.
    /// </summary>
    [Serializable]
    public class CheckBoxGlyphCheckedHovered : CheckBoxGlyphBase
    {
        #region Protected methods

        /// <summary>
        /// Performs non-themed rendering.
        /// </summary>
        /// <param name="g">The graphics to use.</param>
        /// <param name="bounds">The bounds to render.</param>
        protected override void RenderNonThemed( Graphics g, Rectangle bounds )
        {
            // Only the location is used; the renderer draws the check box at its own standard
            // size, ignoring the bounds size.
            CheckBoxRenderer.DrawCheckBox( g, bounds.Location , global::System.Windows.Forms.VisualStyles.CheckBoxState.CheckedHot );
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
                // The themed path uses this state, and it has to match the CheckedHot state used
                // in the non-themed path.
                return UxThemeState.BUTTON_CHECKED_HOT;
            }
        }

        #endregion
    }
}
