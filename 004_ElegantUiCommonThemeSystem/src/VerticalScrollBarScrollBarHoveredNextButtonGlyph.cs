/*
 * Supplies the hovered lower arrow button of a vertical scroll bar to the shared button glyph
 * base, choosing the theme state by the running OS version and using the Normal ControlPaint state
 * when unthemed.
 */
using System;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    using ButtonState = global::System.Windows.Forms.ButtonState;
    [Serializable]
    public class VerticalScrollBarScrollBarHoveredNextButtonGlyph : VerticalScrollBarNextButtonBaseGlyph
    {
        protected override UxThemeState ThemeState
        {
            get
            {
                // Example: an OS version with major 5 selects the XP hot state, major 6 or above
                // selects the standard hot state.
                if (Environment.OSVersion.Version.Major <= 5) // Windows XP and before
                {
                    return UxThemeState.VerticalScrollBarHoveredNextButtonGlyphHotXP;
                }
                else
                {
                    return UxThemeState.VerticalScrollBarHoveredNextButtonGlyphHot;
                }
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
