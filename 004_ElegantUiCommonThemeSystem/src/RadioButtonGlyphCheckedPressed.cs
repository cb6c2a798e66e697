/*
 * Checked, pressed radio button glyph: theme state plus a RadioButtonRenderer fallback in the
 * matching state.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class RadioButtonGlyphCheckedPressed : RadioButtonGlyphBase
    {
        protected override void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            // Drawn at natural size from the bounds' top-left corner.
            RadioButtonRenderer.DrawRadioButton(g, bounds.Location, RadioButtonState.CheckedPressed);
        }

        protected override UxThemeState ThemeState { get { return UxThemeState.RBCheckedPressed; } }
    }
}
