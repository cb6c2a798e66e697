/*
 * Supplies the pressed upper arrow button of a vertical scroll bar to the shared button glyph
 * base: a pressed theme state and the Pushed ControlPaint state for unthemed drawing.
 */
using System;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    using ButtonState = global::System.Windows.Forms.ButtonState;
    [Serializable]
    public class VerticalScrollBarPressedPreviousButtonGlyph : VerticalScrollBarPreviousButtonBaseGlyph
    {
        protected override UxThemeState ThemeState
        {
            get
            {
                return UxThemeState.VerticalScrollBarPressedPreviousButtonGlyphPressed;
            }
        }

        protected override ButtonState ButtonState
        {
            get
            {
                return ButtonState.Pushed;
            }
        }
    }
}
