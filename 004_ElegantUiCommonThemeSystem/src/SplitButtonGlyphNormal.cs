/*
 * Normal split button glyph: overrides the theme state with Normal and RenderNonThemed with a
 * raised ControlPaint button.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class SplitButtonGlyphNormal : SplitButtonGlyphBase
    {
        protected override void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            ControlPaint.DrawButton(g, bounds, global::System.Windows.Forms.ButtonState.Normal);
        }

        protected override UxThemeState ThemeState { get { return UxThemeState.Normal; } }
    }
}
