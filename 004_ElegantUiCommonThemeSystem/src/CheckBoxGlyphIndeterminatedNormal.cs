/*
 * Supplies the mixed (indeterminate) normal check box look to the shared check box glyph base: a
 * visual-style state for themed drawing and a WinForms check box fallback.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class CheckBoxGlyphIndeterminatedNormal : CheckBoxGlyphBase
    {
        protected override void  RenderNonThemed(Graphics g, Rectangle bounds)
        {
            // Only the top-left corner of bounds is used; CheckBoxRenderer draws the box at its
            // own size, so a larger bounds does not stretch it.
            CheckBoxRenderer.DrawCheckBox(g, bounds.Location, global::System.Windows.Forms.VisualStyles.CheckBoxState.MixedNormal);
        }
        
        protected override UxThemeState ThemeState
        {
            get
            {
                return UxThemeState.CheckBoxIndeterminatedNormalGlyph;
            }
        }
    }
}
