using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using Elegant.Ui;
using Elegant.Ui.Common.Theme.System;

namespace Elegant.Ui.Common.Theme.System
{
    /// <summary>
    /// Defines the Elegant theme glyph for checkbox in indeterminated hovered state.
    /// </summary>
    [Serializable]
    public class CheckBoxGlyphIndeterminatedHovered : CheckBoxGlyphBase
    {
        #region Protected methods

        /// <summary>
        /// Performs non-themed rendering.
        /// </summary>
        /// <param name="g">The graphics to use.</param>
        /// <param name="bounds">The bounds to render.</param>
        protected override void RenderNonThemed( Graphics g, Rectangle bounds )
        {
            // Only the location is used, so the renderer draws the check box at its standard size.
            CheckBoxRenderer.DrawCheckBox( g, bounds.Location , global::System.Windows.Forms.VisualStyles.CheckBoxState.MixedHot );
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
                // Has to correspond to the MixedHot state used in classic drawing.
                return UxThemeState.BUTTON_MIXED_HOT;
            }
        }

        #endregion
    }
}
