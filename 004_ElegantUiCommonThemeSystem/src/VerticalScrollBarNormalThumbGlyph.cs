/*
 * Supplies the normal thumb of a vertical scroll bar: a SCROLLBAR theme state and, for the
 * unthemed fallback, the Normal ControlPaint button state, both used by the thumb glyph base's
 * Render.
 */
using System;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    using ButtonState = global::System.Windows.Forms.ButtonState;
    [Serializable]
    public class VerticalScrollBarNormalThumbGlyph : VerticalScrollBarThumbBaseGlyph
    {
        protected override UxThemeState ThemeState
        {
            get
            {
                return UxThemeState.VerticalScrollBarNormalThumbGlyphNormal;
            }
        }

        protected override ButtonState ButtonState
        {
            get
            {
                return ButtonState.Normal;
            }
        }
    }
}
