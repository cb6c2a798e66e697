/*
 * Unchecked, pressed radio button glyph: a theme state for the base class and a matching
 * RadioButtonRenderer fallback.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class RadioButtonGlyphUncheckedPressed : RadioButtonGlyphBase
    {
        protected override void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            // Positioned by the bounds' corner only; the bounds' size is not used.
            RadioButtonRenderer.DrawRadioButton(g, bounds.Location, RadioButtonState.UncheckedPressed);
        }

        protected override UxThemeState ThemeState { get { return UxThemeState.RBUncheckedPressed; } }
    }
}
