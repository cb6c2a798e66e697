/*
 * Supplies the disabled-state theme value to the shared bottom tab glyph base, which does all the
 * drawing.
 */
using System;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class TabGlyphBottomDisabled : TabGlyphBottomBase
    {
        protected override UxThemeState ThemeState
        {
            get
            {
                return UxThemeState.TabGlyphBottomDisabled;
            }
        }
    }
}
