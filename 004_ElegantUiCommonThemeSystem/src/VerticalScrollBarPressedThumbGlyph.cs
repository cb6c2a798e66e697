/*
 * Pressed vertical scroll-bar thumb: supplies UxThemeState.Pressed and ButtonState.Normal to the
 * base thumb glyph.
 */
using System;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    using ButtonState = global::System.Windows.Forms.ButtonState;
    [Serializable]
    public class VerticalScrollBarPressedThumbGlyph : VerticalScrollBarThumbBaseGlyph
    {
        protected override UxThemeState ThemeState { get { return UxThemeState.Pressed; } }

        protected override ButtonState ButtonState { get { return ButtonState.Normal; } }
    }
}
