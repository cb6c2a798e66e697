/*
 * Hovered, unchecked check box glyph: a theme state for the base class plus a CheckBoxRenderer
 * fallback in the hot state.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class CheckBoxGlyphUncheckedHovered : CheckBoxGlyphBase
    {
        protected override void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            // Drawn from the bounds' corner at natural size; the bounds' width and height are not
            // used.
            CheckBoxRenderer.DrawCheckBox(g, bounds.Location, global::System.Windows.Forms.VisualStyles.CheckBoxState.UncheckedHot);
        }

        protected override UxThemeState ThemeState { get { return UxThemeState.CBUncheckedHovered; } }
    }
}
