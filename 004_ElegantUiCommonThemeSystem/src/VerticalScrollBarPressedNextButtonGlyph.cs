/*
 * Pressed next button of a vertical scroll bar: supplies DownPressed as theme state and
 * ButtonState.Pushed to the base glyph.
 */
using System;
using System.Windows.Forms;

namespace Elegant.Ui.Common.Theme.System
{
    using ButtonState = global::System.Windows.Forms.ButtonState;
    [Serializable]
    public class VerticalScrollBarPressedNextButtonGlyph : VerticalScrollBarNextButtonBaseGlyph
    {
        protected override UxThemeState ThemeState { get { return UxThemeState.DownPressed; } }

        protected override ButtonState ButtonState { get { return ButtonState.Pushed; } }
    }
}
