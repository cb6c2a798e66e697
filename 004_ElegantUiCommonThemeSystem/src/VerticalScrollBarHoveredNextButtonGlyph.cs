using System;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    using ButtonState = global::System.Windows.Forms.ButtonState;
    /// <summary>
    /// System theme vertical scroll bar hovered next button glyph.  
    /// </summary>
    [Serializable]
    public class VerticalScrollBarHoveredNextButtonGlyph : VerticalScrollBarNextButtonBaseGlyph
    {
        /// <summary>
        /// Hot down arrow when themed; the classic fallback shows a normal button, because it has
        /// no hover state.
        /// </summary>
        protected override UxThemeState ThemeState { get { return UxThemeState.ABS_DOWNHOT; } }

        protected override ButtonState ButtonState { get { return ButtonState.Normal; } }
    }
}
