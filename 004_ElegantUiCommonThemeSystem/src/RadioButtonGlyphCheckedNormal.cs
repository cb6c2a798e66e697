/*
 * Checked, normal radio button glyph: gives the base class its theme state and a
 * RadioButtonRenderer fallback.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class RadioButtonGlyphCheckedNormal : RadioButtonGlyphBase
    {
        protected override void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            // Only bounds.Location is used; the circle keeps its natural size.
            RadioButtonRenderer.DrawRadioButton(g, bounds.Location, RadioButtonState.CheckedNormal);
        }

        protected override UxThemeState ThemeState { get { return UxThemeState.RBCheckedNormal; } }
    }
}
