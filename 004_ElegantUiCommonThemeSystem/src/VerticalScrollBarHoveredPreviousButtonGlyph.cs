using System;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    using ButtonState = global::System.Windows.Forms.ButtonState;
    /// <summary>
    /// System theme vertical scroll bar hovered previous button glyph.  
    /// </summary>
    [Serializable]
    public class VerticalScrollBarHoveredPreviousButtonGlyph : VerticalScrollBarPreviousButtonBaseGlyph
    {
        /// <summary>
        /// Hot up arrow when themed; the classic fallback has no hover look, so it uses Normal.
        /// </summary>
        protected override UxThemeState ThemeState { get { return UxThemeState.ABS_UPHOT; } }

        protected override ButtonState ButtonState { get { return ButtonState.Normal; } }
    }
}
