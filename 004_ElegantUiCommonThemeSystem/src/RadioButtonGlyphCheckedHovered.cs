/*
 * Supplies the checked, hovered radio button look to the shared radio button glyph base: a
 * visual-style state for themed drawing and a WinForms radio button fallback.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

using Elegant.Ui.Externals.WindowsUxTheme;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class RadioButtonGlyphCheckedHovered : RadioButtonGlyphBase
    {
        protected override void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            // Only bounds.Location is used; the radio button is drawn at its own size.
            RadioButtonRenderer.DrawRadioButton(g, bounds.Location, RadioButtonState.CheckedHot);
        }

        protected override UxThemeState ThemeState
        {
            get
            {
                return UxThemeState.RadioButtonCheckedHoveredGlyph;
            }
        }
    }
}
