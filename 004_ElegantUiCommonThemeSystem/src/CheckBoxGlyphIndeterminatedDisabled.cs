/*
 * Disabled, mixed-state check box glyph: it hands its base class a theme state and supplies a
 * fallback drawn with CheckBoxRenderer.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace Elegant.Ui.Common.Theme.System
{
    [Serializable]
    public class CheckBoxGlyphIndeterminatedDisabled : CheckBoxGlyphBase
    {
        protected override void RenderNonThemed(Graphics g, Rectangle bounds)
        {
            // Only the top-left point is passed, so the box keeps its natural size whatever the
            // bounds' size.
            CheckBoxRenderer.DrawCheckBox(g, bounds.Location, global::System.Windows.Forms.VisualStyles.CheckBoxState.MixedDisabled);
        }

        protected override UxThemeState ThemeState { get { return UxThemeState.CBIndeterminatedDisabled; } }
    }
}
