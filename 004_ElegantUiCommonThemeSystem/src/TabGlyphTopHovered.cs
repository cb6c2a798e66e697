/*
 * Supplies the hovered-state theme value to the shared top tab glyph base, which does all the
 * drawing.
 */
using System;
using System.Windows.Forms;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class TabGlyphTopHovered : TabGlyphTopBase
    {
        protected override UxThemeState ThemeState
        {
            get
            {
                return UxThemeState.TabGlyphTopHovered;
            }
        }
    }
}
